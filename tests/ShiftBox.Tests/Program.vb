<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main window as the program does, so its Load joins the page handlers; the link state
''' that an earlier test's window left in module COM starts over, as at a program start.
''' </summary>
Friend Module Program
    Function OpenMain() As main
        COM.T_ComSendFlag = False
        COM.T_ComSend = 0
        COM.PrcsInstr = False
        COM.RcvPntClm = 0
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
    ''' Runs the action while every window it opens, other than main, is handed to answer at each
    ''' tick of a timer, so that no modal dialog waits for a person; after a minute they are closed.
    ''' An answer that opens another modal window posts that step with BeginInvoke.
    ''' </summary>
    Sub Watching(ByVal action As Action, ByVal answer As Action(Of Form))
        Dim deadline As DateTime = DateTime.Now.AddMinutes(1)
        Using watcher As New Timer With {.Interval = 20}
            AddHandler watcher.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is main).ToList()
                        If DateTime.Now > deadline Then open.Close() Else answer(open)
                    Next
                End Sub
            watcher.Start()
            action()
        End Using
    End Sub

    ''' <summary>Runs the action, closing each message box or file dialog it opens (a file dialog so
    ''' answers Cancel); returns the messages shown.</summary>
    Function Dismissing(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Watching(action, Sub(open)
                             shown.Add(MessageOf(open))
                             open.Close()
                         End Sub)
        Return shown
    End Function

    Function MessageOf(ByVal box As Form) As String
        Dim text As Reflection.FieldInfo = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(text Is Nothing, box.Text, CStr(text.GetValue(box)))
    End Function

    ''' <summary>Answers an open-file dialog as a user does: types the path and presses Open.</summary>
    Function ChooseFile(ByVal dialog As Form, ByVal path As String) As Boolean
        Dim open As Button = AllControls(dialog).OfType(Of Button)().FirstOrDefault(Function(button) button.Text = "Open")
        If open Is Nothing Then Return False
        AllControls(dialog).OfType(Of ComboBox)().First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        open.PerformClick()
        Return True
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(AllControls(child)))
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
