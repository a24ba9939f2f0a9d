' Shows a document in a DevExpress print preview viewer, DocView, inside a form with its own close
' and minimize buttons. On load the form places those buttons and then fits the page with margins
' hidden. Toolbar clicks are matched by the clicked item's Name to viewer commands.
Imports DevExpress.XtraPrinting
Namespace FACTURAprj
Public Class PreviewFRM

    Private Sub PreviewFRM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Button positions come from the form's width at load time.
        Call SetTitleBar()
        Me.DocView.ExecCommand(PrintingSystemCommand.FitPage)
        Me.DocView.ShowPageMargins = False

    End Sub
    ''' <summary>
    ''' Computed once from the current Width: with Width 800 and a 30-wide BtnClose, Left is 750,
    ''' and a 30-wide BtnMin then sits at 718, leaving a 2-pixel gap.
    ''' </summary>
    Private Sub SetTitleBar()
        ' -------------------------------------------------
        ' posiziona i pulsanti chiudi e riduci a icona
        ' -------------------------------------------------

        Me.BtnClose.Left = Me.Width - Me.BtnClose.Width - 20
        Me.BtnMin.Left = Me.BtnClose.Left - Me.BtnMin.Width - 2

    End Sub
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub BarMng_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        ' Dispatch goes by the item's Name, so renaming a toolbar item breaks its link to a
        ' command, and names matching no case do nothing.
        Dim ClickedItem As String = e.ClickedItem.Name

        If ClickedItem = "BtnZoomOut" Or ClickedItem = "BtnZoomIn" Then

            ' Both zoom buttons reach here. The direction passed to Zoom depends on which
            ' button was pressed.
            If ClickedItem = "BtnZoomIn" Then
                Me.DocView.ExecCommand(PrintingSystemCommand.Zoom, New Object() {True})
            Else
                Me.DocView.ExecCommand(PrintingSystemCommand.Zoom, New Object() {False})
            End If


        End If
        ' Zoom buttons also reach this Select, so one zoom click runs Zoom first and then the
        ' matching predefined-zoom command below.
        Select Case ClickedItem

            Case "FirstPg"
                Me.DocView.ExecCommand(PrintingSystemCommand.FirstPage)

            Case "PrevPg"
                Me.DocView.ExecCommand(PrintingSystemCommand.PreviousPage)

            Case "NextPg"
                Me.DocView.ExecCommand(PrintingSystemCommand.NextPage)

            Case "LastPg"
                Me.DocView.ExecCommand(PrintingSystemCommand.LastPage)

            Case "BtnExport"
                Me.DocView.ExecCommand(PrintingSystemCommand.SaveDoc)

            Case "BtnZoomOut"
                Me.DocView.ExecCommand(PrintingSystemCommand.HidePredefinedZooms)

            Case "BtnZoomIn"
                Me.DocView.ExecCommand(PrintingSystemCommand.ShowPredefinedZooms)

            Case "BtnPrint"
                Me.DocView.ExecCommand(PrintingSystemCommand.Print)

        End Select
    End Sub
End Class
End Namespace
