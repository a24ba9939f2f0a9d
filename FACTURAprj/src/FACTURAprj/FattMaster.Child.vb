' Drives a document master form built on header, detail and payment tables. On load it sets up a
' shared CommonHLP helper with this form's binding source, grids, panels and navigator, picks the
' first year and site, and fills the document and lookup tables. The year and site chosen on load
' feed the BS filter string, so they must be set before any data is loaded. Toolbar clicks reach
' BarMng_ItemClicked, which switches on the item's Name and moves the form between read, edit,
' new, payment and filter states. Detail rows are added or changed through the DocDetailsFRM
' default instance and then written back into the banded grid, whose totals are recomputed after
' each change.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraGrid.Columns

Namespace FACTURAprj
Partial Public Class FattMasterFRM
    Inherits System.Windows.Forms.Form

    'Variabili di lettura dataset secondari
    Private WithEvents IvaDS As IvaDS
    ''' <summary>
    ''' Lookup sources for units, payment types, sites and due-date tables. GetAllDatasets fills
    ''' them once on load, while GetMasterDatasets refills only the header, detail and payment
    ''' tables.
    ''' </summary>
    Private WithEvents UnMisDS As UnMisDS
    Private WithEvents UnMisuraBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents UnMisuraTableAdapter As FACTURAprj.UnMisDSTableAdapters.UnMisuraTableAdapter
    Private WithEvents TipoPagamentoDS As TipoPagamentoDS
    Private WithEvents TipoPagamentoBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents TipoPagamentoTableAdapter As FACTURAprj.TipoPagamentoDSTableAdapters.TipoPagamentoTableAdapter
    Private WithEvents SediDS As SediDS
    Private WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents SediTableAdapter As FACTURAprj.SediDSTableAdapters.SediTableAdapter
    Private WithEvents TabScadenzeDS As TabScadenzeDS
    Private WithEvents TabScadenzeBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents TabScadenzeTableAdapter As FACTURAprj.TabScadenzeDSTableAdapters.TabScadenzeTableAdapter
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
    ''' <summary>
    ''' Binding source over the header rows. It is handed to CH on load, filtered by year and site
    ''' in both fill methods, and read through Current("NrDoc") when deleting.
    ''' </summary>
    Private WithEvents BS As System.Windows.Forms.BindingSource

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    Private WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Private WithEvents DocDettaglioTableAdapter As FACTURAprj.FattMasterDSTableAdapters.DocDettaglioTableAdapter
    Private WithEvents PagamentiTableAdapter As FACTURAprj.FattMasterDSTableAdapters.PagamentiTableAdapter
    Private WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents IvaBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents IvaTableAdapter As FACTURAprj.IvaDSTableAdapters.IvaTableAdapter
    Private WithEvents colNrDocExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

    ''' <summary>
    ''' Order matters here: pAnnoF and pSede must be set before GetAllDatasets, because it builds
    ''' the BS filter from them.
    ''' </summary>
    Private Sub FattMasterFRM_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        'Inizializza classe che gestisce parametri comuni
        CH = New CommonHLP
        DH = New DataCommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng

            'Parametri standard da settare prima chiamata Funz. Configuraz.
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .HasSearch = True
            .HasReport = True

            'Rif. tabPanel
            .TabFormPanel = TabDataPanel
            '''''''''''''''
            'Rif. Controlli
            .FormPanel = MasterDataPanel
            .FormGrid = DataList
            .FormDetailGrid = DettList
            .FormDataNav = DataNav
            '''''''''''''''
        End With
        'Seleziona ultimo anno disponibile nel combo
        pAnnoF = DH.GetEleAnni(AnniCombo)
        AnniCombo.SelectedIndex = 0
        'Riempie ds sedi per associazione doc multisede
        Me.SediTableAdapter.FillBy(Me.SediDS.Sedi)
        'Seleziona prima sede doc
        RifSedeLookUpEdit.ItemIndex = 0
        ' pSede is read after ItemIndex 0 is set, so it holds the first site's value from the
        ' lookup; that value is then appended to the BS filter.
        pSede = CType(RifSedeLookUpEdit.EditValue, Integer)
        'Carica datasets liste
        GetAllDatasets()
        'HLP classi derivate
        TA.InitEvents()
        DocDettaglioTableAdapter.InitEvents()
        PagamentiTableAdapter.InitEvents()
        'Esegue dimens. e locaz. barra tit. e aggiorn. label
        With CH
            .SetTitleBar(Me.Width, BtnClose, BtnMin, TitleLbl, AnnoLbl, AnniCombo)
            'Traslate tabb. detail list
            .SetMastDetTabPos()
            'Carica posizioni tasti menu nav.
            BarMng.Items.Insert(0, New System.Windows.Forms.ToolStripControlHost(DataNav))
            'Setta btn datanavigation
            CH.SetDataNav("STD")
        End With

        'Disabilita btn pagam
        BtnPagEditEnab(False)
        'Disabilita condiz. pagamento
        LockCondPagam(True)
        'Crea lista  x udpate link
        BtnLinkEnab()
        'Avviso preload doc detail
        FACTURAprj.Documenti.DetailForm.OpenDetailForm()

    End Sub

    Private Sub GetAllDatasets()

        TA.Fill(DS.DocTestata)
        ' The filter is plain string concatenation of each fragment with its value: the type
        ' fragment, then the year fragment with pAnnoF, then the site fragment with pSede. The
        ' master list therefore shows only headers for the chosen year and site.
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        DocDettaglioTableAdapter.Fill(DS.DocDettaglio)
        PagamentiTableAdapter.Fill(DS.Pagamenti)
        TabScadenzeTableAdapter.Fill(Me.TabScadenzeDS.TabScadenze)
        TipoPagamentoTableAdapter.Fill(Me.TipoPagamentoDS.TipoPagamento)
        UnMisuraTableAdapter.Fill(Me.UnMisDS.UnMisura)
        IvaTableAdapter.Fill(Me.IvaDS.Iva)
        BancheTableAdapter.Fill(Me.BancheDS.Banche)
        ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)

    End Sub

    Private Sub GetMasterDatasets()

        ' Constraints are switched off first, so the header table can be refilled while detail and
        ' payment rows still refer to it, and relation checks do not fail between the separate
        ' Fill calls.
        DS.EnforceConstraints = False
        TA.Fill(DS.DocTestata)
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        DocDettaglioTableAdapter.Fill(DS.DocDettaglio)
        PagamentiTableAdapter.Fill(DS.Pagamenti)

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked

        ' Dispatches on the ToolStrip item's Name. The final BtnLinkEnab runs after every case,
        ' except when BtnNew or BtnDel leaves early through Exit Sub.
        Dim clickedMenuVar As String = e.ClickedItem.Name
        Select Case clickedMenuVar
            Case "BtnEdit"
                SetDocTypeEdit(clickedMenuVar)
                'Cancella unitamente le righe del doc aggiunto
                DelAddedRows()
                ' The payments tab (page 1) stays disabled while a header is being edited; only
                ' BtnPagam enables it.
                TabDataPanel.TabPages(1).PageEnabled = False
            Case "BtnNew"
                If DocLock Then
                    ' When DocLock is set, a True result from TestDocCount stops a new document
                    ' from being created for this type and year.
                    If DataCommonHLP.TestDocCount(pTipoDoc, pAnnoF) Then Exit Sub
                End If
                pIsNew = True
                SetDocTypeEdit(clickedMenuVar)
                ' Append runs first, so the number and the current date go into the new row, which
                ' is now current.
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                DispDocNumber()
                DataDocDateEdit.EditValue = Now
                TabDataPanel.TabPages(1).PageEnabled = False
            Case "BtnDel"
                'Test consistenza eliminazione (No rotture sequenza)
                If DataCommonHLP.TestLastDoc(pTipoDoc, BS.Current("NrDoc"), pAnnoF, pSede) = False Then Exit Sub
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    'Cancella anche eventuale secondo ds
                    If DataSetSave() Then
                        'Aggiorna tabella size x rinumerazione doc
                        DataCommonHLP.RefreshLastNr(pTipoDoc, pAnnoF, pSede)
                    End If
                End If

            Case "BtnSave"
                'Va in EndEdit x inserire btn save sempre abilitato (x test no chg)
                If UpdTest() Then
                    If ExeUpdate() Then
                        SetReadMode()
                    End If
                End If

            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' RejectChanges covers the whole DS, so header, detail and payment edits are all
                ' dropped, and the grid summary is refreshed to match.
                DS.RejectChanges()
                BandedGridView1.UpdateSummary()
                SetReadMode()

            Case "BtnPagam"

                ' When there are no header rows, the click does nothing.
                If Me.BS.Count > 0 Then
                    'Va in EndEdit x inserire btn save sempre abilitato (x test no chg)
                    CH.SetDataNav("BtnEdit")
                    BarMng.Items("BtnPagam").Enabled = False
                    'ScadDSview verrà popolato al change tab
                    TabDataPanel.TabPages(1).PageEnabled = True
                    ' The header panel and the other buttons are locked, and the list is hidden if
                    ' it is shown, so only the payments tab stays active.
                    MasterDataPanel.Enabled = False
                    If DataList.Visible Then
                        CH.ShowHideTabList()
                    End If
                    BtnOtherEnab(False)
                    TabDataPanel.SelectedTabPageIndex = 1
                    BtnPagEditEnab(True)
                End If


            Case "BtnFilter"
                ' For document type 1 the filter button does nothing.
                If pTipoDoc <> 1 Then
                    ActivateFilter1()
                    If CH.HasFilter Then
                        BtnOtherEnab(False)
                    End If
                End If

            Case "StdSearch", "ScadSearch"
                'Gestiti dai rispettivi eventi Click

            Case "BtnFilterUndo"
                CancelFilter()
                BtnOtherEnab(True)

            Case "BtnPreview"
                PrintDoc()

            Case "BtnToggle"
                CH.ShowHideTabList()
                If TabDataPanel.Visible Then
                    TabDataPanel.SelectedTabPage = XtraTabPage1
                End If

            Case "ArcBtn"
                OpenArc("PrimeNoteFRM")
        End Select
        BtnLinkEnab()

    End Sub

    Private Sub StdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StdSearch.Click
        ' Filter 1 serves both this item and BtnFilter. The other buttons are disabled only when
        ' CH reports an active filter.
        ActivateFilter1()
        If CH.HasFilter Then
            BtnOtherEnab(False)
        End If
    End Sub

    Private Sub ScadSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScadSearch.Click
        ' Same flow as StdSearch, but it goes through ActivateFilter2.
        ActivateFilter2()
        If CH.HasFilter Then
            BtnOtherEnab(False)
        End If
    End Sub

    Private Sub BtnNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNewItem.Click
        ' Constraint checks on DS are turned off before the detail form opens and a row may be
        ' appended.
        DS.EnforceConstraints = False
        My.Forms.DocDetailsFRM.IsNewItem = True
        FACTURAprj.Documenti.DetailForm.ShowItemsForm(pTipoDoc, True, BandedGridView1)
        If LROWS.ToUpdate Then
            DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
            My.Forms.DocDetailsFRM.ToDoc()
            My.Forms.DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    Private Sub BtnModItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnModItem.Click

        ' An empty grid has no current row to edit, so the detail form is not opened.
        If BandedGridView1.DataRowCount = 0 Then Exit Sub
        My.Forms.DocDetailsFRM.IsNewItem = False
        FACTURAprj.Documenti.DetailForm.ShowItemsForm(pTipoDoc, True, BandedGridView1)
        If LROWS.ToUpdate Then
            My.Forms.DocDetailsFRM.ToDoc()
            My.Forms.DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    Private Sub BtnDelItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelItem.Click
        ' EndEdit first commits any pending cell edit, so Remove acts on a settled current row;
        ' the totals are then recalculated.
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.EndEdit)
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove)
        BandedGridView1.UpdateTotalSummary()
    End Sub
End Class

End Namespace
