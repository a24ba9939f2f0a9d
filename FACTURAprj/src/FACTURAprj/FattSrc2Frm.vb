' Builds a filter over document headers from search controls and applies it to their binding
' source. On load it fills the customer lookup data and points the search helper at the master
' data panel. The toolbar either applies the filter or clears the criteria. When a filter is
' applied, the form closes afterwards with FilterString and NewDs set. The check box requests
' every record and locks the customer field.
Imports DevExpress.XtraEditors

Namespace FACTURAprj
Public Class FattSrc2Frm

#Region "Private variables"
    ''' <summary>
    ''' Reads the search controls on the panel assigned in Load and produces the filter text that
    ''' ExecFilter reads.
    ''' </summary>
    Private SH As New SearchHelper.SEARCHhlp
    Private m_FilterString As String
    ''' <summary>
    ''' Set to True only after a filter returns at least one header row, and reset to False when the
    ''' result is empty.
    ''' </summary>
    Private m_NewDS As Boolean = False
#End Region

#Region "Public properties"
    Public Property FilterString() As String
        Get
            Return m_FilterString
        End Get
        Set(ByVal value As String)
            m_FilterString = value
        End Set
    End Property

    Public Property NewDs() As Boolean
        Get
            Return m_NewDS
        End Get
        Set(ByVal value As Boolean)
            m_NewDS = value
        End Set
    End Property
#End Region

    Private Sub FattSrc2Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)

        With SH
            .FormPanel(0) = MasterDataPanel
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

    Private Sub BarMng2_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng2.ItemClicked
        Dim ControlName As String = e.ClickedItem.Name


        Select Case ControlName
            Case "BtnApplyFilter"
                Call ExecFilter()
            Case "BtnRefresh"
                Call ExeRefresh()
        End Select

    End Sub

    ''' <summary>
    ''' An empty filter is accepted only when the check box requests all records. A filter that
    ''' matches nothing is cleared before closing, so the form never closes with a filter that
    ''' yields zero rows.
    ''' </summary>
    Private Sub ExecFilter()
        FilterString = ""
        FilterString = SH.DsFilter

        If FilterString = "" And CheckEdit1.CheckState = CheckState.Unchecked Then
            MsgHLP.MakeMessage("Non è stato immesso nessun criterio di selezione.", MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If CheckEdit1.CheckState = CheckState.Checked Then
            FilterString = ""
        End If

        ' The filter is set before the refill, so the count checked below reflects the refreshed
        ' rows.
        DocTestataBindingSource.Filter = FilterString
        GetScadDs()
        NewDs = True

        If DocTestataBindingSource.Count = 0 Then
            MsgHLP.MakeMessage("Nessun record trovato", MessageBoxIcon.Asterisk)
            FilterString = ""
            DocTestataBindingSource.Filter = ""
            NewDs = False
            ExeRefresh()
        End If

        Me.Close()

    End Sub

    Private Sub GetScadDs()
        Me.DocTestataTableAdapter.FillNew(Me.FattMasterDS.DocTestata)
    End Sub

    Private Sub ExeRefresh()
        SH.RefreshFilter()
        CheckEdit1.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Clearing and disabling the customer field keeps it out of use while the check box requests
    ''' every record.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.CheckState = CheckState.Checked Then
            RifClienteLookUpEdit.EditValue = Nothing
            RifClienteLookUpEdit.Enabled = False
        Else
            RifClienteLookUpEdit.Enabled = True
        End If
    End Sub
End Class
End Namespace
