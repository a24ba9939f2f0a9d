Imports System

Namespace FACTURAprj.Documenti
''' <summary>
''' Splits a total into up to six due dates using the four-character code from DocPagam. The result
''' is held in shared pArrScad.
''' </summary>
Class Scadenze

    Private DocDate As Date, strCpag As String, dblTot As Double
    Public Shared pArrScad As String

    Public Sub New(ByVal _DocDate As Date, ByVal _strCpag As String, ByVal _dblTot As Double)
        DocDate = _DocDate : strCpag = _strCpag : dblTot = _dblTot
        MakeScadenze()
    End Sub

    Private Sub MakeScadenze()

        Dim dtRif As Date, n As Integer, nScad As Integer, nMese1 As Integer
        Dim dblImpAt(6) As Double, i As Integer
        Dim dblInc As Double, nNumScad As Integer
        Dim dblScad As Double
        Dim pArrDate(6) As Date

        ' Round-tripping through the short date string drops any time part.
        dtRif = Nothing : DocDate = DocDate.ToShortDateString
        For n = 0 To 5
            dblImpAt(n) = 0.0 : pArrDate(n) = Nothing
        Next

        ' Term code 00 gives one due date, either the document date or its month end. nScad stays
        ' 0 here, so the full total stays in slot 0.
        If Mid(strCpag, 2, 1) = "0" And Mid(strCpag, 3, 1) = "0" Then
            ' pagamento a vista oppure a 30gg DF o 30gg FM
            If Right(strCpag, 1) = "1" Then
                pArrDate(0) = Fine_Mese(DocDate)
            Else
                pArrDate(0) = DocDate
            End If
            dblImpAt(0) = dblTot
            nScad = 0
        Else
            ' Determino la data di scadenza in base alla indicazione del campo ScadOneMese
            If Mid(strCpag, 2, 1) = "0" Then
                Dim cOneMonthElab As String = Mid(strCpag, 3, 1)
                Select Case cOneMonthElab
                    Case "2"
                        ' 15 gg DF
                        pArrDate(0) = DateAdd("d", 15, DocDate)
                    Case "3"
                        '1 mese DF
                        pArrDate(0) = DateAdd("m", 1, DocDate)
                    Case "4"
                        ' 1 mese e 15 gg DF
                        pArrDate(0) = DateAdd("m", 1, DocDate)
                        pArrDate(0) = DateAdd("d", 15, pArrDate(0))
                    Case "5"
                        ' 2 mese DF
                        pArrDate(0) = DateAdd("m", 2, DocDate)
                    Case "6"
                        ' 2 mese e 15 gg DF
                        pArrDate(0) = DateAdd("m", 2, DocDate)
                        pArrDate(0) = DateAdd("d", 15, pArrDate(0))
                    Case "7"
                        ' 3 mese DF
                        pArrDate(0) = DateAdd("m", 3, DocDate)
                    Case "8"
                        ' 4 mese DF
                        pArrDate(0) = DateAdd("m", 4, DocDate)
                    Case "9"
                        ' 5 mese DF
                        pArrDate(0) = DateAdd("m", 5, DocDate)
                End Select
                ' leggo se eventualmente è fine mese
                If Right(strCpag, 1) = "1" Then pArrDate(0) = Fine_Mese(pArrDate(0))

                dblImpAt(0) = dblTot
                nScad = 1
            Else
                ' estraggo il numero di scadenze
                nScad = Mid(strCpag, 2, 1)
                If nScad > 0 Then
                    ' Se fine mese sempre presente nella prima scadenza
                    nNumScad = Mid(strCpag, 3, 1)
                    pArrDate(0) = DateAdd("m", nNumScad, DocDate)
                End If

                nMese1 = 1
                ' Prepara lo scadenziario
                For i = 1 To nScad - 1
                    pArrDate(i) = DateAdd("m", nMese1, pArrDate(0))
                    nMese1 = nMese1 + 1
                Next
                ' Modifica del 27/12/2002
                ' Corregge le date e le sostituisce con i fine mese
                If Right(strCpag, 1) = "1" Then
                    For i = 0 To nScad - 1
                        pArrDate(i) = Fine_Mese(pArrDate(i))
                    Next
                End If
                ' Fine Modifica
            End If
        End If

        dblInc = 0.0 : dblScad = 0.0
        ' Ricava l'importo delle scadenze
        If nScad > 0 Then
            ' The instalment is truncated to cents, and only a positive remainder goes to the last
            ' one. For example, 100.00 / 3 gives 33.33, 33.33 and 33.34.
            dblInc = dblTot / nScad
            dblInc = Int(dblInc * 100) / 100
            dblScad = dblTot - (dblInc * nScad)
            ' Crea il vettore dell'importo ratei
            For i = 0 To nScad - 1
                dblImpAt(i) = dblInc
            Next
            ' Vincola l'eventuale resto all'ultima scadenza
            If dblScad > 0.0 Then
                dblImpAt(nScad - 1) = dblImpAt(nScad - 1) + dblScad
            End If
        End If
        ' Modifica 19/1/2001 e 23/1/2001
        ' Fornitura al campo note della documentazione delle scadenze di pagamento
        ' Pronto per esplosione da visualizzare nella V3.0
        ' Lo stesso campo é utilizato x trasferire i vettori data e importo delle scadenze
        ' Il separatore é il |
        pArrScad = ""
        ' Only slots 0–5 are written. Unset dates equal Nothing and are skipped. Each date is
        ' followed directly by its amount, and entries are joined by "|".
        For i = 0 To 5
            If pArrDate(i).CompareTo(dtRif) <> 0 Then
                If pArrScad <> "" Then pArrScad = pArrScad & "|"
                pArrScad = pArrScad & pArrDate(i).ToShortDateString
            End If
            If dblImpAt(i) <> 0.0 Then
                pArrScad = pArrScad & Format(dblImpAt(i), "#,##0.00")
            End If
        Next

    End Sub


    '************************************************************
    Private Function Fine_Mese(ByVal aDate As Date) As Date
        '************************************************************
        ' Torna la data di fine mese

        Dim aFDom As String, n As Date, aFine As Date
        ' The first of the month is built as a day-first string and parsed by CDate, so the result
        ' depends on the current culture. A February date in a leap year gives the 29th.
        aFDom = "01" & "/" & Month(aDate) & "/" & Year(aDate)
        n = CDate(aFDom)
        n = DateAdd("m", 1, n)
        aFine = DateAdd("d", -1, n)
        Return aFine
    End Function

End Class
End Namespace
