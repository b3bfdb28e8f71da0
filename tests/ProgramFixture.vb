Imports System.Threading

''' <summary>
''' Starts the program once for all tests as a user does: the main window's Load runs StartUp,
''' which installs the files into a fresh work folder, starts Excel and reads the default case.
''' Everything runs on one thread of its own, where a timer answers the dialogs the program
''' shows in turn from Answers (a file's name, a button's text or text to type in); with no
''' answer left, a dialog is noted in Dialogs and closed.
''' </summary>
Public Class ProgramFixture
    Public Shared ReadOnly WorkFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "p8tests" & Process.GetCurrentProcess().Id) & IO.Path.DirectorySeparatorChar
    Public Shared ReadOnly Answers As New Queue(Of String)
    Public Shared ReadOnly Dialogs As New List(Of String)
    Public Shared StartDialogs As List(Of String)
    Public Shared Main As P8.frmParent
    Private Shared Invoker As Control
    Private Shared Watcher As System.Windows.Forms.Timer

    Public Sub New()
        Environment.SetEnvironmentVariable("P8_WORKDIR", WorkFolder)
        ' The test runner, not P8.exe, is the entry program here, so the install files (and the
        ' converters' stand-ins) are laid into the work folder from beside P8.exe, as StartUp does
        ' from beside the program.
        Dim exeFolder = AppDomain.CurrentDomain.BaseDirectory
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(exeFolder, "P8_InstallFiles"), WorkFolder, True)
        For Each exe In {"convert.exe", "precconv.exe"}
            IO.File.Copy(IO.Path.Combine(exeFolder, exe), WorkFolder & exe, True)
        Next
        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 Invoker = New Control
                                 Invoker.CreateControl()
                                 Watcher = New System.Windows.Forms.Timer With {.Interval = 200}
                                 AddHandler Watcher.Tick, AddressOf AnswerDialogs
                                 Watcher.Start()
                                 ready.Set()
                                 Application.Run()
                             End Sub, 256 * 1024 * 1024)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.WaitOne()
        ' Default forms are kept one set a thread, so the main window is taken on the program's.
        StartDialogs = Run(Sub()
                               Main = P8.My.MyProject.Forms.frmParent
                               Main.Show()
                           End Sub)
    End Sub

    ''' <summary>Runs the action on the program's thread; returns the messages it showed.</summary>
    Public Shared Function Run(ByVal action As Action) As List(Of String)
        Dialogs.Clear()
        Invoker.Invoke(action)
        Answers.Clear()
        Return New List(Of String)(Dialogs)
    End Function

    ''' <summary>Clicks a menu item or a button, answering the dialogs it opens in turn.</summary>
    Public Shared Function Click(ByVal item As Object, ParamArray answer() As String) As List(Of String)
        For Each a As String In answer
            Answers.Enqueue(a)
        Next
        Return Run(Sub() item.PerformClick())
    End Function


    Private Shared Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not f.Modal Then Continue For
            Dim controls = AllControls(f).ToList()
            Dim buttons = controls.OfType(Of Button).Select(Function(b) New With {.Text = b.Text.Replace("&", ""), .Click = CType(Sub() b.PerformClick(), Action)}).Concat(
                controls.OfType(Of ToolStrip).SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)).Select(Function(b) New With {.Text = b.Text.Replace("&", ""), .Click = CType(Sub() b.PerformClick(), Action)})).ToList()
            If Answers.Count = 0 Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dialogs.Add(f.Text & ": " & If(text IsNot Nothing, text.GetValue(f), String.Join(" ", controls.OfType(Of TextBox).Select(Function(t) t.Text))))
                f.Close()
                Continue For
            End If
            Dim answer = Answers.Dequeue()
            If f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" Then
                ' A file dialog: the answer is the file's name, or "name|n" to choose filter entry n
                ' (1-based) in the file-type box first.
                Dim parts = answer.Split("|"c)
                If parts.Length > 1 Then controls.OfType(Of ComboBox)()(0).SelectedIndex = CInt(parts(1)) - 1
                controls.OfType(Of ComboBox)()(1).Text = parts(0)
                buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save").Click.Invoke()
            ElseIf buttons.Any(Function(b) b.Text = answer) Then
                buttons.First(Function(b) b.Text = answer).Click.Invoke()
            Else
                ' An input box: the answer is typed in.
                controls.OfType(Of TextBox).First(Function(t) Not t.ReadOnly).Text = answer
                buttons.First(Function(b) b.Text = "OK").Click.Invoke()
            End If
        Next
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class
