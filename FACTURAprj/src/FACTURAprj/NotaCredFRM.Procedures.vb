' Runs a form for editing credit-note documents of type pTipoDoc: a header row, its detail lines
' and its payment row. On load it sets up the CH helper, fills the year and branch selectors and
' loads every table. It then limits the header rows with a filter built from pFiltTipoDoc,
' pFiltAnno, pAnnoF, pFiltSede and pSede, and rebuilds that filter whenever the year or branch
' changes. Toolbar clicks go through BarMng_ItemClicked. Saves go through ExeUpdate, which sets
' the computed header and payment values before DataSetSave writes the tables. pIsNew is set when
' a new record starts, read by ExeUpdate to confirm and number the note, and cleared by
' SetReadMode.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Namespace FACTURAprj
Partial Public Class NotaCredFRM
    Inherits System.Windows.Forms.Form

    ' this form has two datasets
    ' - the filling of the two datasets is controlled as follows:
    '   - first dataset is pre-filled and filtered at form_load

    Dim pIsNew As Boolean = False   ' set when a new record is created
    ''' <summary>
    ''' Year as text, taken from the year combo. It is appended straight into the filter and passed
    ''' through CInt for numbering and checks, so it must hold a numeric year.
    ''' </summary>
    Dim pAnnoF As String = ""

    ''' <summary>
    ''' Document type code used in the filter, in numbering, in the count and last-document checks,
    ''' and by the detail and search forms.
    ''' </summary>
    Dim pTipoDoc As Integer = 3
    ''' <summary>
    ''' Also refreshed when the branch selection changes and each time DispDocNumber runs.
    ''' </summary>
    Dim pSede As Integer = 0            ' set at form load

    ''' <summary>
    ''' Built in the constructor. The next two fragments end in "= " so the value can be appended
    ''' directly. For example, branch 2 gives "TipoDoc =3 AND AnnoDoc = &lt;year&gt; AND RifSede =
    ''' 2".
    ''' </summary>
    Dim pFiltTipoDoc As String = ""
    Dim pFiltAnno As String = " AND AnnoDoc = "
    Dim pFiltSede As String = " AND RifSede = "

    ' a copy of the string from the SearchForm
    Dim pFilterString As String = ""

    ''' <summary>
    ''' The detail-line view. Its Totale column summary is read as the note total on save.
    ''' </summary>
    Private WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Private WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents colRifDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colDescRiga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents ColUM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colImpUn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colQuant As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colInpNetto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colRifIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colImpIva As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colTotale As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents TRiga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents SediDS As FACTURAprj.SediDS
    Private WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents colNrDocExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

    ''' <summary>
    ''' pTipoDoc already holds its initializer value when the constructor body runs, and no code
    ''' here changes it later, so the type fragment is built only once.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

        ' now can set the filter
        pFiltTipoDoc = "TipoDoc =" & pTipoDoc
    End Sub

    ''' <summary>
    ''' Order matters here: the year combo and branch lookup must be filled and selected before
    ''' GetAllDatasets, because the filter reads pAnnoF and pSede. Sedi is filled before ItemIndex =
    ''' 0 so the lookup has a row to select.
    ''' </summary>
    Private Sub NotaCredFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CH = New CommonHLP
        DH = New DataCommonHLP
        With CH
            .ActForm = Me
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
        pAnnoF = DH.GetEleAnni(AnniCombo)
        AnniCombo.SelectedIndex = 0
        SediTableAdapter.FillBy(Me.SediDS.Sedi)
        RifSedeLookUpEdit.ItemIndex = 0
        pSede = CInt(RifSedeLookUpEdit.EditValue)
        GetAllDatasets()
        TA.InitEvents()
        DocDettaglioTableAdapter.InitEvents()
        PagamentiTableAdapter.InitEvents()
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin, TitleLbl, AnnoLbl, AnniCombo)
        CH.SetMastDetTabPos()
        ' Hosts the record navigator as the first toolbar item, ahead of the buttons.
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))
        CH.SetDataNav("STD")
        BtnLinkEnab()
        FACTURAprj.Documenti.DetailForm.OpenDetailForm()
    End Sub

    ''' <summary>
    ''' Full reload, including the Iva and Clienti lookup tables. The client handler is detached so
    ''' that filling does not trigger GetFattureCliente on every change. It is called once,
    ''' explicitly, before the handler is reattached.
    ''' </summary>
    Private Sub GetAllDatasets()
        RemoveHandler RifClienteLookUpEdit.EditValueChanged, AddressOf RifClienteLookUpEdit_EditValueChanged
        TA.Fill(DS.DocTestata)
        ' Applied right after the header fill, so only rows of this type, year and branch are
        ' shown.
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        DocDettaglioTableAdapter.Fill(DS.DocDettaglio)
        PagamentiTableAdapter.Fill(DS.Pagamenti)
        IvaTableAdapter.Fill(Me.IvaDS.Iva)
        ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)
        GetFattureCliente()
        AddHandler RifClienteLookUpEdit.EditValueChanged, AddressOf RifClienteLookUpEdit_EditValueChanged
    End Sub

    ''' <summary>
    ''' Reloads only the header, detail and payment tables, keeping the lookup tables as loaded. It
    ''' is used after a save and after cancelling a filter. Constraints are switched off so the
    ''' child tables can be refilled without checks against the header rows.
    ''' </summary>
    Private Sub GetMasterDatasets()
        RemoveHandler RifClienteLookUpEdit.EditValueChanged, AddressOf RifClienteLookUpEdit_EditValueChanged
        DS.EnforceConstraints = False
        TA.Fill(DS.DocTestata)
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        DocDettaglioTableAdapter.Fill(DS.DocDettaglio)
        PagamentiTableAdapter.Fill(DS.Pagamenti)
        GetFattureCliente()
        AddHandler RifClienteLookUpEdit.EditValueChanged, AddressOf RifClienteLookUpEdit_EditValueChanged
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Close()
    End Sub

    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Resolves the selected client's row from the lookup's data source. When a row is found, it
    ''' loads that client's invoices and enables the referenced-invoice lookup. With no matching
    ''' row, the lookup is disabled and FattCli keeps whatever it held before.
    ''' </summary>
    Private Sub GetFattureCliente()
        Dim CliRow As DataRowView = CType(RifClienteLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifClienteLookUpEdit.EditValue), DataRowView)
        If CliRow IsNot Nothing Then
            Dim IdCliente As Integer
            IdCliente = CInt(CliRow("IDCliente"))
            FattCliTableAdapter.Fill(Me.FattCliDS.FattCli, IdCliente)
            RifNotaLookUpEdit.Enabled = True
        Else
            RifNotaLookUpEdit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked item's name. After any branch, the link button is synced with the
    ''' Save button state.
    ''' </summary>
    Private Sub BarMng_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim BtnName As String = e.ClickedItem.Name
        Select Case BtnName
            Case "BtnEdit"
                SetDocTypeEdit(BtnName)
            Case "BtnNew"
                ' When DocLock is set and TestDocCount returns True for this type and year, no new
                ' note is started.
                If GlobalVar.DocLock AndAlso DataCommonHLP.TestDocCount(pTipoDoc, CInt(pAnnoF)) Then
                    Exit Sub
                End If
                ' pIsNew must be set before Append so that ExeUpdate treats the save as new.
                ' DispDocNumber runs after Append so the number lands in the new row's editors.
                pIsNew = True
                SetDocTypeEdit(BtnName)
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                DispDocNumber()
                DataDocDateEdit.EditValue = Now
            Case "BtnDel"
                ' Deletion is allowed only when TestLastDoc passes for this number, year and
                ' branch. The removal itself happens only if RicalPagamB returns True.
                ' RefreshLastNr runs only when the save succeeds.
                If Not DataCommonHLP.TestLastDoc(pTipoDoc, CInt(BS.Current("NrDoc")), CInt(pAnnoF), pSede) Then
                    Exit Sub
                End If
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                    If DataList.Visible Then
                        CH.ShowHideTabList()
                    End If
                    If RicalPagamB() Then
                        DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                        If DataSetSave() Then
                            DataCommonHLP.RefreshLastNr(pTipoDoc, CInt(pAnnoF), pSede)
                        End If
                    End If
                End If
            Case "BtnSave"
                ' The record returns to read mode only after a successful save, so a failed check
                ' or write leaves editing open.
                If UpdTest() Then
                    If ExeUpdate() Then
                        SetReadMode()
                    End If
                End If
            Case "BtnUndo"
                ' RejectChanges discards pending changes in every table of DS, including detail
                ' and payment rows. The summary is then recomputed so the total matches the
                ' restored lines.
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                DS.RejectChanges()
                BandedGridView1.UpdateSummary()
                SetReadMode()
            ' The year and branch selectors are disabled only when a filter was actually applied,
            ' because changing them would rebuild the standard filter over it.
            Case "BtnFilter"
                ActivateFilter1()
                If CH.HasFilter Then
                    BtnOtherEnab(False)
                End If
            Case "StdSearch"
                ActivateFilter1()
                If CH.HasFilter Then
                    BtnOtherEnab(False)
                End If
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
        End Select
        BtnLinkEnab()
    End Sub

    Private Sub BtnNewItem_Click(sender As Object, e As EventArgs) Handles BtnNewItem.Click
        DS.EnforceConstraints = False
        My.Forms.DocDetailsFRM.IsNewItem = True
        FACTURAprj.Documenti.DetailForm.ShowItemsForm(pTipoDoc, True, BandedGridView1)
        If GlobalVar.LROWS.ToUpdate Then
            DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
            My.Forms.DocDetailsFRM.ToDoc()
            My.Forms.DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    Private Sub BtnModItem_Click(sender As Object, e As EventArgs) Handles BtnModItem.Click
        If BandedGridView1.DataRowCount = 0 Then
            Exit Sub
        End If
        My.Forms.DocDetailsFRM.IsNewItem = False
        FACTURAprj.Documenti.DetailForm.ShowItemsForm(pTipoDoc, True, BandedGridView1)
        If GlobalVar.LROWS.ToUpdate Then
            My.Forms.DocDetailsFRM.ToDoc()
            My.Forms.DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub

    ''' <summary>
    ''' EndEdit commits any pending edit before Remove. There is no confirmation or empty-list check
    ''' here, and the total is recalculated afterwards.
    ''' </summary>
    Private Sub BtnDelItem_Click(sender As Object, e As EventArgs) Handles BtnDelItem.Click
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.EndEdit)
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove)
        BandedGridView1.UpdateTotalSummary()
    End Sub

    ''' <summary>
    ''' Shows zero amounts, quantities and VAT values as blank cells instead of 0.
    ''' </summary>
    Private Sub BandedGridView1_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles BandedGridView1.CustomColumnDisplayText
        If (e.Column.FieldName = "InpNetto" Or e.Column.FieldName = "Quant" Or e.Column.FieldName = "ImpUn" Or e.Column.FieldName = "Sconto" Or e.Column.FieldName = "RifIva" Or e.Column.FieldName = "ImpIva") AndAlso e.Value = 0 Then
            e.DisplayText = ""
        End If
    End Sub

    ''' <summary>
    ''' Answering No to the new-document question triggers Undo and returns False, so nothing is
    ''' written.
    ''' </summary>
    Private Function ExeUpdate() As Boolean
        Dim Res As Boolean = False
        If pIsNew AndAlso MsgHLP.RespQuestion("Registro questo nuovo documento ?", MessageBoxIcon.Question) = DialogResult.No Then
            BarMng.Items("BtnUndo").PerformClick()
            Return Res
        End If
        Dim IdDoc As Integer
        BS.Current("TipoDoc") = pTipoDoc
        ' The year is taken from the document date, not from pAnnoF.
        BS.Current("AnnoDoc") = Year(CDate(DataDocDateEdit.EditValue))
        BS.Current("RifSede") = RifSedeLookUpEdit.EditValue
        BS.Current("ImpTotale") = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue
        ' Only the current detail line gets Sconto set to 0.
        DocDettaglioBindingSource.Current("Sconto") = 0
        ' The note has one payment row, due on its first save, holding the document total.
        If BandedGridView3.DataRowCount = 0 Then
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.Append)
            BandedGridView3.SetFocusedRowCellValue("DataScad", Now)
        End If
        ' Importo is reset to the total on every save, so the payment follows later changes to the
        ' lines.
        BandedGridView3.SetFocusedRowCellValue("Importo", BandedGridView1.Columns("Totale").SummaryItem.SummaryValue)
        BandedGridView3.UpdateCurrentRow()
        Res = DataSetSave()
        If Res Then
            If pIsNew Then
                ' Only a new note gets its number registered and the payment recalculation by
                ' RicalPagamA. IdDoc is read before the reload, because the reload replaces the
                ' rows; the position is then restored by searching for that IDdoc.
                FACTURAprj.Documenti.DocNum.SetDocNumber(pTipoDoc, pAnnoF, CInt(RifSedeLookUpEdit.EditValue))
                RicalPagamA()
            End If
            IdDoc = CInt(BS.Current("IDdoc"))
            GetMasterDatasets()
            BS.Position = BS.Find("IDdoc", IdDoc)
            pIsNew = False
        End If
        Return Res
    End Function

    ''' <summary>
    ''' Reassigning the date editor from its own text forces a typed date to be parsed. Validate and
    ''' the three EndEdit calls push pending edits into DS before the writes. The header is written
    ''' first, then the details, then the payments. Any exception shows the database message and
    ''' returns False, and tables already updated stay updated.
    ''' </summary>
    Private Function DataSetSave() As Boolean
        Dim Res As Boolean = True
        DataDocDateEdit.EditValue = DataDocDateEdit.Text
        Try
            DS.EnforceConstraints = False
            Me.Validate()
            BS.EndEdit()
            DocDettaglioBindingSource.EndEdit()
            PagamentiBindingSource.EndEdit()
            TA.Update(DS.DocTestata)
            DocDettaglioTableAdapter.Update(DS.DocDettaglio)
            PagamentiTableAdapter.Update(DS.Pagamenti)
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Res = False
        End Try
        Return Res
    End Function

    ''' <summary>
    ''' Only an ApplicationException raised while opening the search form is caught. An empty
    ''' FilterString leaves the current filter untouched. Any other string replaces the whole
    ''' standard filter, so type, year and branch limits apply only if the search string includes
    ''' them.
    ''' </summary>
    Private Sub ActivateFilter1()
        Dim SrcForm As New FattSrc1FRM(pTipoDoc)
        Try
            MainFRM.SetStyleController(SrcForm, My.Forms.MainFRM.DefStyleController)
            SrcForm.ShowDialog()
        Catch ex As ApplicationException
            MsgHLP.MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Hand)
        End Try
        pFilterString = SrcForm.FilterString
        SrcForm.Dispose()
        Select Case pFilterString
            Case ""
                Exit Sub
        End Select
        BS.Filter = pFilterString
        DataNav.TextStringFormat = "Rec. {0} di {1} (FILTRATI)"
        DataNav.ForeColor = Color.Firebrick
        With CH
            .HasFilter = True
            .SetDataNav("STD")
        End With
    End Sub

    ''' <summary>
    ''' Clears the data, then GetMasterDatasets reloads it and reapplies the standard filter with
    ''' the current pAnnoF and pSede.
    ''' </summary>
    Private Sub CancelFilter()
        BS.RemoveFilter()
        DataNav.TextStringFormat = "Rec. {0} di {1}"
        DataNav.ForeColor = Color.Black
        With CH
            .HasFilter = False
            .SetDataNav("STD")
            pFilterString = ""
        End With
        AnniCombo.Visible = True
        RifSedeLookUpEdit.Visible = True
        DS.Clear()
        DS.EnforceConstraints = True
        GetMasterDatasets()
    End Sub

    Private Sub DataList_DoubleClick(sender As Object, e As EventArgs) Handles DataList.DoubleClick
        CH.ShowHideTabList()
        If TabDataPanel.Visible Then
            TabDataPanel.SelectedTabPage = XtraTabPage1
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the filter over the rows already loaded, without reloading them.
    ''' </summary>
    Private Sub AnniCombo_EditValueChanged(sender As Object, e As EventArgs) Handles AnniCombo.EditValueChanged
        Dim Combo As ComboBoxEdit = CType(sender, ComboBoxEdit)
        pAnnoF = Combo.EditValue.ToString()
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        CH.SetDataNav("STD")
    End Sub

    ''' <summary>
    ''' Same as the year change, but for the branch: pSede is updated and the filter rebuilt without
    ''' a reload.
    ''' </summary>
    Private Sub RifSedeLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles RifSedeLookUpEdit.EditValueChanged
        pSede = CInt(RifSedeLookUpEdit.EditValue)
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        CH.SetDataNav("STD")
    End Sub

    Private Sub RifClienteLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles RifClienteLookUpEdit.EditValueChanged
        GetFattureCliente()
    End Sub

    ''' <summary>
    ''' The client link button is enabled exactly when Save is enabled.
    ''' </summary>
    Private Sub BtnLinkEnab()
        LinkClieBtn.Enabled = BarMng.Items("BtnSave").Enabled
    End Sub

    ''' <summary>
    ''' The year and branch selectors are enabled or disabled together.
    ''' </summary>
    Private Sub BtnOtherEnab(_enab As Boolean)
        AnniCombo.Enabled = _enab
        RifSedeLookUpEdit.Enabled = _enab
    End Sub

    ''' <summary>
    ''' Switches the toolbar to the given mode, moves from the list to the first data tab, locks the
    ''' year and branch selectors and focuses the date field.
    ''' </summary>
    Private Sub SetDocTypeEdit(_BtnName As String)
        CH.SetDataNav(_BtnName)
        If DataList.Visible Then
            CH.ShowHideTabList()
        End If
        BtnOtherEnab(False)
        TabDataPanel.SelectedTabPage = XtraTabPage1
        DataDocDateEdit.Focus()
    End Sub

    ''' <summary>
    ''' Gets the formatted number for this type, year, branch and branch code, and puts its numeric
    ''' part into the spin editor. The dash is checked before the slash: "12-AB" gives 12, "12/AB"
    ''' gives 12, and plain "12" gives 12. A non-numeric leading part makes CInt throw.
    ''' </summary>
    Private Sub DispDocNumber()
        pSede = CInt(RifSedeLookUpEdit.EditValue)
        Dim Pos As Integer
        With RifSedeLookUpEdit
            Dim SedeRow As DataRowView = CType(.Properties.GetDataSourceRowByKeyValue(.EditValue), DataRowView)
            NrDocTextEdit.Text = FACTURAprj.Documenti.DocNum.GetDocNumber(pTipoDoc, CInt(pAnnoF), pSede, SedeRow("CodSede").ToString())
        End With
        Pos = InStr(NrDocTextEdit.Text, "-")
        Dim PartsDash() As String
        Dim PartsSlash() As String
        If Pos > 0 Then
            PartsDash = NrDocTextEdit.Text.Split("-"c)
            NrDocSpinEdit.EditValue = CInt(PartsDash(0))
            Exit Sub
        End If
        Pos = InStr(NrDocTextEdit.Text, "/")
        If Pos > 0 Then
            PartsSlash = NrDocTextEdit.Text.Split("/"c)
            NrDocSpinEdit.EditValue = CInt(PartsSlash(0))
            Exit Sub
        End If
        NrDocSpinEdit.EditValue = CInt(NrDocTextEdit.Text)
    End Sub

    ''' <summary>
    ''' Leaves editing. The year and branch selectors are re-enabled only when no search filter is
    ''' active.
    ''' </summary>
    Private Sub SetReadMode()
        MasterDataPanel.Enabled = True
        CH.SetDataNav("STD")
        BtnOtherEnab(Not CH.HasFilter)
        pIsNew = False
    End Sub

End Class
End Namespace
