' Manages a receipt form whose document type (5 or 6) is fixed by the constructor, with header
' rows in RfisTestata and line items in RfisDettaglio. Records are shown through BS, filtered by
' type, year and site; that filter is rebuilt whenever the year or site changes. The toolbar
' handler drives the edit cycle: New or Edit unlocks Panel2, and Save runs UpdTest, then
' ExeUpdate, then SetReadMode. ExeUpdate completes the document, saves through DataSetSave and
' reloads the master data. pIsNew and the filter fields are shared across these steps, so their
' order matters.
Imports DevExpress.XtraGrid.Views

Namespace FACTURAprj
Partial Public Class RicevuteFRM
    Inherits System.Windows.Forms.Form

    Private WithEvents colNrDocExt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' True only between a New click and the end of a save or read-mode reset; it changes how
    ''' ExeUpdate and UpdTest behave.
    ''' </summary>
    Dim pIsNew As Boolean = False
    Dim pAnnoF As String = ""
    Dim pSede As Integer = 0
    Dim pTipoDoc As Integer = 0
    Dim pFiltTipoDoc As String = ""
    ''' <summary>
    ''' Filter fragments end in "= " so the value can be appended directly, giving for example
    ''' "TipoDoc =5 AND AnnoDoc = " followed by the year text and " AND RifSede = 1".
    ''' </summary>
    Dim pFiltAnno As String = " AND AnnoDoc = "
    Dim pFiltSede As String = " AND RifSede = "
    Dim pFilterString As String = ""

