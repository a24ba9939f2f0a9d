' Lets the user build a search on DataPanel through a SEARCHhlp instance, then applies it to the
' receipt or document headers chosen by the type given to the constructor. Load fills the customer
' and site tables and hands the panel to the helper. The toolbar either resets the helper or runs
' ExecFilter, which leaves its result in FilterString and SedeSel and closes the form, so a caller
' reads those properties once the form has closed.
Imports DevExpress.XtraEditors
Imports SearchHelper
Namespace FACTURAprj
Public Class FattSrc1FRM
    Dim SH As New SEARCHhlp
    Dim m_TipoDoc As Integer
    Dim m_FilterString As String
    Dim m_SelSede As Integer
    Dim m_NewDS As Boolean = False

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
    Public Property SedeSel() As Integer
        Get
            Return m_SelSede
        End Get
        Set(ByVal value As Integer)
            m_SelSede = value
        End Set
    End Property
    ''' <summary>
    ''' The document type decides which header table ExecFilter filters, and it is appended to every
    ''' filter that finds rows.
    ''' </summary>
    Public Sub New(ByVal _TipoDoc As Integer)
        InitializeComponent()
        m_TipoDoc = _TipoDoc
    End Sub

    ''' <summary>
    ''' Customer and site tables are filled before the helper sets up its search controls on
    ''' DataPanel.
    ''' </summary>
    Private Sub FattSrc1FRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClientiTableAdapter.FillNew(Me.ClientiDS.Clienti)
        SediTableAdapter.FillBy(Me.SediDS.Sedi)
        With SH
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

    ''' <summary>
    ''' Toolbar items are told apart by their Name, so renaming BtnApplyFilter or BtnRefresh in the
    ''' designer stops them from doing anything.
    ''' </summary>
    Private Sub BarMng2_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng2.ItemClicked
        Dim Selez As String = e.ClickedItem.Name
        Select Case Selez
            Case "BtnApplyFilter"
                ExecFilter()
            Case "BtnRefresh"
                SH.RefreshFilter()
        End Select
    End Sub
    ''' <summary>
    ''' With DsFilter "X" and type 5, the receipts source gets "X AND TipoDoc =5" before its adapter
    ''' fills. If rows match, FilterString becomes that same text and SedeSel takes the site lookup
    ''' value.
    ''' </summary>
    Private Sub ExecFilter()
        FilterString = ""
        DocTestataBindingSource.Filter = ""
        FilterString = SH.DsFilter
        ' An empty criterion returns early and keeps the form open, while every other path ends by
        ' closing it.
        If FilterString = "" Then
            MsgHLP.MakeMessage("Non è stato immesso nessun criterio di selezione.", MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            If m_TipoDoc > 4 Then 'Ricevute
                RfisTestataBindingSource.Filter = FilterString & " AND TipoDoc =" & m_TipoDoc
                RfisTestataTableAdapter.Fill(Me.RicevuteDS.RfisTestata)
                ' When nothing matches, the filter is cleared, so after closing the caller sees an
                ' empty FilterString.
                If RfisTestataBindingSource.Count = 0 Then
                    MsgHLP.MakeMessage("Nessun record trovato", MessageBoxIcon.Information)
                    FilterString = ""
                    RfisTestataBindingSource.Filter = ""
                Else
                    FilterString += " AND TipoDoc =" & m_TipoDoc
                    m_SelSede = RifSedeLookUpEdit.EditValue
                End If
            Else
                DocTestataBindingSource.Filter = FilterString & " AND TipoDoc =" & m_TipoDoc
                Me.DocTestataTableAdapter.Fill(Me.FattMasterDS.DocTestata)
                If DocTestataBindingSource.Count = 0 Then
                    MsgHLP.MakeMessage("Nessun record trovato", MessageBoxIcon.Information)
                    FilterString = ""
                    DocTestataBindingSource.Filter = ""
                Else
                    FilterString += " AND TipoDoc =" & m_TipoDoc
                    m_SelSede = RifSedeLookUpEdit.EditValue
                End If
            End If
        End If
        Me.Close()
    End Sub
End Class
End Namespace
