' Lists and edits one kind of document, chosen by the type code passed to the constructor. Each
' document has header rows, detail lines and payment rows, and the header list is filtered by
' document type, year and branch. Load configures the helper objects, picks the first year and
' branch, fills every dataset and builds the filter. Toolbar clicks all go through
' BarMng_ItemClicked. Save runs through ExeUpdate, which stamps the header, adds extra detail
' lines, recalculates payments and writes the data through DataSetSave. It then reloads the data
' and returns to the saved record, and the pIsNew flag carries the new-document state from the New
' button to that save.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports FACTURAprj.Documenti


Namespace FACTURAprj
Partial Public Class PrevProFormFRM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True by the New button and read by ExeUpdate, which uses it to ask for confirmation
    ''' and to assign a document number. It is reset only after a successful save.
    ''' </summary>
    Dim pIsNew As Boolean = False
    Private WithEvents ClientiTableAdapter As FACTURAprj.ClientiDSTableAdapters.ClientiTableAdapter

    Private WithEvents IvaDS As FACTURAprj.IvaDS
    Private WithEvents IvaBindingSource As BindingSource
    Private WithEvents IvaTableAdapter As FACTURAprj.IvaDSTableAdapters.IvaTableAdapter
    Private WithEvents BancheDS As FACTURAprj.BancheDS
    Private WithEvents BancheBindingSource As BindingSource
    Private WithEvents BancheTableAdapter As FACTURAprj.BancheDSTableAdapters.BancheTableAdapter
    Private WithEvents UnMisDS As FACTURAprj.UnMisDS
    Private WithEvents UnMisuraBindingSource As BindingSource
    Private WithEvents UnMisuraTableAdapter As FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter
    Private WithEvents TipoPagamentoDS As FACTURAprj.TipoPagamentoDS
    Private WithEvents TipoPagamentoBindingSource As BindingSource
    Private WithEvents TipoPagamentoTableAdapter As FACTURAprj.TipoPagamentoDSTableAdapters.TipoPagamentoTableAdapter
    Private WithEvents SediDS As FACTURAprj.SediDS
    Private WithEvents SediBindingSource As BindingSource
    Private WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
    Private WithEvents TabScadenzeDS As FACTURAprj.TabScadenzeDS
    Private WithEvents TabScadenzeBindingSource As BindingSource
    Private WithEvents TabScadenzeTableAdapter As FACTURAprj.TabScadenzeDSTableAdapters.TabScadenzeTableAdapter
    Private WithEvents TabDataPanel As DevExpress.XtraTab.XtraTabControl
    Private WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Private WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Private WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents colRifDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colDescRiga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents ColUM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colImpUn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colQuant As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colSconto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colInpNetto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colRifIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colImpIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colTotale As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents TRiga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colNrDocExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Dim pAnnoF As String = ""
    Dim pTipoDoc As Integer = 0
    Dim pSede As Integer = 0
    Dim pFiltTipoDoc As String = ""
    ''' <summary>
    ''' The filter is concatenated in the order pFiltTipoDoc, pFiltAnno, pAnnoF, pFiltSede, pSede.
    ''' With type 4 and branch 1 it reads "TipoDoc =4 AND AnnoDoc = " followed by pAnnoF, then " AND
    ''' RifSede = 1". Each later fragment begins with AND, so the type part must come first.
    ''' </summary>
    Dim pFiltAnno As String = " AND AnnoDoc = "
    Dim pFiltSede As String = " AND RifSede = "
    Dim pFilterString As String = ""


    ''' <summary>
    ''' The type code picks the title: 2 sets "Fatture Proforma" and 4 sets "Preventivi". Any other
    ''' code keeps the designer title but still builds the type filter, which must exist before Load
    ''' applies it.
    ''' </summary>
    Public Sub New(ByVal parmTipoDoc As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        Select Case parmTipoDoc
            Case 2
                TitleLbl.Text = "Fatture Proforma"
            Case 4
                TitleLbl.Text = "Preventivi"
        End Select
        pTipoDoc = parmTipoDoc
        pFiltTipoDoc = "TipoDoc =" & pTipoDoc
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub PrevProFormFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CH = New CommonHLP                          'User control
        DH = New DataCommonHLP
        With CH
            .ActForm = Me                           'Form di dettaglio
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .HasSearch = True
            .HasReport = True
            .TabFormPanel = TabDataPanel
            .FormPanel = MasterDataPanel
            .FormGrid = DataList
            .FormDetailGrid = DettList
            .FormDataNav = DataNav
        End With

        ' The year and branch must be set before GetAllDatasets, because the header filter
        ' concatenates pAnnoF and pSede.
        pAnnoF = DH.GetEleAnni(Me.AnniCombo)                        'Loads combo anni 
        Me.AnniCombo.SelectedIndex = 0
        Me.SediTableAdapter.FillBy(Me.SediDS.Sedi)                  'Carica gestione sedi
        RifSedeLookUpEdit.ItemIndex = 0                             'Set sede attiva
        ' The branch is captured once here, and every filter built in this file uses this stored
        ' value rather than reading the lookup again.
        pSede = Me.RifSedeLookUpEdit.EditValue
        GetAllDatasets()                                            'Fills all table adapters 
        Me.TA.InitEvents()
        Me.DocDettaglioTableAdapter.InitEvents()
        Me.PagamentiTableAdapter.InitEvents()
        CH.SetTitleBar(Me.Width, Me.BtnClose, Me.BtnMin, Me.TitleLbl, Me.AnnoLbl, Me.AnniCombo)
        CH.SetMastDetTabPos()                                       'Set TabPos & MasterDetailPanels
        ' The navigator control is hosted inside the toolbar and inserted at index 0, so it
        ' appears before the existing buttons.
        Me.BarMng.Items.Insert(0, (New System.Windows.Forms.ToolStripControlHost(DataNav)))
        CH.SetDataNav("STD")                                        'Impostazioni per barra navigazione tabella 
        LockCondPagam(True)
        BtnLinkEnab()
        OpenDetailForm()
    End Sub

    ''' <summary>
    ''' The header table is filled and filtered first, then its details and payments, then the
    ''' lookup tables. GetMasterDatasets repeats only the first part.
    ''' </summary>
    Private Sub GetAllDatasets()
        Me.TA.Fill(Me.DS.DocTestata)                            'Riempe i DataSet 
        Me.BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        Me.DocDettaglioTableAdapter.Fill(Me.DS.DocDettaglio)
        Me.PagamentiTableAdapter.Fill(Me.DS.Pagamenti)
        Me.TabScadenzeTableAdapter.Fill(Me.TabScadenzeDS.TabScadenze)
        Me.TipoPagamentoTableAdapter.Fill(Me.TipoPagamentoDS.TipoPagamento)
        Me.UnMisuraTableAdapter.Fill(Me.UnMisDS.UnMisura)
        Me.IvaTableAdapter.Fill(Me.IvaDS.Iva)
        Me.BancheTableAdapter.Fill(Me.BancheDS.Banche)
        Me.ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)        'Regola il Filter su LookUp
    End Sub

    ''' <summary>
    ''' Reloads header, details and payments after a save without touching the lookup tables.
    ''' Constraint checking is suspended before refilling; DataSetSave turns it back on.
    ''' </summary>
    Private Sub GetMasterDatasets()
        Me.DS.EnforceConstraints = False
        Me.TA.Fill(Me.DS.DocTestata)
        Me.BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        Me.DocDettaglioTableAdapter.Fill(Me.DS.DocDettaglio)
        Me.PagamentiTableAdapter.Fill(Me.DS.Pagamenti)
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
                                        Handles BarMng.ItemClicked
        ' Dispatch depends on the toolbar item Name, so items must keep exactly these names.
        ' Unmatched names fall straight through to BtnLinkEnab.
        Dim pButtonName As String = e.ClickedItem.Name
        Select Case pButtonName
            Case "BtnEdit"                                          'Edit Form
                SetDocTypeEdit(pButtonName)                         'Set Document Edit
                DelAddedRows()                                      'DocFactory User control
            Case "BtnNew"                                           'New Record
                ' Because of AndAlso, the document count is tested only when DocLock is set.
                ' Exiting here also skips the BtnLinkEnab call at the end.
                If DocLock AndAlso DataCommonHLP.TestDocCount(pTipoDoc, pAnnoF) Then Exit Sub
                pIsNew = True
                SetDocTypeEdit(pButtonName)
                ' Appending through the navigator creates the new current row first, so the
                ' document number and today's date are written into that row.
                Me.DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                Call DispDocNumber()                                'DocFactory User control
                Me.DataDocDateEdit.EditValue = Now                  'Set current date
            Case "BtnDel"
                ' Deleting commits at once through DataSetSave, so no separate Save is needed.
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                    Me.DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    Call DataSetSave()
                End If
            Case "BtnSave"
                ' A failed check or failed update leaves the form in edit mode; only a successful
                ' update returns to read mode.
                If UpdTest() Then                                   'New documents get a DocN progressive
                    If ExeUpdate() Then                             'Update Document or New doc
                        SetReadMode()
                    End If
                End If
            Case "BtnUndo"
                ' After the navigator cancels the edit, RejectChanges discards pending changes in
                ' every table of the dataset, including detail and payment rows. The grid totals
                ' are then refreshed.
                Me.DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                Me.DS.RejectChanges()
                Me.BandedGridView1.UpdateSummary()
                SetReadMode()
            Case "BtnFilter"
                ActivateFilter1()
                ' Other buttons are disabled only if a filter actually became active.
                If CH.HasFilter Then BtnOtherEnab(False)
            Case "StdSearch"
                ActivateFilter1()
                If CH.HasFilter Then BtnOtherEnab(False)
            Case "BtnFilterUndo"
                CancelFilter()
                BtnOtherEnab(True)
            Case "BtnPreview"
                PrintDoc()
            Case "BtnToggle"
                CH.ShowHideTabList()
                ' When the toggle shows the tab panel, the first tab page is selected.
                If Me.TabDataPanel.Visible Then Me.TabDataPanel.SelectedTabPage = Me.XtraTabPage1
        End Select
        BtnLinkEnab()
    End Sub

    ''' <summary>
    ''' Constraint checks are off before a detail row is appended. The row is appended only when the
    ''' item form reports ToUpdate, so cancelling the form leaves no empty detail row.
    ''' </summary>
    Private Sub BtnNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewItem.Click
        Me.DS.EnforceConstraints = False
        DocDetailsFRM.IsNewItem = True
        ShowItemsForm(pTipoDoc, True, Me.BandedGridView1)
        If LROWS.ToUpdate Then
            Me.DettList.EmbeddedNavigator.Buttons.DoClick(Me.DettList.EmbeddedNavigator.Buttons.Append)
            DocDetailsFRM.ToDoc()
            DocDetailsFRM.Hide()
            Me.BandedGridView1.UpdateCurrentRow()
            Me.BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    Private Sub BtnModItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModItem.Click
        ' Does nothing on an empty grid. Otherwise it follows the same flow as a new item but
        ' without appending, so the focused row is the one changed.
        If Me.BandedGridView1.DataRowCount = 0 Then Exit Sub
        DocDetailsFRM.IsNewItem = False
        ShowItemsForm(pTipoDoc, True, Me.BandedGridView1)
        If LROWS.ToUpdate Then
            DocDetailsFRM.ToDoc()
            DocDetailsFRM.Hide()
            Me.BandedGridView1.UpdateCurrentRow()
            Me.BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    Private Sub BtnDelItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelItem.Click
        ' Ending the edit first commits any pending cell changes before the focused row is
        ' removed. The totals are then recalculated.
        Me.DettList.EmbeddedNavigator.Buttons.DoClick(Me.DettList.EmbeddedNavigator.Buttons.EndEdit)
        Me.DettList.EmbeddedNavigator.Buttons.DoClick(Me.DettList.EmbeddedNavigator.Buttons.Remove)
        Me.BandedGridView1.UpdateTotalSummary()
    End Sub

    Private Sub BandedGridView1_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles BandedGridView1.CustomColumnDisplayText
        ' Zero values in these six columns are shown as blank cells, and Totale keeps showing its
        ' zeros. For example, a line with Sconto 0 displays an empty discount cell.
        If e.Column.FieldName = "InpNetto" Or
            e.Column.FieldName = "Quant" Or e.Column.FieldName = "ImpUn" Or e.Column.FieldName = "Sconto" Or
            e.Column.FieldName = "RifIva" Or e.Column.FieldName = "ImpIva" Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    '*************************************************
    '************* Document Record Update ************
    '*************************************************
    Private Function ExeUpdate() As Boolean
        Dim pRes As Boolean = False
        ' Declining triggers the Undo toolbar item, which re-enters BarMng_ItemClicked and rejects
        ' the changes. Returning False keeps the caller from calling SetReadMode a second time.
        If pIsNew AndAlso MsgHLP.RespQuestion("Registro questo nuovo documento ?", MessageBoxIcon.Question) = DialogResult.No Then
            Me.BarMng.Items("BtnUndo").PerformClick()
            Return pRes
        End If
        BS.Current("TipoDoc") = pTipoDoc
        ' AnnoDoc comes from the document date, not from the selected year combo.
        BS.Current("AnnoDoc") = Year(DataDocDateEdit.EditValue)
        BS.Current("RifSede") = RifSedeLookUpEdit.EditValue
        ' Extra lines and payments must be added before the total is read, so the Totale summary
        ' includes them.
        Call CompletaDoc()                                                      'Create PayMents & Update contents
        BS.Current("ImpTotale") = Me.BandedGridView1.Columns("Totale").SummaryItem.SummaryValue
        pRes = DataSetSave()                                                    'Update and commit data changes
        If pRes Then                                                            'New Document,update PrvPro progressive in DB
            ' The document number is assigned only for a new document and only after a successful
            ' save, using pAnnoF and the current branch.
            If pIsNew Then Call SetDocNumber(pTipoDoc, pAnnoF, RifSedeLookUpEdit.EditValue)
            ' The ID is read before the reload because refilling replaces the rows. Find then
            ' returns the saved record's position so it stays current.
            Dim pDocID As Integer = CInt(BS.Current("IDdoc"))
            GetMasterDatasets()                                                 'Re-fill dataset
            BS.Position = BS.Find("IDdoc", pDocID)                              'Repositions on current pos.
            pIsNew = False
        End If
        Return pRes
    End Function

    Private Sub CompletaDoc()
        ' The client type comes from the RifTipo field of the selected client's row in the lookup
        ' data source, so a client must be selected.
        Dim pTipoCliente As Boolean = CType(Me.RifClienteLookUpEdit.Properties.GetDataSourceRowByKeyValue(Me.RifClienteLookUpEdit.EditValue)("RifTipo"), Boolean)
        Dim DtCalc As DataTable = CommonCalc.GetCalcParm
        CommonCalc.AddExtraItems(BandedGridView1, pTipoCliente, DtCalc) 'Aggiunge costi extra Spese ecc..
        ' Indices 0 and 1 are checked in turn. Each one for which TestDocItems is true gets a new
        ' detail row filled from LROWS at that index.
        For i As Integer = 0 To 1
            If CommonCalc.TestDocItems(i) Then
                Me.DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
                AddDetailItems(i)
            End If
        Next
        ' RefreshPagam runs while the second tab page is selected, and the first page is restored
        ' afterwards.
        TabDataPanel.SelectedTabPage = Me.XtraTabPage2                          'Calcola Pagamenti
        RefreshPagam()
        TabDataPanel.SelectedTabPage = Me.XtraTabPage1
    End Sub

    ''' <summary>
    ''' Copies LROWS columns col2 to col11 at the given index into the focused row, which must be
    ''' the row just appended. The row is then committed and the totals refreshed so ImpTotale sees
    ''' the new amounts.
    ''' </summary>
    Private Sub AddDetailItems(ByVal _IDX As Integer)
        With Me.BandedGridView1
            .SetFocusedRowCellValue("DescRiga", LROWS.col2(_IDX))
            .SetFocusedRowCellValue("RifUms", LROWS.col3(_IDX))
            .SetFocusedRowCellValue("Quant", LROWS.col4(_IDX))
            .SetFocusedRowCellValue("ImpUn", LROWS.col5(_IDX))
            .SetFocusedRowCellValue("Sconto", LROWS.col6(_IDX))
            .SetFocusedRowCellValue("InpNetto", LROWS.col7(_IDX))
            .SetFocusedRowCellValue("RifIva", LROWS.col8(_IDX))
            .SetFocusedRowCellValue("ImpIva", LROWS.col9(_IDX))
            .SetFocusedRowCellValue("Totale", LROWS.col10(_IDX))
            .SetFocusedRowCellValue("TRiga", LROWS.col11(_IDX))
        End With
        Me.BandedGridView1.UpdateCurrentRow()
        Me.BandedGridView1.UpdateTotalSummary()
    End Sub

    Private Function DataSetSave() As Boolean
        Dim pRes As Boolean = True
        ' Reassigning the date from its own text turns the typed value into the edit value before
        ' validation.
        Me.DataDocDateEdit.EditValue = Me.DataDocDateEdit.Text
        Try
            ' The header is written with constraints off. Checking is re-enabled before details
            ' and payments, which are written after the header they belong to. Any exception,
            ' including one from re-enabling constraints, shows the message and returns False.
            Me.DS.EnforceConstraints = False
            Me.Validate()
            Me.BS.EndEdit()
            Me.DocDettaglioBindingSource.EndEdit()
            Me.PagamentiBindingSource.EndEdit()
            Me.TA.Update(Me.DS.DocTestata)
            Me.DS.EnforceConstraints = True
            Me.DocDettaglioTableAdapter.Update(Me.DS.DocDettaglio)
            Me.PagamentiTableAdapter.Update(Me.DS.Pagamenti)
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            pRes = False
        End Try
        Return pRes
    End Function

End Class
End Namespace