#Region "Main Form Handlers"
    Sub New(ByVal parmTipoDoc As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Select Case parmTipoDoc
            Case 5
                TitleLbl.Text = "Ricevute Fiscali"
            Case 6
                TitleLbl.Text = "Ricevute Sanitarie"
        End Select
        ' A parmTipoDoc other than 5 or 6 leaves the title unchanged but is still used for
        ' filtering and numbering.
        pTipoDoc = parmTipoDoc
        pFiltTipoDoc = "TipoDoc =" & pTipoDoc
    End Sub
    Private Sub RicevuteFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

            .FormPanel = MasterDataPanel
            .FormGrid = DataList
            .FormDetailGrid = DettList
            .FormDataNav = DataNav
        End With

        ' pAnnoF must be set before GetAllDatasets, because the BS filter built there appends it.
        pAnnoF = DH.GetEleAnni(AnniCombo)
        AnniCombo.SelectedIndex = 0

        Me.SediTableAdapter.FillBy(Me.SediDS.Sedi)
        RifSedeLookUpEdit.ItemIndex = 0
        ' pSede is read only after the sites are loaded and the first one is selected, so the
        ' initial filter has a real site key.
        pSede = RifSedeLookUpEdit.EditValue
        GetAllDatasets()
        TA.InitEvents()
        RfisDettaglioTableAdapter.InitEvents()

        CH.SetTitleBar(Me.Width, BtnClose, BtnMin, TitleLbl, AnnoLbl, AnniCombo)

        CH.SetStdPos()

        BarMng.Items.Insert(0, New System.Windows.Forms.ToolStripControlHost(DataNav))

        CH.SetDataNav("STD")

        ' The customer link button follows the Save button's enabled state; the same line runs
        ' again after every toolbar action.
        LinkClieBtn.Enabled = BarMng.Items("BtnSave").Enabled

        Documenti.DetailForm.OpenDetailForm()
    End Sub
    Private Sub GetAllDatasets()
        ' Fill Dataset.
        TA.Fill(DS.RfisTestata)
        ' The filter is applied right after the header fill so only rows for the current type,
        ' year and site are shown; the lookup tables filled below are not filtered.
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede

        RfisDettaglioTableAdapter.Fill(DS.RfisDettaglio)

        Me.ClientiTableAdapter.FillNew(ClientiDS.Clienti)
        Me.IvaTableAdapter.Fill(Me.IvaDS.Iva)
        Me.TipoPagamentoTableAdapter.Fill(Me.TipoPagamentoDS.TipoPagamento)
        Me.UnMisuraTableAdapter.Fill(Me.UnMisDS.UnMisura)

    End Sub
    Private Sub GetMasterDatasets()
        ' Only header and detail tables are reloaded here; constraints are relaxed first so the
        ' refill does not fail on the existing detail rows.
        DS.EnforceConstraints = False
        ' Fill Dataset.
        Me.TA.Fill(DS.RfisTestata)
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        Me.RfisDettaglioTableAdapter.Fill(DS.RfisDettaglio)

    End Sub
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        ' Close form
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim ClickedItem As String = e.ClickedItem.Name
        Select Case ClickedItem
            Case "BtnEdit"
                SetDocTypeEdit(ClickedItem)
                Me.DelAddedRows()
            Case "BtnNew"
                ' With document locking on, TestDocCount returning True blocks creation before any
                ' state changes.
                If GlobalVar.DocLock AndAlso DataCommonHLP.TestDocCount(pTipoDoc, pAnnoF) Then Exit Sub
                pIsNew = True
                CH.SetDataNav(ClickedItem)
                If DataList.Visible Then
                    CH.ShowHideStdList()
                End If

                ' Appending through the navigator adds and focuses a new BS row, so the date,
                ' payment and number set below go into that new record.
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                DataDocDateEdit.Focus()
                DataDocDateEdit.EditValue = Now()
                Panel2.Enabled = True
                BtnOtherEnab(False)
                TiPagLookUp.ItemIndex = 0
                DispDocNumber()
            Case "BtnDel"
                ' Deletion goes ahead only when TestLastDoc returns True for this number, year and
                ' site; the last number is refreshed only after the removal is saved.
                If DataCommonHLP.TestLastDoc(pTipoDoc, BS.Current("NrDoc"), pAnnoF, pSede) = False Then Exit Sub

                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    If DataSetSave() Then
                        DataCommonHLP.RefreshLastNr(pTipoDoc, pAnnoF, pSede)
                    End If
                End If

            Case "BtnSave"
                If UpdTest() Then
                    If ExeUpdate() Then
                        SetReadMode()
                    End If
                End If
            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' RejectChanges reverts every pending change in DS, detail rows included, not just
                ' the current record.
                DS.RejectChanges()
                BandedGridView1.UpdateSummary()
                SetReadMode()
            Case "BtnFilter"
                ActivateFilter1()
                ' Year and site stay locked while a search filter is active, because their change
                ' handlers would rebuild BS.Filter and discard the search.
                If CH.HasFilter Then BtnOtherEnab(False)
            Case "BtnFilterUndo"
                CancelFilter()
                BtnOtherEnab(True)
            Case "BtnPreview"
                Me.PrintDoc()
            Case "BtnToggle"
                CH.ShowHideStdList()
        End Select
        LinkClieBtn.Enabled = BarMng.Items("BtnSave").Enabled
    End Sub
#End Region

#Region "Document Detail Items"
    Private Sub BtnNewItem_Click(sender As Object, e As EventArgs) Handles BtnNewItem.Click
        DS.EnforceConstraints = False
        ' Constraints are relaxed so a detail row can be appended before its header is saved.
        DocDetailsFRM.IsNewItem = True
        Documenti.DetailForm.ShowItemsForm(pTipoDoc,
                                           True,
                                           BandedGridView1)
        If GlobalVar.LROWS.ToUpdate Then
            DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
            DocDetailsFRM.ToDoc()
            DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub
    Private Sub BtnModItem_Click(sender As Object, e As EventArgs) Handles BtnModItem.Click
        ' Nothing to edit on an empty detail grid.
        If BandedGridView1.DataRowCount = 0 Then Exit Sub

        DocDetailsFRM.IsNewItem = False
        Documenti.DetailForm.ShowItemsForm(pTipoDoc,
                                           True,
                                           BandedGridView1)
        If GlobalVar.LROWS.ToUpdate Then
            DocDetailsFRM.ToDoc()
            DocDetailsFRM.Hide()
            BandedGridView1.UpdateCurrentRow()
            BandedGridView1.UpdateTotalSummary()
        End If
    End Sub
    Private Sub BtnDelItem_Click(sender As Object, e As EventArgs) Handles BtnDelItem.Click
        ' Ending the edit first commits any pending cell change, so Remove acts on a settled row.
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.EndEdit)
        DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove)
        Me.BandedGridView1.UpdateTotalSummary()
    End Sub
    Private Sub BandedGridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles BandedGridView1.CustomColumnDisplayText
        ' Zero amounts in these numeric columns are shown as blank cells; the stored value stays
        ' 0.
        If (e.Column.FieldName = "InpNetto" Or
           e.Column.FieldName = "Quant" Or
           e.Column.FieldName = "ImpUn" Or
           e.Column.FieldName = "RifIva" Or
           e.Column.FieldName = "ImpIva") AndAlso
           e.Value = 0 Then
            e.DisplayText = ""
        End If
    End Sub
