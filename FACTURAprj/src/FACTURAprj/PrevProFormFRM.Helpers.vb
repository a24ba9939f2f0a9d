' Drives the header, payment and print side of a quote/pro-forma form: it validates the document
' date, turns the payment terms and grid total into instalment rows, prints the report and
' switches the form between read and edit modes. RefreshPagam feeds CreateDetailScadFatt, which
' relies on Documenti.Scadenze filling its shared pArrScad string; PrintDoc reads that same string
' again. The year and site selectors share pAnnoF and pSede to rebuild one BS filter, while
' ActivateFilter1 and CancelFilter set CH.HasFilter, which SetReadMode reads to decide whether
' those selectors may be used.
Imports Syncfusion.Windows.Forms.Tools
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraEditors.Mask
Imports System.ComponentModel

Namespace FACTURAprj
Partial Public Class PrevProFormFRM
    Inherits System.Windows.Forms.Form

    Private Sub DataDocDateEdit_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles DataDocDateEdit.Closed
        ' A read-only date is not checked; otherwise a date rejected by TestDataDoc is cleared to
        ' DBNull so it cannot be saved.
        If DataDocDateEdit.Properties.ReadOnly Then Exit Sub
        If Not TestDataDoc(pTipoDoc, DataDocDateEdit.EditValue, RifSedeLookUpEdit.EditValue) Then
            DataDocDateEdit.EditValue = DBNull.Value
            Exit Sub
        End If
    End Sub

    Private Sub TiPagLookUp_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles TiPagLookUp.Closed
        ' An empty due-term text is turned into a real DBNull value and ChkFineMese is cleared
        ' with it, so UpdTest sees the terms as missing.
        If ScadLookUp.Text = "" Then
            ScadLookUp.EditValue = DBNull.Value
            ChkFineMese.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub RefreshPagam()

        ' Nothing to do when the detail total is zero and no payment code is set; with a zero
        ' total but a code, only the description and code are refreshed below.
        If BandedGridView1.Columns("Totale").SummaryItem.SummaryValue = 0 And IsDBNull(PagCod.EditValue) Then Exit Sub

        Dim ScadDoc As New Documenti.DocPagam(TiPagLookUp, ScadLookUp, ChkFineMese)
        Dim pStrPagam As String = Documenti.DocPagam.pStrPagam
        ' pStrPagam is read from the shared DocPagam field after construction: the part before the
        ' first "|" is the description and the second part, if present, the payment code.
        Dim matPagam() As String = Split(pStrPagam, "|")
        FopaDes.EditValue = matPagam(0)
        If matPagam.Length > 1 Then PagCod.EditValue = matPagam(1)


        ' Instalments are only rebuilt for a positive total; old rows are removed first so the new
        ' schedule is not added to the previous one.
        If BandedGridView1.Columns("Totale").SummaryItem.SummaryValue > 0 Then
            If BandedGridView3.RowCount > 0 Then  'cancellazione scad preesistenti
                DeleteDetailScadFatt()
            End If

            If Not pStrPagam = "" Then
                CreateDetailScadFatt()
            End If
        End If

        TabDataPanel.SelectedTabPage = XtraTabPage1

    End Sub

    Sub DeleteDetailScadFatt()
        PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.First)
        ' The upper bound is taken once at loop start, and each Remove deletes the focused row so
        ' the next one moves into focus, hence no MoveNext.
        For i As Integer = 0 To BandedGridView3.RowCount - 1
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.EndEdit)
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.Remove)
        Next i
        BandedGridView3.UpdateTotalSummary()
    End Sub

    Sub CreateDetailScadFatt()

        ' Scadenze needs the document date, so creation stops with a warning instead of failing
        ' the Date conversion.
        If IsDBNull(DataDocDateEdit.EditValue) Then
            MakeMessage("Attenzione ! Inserire la data del documento.", MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim nScad As Integer

        Dim pDataDoc As String = DataDocDateEdit.EditValue
        Dim pCodPagam As String = PagCod.EditValue
        Dim pImporto As Double = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue

        Dim CalcoloScad As New Documenti.Scadenze(CType(pDataDoc, Date), pCodPagam, pImporto)

        ' Each "|" entry is a 10-character date followed by the amount, e.g. a date then "250.00"
        ' puts the date in DataScad and "250.00" in Importo.
        Dim matScad() As String = Split(Documenti.Scadenze.pArrScad, "|")
        nScad = matScad.Count

        BandedGridView3.MoveFirst()
        For i As Integer = 0 To nScad - 1
            ' Append adds and focuses a new row, which is then filled and committed before moving
            ' on.
            PagamList.EmbeddedNavigator.Buttons.DoClick(PagamList.EmbeddedNavigator.Buttons.Append)
            BandedGridView3.SetFocusedRowCellValue("DataScad", matScad(i).Substring(0, 10))
            BandedGridView3.SetFocusedRowCellValue("Importo", matScad(i).Substring(10))
            BandedGridView3.UpdateCurrentRow()
            BandedGridView3.MoveNext()
        Next i
        BandedGridView3.UpdateSummary()
    End Sub

    Private Sub PrintDoc()
        If DataList.Visible Then CH.ShowHideTabList()

        Dim Prev As New PreviewFRM
        Dim R As New FattREP

        R.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        R.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open

        Dim pDataDoc As String = DataDocDateEdit.EditValue
        Dim pCodPagam As String = PagCod.EditValue
        Dim pImporto As Double = BandedGridView1.Columns("Totale").SummaryItem.SummaryValue

        ' The schedule is recomputed here from the same date, code and total, so the printed dates
        ' match what CreateDetailScadFatt would produce.
        Dim Scad As New Documenti.Scadenze(CType(pDataDoc, Date), pCodPagam, pImporto)

        Dim matScad() As String = Split(Documenti.Scadenze.pArrScad, "|")
        Dim nScad As Integer = matScad.Count


        Dim RH1 As DevExpress.XtraReports.UI.XRControlCollection = R.DateRow.Controls
        Dim RH2 As DevExpress.XtraReports.UI.XRControlCollection = R.ImpRow.Controls
        Dim FindedControlScad As DevExpress.XtraReports.UI.XRControl

        ' Instalment k fills the controls named Dscad k and Iscad k (k = 2 fills Dscad2 and
        ' Iscad2); instalments with no matching control are skipped.
        For k = 0 To nScad - 1
            For Each FindedControlScad In RH1
                If FindedControlScad.Name = "Dscad" + k.ToString Then FindedControlScad.Text = matScad(k).Substring(0, 10)
            Next
            For Each FindedControlScad In RH2
                If FindedControlScad.Name = "Iscad" + k.ToString Then FindedControlScad.Text = Format(matScad(k).Substring(10), "Currency")
            Next
        Next

        Dim allegato As String = ""
        ' Document types other than 2 or 4 leave the file-name prefix empty.
        If pTipoDoc = 2 Then allegato = "FattProf nr. "
        If pTipoDoc = 4 Then allegato = "Prev nr. "

        R.ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        R.ExportOptions.PrintPreview.ActionAfterExport = DevExpress.XtraPrinting.ActionAfterExport.Open

        ' The export name is prefix, number with "/" turned into "_", " del " and the date as
        ' dd-MM-yyyy, so a number like "12/B" becomes "12_B".
        R.ExportOptions.PrintPreview.DefaultFileName _
            = allegato & Replace(NrDocTextEdit.EditValue, "/", "_") & " del " & Format(DataDocDateEdit.EditValue, "dd-MM-yyyy")

        Dim drv As DataRowView = BS.Current

        ' The report's IDF parameter is the first column of the current BS row, so the printed
        ' document is the one shown in the form.
        R.Parameters("IDF").Value = drv(0)

        R.CreateDocument()
        Prev.DocView.DocumentSource = R
        Prev.ShowDialog()
        Prev.Dispose()
        R.Dispose()

    End Sub

    Private Sub ActivateFilter1()
        Dim Src As New FattSrc1FRM(pTipoDoc)
        ' Only ApplicationException is caught; the filter string is read after the dialog either
        ' way.
        Try
            MainFRM.SetStyleController(Src, MainFRM.DefStyleController)
            Src.ShowDialog()
        Catch ex As ApplicationException
            MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Error)
        End Try

        pFilterString = Src.FilterString
        Src.Dispose()

        ' An empty filter string means no filter was chosen and the current BS filter and
        ' navigator state stay as they are.
        Select Case pFilterString
            Case ""
                Exit Sub
            Case Else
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
        With CH
            .HasFilter = False
            .SetDataNav("STD")
        End With
        pFilterString = ""

        AnniCombo.Visible = True
        RifSedeLookUpEdit.Visible = True

        ' The dataset is cleared and its constraints re-enabled before GetMasterDatasets is
        ' called.
        DS.Clear()
        DS.EnforceConstraints = True

        GetMasterDatasets()
    End Sub

    Private Sub DataList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideTabList()
        If TabDataPanel.Visible Then
            TabDataPanel.SelectedTabPage = XtraTabPage1
        End If
    End Sub

    Private Sub AnniCombo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnniCombo.EditValueChanged
        Dim AnniEdit As DevExpress.XtraEditors.ComboBoxEdit = sender
        pAnnoF = AnniEdit.EditValue.ToString
        ' Both selector handlers build the same filter from the shared pAnnoF and pSede, so
        ' changing one keeps the other's current value.
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & (pSede)
        CH.SetDataNav("STD")
    End Sub

    Private Sub RifSedeLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles RifSedeLookUpEdit.EditValueChanged

        pSede = RifSedeLookUpEdit.EditValue
        BS.Filter = pFiltTipoDoc & pFiltAnno & pAnnoF & pFiltSede & (pSede)
        CH.SetDataNav("STD")
    End Sub

    Private Sub DispDocNumber()
        pSede = RifSedeLookUpEdit.EditValue

        With RifSedeLookUpEdit
            Dim drv As DataRowView = .Properties.GetDataSourceRowByKeyValue(.EditValue)

            ' The leading number is the part before "-" if present, else before "/", else the
            ' whole text: "15-A", "15/2" and "15" all give 15; CInt throws if that part is not
            ' numeric.
            NrDocTextEdit.Text = Documenti.DocNum.GetDocNumber(pTipoDoc, pAnnoF, pSede, drv("CodSede").ToString)
            Dim posdel As Integer = InStr(NrDocTextEdit.Text, "-")

            If posdel > 0 Then
                Dim docNr As String() = NrDocTextEdit.Text.Split("-")
                NrDocSpinEdit.EditValue = CInt(docNr(0))
            Else
                posdel = InStr(NrDocTextEdit.Text, "/")
                If posdel > 0 Then
                    Dim docNr As String() = NrDocTextEdit.Text.Split("/")
                    NrDocSpinEdit.EditValue = CInt(docNr(0))
                Else
                    NrDocSpinEdit.EditValue = CInt(NrDocTextEdit.Text)
                End If
            End If
        End With
    End Sub

    Private Sub LockCondPagam(ByVal _enab As Boolean)
        ' Locking (True) makes the payment fields read-only and disables the bank link button.
        ' Unlocking does the opposite.
        TiPagLookUp.ReadOnly = _enab
        ScadLookUp.ReadOnly = _enab
        ChkFineMese.ReadOnly = _enab
        BancheLookUp.ReadOnly = _enab
        LinkBankBtn.Enabled = Not _enab
    End Sub

    Private Sub BtnLinkEnab()
        ' The link buttons follow the Save button, so they are enabled only while Save is.
        LinkClieBtn.Enabled = BarMng.Items("BtnSave").Enabled
        LinkBankBtn.Enabled = BarMng.Items("BtnSave").Enabled
    End Sub

    Private Sub BtnOtherEnab(ByVal _enab As Boolean)
        AnniCombo.Enabled = _enab
        RifSedeLookUpEdit.Enabled = _enab
    End Sub

    Private Sub SetDocTypeEdit(ByVal _BtnName As String)
        ' Enters edit mode: the list is hidden, the year and site selectors disabled, the first
        ' tab and date field focused and the payment fields unlocked.
        CH.SetDataNav(_BtnName)
        If DataList.Visible Then CH.ShowHideTabList()
        BtnOtherEnab(False)
        TabDataPanel.SelectedTabPage = XtraTabPage1
        DataDocDateEdit.Focus()
        LockCondPagam(False)
    End Sub

    Private Sub DelAddedRows()
        BandedGridView1.MoveFirst()
        ' Rows whose TRiga is not "ST" are removed; Remove shifts the next row into focus, so
        ' MoveNext is only needed when a row is kept.
        For i As Integer = 0 To BandedGridView1.DataRowCount - 1
            Dim pRowState As String = BandedGridView1.GetFocusedRowCellValue("TRiga")
            If pRowState <> "ST" Then DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove) Else BandedGridView1.MoveNext()
        Next i
    End Sub

    Private Sub SetReadMode()
        MasterDataPanel.Enabled = True
        CH.SetDataNav("STD")
        ' The year and site selectors stay disabled while a filter from ActivateFilter1 is active.
        BtnOtherEnab(Not CH.HasFilter)
        pIsNew = False
        LockCondPagam(True)
    End Sub

    Private Function UpdTest() As Boolean   ' test formale per l'aggiornamento

        ' Checks run in order and the first failure shows its message and returns False.
        UpdTest = True

        If IsDBNull(DataDocDateEdit.EditValue) Or IsDBNull(RifClienteLookUpEdit.EditValue) Then
            MakeMessage("Non è possibile registrare. Inserire i dati di testata occorrenti", MessageBoxIcon.Exclamation)
            UpdTest = False
            Exit Function
        End If

        ' An empty detail is recognised by the formatted summary text, so this depends on the
        ' grid's currency format.
        If BandedGridView1.Columns("Totale").SummaryText = "€ 0,00 " Then
            MakeMessage("Non è possibile registrare. Inserire i dati di dettaglio.", MessageBoxIcon.Exclamation)
            UpdTest = False
            Exit Function
        End If

        If IsDBNull(TiPagLookUp.EditValue) Or IsDBNull(ScadLookUp.EditValue) Then
            MakeMessage("Non è possibile registrare. Inserire le condizioni di pagamento", MessageBoxIcon.Exclamation)
            Return False
        End If

        ' For a new document the result is TestDataDoc's verdict, and a rejected date is cleared
        ' as in DataDocDateEdit_Closed.
        If pIsNew Then
            UpdTest = TestDataDoc(pTipoDoc, DataDocDateEdit.EditValue, RifSedeLookUpEdit.EditValue)
            If Not UpdTest Then DataDocDateEdit.EditValue = DBNull.Value
            Exit Function
        End If

        Return UpdTest
    End Function

    Private Sub LinkClieBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkClieBtn.Click
        Dim pForm As System.Windows.Forms.Form
        ClientiFRM.Dispose()
        ' RequestRow is only set when a client is selected; ClientiFRM is opened by name and the
        ' client table is then refilled with FillNew.
        If Not IsDBNull(RifClienteLookUpEdit.EditValue) Then RequestRow = RifClienteLookUpEdit.EditValue
        MainFRM.GetFormByName("ClientiFRM", Nothing)
        ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)
    End Sub

    Private Sub LinkBankBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkBankBtn.Click
        Dim pForm As System.Windows.Forms.Form
        BancheFRM.Dispose()
        ' RequestRow is only set when a bank is selected; BancheFRM is opened by name and the bank
        ' table is then refilled.
        If Not IsDBNull(BancheLookUp.EditValue) Then RequestRow = BancheLookUp.EditValue
        MainFRM.GetFormByName("BancheFRM", Nothing)
        BancheTableAdapter.Fill(Me.BancheDS.Banche)
    End Sub

End Class
End Namespace
