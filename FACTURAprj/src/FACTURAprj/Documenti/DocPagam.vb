' Builds a payment text and a four-character payment code from two lookup editors and an
' end-of-month check box. The constructor stores the controls and immediately resolves their
' selected data rows; only when both resolve is the result written to the shared pStrPagam, which
' otherwise keeps its previous value.
Imports System

Namespace FACTURAprj.Documenti
Class DocPagam

    Private Lk1 As DevExpress.XtraEditors.LookUpEdit
    Private Lk2 As DevExpress.XtraEditors.LookUpEdit
    Private Chk As DevExpress.XtraEditors.CheckEdit
    Private _Row1 As DataRowView
    Private _Row2 As DataRowView
    Public Shared pStrPagam As String = ""

    Public Sub New(ByVal _Lk1 As DevExpress.XtraEditors.LookUpEdit, ByVal _Lk2 As DevExpress.XtraEditors.LookUpEdit, ByVal _Chk As DevExpress.XtraEditors.CheckEdit)
        Lk1 = _Lk1 : Lk2 = _Lk2 : Chk = _Chk
        MakeDocPagam()
    End Sub

    Private Sub MakeDocPagam()
        If PrepPagamStr() Then
            ' mod. come descritto nella revision 2.0.0.0
            pStrPagam = BuildPagamento()
        End If
    End Sub

    ' Funzione che combina gli elementi del pagamento
    Private Function PrepPagamStr() As Boolean
        Dim aStr As String = "", cString As String = "0000", cCPag As String = "", cCScad As String = "", cMese As String = ""
        cString = "0000"

        With Me.Lk1
            _Row1 = .Properties.GetDataSourceRowByKeyValue(.EditValue)
        End With
        With Me.Lk2
            _Row2 = .Properties.GetDataSourceRowByKeyValue(.EditValue)
        End With
        ' Or evaluates both sides; False when either lookup's EditValue has no matching
        ' data-source row.
        If IsNothing(_Row1) Or IsNothing(_Row2) Then Return False
        Return True

    End Function
    Public Function BuildPagamento() As String
        Dim aStr As String = "", nFineMese As Short = 0
        Dim cString As String = "0000", cCPag As String = "", cCScad As String = "", cMese As String = ""
        ' CheckState is stored as a number, so Checked gives 1 and drives both the "f.m." text and
        ' the fourth code character.
        nFineMese = Chk.CheckState
        cString = "0000"
        If Not IsNothing(_Row1) Then
            cCPag = _Row1("DESpag").ToString
            Mid(cString, 1, 1) = _Row1("CODpag").ToString
        End If
        If Not IsNothing(_Row2) Then
            cCScad = _Row2("DesScadenza").ToString
            Mid(cString, 2, 2) = _Row2("CodScadenza").ToString
        End If

        If nFineMese = 1 Then
            cMese = "f.m."
        Else
            If cCScad = "data fattura" Then
                cCScad = ""
                Mid(cString, 2, 2) = "00"
            End If
            If cCScad = "a vista" Then
                Mid(cString, 2, 2) = "00"
                cMese = ""
            Else
                cMese = "d.f."
            End If
        End If
        ' Code layout: position 1 is CODpag, positions 2–3 are CodScadenza (forced to "00" for "a
        ' vista" and "data fattura"), and position 4 is the end-of-month flag. Example: CODpag
        ' "B", CodScadenza "03", box checked gives "B031" with suffix "f.m.".
        Mid(cString, 4, 1) = nFineMese
        If cCPag = "" Then
            aStr = ""
        Else
            ' The result is "description term suffix|code"; an empty payment description yields an
            ' empty string.
            aStr = cCPag & " " & cCScad & " " & cMese & "|" & cString
        End If
        Return aStr
    End Function

End Class
End Namespace
