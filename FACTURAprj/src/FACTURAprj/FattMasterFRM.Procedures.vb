' Edits invoice documents on the form: it saves the header, detail and payment tables, appends
' computed detail lines, and builds payment installments from the payment code and the grid total.
' It also prints the invoice with its due dates and filters the record list. On save, ExeUpdate
' stamps the header and calls CompletaDoc, which appends extra rows and then RefreshPagam to
' rebuild installments. DataSetSave then writes all three tables, and the datasets are reloaded
' with the position restored. Flags such as pIsNew, PagamModified, pScadDs, pFilterString, pAnnoF
' and pSede are shared across these routines. Installment lists come from
' Documenti.Scadenze.pArrScad as "|"-separated entries: 10 date characters followed by the amount.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports FACTURAprj.CommonHLP

Namespace FACTURAprj
Partial Public Class FattMasterFRM
    Inherits Form

    ''' <summary>
    ''' Zero values in these numeric columns are shown as empty cells, so blank detail lines don't
    ''' display a row of zeros.
    ''' </summary>
    Private Sub BandedGridView1_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles BandedGridView1.CustomColumnDisplayText
        If (e.Column.FieldName = "InpNetto" Or e.Column.FieldName = "Quant" Or e.Column.FieldName = "ImpUn" Or
            e.Column.FieldName = "Sconto" Or e.Column.FieldName = "RifIva" Or e.Column.FieldName = "ImpIva") AndAlso e.Value = 0 Then e.DisplayText = ""
    End Sub

