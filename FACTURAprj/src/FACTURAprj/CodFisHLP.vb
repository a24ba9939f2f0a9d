Imports System.Text

Namespace FACTURAprj
''' <summary>
''' Codice fiscale italiano da cognome, nome, data di nascita, sesso e codice catastale del comune
''' di nascita (o dello stato estero, Zxxx).
''' </summary>
Public Class CodFisHLP

    Private Const Mesi As String = "ABCDEHLMPRST"
    ' Valori dei caratteri in posizione dispari (A/0, B/1, ... Z) per il carattere di controllo
    Private Shared ReadOnly Dispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}

    Public Sub New(ByVal _Cognome As String, ByVal _Nome As String, ByVal _Nascita As Date, ByVal _CodCat As String, ByVal _Sesso As String)
        ' I dati del calcolo vengono passati a calcolaCF
    End Sub

    Public Function calcolaCF(ByVal _Cognome As String, ByVal _Nome As String, ByVal _Nascita As Date, ByVal _Sesso As String, ByVal _CodCat As String) As String
        Dim Giorno As Integer = _Nascita.Day + If(UCase(Trim(_Sesso)) = "F", 40, 0)
        Dim CF As String = Tre(_Cognome, False) & Tre(_Nome, True) & (_Nascita.Year Mod 100).ToString("00") & _
                           Mesi(_Nascita.Month - 1) & Giorno.ToString("00") & UCase(Trim(_CodCat))
        Return CF & Controllo(CF)
    End Function

    ' Tre lettere: consonanti, poi vocali, poi X; per il nome con piu' di tre consonanti la 1a, 3a e 4a
    Private Function Tre(ByVal _Testo As String, ByVal _Nome As Boolean) As String
        Dim Cons As String = "", Voc As String = ""
        For Each C As Char In (_Testo & "").Normalize(NormalizationForm.FormD).ToUpperInvariant()
            If "AEIOU".IndexOf(C) >= 0 Then
                Voc &= C
            ElseIf C >= "A"c AndAlso C <= "Z"c Then
                Cons &= C
            End If
        Next
        If _Nome AndAlso Cons.Length > 3 Then Return Cons(0) & Cons(2) & Cons(3)
        Return (Cons & Voc & "XXX").Substring(0, 3)
    End Function

    Private Function Controllo(ByVal _CF As String) As Char
        Dim Somma As Integer = 0
        For I As Integer = 0 To _CF.Length - 1
            Dim V As Integer = If(Char.IsDigit(_CF(I)), AscW(_CF(I)) - AscW("0"c), AscW(_CF(I)) - AscW("A"c))
            ' I pari (0, 2, ...) sono le posizioni dispari del codice
            Somma += If(I Mod 2 = 0, Dispari(V), V)
        Next
        Return ChrW(AscW("A"c) + Somma Mod 26)
    End Function

End Class
End Namespace