#End Region

#Region "Database Service Handlers"
    Private Function ExeUpdate() As Boolean
        ExeUpdate = False
        If pIsNew Then
            ' Any state other than Checked, including indeterminate, is forced to Unchecked.
            If ChkPagato.CheckState <> CheckState.Checked Then
                ChkPagato.CheckState = CheckState.Unchecked
            End If
            If MsgHLP.RespQuestion("Registro questo nuovo documento ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                ' Declining triggers the Undo button, which rejects changes and returns to read
                ' mode; ExeUpdate stays False.
                BarMng.Items("BtnUndo").PerformClick()
                Exit Function
            End If
        End If
        '----
        If pTipoDoc = 6 Then
            TestIvaE10()
        End If
        '----
        BS.Current("TipoDoc") = pTipoDoc
        ' AnnoDoc comes from the document date, while the numbering call below uses pAnnoF from
        ' the year combo.
        BS.Current("AnnoDoc") = Year(DataDocDateEdit.EditValue)
        BS.Current("RifSede") = RifSedeLookUpEdit.EditValue
        '----
        CompletaDoc()
        '----
        BS.Current("ImpTotale") = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue
        '----
        ExeUpdate = Me.DataSetSave()

        If ExeUpdate Then
            If pIsNew Then
                Documenti.DocNum.SetDocNumber(pTipoDoc, pAnnoF, RifSedeLookUpEdit.EditValue)
            End If

            ' The ID is captured before the reload so the same record can be found and focused
            ' again afterwards.
            Dim DocId As Integer = BS.Current("IDdoc")
            GetMasterDatasets()
            '----
            BS.Position = BS.Find("IDdoc", DocId)
            pIsNew = False
            '----
        End If
    End Function
    Private Sub CompletaDoc()
        '----
        Dim ClieDatRow As DataRowView = RifClienteLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifClienteLookUpEdit.EditValue)
        ' Assumes a customer is selected; UpdTest rejects an empty customer before ExeUpdate runs.
        Dim ClienteRifTipo As Boolean = ClieDatRow.Item("RifTipo")
        '----
        Dim cpar As DataTable = Documenti.CommonCalc.GetCalcParm()
        Documenti.CommonCalc.AddExtraItems(BandedGridView1, ClienteRifTipo, cpar)
        '----
        Dim Idx As Integer = 0
        ' The loop always runs twice, for indexes 0 and 1; each index that passes TestDocItems
        ' gets its own appended row, filled by AddDetailItems.
        Do
            If Documenti.CommonCalc.TestDocItems(Idx) Then
                DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Append)
                AddDetailItems(Idx)
            End If
            Idx += 1
        Loop While Idx <= 1
    End Sub
    ''' <summary>
    ''' Writes one GlobalVar.LROWS entry into the currently focused detail row, which is the row
    ''' CompletaDoc has just appended; col1 and col6 are not copied.
    ''' </summary>
    Private Sub AddDetailItems(_IDX As Integer)
        With BandedGridView1
            .SetFocusedRowCellValue("DescRiga", GlobalVar.LROWS.col2(_IDX))
            .SetFocusedRowCellValue("RifUms", GlobalVar.LROWS.col3(_IDX))
            .SetFocusedRowCellValue("Quant", GlobalVar.LROWS.col4(_IDX))
            .SetFocusedRowCellValue("ImpUn", GlobalVar.LROWS.col5(_IDX))
            .SetFocusedRowCellValue("InpNetto", GlobalVar.LROWS.col7(_IDX))
            .SetFocusedRowCellValue("RifIva", GlobalVar.LROWS.col8(_IDX))
            .SetFocusedRowCellValue("ImpIva", GlobalVar.LROWS.col9(_IDX))
            .SetFocusedRowCellValue("Totale", GlobalVar.LROWS.col10(_IDX))
            .SetFocusedRowCellValue("TRiga", GlobalVar.LROWS.col11(_IDX))
        End With

        BandedGridView1.UpdateCurrentRow()
        Me.BandedGridView1.UpdateTotalSummary()
    End Sub
    Private Function DataSetSave() As Boolean
        DataSetSave = True

        ' Reassigning the text pushes whatever the user typed into the bound value before Validate
        ' and EndEdit commit it.
        DataDocDateEdit.EditValue = DataDocDateEdit.Text
        Try
            DS.EnforceConstraints = False
            Me.Validate()
            BS.EndEdit()
            Me.RfisDettaglioBindingSource.EndEdit()

            ' The header is saved with constraints off; they are turned back on before the details
            ' are saved. An exception at any point, including re-enabling constraints, is reported
            ' and returns False.
            TA.Update(DS.RfisTestata)

            DS.EnforceConstraints = True
            Me.RfisDettaglioTableAdapter.Update(DS.RfisDettaglio)
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            DataSetSave = False
        End Try

    End Function
