Namespace FACTURAprj
Partial Public Class ClientiFRM
    Inherits System.Windows.Forms.Form

    Private WithEvents DS As ClientiDS
    Private WithEvents TA As ClientiDSTableAdapters.ClientiTableAdapter

    Private WithEvents StatiEstDS As StatiEstDS

    Private WithEvents StatiEsteriBindingSource As BindingSource

    Private WithEvents StatiEsteriTableAdapter As StatiEstDSTableAdapters.StatiEsteriTableAdapter

    Private WithEvents ComuniDS As ComuniDS

    Private WithEvents ComuniITBindingSource As BindingSource

    Private WithEvents ComuniITTableAdapter As ComuniDSTableAdapters.ComuniITTableAdapter

    Private WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage

    Private WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage

    Private WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage

    Private WithEvents TbPanelImg As DevExpress.Utils.ImageCollection

    Private pNew As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ClientiFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .HasReport = True
            .TabFormPanel = TabDataPanel
            .FormGrid = DataList
            .FormDataNav = DataNav

        End With

        ' Tax code generation is available only in edit or new mode. It is enabled by Edit and New
        ' and disabled again by Save and Undo.
        btnCfis.Enabled = False
        'MAIN DATA SET
        TA.Fill(DS.Clienti)

        'COMBO RIFERIMENTO
        'COMUNI ITALIANI
        ComuniITTableAdapter.Fill(Me.ComuniDS.ComuniIT)


        'COMBO RIFERIMENTO
        'STATO ESTERO DI NASCITA
        StatiEsteriTableAdapter.Fill(Me.StatiEstDS.StatiEsteri)


        CH.SetDataNav("STD")
        CH.SetTitleBar(Width, BtnClose, BtnMin)
        'set titlebar (imposta il pannello contenitore dei 2 pulsanti a destra
        '---------------------------------------------------------


        'start position e dimensione
        CH.SetStdPos()

        'BARRA DI NAVIGAZIONE
        'inserisce data nav(navigatormagri) in barmng(toolbar principale)
        BarMng.Items.Insert(0, (New ToolStripControlHost(DataNav)))

        'RICHIAMO DA LISTA ANNISTRATIVO
        If GlobalVar.RequestRow > 0 Then
            ' Find returns -1 when the ID is not in the table. RequestRow is then cleared so the
            ' request is used only once.
            BS.Position = BS.Find("IDCliente", GlobalVar.RequestRow)
            CH.ShowHideTabList()
            GlobalVar.RequestRow = 0
        End If

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim ClickedItem As String = e.ClickedItem.Name
        ' Runs for every toolbar click before the Select, so navigator and button states follow
        ' the clicked item's name.
        CH.SetDataNav(ClickedItem)
        Dim Riga As Int32
        Select Case ClickedItem

            Case "BtnEdit"
                'toggle button
                If DataList.Visible = True Then
                    CH.ShowHideTabList()
                End If
                RifTipoRadioGroup.Focus()
                btnCfis.Enabled = True
                '***************************************************

            Case "BtnNew"
                'toggle button
                If DataList.Visible = True Then
                    CH.ShowHideTabList()
                End If

                ' A new row has no IDCliente yet, so contacts cannot be opened until it is saved.
                BarMng.Items("BtnContatti").Enabled = False

                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                ' New customers default to the second type option.
                RifTipoRadioGroup.SelectedIndex = 1
                RifTipoRadioGroup.Focus()
                btnCfis.Enabled = True
                ' Tells ExeUpdate to reload the table and move to the newly assigned ID after
                ' saving.
                pNew = True
                '***************************************************

            Case "BtnUndo"
                '------ANNULLAMENTO
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' Discards every unsaved change in the whole dataset, not only the current row.
                ' The rows go back to their state at the last Fill or Update.
                DS.RejectChanges()
                pNew = False
                CH.SetDataNav("STD")
                BarMng.Items("BtnContatti").Enabled = True
                btnCfis.Enabled = False
                '***************************************************

            Case "BtnSave"
                '-----SALVA-
                If Not TestCfisPiva(RifTipoRadioGroup.EditValue) Then Exit Select
                BarMng.Items("BtnSave").Enabled = False
                ' The toolbar goes back to browse state only when the update succeeds. Otherwise
                ' it stays in edit mode so the user can correct the data.
                If ExeUpdate() Then
                    CH.SetDataNav("STD")
                    BarMng.Items("BtnContatti").Enabled = True
                    btnCfis.Enabled = False
                Else
                    BarMng.Items("BtnSave").Enabled = True
                End If
                '***************************************************

            Case "BtnDel"
                '-----ELIMINA-
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ' The row is already marked deleted in DS. If the database delete fails,
                    ' RejectChanges brings it back so the grid stays in step with the table.
                    If Not ExeUpdate() Then
                        DS.RejectChanges()
                    End If
                End If
                '***************************************************

            Case "BtnContatti"
                Riga = BS.Count
                Dim params(1) As Object

                If Riga > 0 Then
                    ' Reads ID and name from the focused grid row. The Riga > 0 check keeps this
                    ' from running on an empty list.
                    Dim _id As Integer = CInt(BandedGridView1.GetFocusedRowCellValue("IDCliente").ToString)
                    Dim _descr As String = BandedGridView1.GetFocusedRowCellValue("Descr1").ToString

                    params(0) = _id
                    params(1) = _descr
                    'apre il form in base al nome
                    'return  instance (oggetto del form)
                    'NB--> GLI USER VENGONO RICONOSCIUTI PER ARRAY IN INGRESSO
                    MainFRM.GetFormByName("ContattiCliFRM", params)
                End If
                '------------------------------------------------------------------------------------------

            Case "BtnToggle"
                '-----TOGGLE LIST----  
                CH.ShowHideTabList()
                '***************************************************

            Case "BtnPreview"
                '-----STAMPA
                RepHLP.ExeReport(New ClientiREP)

        End Select

    End Sub

    ''' <summary>
    ''' Saves the pending changes and returns True on success. On any exception it shows the
    ''' database message and returns False, and the caller decides whether to roll back.
    ''' </summary>
    Private Function ExeUpdate() As Boolean

        ExeUpdate = True
        Try
            'Se viene lasciato aperto un salvataggio che dà errore (esempio lasciare campo obbligatorio vuoto)
            'l'errore successivo di INSERT, che magari avviene solo al secondo tentativo per via della precedente
            'con valori NULL, riesce, ma SALVA TUTTI I RECORD MODIFICATI PRIMA CHE DA' ERRORE, anche se in INSERT
            'Per quel motivo è sempre bene lasciare aperto il focus,ad esempio con Validate (pulsante par default)
            'Per cui un messaggio di errore stabilisce il CONTROLLO DELLA COERENZA
            Me.Validate()

            ' Commits the current row edit into DS. TA.Update only sends rows whose RowState is
            ' already changed.
            BS.EndEdit()

            TA.Update(DS)

            If pNew Then
                ' Read the last auto-increment key before the refill. The new row in DS still has
                ' its client-side ID, and after the reload the grid is positioned on the ID the
                ' database assigned.
                Dim id As Int32 = SqlHLP.GetLastIncr(BS.DataMember)
                TA.Fill(DS.Clienti)
                BS.Position = BS.Find("IDCliente", id)
            End If

            ' Only reached on success. If an exception is thrown, pNew stays True, so a later
            ' successful save still reloads and repositions.
            pNew = False

        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Return False
        End Try

    End Function

    'TOGGLE DETAIL-TABPAGELIST
    Private Sub DataList_DoubleClick(sender As Object, e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideTabList()
    End Sub


    Private Sub RifComuneLookUpEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles RifComuneLookUpEdit.Closed
        'estraggo valori associati da mostrare nelle textedit=cap e prov
        If Not IsDBNull(RifComuneLookUpEdit.EditValue) AndAlso RifComuneLookUpEdit.EditValue IsNot Nothing Then
            ' Copies postcode and province from the chosen town's lookup row into the address
            ' fields.
            Dim row As DataRowView = CType(RifComuneLookUpEdit.Properties.GetDataSourceRowByKeyValue(RifComuneLookUpEdit.EditValue), DataRowView)
            CAPAzTextEdit.Text = row("CAP").ToString
            ProvAzTextEdit.Text = row("Provincia").ToString
        End If
    End Sub

    'GENERAZIONE CODICE FISCALE

    Private Sub btnCfis_Click(sender As Object, e As EventArgs) Handles btnCfis.Click
        GenCfis()
    End Sub

    Private Sub GenCfis()

        If TestInput() Then

            'DEFINIZIONE VARIABILI
            Dim CodFisStr As String = ""
            Dim _codCat As String = ""
            Dim _Row As DataRowView
            Dim _Sex As String


            'VARIABILI PER CODICE FISCALE
            _Sex = SexRadioGroup.EditValue

            'STATO ESTERO
            'la radiovutton 0 è la row che indica nascita in Italia che quindi recupero dalla combobox
            'la datasource sarà la tabella dei comuni italiani
            'in base alla radiobutton attivata scegliere lìedit collegata
            'variabili da passare alla classe
            Dim myCF As CodFisHLP

            _codCat = ""
            'STATO ESTERO=1
            If StatoNasc.SelectedIndex = 0 Then
                _Row = CType(LookUpEdit1.Properties.GetDataSourceRowByKeyValue(LookUpEdit1.EditValue), DataRowView)
                _codCat = _Row("CodCat").ToString
            ElseIf StatoNasc.SelectedIndex = 1 Then
                _Row = CType(LookUpEdit2.Properties.GetDataSourceRowByKeyValue(LookUpEdit2.EditValue), DataRowView)
                _codCat = _Row("CodiceCat").ToString
            End If

            myCF = New CodFisHLP(Descr1TextEdit.Text, Descr2TextEdit.Text, CDate(BrthDate.EditValue), _codCat, _Sex)
            CodFisStr = myCF.calcolaCF(Descr1TextEdit.Text, Descr2TextEdit.Text, CDate(BrthDate.EditValue), _Sex, _codCat)
            CodFisText.EditValue = CodFisStr

        End If
    End Sub

    ''' <summary>
    ''' Returns False if any input needed for the tax code is empty. Those inputs are surname, name,
    ''' the town or state for the selected birthplace, birth date and sex. The message lists these
    ''' fields.
    ''' </summary>
    Private Function TestInput() As Boolean
        'DICHIARAZIONE VARIABILI
        '----------------------------------------------------
        'BOOLEAN=0
        'ENTRY:
        'SE UNO DEI PARAMETRI NON E' POPOLATO BOOLEAN=-1
        '-----------------------------------------------------
        '_DESCR1  CONTENTE IL TESTO DA ELABORARE(COGNOME)
        '_DESCR2 CONTENTE IL TESTO DA ELABORARE(NOME)
        '_BrthDate MM/gg/AA
        '_SexContestDATI:ENTER SEX=M o F IN FUNZIONE DEL RADIOBUTTON
        '_PLACE->RECUPERO DA COMBOBOX---> STATO ESTERO O COMUNE ITALIANO

        TestInput = True

        If (StatoNasc.SelectedIndex = 0 And String.IsNullOrEmpty(LookUpEdit1.Text)) Or
            (StatoNasc.SelectedIndex = 1 And String.IsNullOrEmpty(LookUpEdit2.Text)) Or
            (Descr1TextEdit.Text = "" Or Descr2TextEdit.Text = "") Or
            BrthDate.Text = "" Or
            SexRadioGroup.SelectedIndex = -1 Then
            TestInput = False
        End If

        If TestInput = False Then MsgHLP.MakeMessage("Inserire i dati occorrenti per la generazione del CODICE FISCALE." & vbCrLf & vbCrLf & "(Cognome - Nome - Comune o Stato estero di nascita - Data di nascita - Sesso)", MessageBoxIcon.Information)

    End Function

    Private Sub SetCombos()
        ' Switching to Italy clears both lookups. Switching to abroad clears only the Italian
        ' town, and the foreign state keeps its value.
        If StatoNasc.SelectedIndex = 0 Then
            LookUpEdit2.EditValue = Nothing
            LookUpEdit2.Enabled = False
            LookUpEdit1.EditValue = Nothing
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.EditValue = Nothing
            LookUpEdit1.Enabled = False
            LookUpEdit2.Enabled = True
        End If
    End Sub

    'RESET CODICE FISCALE
    Private Sub ResetCfis()
        ' Clears only when there is text, so an empty field is not written again.
        If CodFisText.Text <> "" Then CodFisText.Text = ""
    End Sub

    Private Sub StatoNasc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StatoNasc.SelectedIndexChanged
        SetCombos()
        ResetCfis()
    End Sub

    Private Sub SexRadioGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SexRadioGroup.SelectedIndexChanged
        'RESET codfis, attivato se datasrvs in builde e se il control del pulsantev è stato popolato
        If DataList.Visible = False And BarMng.Items("BtnSave").Enabled Then ResetCfis()
    End Sub

    ''' <summary>
    ''' Any change to surname, name or birthplace makes a generated tax code stale, so it is cleared
    ''' while editing.
    ''' </summary>
    Private Sub Descr1TextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles Descr1TextEdit.EditValueChanged, Descr2TextEdit.EditValueChanged, LookUpEdit1.EditValueChanged, LookUpEdit2.EditValueChanged
        'RESET codfis, attivato se datasrvs in builde e se il control del pulsantev è stato popolato
        If DataList.Visible = False And BarMng.Items("BtnSave").Enabled Then ResetCfis()
    End Sub

    Private Sub BrthDate_EditValueChanged(sender As Object, e As EventArgs) Handles BrthDate.EditValueChanged
        'RESET codfis, attivato se datasrvs in builde e se il control del pulsantev è stato popolato
        If DataList.Visible = False And BarMng.Items("BtnSave").Enabled Then ResetCfis()
    End Sub

    Private Function TestCfisPiva(_tipoCli As Boolean) As Boolean
        TestCfisPiva = True
        If (Not _tipoCli) And String.IsNullOrEmpty(CodFisText.Text) Then
            MsgHLP.MakeMessage("Occorre inserire il codice fiscale del cliente.", MessageBoxIcon.Exclamation)
            CodFisText.Focus()
            TestCfisPiva = False
        ElseIf _tipoCli And (String.IsNullOrEmpty(CodFisText.Text) Or String.IsNullOrEmpty(PIVATextEdit.Text)) Then
            MsgHLP.MakeMessage("Occorre inserire la partita IVA e il codice fiscale del cliente.", MessageBoxIcon.Exclamation)
            PIVATextEdit.Focus()
            TestCfisPiva = False
        End If
    End Function
End Class
End Namespace
