' A data-entry form for the contacts of a single customer, whose key and name come in through the
' constructor. The Load handler gives a CommonHLP helper the form's controls, loads the rows for
' that customer through TA.FillBy and puts DataNav at the front of the toolbar. Every toolbar
' click is routed through BarMng_ItemClicked, and saves and deletes go through ExeUpdate. The pNew
' flag links the BtnNew click to ExeUpdate, which reloads the data and finds the inserted row
' again.
Namespace FACTURAprj
Public Class ContattiCliFRM
#Region " Variables Declaration "
    ''' <summary>
    ''' Created in the Load handler, and the toolbar handler calls it on every click, so Load must
    ''' run before any click is handled.
    ''' </summary>
    Private CH As CommonHLP
    ''' <summary>
    ''' Customer key from the constructor, used to filter the loaded rows and written into RifCli on
    ''' each save.
    ''' </summary>
    Private Cli As Integer = 0
    ''' <summary>
    ''' Set by BtnNew and cleared by undo or by a successful ExeUpdate; a failed update leaves it
    ''' set.
    ''' </summary>
    Private pNew As Boolean = False
#End Region
#Region " Constructors "
    Public Sub New(ByVal _ClienteREF As Integer, ByVal NomCliente As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Cli = _ClienteREF
        ' Adds the name in upper case after the designer caption, so caption "Contatti" and name
        ' "Rossi" become "Contatti ROSSI  ".
        LblCaption.Text = LblCaption.Text + " " + NomCliente.ToUpper + "  "
    End Sub
#End Region
#Region " Form Events "
    Private Sub ContattiCliFRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------------------------------------------------------------------------------------------
        'Inizializza la classe CommonHLP
        '----------------------------------------------------------------------------------------------
        CH = New CommonHLP
        ' The helper is fully configured here before SetDataNav, SetTitleBar and SetStdPos are
        ' called on it below.
        With CH
            .ActForm = Me
            .ThisBindingSource = BS
            .FormBarMng = BarMng
            .HasAdd = True
            .HasEdit = True
            .HasDel = True
            .FormPanel = DataPanel
            .FormDataNav = DataNav
        End With
        '----------------------------------------------------------------------------------------------
        'Carica dati
        '----------------------------------------------------------------------------------------------
        TA.FillBy(DS.ContattiCli, Cli)
        '----------------------------------------------------------------------------------------------
        'Setta i comandi di default del DataNavigator
        '---------------------------------------------------------------------------------------------
        CH.SetDataNav("STD")
        CH.SetTitleBar(Me.Width, BtnClose, BtnMin)
        CH.SetStdPos()
        '---------------------------------------------------------------------------------------------
        'Aggiunge il DataNavigator alla ToolBar
        '----------------------------------------------------------------------------------------------
        Me.BarMng.Items.Insert(0, New System.Windows.Forms.ToolStripControlHost(Me.DataNav))
        '----------------------------------------------------------------------------------------------
        'Abilita visibilità pannello se disabilitato in fase di design
        '----------------------------------------------------------------------------------------------
        DataPanel.Visible = True

    End Sub
#End Region
#Region " Toolbar Management "
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub BarMng_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BarMng.ItemClicked
        Dim Scelta As String = e.ClickedItem.Name
        ' The clicked item's name goes to CH.SetDataNav before any case below runs, including
        ' names that no case handles.
        CH.SetDataNav(Scelta)
        Dim drr As DataRowView
        Select Case Scelta
            Case "BtnEdit"
                NomRefTextEdit.Focus()
            Case "BtnNew"
                DataNav.Buttons.DoClick(DataNav.Buttons.Append)
                NomRefTextEdit.Focus()
                pNew = True
            Case "BtnUndo"
                DataNav.Buttons.DoClick(DataNav.Buttons.CancelEdit)
                ' Rejects pending changes across the whole DS, not only the current row.
                DS.RejectChanges()
                CH.SetDataNav("STD")
                pNew = False
            Case "BtnSave"
                drr = CType(BS.Current, DataRowView)
                ' Stamped on every save, edits included, so each saved row points to this form's
                ' customer.
                drr("RifCli") = Cli
                If ExeUpdate() Then
                    ' On failure the navigator keeps the state set by SetDataNav(Scelta).
                    CH.SetDataNav("STD")
                End If
            Case "BtnDel"
                If MsgHLP.RespQuestion("Confermi l'eliminazione di questo record ?", MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    DataNav.Buttons.DoClick(DataNav.Buttons.Remove)
                    ExeUpdate()
                End If
            Case "BtnToggle"
                CH.ShowHideStdList()
            Case "BtnExit"
                Me.Close()
        End Select
    End Sub
#End Region
#Region " Update/Insert Query "
    ''' <summary>
    ''' Returns False after showing the error message whenever any step throws.
    ''' </summary>
    Private Function ExeUpdate() As Boolean
        Dim Isok As Boolean = True
        Try
            ' Commits pending control edits into the current row so that Update sees them.
            Validate() : BS.EndEdit()
            TA.Update(DS.ContattiCli)
            If pNew = True Then
                ' Read before the reload; if it returns 42, the position moves to the reloaded row
                ' whose IDref is 42.
                Dim ultimoI As Integer = SqlHLP.GetLastIncr(BS.DataMember)
                TA.FillBy(DS.ContattiCli, Cli)
                BS.Position = BS.Find("IDref", ultimoI)
            End If
            pNew = False
        Catch ex As Exception
            MsgHLP.DbErr(ex.Message)
            Isok = False
        End Try
        Return Isok
    End Function
#End Region
End Class
End Namespace