#End Region

#Region "Data Processing"
    Private Function UpdTest() As Boolean
        UpdTest = True
        ' Checks run in order and stop at the first failure: header data, then a non-zero total,
        ' then payment terms, then, for new documents only, the date check.
        If IsDBNull(DataDocDateEdit.EditValue) Or
           IsDBNull(RifClienteLookUpEdit.EditValue) Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire i dati di testata occorrenti",
                               MessageBoxIcon.Exclamation)
            UpdTest = False
            Exit Function
        End If

        ' This compares the formatted summary text, so a total counts as empty only when the text
        ' matches this string exactly.
        If BandedGridView1.Columns("Totale").SummaryText = "€ 0,00 " Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire i dati di dettaglio.",
                               MessageBoxIcon.Exclamation)
            UpdTest = False
            Exit Function
        End If

        If IsDBNull(TiPagLookUp.EditValue) Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire le condizioni di pagamento",
                               MessageBoxIcon.Exclamation)
            Return False
        End If

        If pIsNew Then
            UpdTest = DataCommonHLP.TestDataDoc(pTipoDoc, DataDocDateEdit.EditValue, RifSedeLookUpEdit.EditValue)
            ' A rejected date is cleared so the user must enter it again.
            If UpdTest = False Then DataDocDateEdit.EditValue = Nothing
            Exit Function
        End If

    End Function
    Private Sub TestIvaE10()
        Dim TRiga, CodIva As String
        TRiga = ""
        CodIva = ""

        BandedGridView1.MoveFirst()
        For I As Integer = 0 To BandedGridView1.DataRowCount - 1
            TRiga = BandedGridView1.GetRowCellValue(I, "TRiga").ToString
            ' Rows marked "RT" are skipped; for the others the VAT code is found through the
            ' lookup row for the row's RifIva key.
            If TRiga <> "RT" Then
                Dim IvaDatRow As DataRowView = RepositoryItemLookUpEdit1.GetDataSourceRowByKeyValue(BandedGridView1.GetRowCellValue(I, colRifIva))
                CodIva = IvaDatRow.Item("CodIva")
                ' The first E10 code sets the exemption note and stops; without one, NoteAgg is
                ' left as it was.
                If CodIva = "E10" Then
                    BS.Current("NoteAgg") = "Prestazione sanitaria esente IVA ai sensi dell'art. 10 n. 18 del DPR 633/1972"
                    Exit Sub
                End If
            End If
        Next
    End Sub
    Private Sub ActivateFilter1()
        Dim dlg As New FattSrc1FRM(pTipoDoc)

        Try
            MainFRM.SetStyleController(dlg, MainFRM.DefStyleController)
            dlg.ShowDialog()

        Catch ex As ApplicationException
            MsgHLP.MakeMessage("Errore in apertura del form. " &
                               "Controllare la connessione alla base dati",
                               MessageBoxIcon.Error)
        End Try

        ' FilterString is read even after a caught opening error; an empty string leaves the
        ' current filter in place.
        pFilterString = dlg.FilterString
        dlg.Dispose()

        Select Case pFilterString
            Case ""
                Exit Sub
            Case Else
                ' The dialog's string replaces the whole filter, so the standard type, year and
                ' site conditions no longer apply until CancelFilter.
                BS.Filter = pFilterString
                DataNav.TextStringFormat = "Rec. {0} di {1} (FILTRATI)"
                DataNav.ForeColor = Color.Firebrick

                With CH
                    .HasFilter = True
                    .SetDataNav("STD")
                End With
        End Select
    End Sub
    Private Sub CancelFilter()
        BS.RemoveFilter()
        DataNav.TextStringFormat = "Rec. {0} di {1}"
        DataNav.ForeColor = Color.Black
        '----
        With CH
            .HasFilter = False
            .SetDataNav("STD")
        End With
        pFilterString = ""
        '-----
        DS.Clear()
        DS.EnforceConstraints = True
        GetMasterDatasets()
    End Sub
    Private Sub SetReadMode()
        MasterDataPanel.Enabled = True
        Panel2.Enabled = False
        CH.SetDataNav("STD")
        ' Year and site stay disabled while a search filter is still active.
        BtnOtherEnab(Not CH.HasFilter)
        pIsNew = False
    End Sub
    Private Sub BtnOtherEnab(_enab As Boolean)
        AnniCombo.Enabled = _enab
        RifSedeLookUpEdit.Enabled = _enab
    End Sub
    Private Sub SetDocTypeEdit(_BtnName As String)
        CH.SetDataNav(_BtnName)
        If DataList.Visible Then
            CH.ShowHideStdList()
        End If

        Panel2.Enabled = True
        BtnOtherEnab(False)
        DataDocDateEdit.Focus()
    End Sub
    ''' <summary>
    ''' Removing the focused row brings the next row into focus, so the cursor moves on only when an
    ''' "ST" row is kept; the loop runs once per row present at the start.
    ''' </summary>
    Private Sub DelAddedRows()
        Dim TRiga As String

        BandedGridView1.MoveFirst()
        For RowH As Integer = 0 To BandedGridView1.DataRowCount - 1
            TRiga = BandedGridView1.GetFocusedRowCellValue("TRiga")
            If TRiga <> "ST" Then
                DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove)
            Else
                BandedGridView1.MoveNext()
            End If
        Next
    End Sub
    Private Sub DispDocNumber()
        Dim DocNr() As String

        Dim CharIdx As Integer
        pSede = RifSedeLookUpEdit.EditValue
        Dim SedeDatRow As DataRowView = RifSedeLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifSedeLookUpEdit.EditValue)
        ' The formatted number is split on "-" first, then on "/", and its first part becomes the
        ' numeric value; for example "12-AB" or "12/XY" both give 12, and plain "12" is converted
        ' as a whole.
        TextEdit1.Text = Documenti.DocNum.GetDocNumber(pTipoDoc, pAnnoF, pSede, SedeDatRow.Item("CodSede").ToString)
        CharIdx = InStr(TextEdit1.Text, "-")
        If CharIdx > 0 Then
            DocNr = TextEdit1.Text.Split("-"c)
            NrDocSpinEdit.EditValue = CInt(DocNr(0))
            Exit Sub
        End If
        CharIdx = InStr(TextEdit1.Text, "/")
        If CharIdx > 0 Then
            DocNr = TextEdit1.Text.Split("/"c)
            NrDocSpinEdit.EditValue = CInt(DocNr(0))
            Exit Sub
        End If

        NrDocSpinEdit.EditValue = CInt(TextEdit1.Text)
    End Sub
#End Region

#Region "Other Events Handlers"
    Private Sub DataList_DoubleClick(sender As Object, e As EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub
    Private Sub AnniCombo_EditValueChanged(sender As Object, e As EventArgs) Handles AnniCombo.EditValueChanged
        Dim EditedCombo As DevExpress.XtraEditors.ComboBoxEdit = CType(sender, DevExpress.XtraEditors.ComboBoxEdit)
        ' Changing the year rebuilds the standard filter, which replaces any search filter that
        ' might be set.
        pAnnoF = EditedCombo.EditValue.ToString
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        CH.SetDataNav("STD")
    End Sub
    Private Sub RifSedeLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles RifSedeLookUpEdit.EditValueChanged
        ' The site key is stored for later numbering and filtering, and the filter is rebuilt the
        ' same way as for the year.
        pSede = RifSedeLookUpEdit.EditValue
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & pSede
        CH.SetDataNav("STD")
    End Sub
#End Region

End Class
End Namespace
