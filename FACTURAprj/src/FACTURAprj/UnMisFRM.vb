' Provides a record-editing form over the DS.UnMisura table. On load it hands the form's grid,
' panel, toolbar and data navigator to a CommonHLP helper and fills the table through TA. Toolbar
' clicks pass through that helper and then drive the navigator, and every save or delete goes
' through ExeUpdate. The pNew flag links BtnNew to ExeUpdate, so that a freshly inserted row can
' be found again after reloading.
Namespace FACTURAprj
Public Class UnMisFRM
    Private CH As CommonHLP
    ''' <summary>
    ''' Set by BtnNew and cleared by BtnUndo or a save without errors; it tells ExeUpdate to reload
    ''' and reposition after writing.
    ''' </summary>
    Private pNew As Boolean = False

    Private Sub UnMisFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CH = New CommonHLP ' be kept attached to form, should be global...

        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = Me.BarMng
            .FormGrid = Me.DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = Me.DataPanel
            .FormDataNav = Me.DataNav
        End With

        TA.Fill(DS.UnMisura)

        CH.SetDataNav("STD")

        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)

        CH.SetStdPos()

        ' hosting the data navigator in the ToolStrip
        Me.BarMng.Items.Insert(0, New System.Windows.Forms.ToolStripControlHost(Me.DataNav))
    End Sub
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub BarMng_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        ' Every clicked item's name reaches SetDataNav before the case-specific action runs.
        CH.SetDataNav(e.ClickedItem.Name)

        Select Case e.ClickedItem.Name
            Case "BtnEdit"
                If Me.DataList.Visible Then CH.ShowHideStdList()
                Me.DesUmTextEdit.Focus()

            Case "BtnNew"
                If Me.DataList.Visible Then CH.ShowHideStdList()
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                Me.DesUmTextEdit.Focus()
                Me.pNew = True

            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' Discards the appended or edited row, returning the dataset to its last accepted
                ' state.
                DS.RejectChanges()
                Me.pNew = False
                CH.SetDataNav("STD")

            Case "BtnSave"
                If ExeUpdate() Then CH.SetDataNav("STD")

            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Me.DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ' If writing the removal fails, RejectChanges brings the removed row back.
                    If Not ExeUpdate() Then Me.DS.RejectChanges()
                End If

            Case "BtnToggle"
                CH.ShowHideStdList()

            Case "BtnExit"
                Me.Close()

        End Select
    End Sub

    Private Function ExeUpdate() As Boolean
        Dim Ris As Boolean = True
        Dim IncrN As Integer

        Try
            ' Validate and EndEdit push pending control edits into the current row so TA.Update
            ' writes them.
            Me.Validate()
            BS.EndEdit()

            TA.Update(Me.DS)

            If pNew Then
                ' For example, if GetLastIncr returns 42, the refill is followed by moving BS to
                ' the row whose IDum is 42.
                IncrN = SqlHLP.GetLastIncr(BS.DataMember)
                TA.Fill(Me.DS.UnMisura)
                BS.Position = BS.Find("IDum", IncrN)
            End If
            ' Not reached on an exception, so pNew stays True and a retried save still
            ' repositions.
            pNew = False
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Ris = False
        End Try

        ' False only when an exception was caught and reported through DbErr.
        ExeUpdate = Ris
    End Function

    Private Sub DataList_DoubleClick(sender As Object, e As EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub

End Class
End Namespace
