Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports ProWIZ_BC

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("Window")>
Public Class WindowCollection
    Implements ICollectionFixture(Of Window)
End Class

''' <summary>
''' Starts the program as its own start does, through My.Application, on a UI thread of its
''' own, with the pbce.exe stand-in within reach and a fresh working folder for pbce.log.
''' </summary>
Public Class Window
    Implements IDisposable

    Friend ReadOnly Form As frmBrick
    Friend ReadOnly Log As String = Path.Combine(Path.GetTempPath(), "prowiz-" & Guid.NewGuid().ToString("N"), "pbce.log")
    Private ReadOnly Stand As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub New()
        Directory.CreateDirectory(Path.GetDirectoryName(Log))
        Environment.CurrentDirectory = Path.GetDirectoryName(Log)
        Reach(True)
        Dim ui As New Thread(Sub() ProWIZ_BC.My.MyProject.Application.Run(New String() {}))
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Dim until = DateTime.Now.AddSeconds(60)
        Do While Form Is Nothing OrElse Not Form.IsHandleCreated OrElse Not Form.Visible
            If DateTime.Now > until Then Throw New TimeoutException("The main window did not open.")
            Thread.Sleep(100)
            Form = Application.OpenForms.OfType(Of frmBrick)().FirstOrDefault()
        Loop
    End Sub

    ''' <summary>Puts the folder that the build copies pbce.exe into on PATH, or takes it off.</summary>
    Friend Sub Reach(within As Boolean)
        Dim paths = Environment.GetEnvironmentVariable("PATH").Split(Path.PathSeparator).Where(Function(p) p.TrimEnd("/"c) <> Stand.TrimEnd("/"c))
        If within Then paths = {Stand}.Concat(paths)
        Environment.SetEnvironmentVariable("PATH", String.Join(Path.PathSeparator, paths))
    End Sub

    ''' <summary>Runs an action on the window's UI thread.</summary>
    Friend Sub Act(action As Action)
        Form.Invoke(action)
    End Sub

    Friend Function Read(Of T)(value As Func(Of T)) As T
        Return DirectCast(Form.Invoke(value), T)
    End Function

    ''' <summary>Calls a control's protected event raiser, as the user's mouse would.</summary>
    Friend Sub Raise(target As Control, raiser As String)
        Act(Sub() target.GetType().GetMethod(raiser, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty}))
    End Sub

    ''' <summary>Shows a tab page as the user reaches it: its tool set first, then the page.</summary>
    Friend Sub Show(page As TabPage)
        Act(Sub()
                If page.Parent Is Form.tabTechnic Then Form.ToolStripButton3.PerformClick() Else Form.ToolStripButton2.PerformClick()
                DirectCast(page.Parent, TabControl).SelectedTab = page
            End Sub)
    End Sub

    Private Function Lines() As String()
        Return If(File.Exists(Log), File.ReadAllLines(Log), New String() {})
    End Function

    ''' <summary>
    ''' Performs the action and returns the line that pbce.exe then appends to pbce.log, or
    ''' Nothing when none comes within the wait. Shell does not wait for pbce.exe.
    ''' </summary>
    Friend Function Sent(action As Action, Optional seconds As Integer = 30) As String
        Dim before = Lines().Length
        Act(action)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            Dim now = Lines()
            If now.Length > before Then Return now(before)
            Thread.Sleep(100)
        Loop While DateTime.Now < until
        Return Nothing
    End Function

    ''' <summary>
    ''' Performs an action that opens a modal dialog, and answers the dialog from a timer on the
    ''' UI thread once it shows. Returns the dialog, or Nothing when none opened.
    ''' </summary>
    Friend Function Modal(open As Action, answer As Action(Of Form)) As Form
        Dim seen As Form = Nothing
        Act(Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, Sub()
                                           Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Form AndAlso f.Visible)
                                           If dialog Is Nothing Then Return
                                           timer.Stop()
                                           seen = dialog
                                           answer(dialog)
                                       End Sub
                timer.Start()
                open()
                timer.Dispose()
            End Sub)
        Return seen
    End Function

    ''' <summary>Performs an action that shows a message box, closes it and returns its text.</summary>
    Friend Function MessageFrom(open As Action) As String
        Dim text As String = Nothing
        Modal(open, Sub(box)
                        ' Mono's message box keeps its text in a private field.
                        text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    End Sub)
        Return text
    End Function

    ''' <summary>Clicks the dialog button with the given text.</summary>
    Friend Shared Sub Press(dialog As Form, text As String)
        Dim all As New List(Of Control) From {dialog}
        Dim i = 0
        Do While i < all.Count
            all.AddRange(all(i).Controls.Cast(Of Control)())
            i += 1
        Loop
        all.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Act(Sub() Form.Close())
    End Sub
End Class