#Region "Common Data Procedures"

    ''' <summary>
    ''' When PagamModified is set, the header stamping and CompletaDoc are skipped and only the save
    ''' runs, so installments edited by hand are not overwritten by regenerated ones. Declining the
    ''' confirmation for a new document clicks Undo and returns False.
    ''' </summary>
    Private Function ExeUpdate() As Boolean
        Dim RetVal As Boolean = False, IDX As Integer
        If Not PagamModified Then
            If pIsNew AndAlso MsgHLP.RespQuestion("Registro questo nuovo documento ?", MessageBoxIcon.Question) = DialogResult.No Then
                BarMng.Items("BtnUndo").PerformClick() : Return RetVal
            End If

            ' AnnoDoc is taken from the year part of the document date, so the date must already
            ' hold a valid value here.
            BS.Current("TipoDoc") = pTipoDoc : BS.Current("AnnoDoc") = Year(CDate(DataDocDateEdit.EditValue)) : BS.Current("RifSede") = RifSedeLookUpEdit.EditValue
            ' ImpTotale is read only after CompletaDoc, so the grid summary already includes any
            ' extra rows it appended.
            CompletaDoc() : BS.Current("ImpTotale") = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue
        End If
        RetVal = DataSetSave()
        If RetVal Then
            ' A number is assigned only after a successful save, and only for new documents.
            If pIsNew Then Documenti.DocNum.SetDocNumber(pTipoDoc, pAnnoF, RifSedeLookUpEdit.EditValue)
            ' IDdoc is captured before reloading, because the reload clears the dataset and loses
            ' the current position; Find then returns BS to the saved record.
            IDX = BS.Current("IDdoc")
            ' The reload uses whichever source is currently shown: the due-date dataset when
            ' pScadDs is set, otherwise the master datasets.
            If pScadDs Then GetScadDatasets() Else GetMasterDatasets()
            BS.Position = BS.Find("IDdoc", IDX) : pIsNew = False : PagamModified = False
        End If
        Return RetVal
    End Function

#End Region

#Region "Fatture Maniutenzione Dettaglio"

    ''' <summary>
    ''' IsPa comes from the RifTipo field of the selected client row, so a client must be selected.
    ''' Indices 0 and 1 are each tested, so at most two rows are appended. Each one goes through the
    ''' navigator's Append and is then filled by AddDetailItems.
    ''' </summary>
    Private Sub CompletaDoc()
        Dim IsPa As Boolean = CType(RifClienteLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifClienteLookUpEdit.EditValue), DataRowView)("RifTipo")
        Dim DtCalc As DataTable = Documenti.CommonCalc.GetCalcParm, IDX As Integer
        Documenti.CommonCalc.AddExtraItems(Me.BandedGridView1, IsPa, DtCalc)

        For IDX = 0 To 1
            If Not Documenti.CommonCalc.TestDocItems(IDX) Then Continue For
            DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
            AddDetailItems(IDX)
        Next

        ' The payments page is enabled just long enough to select it and run RefreshPagam, then
        ' disabled again, and the view returns to the first page.
        TabDataPanel.TabPages(1).PageEnabled = True
        TabDataPanel.SelectedTabPage = XtraTabPage2 : RefreshPagam() : TabDataPanel.TabPages(1).PageEnabled = False
        TabDataPanel.SelectedTabPage = XtraTabPage1
    End Sub

    ''' <summary>
    ''' Fills the focused row, which is the one just appended, from the _IDX-th entry of each
    ''' GlobalVar.LROWS column. The row is committed and the total summary refreshed so that later
    ''' reads of the Totale summary include it.
    ''' </summary>
    Private Sub AddDetailItems(_IDX As Integer)
        With BandedGridView1
            .SetFocusedRowCellValue("DescRiga", GlobalVar.LROWS.col2(_IDX))
            .SetFocusedRowCellValue("RifUms", GlobalVar.LROWS.col3(_IDX))
            .SetFocusedRowCellValue("Quant", GlobalVar.LROWS.col4(_IDX))
            .SetFocusedRowCellValue("ImpUn", GlobalVar.LROWS.col5(_IDX))
            .SetFocusedRowCellValue("Sconto", GlobalVar.LROWS.col6(_IDX))
            .SetFocusedRowCellValue("InpNetto", GlobalVar.LROWS.col7(_IDX))
            .SetFocusedRowCellValue("RifIva", GlobalVar.LROWS.col8(_IDX))
            .SetFocusedRowCellValue("ImpIva", GlobalVar.LROWS.col9(_IDX))
            .SetFocusedRowCellValue("Totale", GlobalVar.LROWS.col10(_IDX))
            .SetFocusedRowCellValue("TRiga", GlobalVar.LROWS.col11(_IDX))
        End With
        BandedGridView1.UpdateCurrentRow() : BandedGridView1.UpdateTotalSummary()
    End Sub

#End Region

#Region "Docdate Validation"

    ''' <summary>
    ''' Assigning Text to EditValue commits a date that was typed but not yet posted. The header is
    ''' written first with constraints off; constraints are re-enabled before the detail and payment
    ''' tables, which follow the header. Any exception is reported through DbErr and makes the
    ''' result False.
    ''' </summary>
    Private Function DataSetSave() As Boolean
        Dim RetVal As Boolean = True
        DataDocDateEdit.EditValue = DataDocDateEdit.Text
        Try
            DS.EnforceConstraints = False
            Validate()
            BS.EndEdit() : DocDettaglioBindingSource.EndEdit() : PagamentiBindingSource.EndEdit()
            TA.Update(DS.DocTestata) : DS.EnforceConstraints = True
            DocDettaglioTableAdapter.Update(DS.DocDettaglio) : PagamentiTableAdapter.Update(DS.Pagamenti)
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message) : RetVal = False
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' A date rejected by TestDataDoc for this document type and branch is cleared to DBNull, which
    ''' CreateDetailScadFatt later refuses.
    ''' </summary>
    Private Sub DataDocDateEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles DataDocDateEdit.Closed
        If DataDocDateEdit.Properties.ReadOnly Then Return
        If Not DataCommonHLP.TestDataDoc(pTipoDoc, DataDocDateEdit.EditValue, RifSedeLookUpEdit.EditValue) Then DataDocDateEdit.EditValue = DBNull.Value
    End Sub

#End Region

#Region "Scadenze Maniutenzione Dettaglio"

    ''' <summary>
    ''' If the installment lookup shows no text after the payment type is chosen, its value is
    ''' cleared and the end-of-month option is unchecked.
    ''' </summary>
    Private Sub TiPagLookUp_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles TiPagLookUp.Closed
        If ScadLookUp.Text = "" Then ScadLookUp.EditValue = Nothing : ChkFineMese.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Nothing happens when the total is zero and no payment code is set. The payment description
    ''' and optional code are read from the shared pStrPagam after DocPagam is built; "desc|code"
    ''' fills both fields, "desc" alone fills only FopaDes. Installments are rebuilt only when the
    ''' total is positive.
    ''' </summary>
    Private Sub RefreshPagam()
        Dim arr() As String
        If (BandedGridView1.Columns("Totale").SummaryItem.SummaryValue = 0) And IsDBNull(PagCod.EditValue) Then Exit Sub

        Dim pag As New Documenti.DocPagam(TiPagLookUp, ScadLookUp, ChkFineMese), pagstr As String = Documenti.DocPagam.pStrPagam
        arr = Split(pagstr, "|") : FopaDes.EditValue = arr(0) : If arr.Length > 1 Then PagCod.EditValue = arr(1)
        If BandedGridView1.Columns("Totale").SummaryItem.SummaryValue > 0 Then
            If BandedGridView3.RowCount > 0 Then DeleteDetailScadFatt()
            If pagstr <> "" Then CreateDetailScadFatt()
        End If : TabDataPanel.SelectedTabPage = XtraTabPage1
    End Sub

    ''' <summary>
    ''' The loop bound is taken once, so with 3 rows it removes three times, each time the row that
    ''' is focused after the previous removal.
    ''' </summary>
    Sub DeleteDetailScadFatt()
        Dim I As Integer
        PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.First)

        For I = 0 To BandedGridView3.RowCount - 1
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.EndEdit)
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.Remove)
        Next : BandedGridView3.UpdateTotalSummary()
    End Sub

    ''' <summary>
    ''' Needs a document date. Each entry's first 10 characters become DataScad, and the rest
    ''' becomes both Importo and ImpResiduo, since nothing has been paid yet. For example, an entry
    ''' ending in "150.00" gives 150.00 for both.
    ''' </summary>
    Sub CreateDetailScadFatt()
        If IsDBNull(DataDocDateEdit.EditValue) Then _
                MsgHLP.MakeMessage("Attenzione ! Inserire la data del documento.", MessageBoxIcon.Exclamation) : Exit Sub
        Dim Sdata As String = DataDocDateEdit.EditValue, CodPag As String = PagCod.EditValue, ImpTot As Double = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue
        Dim Scad As New Documenti.Scadenze(Sdata, CodPag, ImpTot), arrScad() As String = Split(Documenti.Scadenze.pArrScad, "|"), IDXMAX As Integer, I As Integer
        IDXMAX = arrScad.Count : BandedGridView3.MoveFirst()
        For I = 0 To IDXMAX - 1
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.Append)
            BandedGridView3.SetFocusedRowCellValue("DataScad", arrScad(I).Substring(0, 10))
            BandedGridView3.SetFocusedRowCellValue("Importo", arrScad(I).Substring(10))
            BandedGridView3.SetFocusedRowCellValue("ImpResiduo", arrScad(I).Substring(10))
            BandedGridView3.UpdateCurrentRow() : BandedGridView3.MoveNext()
        Next : BandedGridView3.UpdateSummary()
    End Sub

    ''' <summary>
    ''' Posting the check editor at once makes CellValueChanged fire on the click instead of when
    ''' the cell loses focus.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        BandedGridView3.PostEditor()
    End Sub


    ''' <summary>
    ''' Recomputes a row's paid and residual amounts, using the column caption to decide the case;
    ''' null Importo or ImpAccred count as 0. Checking Pagato sets paid to Importo − ImpAccred and
    ''' residual to 0, and unchecking reverses this. Editing the paid amount gives residual =
    ''' Importo − ImpPagato − ImpAccred, for example 500 − 200 − 100 = 200.
    ''' </summary>
    Private Sub BandedGridView3_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles BandedGridView3.CellValueChanged
        If e.Column.Caption = "Pagato" Or e.Column.Caption = "Importo pagato" Then
            Dim ImpTot As Decimal, ImpAcc As Decimal, ImpPag As Decimal
            ImpTot = CommonHLP.TestNullDecimal(BandedGridView3.GetRowCellValue(e.RowHandle, BandedGridView3.Columns("Importo")).ToString, 0)
            ImpAcc = CommonHLP.TestNullDecimal(BandedGridView3.GetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpAccred")).ToString, 0)

            If e.Column.Caption = "Pagato" Then
                If e.Value = True Then
                    ImpPag = ImpTot - ImpAcc : BandedGridView3.SetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpPagato"), ImpPag)
                    BandedGridView3.SetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpResiduo"), 0)
                Else
                    BandedGridView3.SetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpPagato"), 0)
                    BandedGridView3.SetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpResiduo"), ImpTot - ImpAcc)
                End If
            Else
                ImpPag = BandedGridView3.GetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpPagato"))
                BandedGridView3.SetRowCellValue(e.RowHandle, BandedGridView3.Columns("ImpResiduo"), ImpTot - ImpPag - ImpAcc)
            End If
            BandedGridView3.UpdateCurrentRow() : BandedGridView3.UpdateSummary()
        End If
    End Sub

    ''' <summary>
    ''' Any edit in the installments grid sets PagamModified, which makes ExeUpdate skip header
    ''' recalculation and installment regeneration.
    ''' </summary>
    Private Sub BandedGridView3_CellValueChanging(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles BandedGridView3.CellValueChanging
        PagamModified = True
    End Sub

#End Region

#Region "Print Procedures"

    Private Sub PrintDoc()
        If DataList.Visible Then CH.ShowHideTabList()
        Dim imax As Integer, dte As String = DataDocDateEdit.EditValue, pag As String = PagCod.EditValue, tot As Double = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue

        Dim PreView As New PreviewFRM, rowV As DataRowView
        Dim Rr As New FattREP, ctrD, ctrI As DevExpress.XtraReports.UI.XRControlCollection, xx As DevExpress.XtraReports.UI.XRControl, Scad As New Documenti.Scadenze(dte, pag, tot)
        Dim arr() As String = Split(Documenti.Scadenze.pArrScad, "|") : imax = arr.Count : ctrD = Rr.DateRow.Controls : ctrI = Rr.ImpRow.Controls
        For I As Integer = 0 To imax - 1
            ' Cerchiamo le date
            For Each xx In ctrD : If xx.Name = "Dscad" & I.ToString Then xx.Text = arr(I).Substring(0, 10)
            Next ' Cerchiamo gli importi
            For Each xx In ctrI : If xx.Name = "Iscad" & I.ToString Then xx.Text = Format(arr(I).Substring(10), "Currency")
            Next
        Next
        Rr.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False : Rr.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open
        ' Slashes in the document number are replaced with underscores so the number can be used
        ' in the export file name. The "PAGATO" watermark is applied when the installment code is
        ' "00".
        Rr.ExportOptions.PrintPreview.DefaultFileName = "Fatt nr. " & Replace(CType(NrDocTextEdit.EditValue, String), "/", "_") & " del " & _
            Format(DataDocDateEdit.EditValue, "dd-MM-yyyy") : If ScadLookUp.EditValue = "00" Then SetTextWatermark(Rr)

        ' The report's IDF parameter is taken from the first column of the current header row.
        ' Both the preview form and the report are disposed once the dialog closes.
        rowV = CType(BS.Current, DataRowView) : Rr.Parameters("IDF").Value = rowV(0) : Rr.CreateDocument()
        PreView.DocView.DocumentSource = Rr : PreView.ShowDialog() : PreView.Dispose() : Rr.Dispose()
    End Sub

    ''' <summary>
    ''' Draws "PAGATO" diagonally at 40 points in the report's existing watermark font family,
    ''' semi-transparent and in front of the content.
    ''' </summary>
    Private Sub SetTextWatermark(ByVal _ThisRep As DevExpress.XtraReports.UI.XtraReport)
        With _ThisRep
            .Watermark.Text = "PAGATO" : .Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
            .Watermark.Font = New System.Drawing.Font(_ThisRep.Watermark.Font.FontFamily, 40)
            .Watermark.ForeColor = Color.DodgerBlue : .Watermark.TextTransparency = 150 : .Watermark.ShowBehind = False
        End With
    End Sub

#End Region

#Region "Filter Procedures"

    ''' <summary>
    ''' An empty filter string from the search dialog leaves the list unchanged. Otherwise the
    ''' string becomes the BS filter, and the navigator text turns red and is marked as filtered.
    ''' </summary>
    Private Sub ActivateFilter1()
        Dim SRCF As New FattSrc1FRM(pTipoDoc)
        Try : FACTURAprj.MainFRM.SetStyleController(SRCF, MainFRM.DefStyleController) : SRCF.ShowDialog()
        Catch ex As ApplicationException : MsgHLP.MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Error)
        End Try
        pFilterString = SRCF.FilterString : SRCF.Dispose() : Select Case pFilterString
            Case "" : Exit Sub
            Case Else
                BS.Filter = pFilterString : DataNav.TextStringFormat = "Rec. {0} di {1} (FILTRATI)" : DataNav.ForeColor = Color.Firebrick
                With CH : .HasFilter = True : .SetDataNav("STD") : End With
        End Select
    End Sub
    ''' <summary>
    ''' When the dialog asks for a new dataset, the due-date data is reloaded, column 7 is
    ''' relabelled, and any returned filter is applied. The navigator is highlighted whenever
    ''' CH.HasFilter is set, which may also remain from an earlier filter.
    ''' </summary>
    Private Sub ActivateFilter2()
        Dim SRCF As New FattSrc2Frm
        Try : FACTURAprj.MainFRM.SetStyleController(SRCF, MainFRM.DefStyleController) : SRCF.ShowDialog()
        Catch ex As ApplicationException : MsgHLP.MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Error)
        End Try : pScadDs = SRCF.NewDs
        If pScadDs Then
            BS.RemoveFilter() : DS.Clear() : BS.ResetBindings(True) : GetScadDatasets()
            With BandedGridView2.Columns(7) : .Caption = "Pagamenti scaduti" : .AppearanceHeader.ForeColor = Color.Red : End With
            If SRCF.FilterString.Length > 0 Then BS.Filter = SRCF.FilterString
            CH.HasFilter = True
        End If
        SRCF.Dispose()

        If CH.HasFilter Then
            DataNav.TextStringFormat = "Rec. {0} di {1} (FILTRATI)" : DataNav.ForeColor = Color.Firebrick : CH.SetDataNav("STD")
        End If
    End Sub
    ''' <summary>
    ''' dflt is never assigned, so the column 7 header colour goes back to an empty colour. The
    ''' master datasets are reloaded with constraints enforced.
    ''' </summary>
    Private Sub CancelFilter()
        Dim dflt As Color : BS.RemoveFilter() : DataNav.TextStringFormat = "Rec. {0} di {1}" : DataNav.ForeColor = Color.Black
        With CH : .HasFilter = False : .SetDataNav("STD") : End With : pFilterString = "" : With BandedGridView2.Columns(7) : .Caption = "Residuo" : .AppearanceHeader.ForeColor = dflt : End With
        AnniCombo.Visible = True : RifSedeLookUpEdit.Visible = True
        DS.Clear() : DS.EnforceConstraints = True : GetMasterDatasets()
    End Sub

    ''' <summary>
    ''' Header rows come from FillNew and constraints stay off after the fill; DataSetSave turns
    ''' them back on during a save.
    ''' </summary>
    Private Sub GetScadDatasets()
        DS.Clear() : DS.EnforceConstraints = False : TA.FillNew(DS.DocTestata)
        DocDettaglioTableAdapter.Fill(DS.DocDettaglio) : PagamentiTableAdapter.Fill(DS.Pagamenti)
    End Sub

