' Search form for PrimaNota records. On load it fills the Banche table and hands DataPanel to
' SEARCHhlp to set up its search controls. The toolbar can reset those controls, or apply their
' filter string to the PrimaNota binding source, reload the table and close the form. A caller can
' then read FilterString, which is empty when nothing matched.
Imports SearchHelper
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Namespace FACTURAprj
Public Class PrNotaSrcFRM

  Private SH As New SEARCHhlp
  Private m_FilterString As String
  Private m_NewDS As Boolean = False

  Public Property FilterString As String
    Get
      Return Me.m_FilterString
    End Get
    Set(value As String)
      Me.m_FilterString = value
    End Set
  End Property

  Public Property NewDs As Boolean
    Get
      Return Me.m_NewDS
    End Get
    Set(value As Boolean)
      Me.m_NewDS = value
    End Set
  End Property

  Private Sub PrNotaSrcFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.BancheTableAdapter.Fill(Me.BancheDS.Banche)
    With Me.SH
      .FormPanel(0) = Me.DataPanel
      .SetSearchControls()
      .RefreshFilter()
    End With
  End Sub

  Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
    Me.Close()
  End Sub

  Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
    Me.WindowState = FormWindowState.Minimized
  End Sub

  Private Sub ExecFilter()
    Me.FilterString = ""
    Me.FilterString = Me.SH.DsFilter
    ' An empty filter shows a warning and leaves the form open for the user to retry.
    If Me.FilterString = "" Then
      MsgHLP.MakeMessage("Non è stato immesso nessun criterio di selezione.", MessageBoxIcon.Exclamation)
      Exit Sub
    End If
 
    ' The filter is set before filling, so the count below includes only matching rows.
    Me.PrimaNotaBindingSource.Filter = Me.FilterString

    Me.PrimaNotaTableAdapter.Fill(PrimaNotaDS.PrimaNota)

    ' With no matches, the filter and FilterString are both cleared, so the form still closes with
    ' an empty FilterString.
    If Me.PrimaNotaBindingSource.Count = 0 Then
      MsgHLP.MakeMessage("Nessun record trovato", MessageBoxIcon.Information)
      Me.FilterString = ""
      Me.PrimaNotaBindingSource.Filter = ""
    End If
    Me.Close()
  End Sub

  Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
    Dim buttonName As String = e.ClickedItem.Name
    ' Other toolbar items are ignored.
    Select Case buttonName
      Case "BtnApplyFilter"
        Me.ExecFilter()
      Case "BtnRefresh"
        Me.SH.RefreshFilter()
    End Select
  End Sub
End Class
End Namespace
