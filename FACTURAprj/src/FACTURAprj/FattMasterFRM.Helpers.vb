' Helper routines of the invoice master form that switch it between edit and read states, number
' documents, validate before saving and open the client and bank archives. SetDocTypeEdit unlocks
' the payment terms and the edit toolbar while freezing year and branch selection. SetReadMode
' reverses this and clears pIsNew. UpdTest gates a save by checking the header, the detail total
' and the payment terms in that order. The link buttons open the related archive form and then
' refill the lookup's dataset.
Imports System.Data.SQLite

Namespace FACTURAprj
Partial Public Class FattMasterFRM
    Inherits System.Windows.Forms.Form

    Private WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Private WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Private WithEvents TRiga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents ClientiDS As FACTURAprj.ClientiDS

    ''' <summary>
    ''' Asks DocNum for the number of the current document type, year and branch, and shows it as
    ''' text. It then puts the numeric part into the spin editor: the part before the first "-", or
    ''' else before the first "/", or the whole text when neither occurs. For example "12-A" gives
    ''' 12 and "7/B" gives 7. It also stores the selected branch in pSede.
    ''' </summary>
    Private Sub DispDocNumber()
        pSede = RifSedeLookUpEdit.EditValue
        Dim _Row As DataRowView = RifSedeLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifSedeLookUpEdit.EditValue)
        NrDocTextEdit.Text = Documenti.DocNum.GetDocNumber(pTipoDoc, CInt(pAnnoF), pSede, _Row("CodSede").ToString())
        Dim pos = InStr(NrDocTextEdit.Text, "-")
        If pos > 0 Then
            Dim app() As String = NrDocTextEdit.Text.Split("-")
            NrDocSpinEdit.EditValue = CInt(app(0))
        Else
            pos = InStr(NrDocTextEdit.Text, "/")
            If pos > 0 Then
                Dim app() As String = NrDocTextEdit.Text.Split("/")
                NrDocSpinEdit.EditValue = CInt(app(0))
            Else
                NrDocSpinEdit.EditValue = CInt(NrDocTextEdit.Text)
            End If
        End If
    End Sub

    Private Sub BtnPagEditEnab(_enab As Boolean)
        BandedGridView3.Columns("FlgPagato").OptionsColumn.AllowEdit = _enab
        BandedGridView3.Columns("ImpPagato").OptionsColumn.AllowEdit = _enab
    End Sub
    ''' <summary>
    ''' A True argument locks the payment fields and disables the bank link, and False unlocks them.
    ''' </summary>
    Private Sub LockCondPagam(_enab As Boolean)
        TiPagLookUp.ReadOnly = _enab
        ScadLookUp.ReadOnly = _enab
        ChkFineMese.ReadOnly = _enab
        BancheLookUp.ReadOnly = _enab
        LinkBankBtn.Enabled = Not _enab
    End Sub
    ''' <summary>
    ''' The link buttons follow the Save item's enabled state, so they are active only while the
    ''' record can be saved.
    ''' </summary>
    Private Sub BtnLinkEnab()
        LinkClieBtn.Enabled = BarMng.Items("BtnSave").Enabled
        LinkBankBtn.Enabled = BarMng.Items("BtnSave").Enabled
    End Sub
    Private Sub BtnOtherEnab(_enab As Boolean)
        AnniCombo.Enabled = _enab
        RifSedeLookUpEdit.Enabled = _enab
    End Sub

    Private Sub SetDocTypeEdit(_BtnName As String) 'gestisce la consistenza dei bottoni di Edit
        CH.SetDataNav(_BtnName)
        If DataList.Visible Then
            CH.ShowHideTabList()
        End If
        BtnOtherEnab(False)
        TabDataPanel.SelectedTabPage = XtraTabPage1
        DataDocDateEdit.Focus()
        BarMng3.Enabled = True
        LockCondPagam(False)
        BarMng.Items("BtnPagam").Enabled = False
    End Sub

    ''' <summary>
    ''' The loop runs once for each row counted at the start. Removing a row lets the following row
    ''' take focus, so the cursor advances only past kept "ST" rows and every other row is deleted.
    ''' </summary>
    Private Sub DelAddedRows()
        BandedGridView1.MoveFirst()
        For index = 0 To BandedGridView1.DataRowCount - 1
            Dim _TRiga As String = BandedGridView1.GetFocusedRowCellValue("TRiga")
            If _TRiga <> "ST" Then
                DettList.EmbeddedNavigator.Buttons.DoClick(DettList.EmbeddedNavigator.Buttons.Remove)
            Else
                BandedGridView1.MoveNext()
            End If
        Next
    End Sub

    Private Sub SetReadMode() 'riporta la pagina allo stato iniziale
        MasterDataPanel.Enabled = True
        BarMng3.Enabled = False
        CH.SetDataNav("STD")
        ' Year and branch selection stay disabled while a filter is active.
        BtnOtherEnab(Not CH.HasFilter)
        pIsNew = False
        LockCondPagam(True)
        BtnPagEditEnab(False)
        TabDataPanel.TabPages(1).PageEnabled = True
        BarMng.Items("BtnPagam").Enabled = True
    End Sub

    ''' <summary>
    ''' Returns False with a message at the first check that fails. Later checks are not reached.
    ''' </summary>
    Private Function UpdTest() As Boolean
        Dim RetVal As Boolean = True
        If IsDBNull(DataDocDateEdit.EditValue) Or IsDBNull(RifClienteLookUpEdit.EditValue) Then
            MakeMessage("Non è possibile registrare. Inserire i dati di testata occorrenti", MessageBoxIcon.Exclamation)
            RetVal = False
            Return RetVal
        End If

        ' An empty detail is detected by the Totale summary text matching this exact formatted
        ' zero string, including the trailing space.
        If BandedGridView1.Columns("Totale").SummaryText = "€ 0,00 " Then
            MakeMessage("Non è possibile registrare. Inserire i dati di dettaglio.", MessageBoxIcon.Exclamation)
            RetVal = False
            Return RetVal
        End If

        If IsDBNull(TiPagLookUp.EditValue) Or IsDBNull(ScadLookUp.EditValue) Then
            MakeMessage("Non è possibile registrare. Inserire le condizioni di pagamento", MessageBoxIcon.Exclamation)
            Return False
        End If

        ' Only new documents have their date checked against document type and branch. On failure
        ' the date is cleared so it must be entered again.
        If pIsNew = True Then
            RetVal = DataCommonHLP.TestDataDoc(pTipoDoc, DataDocDateEdit.EditValue, CInt(RifSedeLookUpEdit.EditValue))
            If RetVal = False Then
                DataDocDateEdit.EditValue = DBNull.Value
            End If
            Return RetVal
        End If
        Return RetVal
    End Function

    Private Sub LinkClieBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkClieBtn.Click
        ' Any existing client form is disposed before it is opened again. RequestRow is set only
        ' when a client is selected; otherwise it keeps its previous value.
        ClientiFRM.Dispose()
        If IsDBNull(RifClienteLookUpEdit.EditValue) = False Then
            RequestRow = CInt(RifClienteLookUpEdit.EditValue)
        End If
        MainFRM.GetFormByName("ClientiFRM", Nothing)
        ' The client table is refilled after the form is opened, so the lookup reloads its rows.
        ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)
    End Sub

    Private Sub LinkBankBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkBankBtn.Click
        ' Follows the same dispose, request and reopen order as the client link, here keyed by the
        ' selected bank.
        BancheFRM.Dispose()
        If Not IsDBNull(BancheLookUp.EditValue) Then
            RequestRow = CInt(BancheLookUp.EditValue)
        End If
        MainFRM.GetFormByName("BancheFRM", Nothing)
        BancheTableAdapter.Fill(Me.BancheDS.Banche)
    End Sub

    Private Sub OpenArc(ByVal _Fname As String)
        MainFRM.GetFormByName(_Fname, Nothing)
    End Sub

End Class
End Namespace
