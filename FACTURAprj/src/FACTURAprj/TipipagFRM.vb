' Runs a maintenance form for TipoPagamento rows. The load handler configures a CommonHLP helper
' with the form's grid, panel, toolbar and navigator, then fills the table. Toolbar clicks are
' dispatched by item name. The pNew flag is set by BtnNew and cleared by undo or a successful
' save, and tells ExeUpdate whether to re-read the table and move to the inserted row.
Imports System.Data.SqlClient
Imports System.Resources
Imports DevExpress.XtraGrid
Namespace FACTURAprj
Public Class TipipagFRM
    ''' <summary>
    ''' Stays True after a failed save, so a retried save still repositions to the new row.
    ''' </summary>
    Private pNew As Boolean = False
    Private CH As CommonHLP
#Region "Form"
    Private Sub TipipagFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CH = New CommonHLP
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = Me.BarMng
            .FormGrid = DataList
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = Me.DataPanel
            .FormDataNav = Me.DataNav
        End With

        TA.Fill(DS.TipoPagamento)
        CH.SetDataNav("STD")
        CH.SetTitleBar(Me.Width, Me.BtnClose, Me.BtnMin)
        CH.SetStdPos()

        ' The navigator is hosted as the first toolbar item, ahead of the designer-placed buttons.
        Me.BarMng.Items.Insert(0, New ToolStripControlHost(DataNav))

    End Sub
#End Region
#Region "Toolbar"
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub BarMng_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim TSItem As String = e.ClickedItem.Name
        ' Every click, including Preview and Toggle, passes through SetDataNav before its own
        ' action runs.
        CH.SetDataNav(TSItem)
        Select Case TSItem
            Case "BtnEdit"
                If DataList.Visible Then CH.ShowHideStdList()
                CODpagSpinEdit.Focus()
            Case "BtnNew"
                If DataList.Visible Then CH.ShowHideStdList()
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                CODpagSpinEdit.Focus()
                pNew = True
            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' Rejecting the dataset's changes drops the appended row and any unsaved edits.
                DS.RejectChanges()
                pNew = False
                CH.SetDataNav("STD")
            Case "BtnSave"
                If ExeUpdate() Then
                    CH.SetDataNav("STD")
                End If
            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' The removal is saved at once; a failed save is only reported by ExeUpdate.
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ExeUpdate()
                End If
            Case "BtnPreview"
                RepHLP.ExeReport(New TipiPagamREP) 'Stampa finestra di preview
            Case "BtnToggle"
                CH.ShowHideStdList()
        End Select
    End Sub

#End Region

    Private Function ExeUpdate() As Boolean
        ExeUpdate = True
        Try
            ' Validate and EndEdit push pending control edits into the current row, so the last
            ' typed value is included in Update.
            Me.Validate()
            Me.BS.EndEdit()
            Me.TA.Update(DS)
            If pNew Then
                ' The key is read before re-filling because Fill resets the position; if
                ' GetLastIncr returns 12, Find moves to the row whose IDpag is 12.
                Dim xID As Integer = SqlHLP.GetLastIncr(Me.BS.DataMember)
                TA.Fill(DS.TipoPagamento)
                Me.BS.Position = Me.BS.Find("IDpag", xID)
            End If
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Return False
        End Try
        pNew = False

    End Function

    Private Sub DataList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataList.DoubleClick
        CH.ShowHideStdList()
    End Sub
End Class
End Namespace
