<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the main window as the program does, so its Load joins the page handlers.</summary>
Friend Module Program
    Function OpenMain() As main
        Dim form As New main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises an event as the mouse would, through the control's own protected OnX method.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Sub ClickOn(ByVal target As Control)
        Raise(target, "OnClick")
    End Sub

    ''' <summary>Lets the window run (its timers tick) until the condition holds or the time is up.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 15) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs the action while every message box or file dialog it opens is closed at once (a file
    ''' dialog so answers Cancel); returns the messages shown.
    ''' </summary>
    Function Dismissing(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using watcher As New Timer With {.Interval = 20}
            AddHandler watcher.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If TypeOf open Is main Then Continue For
                        Dim text As Reflection.FieldInfo = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        shown.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                        open.Close()
                    Next
                End Sub
            watcher.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>Chooses the stand-in's port in the COM list as a user does, and waits for the map.</summary>
    Sub Connect(ByVal form As main)
        Raise(form.Set_Com, "OnMouseEnter")
        form.Set_Com.SelectedItem = DeviceLink.PortName
        Assert.True(WaitFor(Function() form.ToolStripStatusLabel7.Text = "Map from: Device" AndAlso form.Label02.Text <> "0"), "the map was not read")
    End Sub
End Module

''' <summary>
''' The device stand-in from stubs/Device on the far end of a socat pseudo-terminal pair, whose near
''' end is PortName. Each line the stand-in writes ("took I payload", "dropped I") is kept.
''' </summary>
Friend NotInheritable Class DeviceLink
    Implements IDisposable

    Public Const PortName As String = "/dev/ttyUSB7"
    Private Const DeviceEnd As String = "/tmp/shiftbox-test-device"
    Private ReadOnly socat, device As Process
    Private ReadOnly lines As New List(Of String)

    Public Sub New()
        socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & DeviceEnd) With {.UseShellExecute = False})
        Assert.True(WaitFor(Function() IO.File.Exists(PortName) AndAlso IO.File.Exists(DeviceEnd)))
        device = Process.Start(New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Device.exe") & " " & DeviceEnd) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True})
        AddHandler device.OutputDataReceived,
            Sub(sender, e)
                If e.Data IsNot Nothing Then SyncLock lines : lines.Add(e.Data) : End SyncLock
            End Sub
        device.BeginOutputReadLine()
        Assert.True(WaitFor(Function() Count("ready") = 1), "the device stand-in did not start")
    End Sub

    ''' <summary>How many lines the stand-in wrote that start with the text.</summary>
    Function Count(ByVal text As String) As Integer
        SyncLock lines
            Return lines.Where(Function(line) line = text OrElse line.StartsWith(text & " ")).Count()
        End SyncLock
    End Function

    ''' <summary>The frames the stand-in took, in order, as "took I payload" lines.</summary>
    Function Taken() As List(Of String)
        SyncLock lines
            Return lines.Where(Function(line) line.StartsWith("took ")).ToList()
        End SyncLock
    End Function

    Sub SwitchMode(ByVal map As Integer)
        device.StandardInput.WriteLine("map " & map)
    End Sub

    Sub Unplug()
        If Not device.HasExited Then device.Kill()
        device.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Unplug()
        socat.Kill()
        socat.WaitForExit()
    End Sub
End Class