#End Region

#Region "Evnti ex-bnding position"

    ''' <summary>
    ''' The branch and year handlers build the same filter expression, so changing either one keeps
    ''' the other criterion in place.
    ''' </summary>
    Private Sub RifSedeLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles RifSedeLookUpEdit.EditValueChanged
        pSede = RifSedeLookUpEdit.EditValue : BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede : CH.SetDataNav("STD")
    End Sub

#End Region

    ''' <summary>
    ''' Double-clicking the list toggles between the list and the detail tabs, and opens the first
    ''' tab when the details are shown.
    ''' </summary>
    Private Sub DataList_DoubleClick(sender As Object, e As EventArgs) Handles DataList.DoubleClick
        CH.ShowHideTabList() : If TabDataPanel.Visible Then TabDataPanel.SelectedTabPage = XtraTabPage1
    End Sub

    ''' <summary>
    ''' The year chosen in the combo is stored in pAnnoF, so DocNum.SetDocNumber and the filter both
    ''' use it.
    ''' </summary>
    Private Sub AnniCombo_EditValueChanged(sender As Object, e As EventArgs) Handles AnniCombo.EditValueChanged
        Dim AnniEdit As DevExpress.XtraEditors.ComboBoxEdit = sender : pAnnoF = AnniEdit.EditValue.ToString() : BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede : CH.SetDataNav("STD")
    End Sub

End Class
End Namespace
