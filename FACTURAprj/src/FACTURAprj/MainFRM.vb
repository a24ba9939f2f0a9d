' Main window of the program, a tile menu that opens the other forms. The constructor reads the
' licence status and, when it is not positive, shows the registration link and sets DocLock. A
' tile click reads the form name and an optional integer argument from the tile's Tag. Before
' opening the form it runs the TestDitta and TestContatori checks. GetFormByName creates the form
' by reflection, styles it through SetFormStyle and SetStyleController, and shows it modally. The
' update link runs the AutoUpdater and rolls back when an update attempt fails.
Imports System.Drawing
Imports System.Net
Imports System.Xml
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports ApplicationUpdater
Imports license
Imports DevExpress.UserSkins
Imports DevExpress.Skins

Namespace FACTURAprj
Public Class MainFRM


    Public Sub New()
        InitializeComponent()
        Dim Licensed As Short
        Dim LProc As New license.License

        ' DocLock is reset first, so only an unlicensed status in the branch below can set it to
        ' True.
        DocLock = False
        Licensed = 0

        Licensed = LProc.Status
        ' A status of zero or below counts as unlicensed.
        If Licensed <= 0 Then
            'MOSTRARE LINKLABEL1 DI REGISTRAZIONE
            LinkLabel1.Visible = True
            DocLock = True
        Else
            LinkLabel1.Visible = False
        End If

    End Sub

    Private Sub MainFRM_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Buttons are placed from the panel's right edge. For example, with a panel width of 1000
        ' and a BtnClose width of 30, BtnClose.Left is 940, BtnMin.Left is 900, LinkLabel2.Left is
        ' 740 and LinkLabel1.Left is 510.
        BtnClose.Left = PanelControl1.Width - BtnClose.Width - 30
        BtnMin.Left = BtnClose.Left - 40
        LinkLabel2.Left = BtnClose.Left - 200
        LinkLabel1.Left = LinkLabel2.Left - 230
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub
    Private Sub BtnMin_Click(sender As Object, e As EventArgs) Handles BtnMin.Click
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
    End Sub


    Private Sub TileControl1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.ItemClick
        Dim lParms() As Object
        Dim FormName As String = ""

        ' A tile without a Tag does nothing, and it leaves before the cursor changes, so no reset
        ' is needed.
        If IsNothing(e.Item.Tag) Then Exit Sub

        Me.Cursor = Cursors.WaitCursor


        ' The one-element array serves the "Form|n" case, and the Else branch replaces it with
        ' Nothing so the parameterless constructor is chosen later.
        ReDim lParms(0)
        'e.item.tag può essere PrevProFormFRM|1 per selezionare direttamente il tipo su maschera
        'senza mostrare la griglia
        If InStr(e.Item.Tag.ToString(), "|") Then

            'non andare a leggere dal database la griglia ma apri direttamente l'elemento selezionato

            Dim ParArray() As String = Split(e.Item.Tag.ToString, "|")
            ' For a Tag of "PrevProFormFRM|1", FormName becomes "PrevProFormFRM" and lParms(0)
            ' becomes 1. Parts after the second are ignored.
            FormName = ParArray(0)
            lParms(0) = CInt(ParArray(1))

        Else
            FormName = e.Item.Tag.ToString
            lParms = Nothing
        End If


        ' The checks match on the tile's visible text, so renaming one of these three captions
        ' subjects it to the TestDitta check.
        If e.Item.Text <> "Anagrafica" And e.Item.Text <> "Backup / Restore dati" _
        And e.Item.Text <> "Modifica connessione" Then
            'se non ha inserito anagrafica e la connessione è corretta allora il
            'menu è cliccabile mostrando il messaggio inerente.
            If Not TestDitta() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If

        'verifica SE INSERITI CONTATORI PER QUELLI CHE LI UTILIZZANO
        If e.Item.Name = "TileItem1" Or e.Item.Name = "TileItem2" Or e.Item.Name = "TileItem3" Or _
            e.Item.Name = "TileItem4" Or e.Item.Name = "TileItem13" Or e.Item.Name = "TileItem14" Or _
            e.Item.Name = "TileItem8" Then
            'ora verifica che i contatori SIANO STATI inseriti altrimenti blocca
            If Not TestContatori() Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

        End If

        ' The backup tile opens BkRstFrm directly, whatever FormName holds.
        If e.Item.Name = "BkRest" Then
            'scelta apposita user control
            Me.Cursor = Cursors.Default
            Dim BkRestFRM As New BkRstFrm
            BkRestFRM.ShowDialog()
            BkRestFRM.Dispose()

        Else
            GetFormByName(FormName, lParms)
            Me.Cursor = Cursors.Default
        End If

    End Sub


    ''' <summary>
    ''' chiama il formname facendolo visualizzare
    ''' </summary>
    Public Function GetFormByName(ByVal FormName As String, ByVal Optional _Parm() As Object = Nothing) As Boolean
        Dim MyForm As Form = Nothing

        Try
            ' The full type name is ProductName plus "." plus FormName, so each Tag must match a
            ' form class under that root name.
            Dim typename As String = Application.ProductName & "." & FormName

            ' The type is looked up ignoring case and with throwOnError set to True, so an unknown
            ' name raises an exception that the Catch shows as a warning before returning False.
            Dim Tpe As Type = System.Type.GetType(typename, True, True)
            ' Activator picks the constructor that matches _Parm: Nothing selects the
            ' parameterless one, and a single Integer selects one taking one argument.
            MyForm = CType(Activator.CreateInstance(Tpe, _Parm), System.Windows.Forms.Form)
        Catch ex As Exception
            MakeMessage(ex.Message, MessageBoxIcon.Warning)
            Return False
        End Try

        SetFormStyle(MyForm, Me.DefStyleController, True)
        ' ShowDialog blocks until the child form closes, so Dispose runs only after the user
        ' leaves it.
        MyForm.ShowDialog()
        MyForm.Dispose()

        Return True
    End Function

    Public Sub SetFormStyle(ByVal _F As Form, ByVal styleController As DevExpress.XtraEditors.StyleController, ByVal ToMaximize As Boolean)
        ' desing компонента
        With _F
            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            If ToMaximize Then .WindowState = FormWindowState.Maximized
            .StartPosition = Windows.Forms.FormStartPosition.CenterScreen
            .BackColor = Color.Gainsboro
            .Icon = My.Resources.LogIco
        End With
        ' Добавить стили
        SetStyleController(_F, Me.DefStyleController)
    End Sub

    Public Shared Sub SetStyleController(ByVal parent As Control, ByVal styleController As DevExpress.XtraEditors.StyleController)

        ' Walks the control tree recursively. Labels, data navigators and simple buttons are
        ' skipped together with their children. Every other control is visited, and those deriving
        ' from BaseControl receive the controller.
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is DevExpress.XtraEditors.LabelControl _
            Or TypeOf ctrl Is DevExpress.XtraEditors.DataNavigator Or _
            TypeOf ctrl Is DevExpress.XtraEditors.SimpleButton Then
                'niente
            Else

                If TypeOf ctrl Is DevExpress.XtraEditors.BaseControl Then
                    CType(ctrl, DevExpress.XtraEditors.BaseControl).StyleController = styleController
                End If
                SetStyleController(ctrl, styleController)
            End If
        Next

    End Sub


    Private Sub LinkLabel2_LinkClicked( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel2.LinkClicked

        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        TestAppNewVers()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub TestAppNewVers()

        ' Starts as True, and any caught exception sets it to False, which makes the Finally block
        ' attempt a rollback.
        Dim updateSuccessful As Boolean = True

        ' Create a new instance of the AutoUpdater.
        Dim autoUpdater As IAutoUpdater = New AutoUpdater()


        Try
            ' Only NoUpdate shows a message, and every other return code finishes silently.
            Select Case autoUpdater.Update()
                Case UpdateReturnCode.NoUpdate
                    MakeMessage("Il software è aggiornato.", MessageBoxIcon.Information)
                Case UpdateReturnCode.Unknown

                Case Else
                    Exit Select
            End Select
        Catch generatedExceptionName As WebException
            MakeMessage("Connessione Internet non disponibile." & vbCrLf & _
                        "Impossibile controllare l'aggiornamento software.", MessageBoxIcon.Error)
            updateSuccessful = False
        Catch generatedExceptionName As XmlException
            MakeMessage("Errore durante lo scaricamento del file di aggiornamento.", MessageBoxIcon.Error)
            updateSuccessful = False
        Catch generatedExceptionName As NotSupportedException
            MakeMessage("Errore durante l'operazione di aggiornamento", MessageBoxIcon.Error)
            updateSuccessful = False
        Catch generatedExceptionName As ArgumentException
            MakeMessage("Errore durante lo scaricamento del file di aggiornamento", MessageBoxIcon.Error)
            updateSuccessful = False
        Catch
            MakeMessage("Errore durante l'operazione di aggiornamento", MessageBoxIcon.Error)
            updateSuccessful = False
        Finally
            If Not updateSuccessful Then
                ' Any error raised during the rollback is swallowed, so the update check never
                ' throws to the link handler.
                Try
                    'rollback here
                    autoUpdater.RollBack()

                Catch
                End Try
            End If
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the registration dialog modally.
        Dim RegFRM As New REGfrm
        RegFRM.ShowDialog()
    End Sub

End Class
End Namespace
