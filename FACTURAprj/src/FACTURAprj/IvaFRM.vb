Namespace FACTURAprj
Public Class IvaFRM
    Private CH As CommonHLP 'Dichiarazione gestore frmcommon logic
    Private pNew As Boolean = False

    Private Sub IvaFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'CARICAMENTO IMPOSTAZIONI FORM -----------------------------------------------
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .FormGrid = DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = DataPanel
            .FormDataNav = DataNav
        End With
        '-----------------------------------------------------------------------------

        TA.Fill(DS.Iva)
        CH.SetDataNav("STD")

        'IMPOSTAZIONE INTESTAZIONE FORM
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)
        'Imposta la Posizione iniziale
        CH.SetStdPos()

        ' Copia controllo DataNav sulla barra degli strumenti
        BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BarMng_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked

        Dim clickedItem As String = e.ClickedItem.Name
        ' Runs for every clicked item, spacer labels included, before the case handling.
        CH.SetDataNav(clickedItem)

        Select Case clickedItem
            Case "BtnEdit"
                'Mostra i dettagli della scheda
                If DataList.Visible Then CH.ShowHideStdList()
                'Posiziona il focus
                CodIvaTextEdit.Focus()

            Case "BtnNew"
                'Mostra i dettagli della scheda
                If DataList.Visible Then CH.ShowHideStdList()
                'Nuovo record
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                CodIvaTextEdit.Focus()
                'Nuovo flag
                Me.pNew = True

            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' CancelEdit drops only the open row edit. RejectChanges also reverts rows already
                ' committed to DS but not yet saved.
                DS.RejectChanges()
                Me.pNew = False
                CH.SetDataNav("STD")

            Case "BtnSave"
                If Me.ExeUpdate Then CH.SetDataNav("STD")

            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)          'Rimuove il record Attivo (SOLO LOCALE)
                    ' RejectChanges reverts every unsaved change in DS, not only this removal.
                    If Not Me.ExeUpdate() Then DS.RejectChanges()            'Se TA non andato a buon fine annulla la rimozione
                End If

            Case "BtnPreview"
                RepHLP.ExeReport(New IvaREP)

            Case "BtnToggle"
                'Mostra/Nasconde i dettagli del documento
                CH.ShowHideStdList()

        End Select

    End Sub

    ''' <summary>
    ''' Returns False after showing the DB error. Pending changes stay in DS, and pNew stays True so
    ''' a retried save still repositions.
    ''' </summary>
    Private Function ExeUpdate() As Boolean
        'GESTISCE IL SALVATAGGIO SUL DS ED IL ROLLBACK IN CASO DI ERRORI DI DB
        ExeUpdate = True
        Try
            ' Validate pushes the value still in the focused editor into the binding, and EndEdit
            ' commits the current row to the table. Both must run before TA.Update, or the last
            ' typed change is not sent.
            Me.Validate()
            BS.EndEdit()
            TA.Update(DS)

            'Posizionamento sul record inserito
            If pNew Then
                'Legge l'Ultimo Incremento
                Dim LastIncr As Integer
                ' The new key is read before the refill, because Fill clears the table and the
                ' current position is lost.
                LastIncr = SqlHLP.GetLastIncr(BS.DataMember)
                'Rilegge i dati
                TA.Fill(DS.Iva)
                'Riposiziona
                BS.Position = BS.Find("IDiva", LastIncr)
            End If
            'Reset flag
            pNew = False
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            ExeUpdate = False
        End Try
    End Function

    Private Sub DataList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub

End Class
End Namespace
