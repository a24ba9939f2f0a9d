' Prints the current receipt and opens the form for its customer. PrintDoc builds a report for the
' current row of BS, names the export file from the document type, number and date, and adds a
' watermark if the paid box is checked. It then shows the report in a modal preview and disposes
' of both. The link button passes the selected customer on and refills the customer table
' afterwards.
Namespace FACTURAprj
Partial Public Class RicevuteFRM
    Inherits System.Windows.Forms.Form

#Region " Standard Code "

    Private Sub PrintDoc()

        If DataList.Visible Then CH.ShowHideStdList()

        Dim PreviewF As New PreviewFRM
        Dim fileName As String
        Dim RepRicevuta As New RicREP
        Dim THISDoc As System.Data.DataRowView

        fileName = ""

        ' Any other type value leaves the prefix empty, so the name starts with the number.
        If pTipoDoc = 5 Then
            fileName = "Ric Fisc. nr. "
        ElseIf pTipoDoc = 6 Then
            fileName = "Ric Sanit. nr. "
        End If

        RepRicevuta.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        RepRicevuta.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open

        If ChkPagato.EditValue = True Then SetTextWatermark(RepRicevuta)

        THISDoc = BS.Current

        RepRicevuta.Parameters("IDF").Value = THISDoc.Item(0)

        ' Slashes become underscores, so number "3/A" gives "Ric Fisc. nr. 3_A del " plus the
        ' date.
        RepRicevuta.ExportOptions.PrintPreview.DefaultFileName = fileName & Replace(TextEdit1.EditValue, "/", "_") & " del " &
                                                                        Format(DataDocDateEdit.EditValue, "dd-MM-yyyy")

        ' The document is built only after the parameter and watermark are set.
        RepRicevuta.CreateDocument()

        PreviewF.DocView.DocumentSource = RepRicevuta

        PreviewF.ShowDialog()
        PreviewF.Dispose()
        RepRicevuta.Dispose()

    End Sub
    Private Sub SetTextWatermark(ByVal _ThisRep As DevExpress.XtraReports.UI.XtraReport)

        With _ThisRep.Watermark
            .Text = "PAGATO"
            .TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
            .Font = New Font(_ThisRep.Watermark.Font.FontFamily, 40)
            .ForeColor = Color.DodgerBlue
            .TextTransparency = 150
            .ShowBehind = False
        End With

    End Sub

    Private Sub LinkClieBtn_Click(sender As System.Object, e As System.EventArgs) Handles LinkClieBtn.Click

        ' clear the instance 
        ClientiFRM.Dispose()

        ' A DBNull selection leaves RequestRow as it was.
        If Not IsDBNull(RifClienteLookUpEdit.EditValue) Then GlobalVar.RequestRow = RifClienteLookUpEdit.EditValue

        MainFRM.GetFormByName("ClientiFRM", Nothing)
        ' Update Row Data
        Me.ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)

    End Sub

#End Region

End Class
End Namespace
