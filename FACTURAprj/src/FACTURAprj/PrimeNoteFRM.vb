Imports DevExpress.XtraEditors

Namespace FACTURAprj
Public Class PrimeNoteFRM
    Dim pAnnoF As String = "" ' contiene l'anno di filtro
    Dim CH As CommonHLP
    Dim DH As DataCommonHLP
    Dim pFilterString As String = ""
    ''' <summary>
    ''' The selected year is appended to this text. For example, pAnnoF "2023" gives the filter "
    ''' AnnoPN = 2023".
    ''' </summary>
    Dim pOrigFilter As String = " AnnoPN = " 'STANDARD
    Dim pNew As Boolean = False
#Region " --------- Form Routine -----------"
    Private Sub PrimeNoteFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '##################################################################################
        ' ROUTINE DI CARICAMENTO DEL FORM
        '##################################################################################
        CH = New CommonHLP
        DH = New DataCommonHLP

        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .FormGrid = DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .HasSearch = True
            .FormPanel = DataPanel
            .FormDataNav = DataNav
        End With

        pAnnoF = DH.GetEleAnni(AnniCombo)
        ' Setting the index raises EditValueChanged, and that handler is what fills PrimaNota for
        ' the first time.
        AnniCombo.SelectedIndex = 0

        ' Getta tutti i DataSet coinvolti (anagrafica e tabelle descrittive collegate)
        GetAllDatasets()
        ' DATANAVIGATOR 
        CH.SetDataNav("STD")
        ' SET TITLE BAR
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)

        '--  riposiziona gli elementi principali del form 
        CH.SetStdPos()

        '-- sposta il navigatore nella barra toolstrip
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))
    End Sub

    Private Sub GetAllDatasets()
        '##################################################################################
        ' CARICA TUTTI I DATASET DEI DATI RICHIAMATA DA: PrimeNoteFRM_Load()
        '##################################################################################
        ' Filter for Anno
        BS.Filter = pOrigFilter & pAnnoF

        '-- Tabelle Base
        BancheTableAdapter.Fill(Me.BancheDS.Banche)
    End Sub
    Private Sub GetMasterDatasets()
        '##################################################################################
        ' CARICA IL DATASET DEI DATI RICHIAMATA DA: ExeUpdate(), AnniCombo_EditValueChanged(), CancelFilter()
        '##################################################################################
        TA.Fill(DS.PrimaNota)
        BS.Filter = pOrigFilter & pAnnoF
    End Sub
#End Region
#Region " -------- Routine for control box menu--------- "

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

    '########################################################
    '  CODE SPECIFIC 
    '########################################################

