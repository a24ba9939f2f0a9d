' Validates a document form before saving, opens the customer form and other archive forms,
' recalculates payments for the document chosen in RifNotaLookUpEdit, and prints the current
' record through FattREP in a modal preview. UpdTest is the save gate. RicalPagamA and RicalPagamB
' both resolve the referenced document's IDdoc through the same lookup before delegating to
' CommonCalc.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports FACTURAprj.Documenti

Namespace FACTURAprj
Partial Public Class NotaCredFRM
    Inherits System.Windows.Forms.Form

    Private Function UpdTest() As Boolean
        UpdTest = True
        If IsDBNull(DataDocDateEdit.EditValue) Or _
           IsDBNull(RifClienteLookUpEdit.EditValue) Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire i dati di testata occorrenti", MessageBoxIcon.Warning)
            Return False
        End If
        ' The detail counts as empty only when the grid's total summary renders exactly as this
        ' formatted zero string, trailing space included.
        If BandedGridView1.Columns("Totale").SummaryText = "€ 0,00 " Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire i dati di dettaglio.", MessageBoxIcon.Warning)
            Return False
        End If
        ' Only new documents have their date checked against the document type and site. On
        ' failure the date is cleared, so the user must re-enter it.
        If pIsNew Then
            UpdTest = DataCommonHLP.TestDataDoc(pTipoDoc, _
                                                 DataDocDateEdit.EditValue, RifSedeLookUpEdit.EditValue)
            If Not UpdTest Then DataDocDateEdit.EditValue = DBNull.Value
            Return UpdTest
        End If
        Return UpdTest
    End Function

    Private Sub LinkClieBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkClieBtn.Click
        ' The requested customer travels through GlobalVar.RequestRow rather than a parameter.
        ClientiFRM.Dispose()
        If Not IsDBNull(RifClienteLookUpEdit.EditValue) Then GlobalVar.RequestRow = RifClienteLookUpEdit.EditValue
        MainFRM.GetFormByName("ClientiFRM", Nothing)
        Me.ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)
    End Sub

    Private Sub OpenArc(ByVal _Fname As String)
        MainFRM.GetFormByName(_Fname, Nothing)
    End Sub

    Private Sub RicalPagamA()
        ' The grid total is negated before recalculation, so a total of 150 is passed as -150.
        Dim totimporto As Decimal = (CDbl(BandedGridView1.Columns("Totale").SummaryText)) * (-1)
        Dim rowview As DataRowView = RifNotaLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifNotaLookUpEdit.EditValue)
        Dim idx As Integer = rowview.Item("IDdoc")
        CommonCalc.RicalPagamentiA(idx, totimporto)
    End Sub

    Private Function RicalPagamB() As Boolean
        Dim rowview As DataRowView = RifNotaLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifNotaLookUpEdit.EditValue)
        Dim idx As Integer = rowview.Item("IDdoc")
        Return CommonCalc.RicalPagamentiB(idx)
    End Function

    Private Sub PrintDoc()
        If DataList.Visible = True Then CH.ShowHideTabList()
        Dim myPreview As New PreviewFRM
        Dim myREP As New FattREP
        myREP.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        myREP.ExportOptions.PrintPreview.ActionAfterExport = ActionAfterExport.Open
        myREP.ExportOptions.PrintPreview.DefaultFileName = "NotaCred nr. " & NrDocTextEdit.EditValue & " del " & _
             Format(DataDocDateEdit.EditValue, "dd-MM-yyyy")
        Dim CurRow As DataRowView = BS.Current
        ' The report receives the first column of the binding source's current row as its IDF
        ' parameter.
        myREP.Parameters("IDF").Value = CurRow.Item(0)
        myREP.CreateDocument()
        myPreview.DocView.DocumentSource = myREP
        myPreview.ShowDialog()
        ' The preview and the report are disposed only after the modal dialog closes.
        myPreview.Dispose()
        myREP.Dispose()
    End Sub

End Class
End Namespace
