Namespace FACTURAprj
Public Class BancheFRM
    Private CH As CommonHLP
    Dim pNew As Boolean = False

    Private Sub BancheFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Istanzio Classe Comune
        CH = New CommonHLP

        With CH
            .ActForm = Me                   'Definisco maschera che richiama
            .ThisBindingSource = BS         'Definisco Bind. Source
            .FormBarMng = BarMng            'Definisco barra dei comandi
            .FormGrid = DataList            'Definisco Griglia
            .HasAdd = True                  'Barra dei comandi con Nuovo
            .HasEdit = True                 'Barra dei comandi con Modifica
            .HasDel = True                  'Barra dei comandi con Elimina
            .FormPanel = DataPanel          'Definisco panello dati
            .FormDataNav = DataNav          'Definisco il navigatore

        End With

        'Carico Tabella
        TA.Fill(DS.Banche)
        CH.SetDataNav("STD")

        'Impostazione Grafica del form
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)
        CH.SetStdPos()


        'Insersco il navigator nella toolbar
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))

        'Se proveniente da ricerca (usando Window Handler) mi posiziono sul Rec richiesto
        If GlobalVar.RequestRow > 0 Then
            BS.Position = BS.Find("IDbanca", GlobalVar.RequestRow)
            CH.ShowHideTabList()
            ' Reset so the next opening of the form does not jump to the same record.
            GlobalVar.RequestRow = 0
        End If

    End Sub
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked

        'Lancio impostazioni Navigatore
        CH.SetDataNav(e.ClickedItem.Name)


        'Eseguo comando
        Dim CmdName As String = e.ClickedItem.Name
        Select Case CmdName

            Case "BtnEdit"
                'Modifica
                If DataList.Visible Then CH.ShowHideStdList()
                TextEdit1.Focus()

            Case "BtnNew"
                'Nuovo
                If DataList.Visible Then CH.ShowHideStdList()
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                TextEdit1.Focus()
                pNew = True

            Case "BtnUndo"
                'Annullamento inserimento
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' RejectChanges discards every pending change in DS, not only the row being
                ' edited.
                DS.RejectChanges()
                pNew = False
                CH.SetDataNav("STD")

            Case "BtnSave"
                'Registra
                If ExeUpdate() Then
                    ' The navigator goes back to "STD" only when the save succeeded; on an error
                    ' the form stays in edit mode.
                    CH.SetDataNav("STD")
                End If


            Case "BtnDel"
                'Elimina
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ' If the delete cannot be saved, RejectChanges puts the removed row back.
                    If Not ExeUpdate() Then DS.RejectChanges()
                End If

            Case "BtnToggle"
                CH.ShowHideStdList()

            Case "BtnPreview"
                'Stampe
                RepHLP.ExeReport(New BancheREP)
        End Select
    End Sub
    'Aggiorna
    Private Function ExeUpdate() As Boolean

        Dim ris As Boolean = True

        Try
            ' Validate and EndEdit push the value still in the focused editor into the current
            ' row; without them TA.Update would miss the last edit.
            Me.Validate()
            BS.EndEdit()
            TA.Update(DS)

            'Se forzo nuovo riposiziona sulla banca aggiunta
            If pNew Then
                ' The ID is read right after Update and before Fill reloads the table, so the
                ' saved row can be found again by IDbanca.
                Dim HlpInt As Integer = SqlHLP.GetLastIncr(BS.DataMember)
                TA.Fill(DS.Banche)
                BS.Position = BS.Find("IDbanca", HlpInt)
            End If
            ' pNew is cleared only after a successful save; on an error it stays True, so a
            ' retried save still repositions.
            pNew = False

        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            ris = False
        End Try

        Return ris
    End Function


    Private Sub DataList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub


End Class
End Namespace