#Region " ------ ToolBar Specific code --------"
    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim ClickedItem As String = e.ClickedItem.Name
        '-- Standard Button actions
        CH.SetDataNav(ClickedItem)

        '-- ALTRI PULSANTI
        Select Case ClickedItem
            Case "BtnEdit"
                If DataList.Visible Then CH.ShowHideStdList()
                DestinazioneRadioGroup.Focus()
                BtnOtherEnab(False)
            Case "BtnNew"
                If DataList.Visible Then CH.ShowHideStdList()
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                DestinazioneRadioGroup.Focus()
                BtnOtherEnab(False)
                pNew = True
            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' RejectChanges reverts every pending change in DS, not only the current row.
                DS.RejectChanges()
                pNew = False
                BtnOtherEnab(True)
                ' Imposta la barra degli strumenti 
                CH.SetDataNav("STD")
            Case "BtnSave"
                ' UpdTest must run first because CompletaFields converts the radio values to Char
                ' and takes Year of the date, which needs non-null values.
                If UpdTest() Then ' esegue il test di editing 
                    CompletaFields()
                    If ExeUpdate() Then
                        BtnOtherEnab(True)
                        CH.SetDataNav("STD")
                    End If
                Else
                    Exit Sub
                End If
            Case "BtnDel"        '-- Delete Row 
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The row is removed through the navigator and then written to the database at
                    ' once. pNew is False here, so there is no refill.
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ExeUpdate()
                End If
            Case "BtnToggle"
                CH.ShowHideStdList()
            Case "BtnFilter"
                ' ottiene la stringa dal filtro 
                ActivateFilter()
                ' The year combo is disabled only when the search actually set a filter.
                If CH.HasFilter Then BtnOtherEnab(False)
            Case "BtnFilterUndo"
                CancelFilter()
                BtnOtherEnab(True)
            Case "BtnExit"
                Me.Close()
        End Select

    End Sub

    Private Function ExeUpdate() As Boolean
        '#####################################################################################
        ' UPDATE DI REGISTRAZIONE RECORD RICHIAMATA DA:BarMng_ItemClicked
        ' 1) Poi esegue il refresh del Master
        ' 2) All'uscita riposiziona il record attuale nella barra di navigazione
        '    in modo puntatore sul nuovo record inserito
        '#######################################################################################
        ExeUpdate = True
        Try
            ' Validate pushes the focused editor's value into the binding before EndEdit commits
            ' the row.
            Validate()
            BS.EndEdit()
            Me.TA.Update(DS)
            If pNew Then
                '-- GetLastIncr legge l'id del record che è stato inserito e poi esegue 
                '-- la query
                Dim LastIncr As Integer = SqlHLP.GetLastIncr(BS.DataMember)
                GetMasterDatasets()
                ' The search runs on the refilled and year-filtered list. The new row can only be
                ' found if its AnnoPN equals the selected year.
                BS.Position = BS.Find("IDprnota", LastIncr)
            End If
            pNew = False
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            ExeUpdate = False
        End Try
    End Function
    Private Sub DataList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataList.DoubleClick
        '-- fa toggle da ogni parte 
        CH.ShowHideStdList()
    End Sub
    Private Sub AnniCombo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnniCombo.EditValueChanged
        '##################################################################################
        ' ROUTINE DI SELEZIONE DEL FILTRO PER ANNO
        ' RICHIAMATA DA : COMBOBOX STESSA CON EventHandler
        '##################################################################################
        '-- Selezione del nuovo anno
        Dim CE As ComboBoxEdit = CType(sender, ComboBoxEdit)
        ' The year text goes straight into the filter expression.
        pAnnoF = CE.EditValue.ToString
        ' Empties the dataset before GetMasterDatasets reloads it for the new year.
        DS.Clear()
        GetMasterDatasets()
        '-- riposizionati all'inizio della lista 
        CH.SetDataNav("STD")
    End Sub

    ''' <summary>
    ''' While editing or filtering, the year stays locked because changing it clears DS and would
    ''' drop unsaved rows.
    ''' </summary>
    Private Sub BtnOtherEnab(ByVal _enab As Boolean)
        '##################################################################################
        ' ABILITA O DISABILITA LA SELEZIONE DELL'ANNO
        '##################################################################################
        AnniCombo.Enabled = _enab
    End Sub

    Private Function UpdTest() As Boolean
        '################################################
        ' TEST DB NON SIA IN STATO DBNULL
        '################################################
        If IsDBNull(DataPrNotaDateEdit.EditValue) _
            Or IsDBNull(DestinazioneRadioGroup.EditValue) _
            Or IsDBNull(TipoOpRadioGroup.EditValue) Then
            MsgHLP.MakeMessage("Non è possibile registrare. Mancano i dati necessari per il completamento dell'operazione.", MessageBoxIcon.Exclamation)
            Return False
        ElseIf IsDBNull(Importo.EditValue) OrElse Importo.EditValue = 0 Then
            MsgHLP.MakeMessage("Non è possibile registrare. Inserire l'importo.", MessageBoxIcon.Exclamation)
            Return False
        End If
        Return True
    End Function
    
    ''' <summary>
    ''' Every amount column is reset to 0 and only one receives Importo, so each row adds to exactly
    ''' one footer sum. Example: Dest "B", Op "U", Importo 150 gives ImpUBanca 150 and the other
    ''' three 0. If Dest or Op matches none of the letters, all four stay 0.
    ''' </summary>
    Private Sub CompletaFields()
        '#############################################################################################
        ' COMPLETA E CALCOLA TUTTI I CAMPI NECESSARI PER IL CORRETTO AGGIORNAMENTO DEI VALORI ECONOMICI
        ' AZZERA TUTTO
        '#############################################################################################
        Dim Dest As Char
        Dim Op As Char
        ' Dest and Op hold the single-letter codes of the radio items: "C" or "B", and "E" or "U".
        Dest = DestinazioneRadioGroup.EditValue
        Op = TipoOpRadioGroup.EditValue
        ImpECassaSpinEdit.EditValue = 0   '-- ENTRATE
        ImUCassaSpinEdit.EditValue = 0 '-- USCITE
        ImpEBancaSpinEdit.EditValue = 0
        ImpUBancaSpinEdit.EditValue = 0

        '-- CALCOLA ANNO DI PRIMA NOTA
        AnnoPNSpinEdit.EditValue = Year(DataPrNotaDateEdit.EditValue)
        If Dest = "C" Then
            If Op = "E" Then
                ImpECassaSpinEdit.EditValue = Importo.EditValue
            ElseIf Op = "U" Then
                ImUCassaSpinEdit.EditValue = Importo.EditValue
            End If
        ElseIf Dest = "B" Then
            If Op = "E" Then
                ImpEBancaSpinEdit.EditValue = Importo.EditValue
            ElseIf Op = "U" Then
                ImpUBancaSpinEdit.EditValue = Importo.EditValue
            End If
        End If
  
    End Sub


    Private Sub BandedGridView1_CustomDrawFooterCell(sender As Object, e As DevExpress.XtraGrid.Views.Grid.FooterCellCustomDrawEventArgs)
        If e.Column.SummaryItem.FieldName = "ImpECassa" Or e.Column.SummaryItem.FieldName = "ImpEBanca" Then
            e.Handled = True  ' suppress default drawing
            e.Appearance.BackColor = Color.LightYellow  ' set your own color
        ElseIf e.Column.SummaryItem.FieldName = "ImUCassa" Or e.Column.SummaryItem.FieldName = "ImpUBanca" Then
            e.Handled = True  ' suppress default drawing
            e.Appearance.BackColor = Color.Honeydew  ' set your own color
        End If
        e.Appearance.DrawBackground(e.Cache, e.Bounds)
        e.Appearance.DrawString(e.Cache, e.Info.DisplayText, e.Bounds)
    End Sub

    Private Sub ActivateFilter()
        '##################################################################################
        ' ROUTINE DI GESTIONE FILTRO RICERCA RICHIAMATA DA BarMng_ItemClicked()
        '##################################################################################
        Dim SearchForm As New PrNotaSrcFRM
        Try
            MainFRM.SetStyleController(SearchForm, My.Forms.MainFRM.DefStyleController)
            SearchForm.ShowDialog()
        Catch ex As ApplicationException
            MsgHLP.MakeMessage("Errore in apertura del form. Controllare la connessione alla base dati", MessageBoxIcon.Error)
        End Try
        pFilterString = SearchForm.FilterString
        SearchForm.Dispose()
        ' An empty string leaves BS.Filter untouched, so the year filter stays in force.
        Select Case pFilterString
            Case ""
                Exit Sub
            Case Else
                ' The search filter replaces the year filter instead of combining with it. The list is
                ' searched from its first row (under Mono a filter that leaves the current row past the
                ' end of the list stops the bound controls from following it).
                BS.Position = 0
                BS.Filter = pFilterString
                DataNav.TextStringFormat = "Rec. {0} di {1} (" & "FILTRATI" & ")"
                DataNav.ForeColor = Color.Firebrick
                With CH
                    .HasFilter = True
                    .SetDataNav("STD")
                End With
        End Select
    End Sub
    Private Sub CancelFilter()
        '##################################################################################
        ' ROUTINE DI GESTIONE FILTRO RICERCA RICHIAMATA DA: BarMng_ItemClicked()
        '##################################################################################
        BS.RemoveFilter()
        ' Restores the year filter that the search filter had replaced.
        BS.Filter = pOrigFilter & pAnnoF
        DataNav.TextStringFormat = "Rec. {0} di {1}"
        DataNav.ForeColor = Color.Black
        With CH
            .HasFilter = False
            .SetDataNav("STD")
        End With
        pFilterString = ""
        ' Clears DS before reloading, so rows from the filtered view are not kept.
        DS.Clear()
        GetMasterDatasets()

    End Sub
#End Region


End Class
End Namespace
