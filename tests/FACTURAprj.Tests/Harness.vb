Imports System.IO
Imports System.Threading
Imports System.Data.SQLite

''' <summary>
''' Runs the program as Program.Main does, on a UI thread of its own, on a fresh database, while a
''' script of steps acts on the windows it opens, as a user would.
''' </summary>
Partial Public Class Ui
    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to the next Yes/No question.</summary>
    Public Shared Answer As DialogResult = DialogResult.Yes

    Private Shared ReadOnly Seen As New HashSet(Of Form)
    Private Shared Steps As Queue(Of Tuple(Of Func(Of Boolean), Action))

    ''' <summary>A fresh database from the schema, where Program.Main looks for it.</summary>
    Public Shared Function FreshDb() As String
        Dim dir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Configuration.ConfigurationManager.AppSettings("FacturaDbPath"))
        Dim f = Path.Combine(dir, Configuration.ConfigurationManager.AppSettings("FacturaDbName"))
        Directory.CreateDirectory(dir)
        SQLiteConnection.ClearAllPools()
        If File.Exists(f) Then File.Delete(f)
        Using cn As New SQLiteConnection("Data Source=" & f)
            cn.Open()
            Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", f)
        Return f
    End Function

    ''' <summary>Runs SQL on the test database (setting up rows, reading results).</summary>
    Public Shared Function Sql(text As String, ParamArray args() As Object) As Object
        Using cn As New SQLiteConnection("Data Source=" & CStr(AppDomain.CurrentDomain.GetData("DataDirectory")))
            cn.Open()
            Using cmd As New SQLiteCommand(text, cn)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Starts the program with Program.Main and plays the steps; fails on a step not reached in time.</summary>
    Public Shared Sub Run(ParamArray script() As Tuple(Of Func(Of Boolean), Action))
        Messages.Clear() : Seen.Clear()
        Steps = New Queue(Of Tuple(Of Func(Of Boolean), Action))(script)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim boxes As New Windows.Forms.Timer With {.Interval = 50}
                                Dim player As New Windows.Forms.Timer With {.Interval = 50}
                                Dim started = DateTime.Now
                                AddHandler boxes.Tick, Sub() AnswerBoxes()
                                AddHandler player.Tick, Sub()
                                                            If Steps.Count = 0 Then player.Stop() : Return
                                                            If DateTime.Now - started > TimeSpan.FromSeconds(60) Then
                                                                err = New TimeoutException("step " & script.Length - Steps.Count & " not reached; messages: " & String.Join(" | ", Messages))
                                                                ' Closes the open forms top first, each as a step of its own.
                                                                Steps = New Queue(Of Tuple(Of Func(Of Boolean), Action))(Application.OpenForms.Cast(Of Form).Reverse().Select(Function(f) [When](Function() True, AddressOf f.Close)))
                                                                started = DateTime.Now
                                                                Return
                                                            End If
                                                            If Busy() Then Return
                                                            Dim s = Steps.Peek()
                                                            If s.Item1.Invoke() Then
                                                                Steps.Dequeue()
                                                                started = DateTime.Now
                                                                Application.OpenForms(0).BeginInvoke(New MethodInvoker(Sub()
                                                                                                                         Try
                                                                                                                             s.Item2.Invoke()
                                                                                                                         Catch ex As Exception
                                                                                                                             If err Is Nothing Then err = ex
                                                                                                                         End Try
                                                                                                                     End Sub))
                                                            End If
                                                        End Sub
                                Try
                                    boxes.Start() : player.Start()
                                    FACTURAprj.Program.Main()
                                Catch ex As Exception
                                    If err Is Nothing Then err = ex
                                End Try
                                ' The program leaves its dialogs undisposed; Mono finalizes them when the test domain unloads, in any
                                ' order, and a toolstrip's hosted control disposed there after its own buffer throws. Disposed here.
                                For Each f In Seen.Union(Application.OpenForms.Cast(Of Form)).ToList() : f.Dispose() : Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(3)) Then t.Abort() : Throw New TimeoutException("the program did not close " & String.Join("|", Messages))
        If err IsNot Nothing Then Throw New Exception(err.ToString())
    End Sub

    ' Mono: a dialog left undisposed lays out its owner when finalized, after the owner is disposed; it leaves its owner on closing.
    Private Shared Sub Unown(sender As Object, e As FormClosedEventArgs)
        CType(sender, Form).Owner = Nothing
    End Sub

    ''' <summary>
    ''' True while a message box is open or a closed dialog's message loop has not ended yet. Mono runs a
    ''' posted step inside that loop until a message shows it the dialog hidden, and a main form closed
    ''' there leaves Application.Run waiting for ever (on a busy machine that message comes late).
    ''' </summary>
    Private Shared Function Busy() As Boolean
        Seen.UnionWith(Application.OpenForms.Cast(Of Form))
        Return Seen.Any(Function(f) f.Modal AndAlso Not f.Visible) OrElse Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = "MessageBoxForm")
    End Function

    Private Shared Sub AnswerBoxes()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            RemoveHandler f.FormClosed, AddressOf Unown : AddHandler f.FormClosed, AddressOf Unown : Seen.Add(f)
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f).ToString().StartsWith("Yes"), Answer, DialogResult.OK)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>A step: once a form of type T is the topmost window, do the action on it.</summary>
    Public Shared Function OnForm(Of T As Form)(act As Action(Of T)) As Tuple(Of Func(Of Boolean), Action)
        Return Tuple.Create(Of Func(Of Boolean), Action)(Function() TypeOf Top() Is T, Sub() act(Open(Of T)()))
    End Function

    ''' <summary>A step: once the condition holds, do the action.</summary>
    Public Shared Function [When](cond As Func(Of Boolean), act As Action) As Tuple(Of Func(Of Boolean), Action)
        Return Tuple.Create(cond, act)
    End Function

    ''' <summary>A step that waits until the n-th message box has been answered.</summary>
    Public Shared Function AfterMessage(n As Integer, act As Action) As Tuple(Of Func(Of Boolean), Action)
        Return Tuple.Create(Of Func(Of Boolean), Action)(Function() Messages.Count >= n, act)
    End Function

    Public Shared Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>The topmost open window, the one a user can act on.</summary>
    Public Shared Function Top() As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not f.IsDisposed)
    End Function

    ''' <summary>Clicks a tile of MainFRM by its name, as the user does.</summary>
    Public Shared Sub Tile(main As Form, name As String)
        Dim b = AllControls(main).First(Function(c) TypeOf c.Tag Is DevExpress.XtraEditors.TileItem AndAlso CType(c.Tag, DevExpress.XtraEditors.TileItem).Name = name)
        CType(b, Button).PerformClick()
    End Sub

    ''' <summary>Clicks a toolbar button of a form's ToolStrip, as a mouse click does (raising ItemClicked).</summary>
    Public Shared Sub Bar(form As Form, bar As String, item As String)
        Dim ts = CType(AllControls(form).First(Function(c) c.Name = bar), ToolStrip)
        ts.Items(item).PerformClick()
    End Sub

    Public Shared Function Ctl(Of T As Control)(form As Control, name As String) As T
        Return CType(AllControls(form).First(Function(c) c.Name = name), T)
    End Function

    Public Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Class
