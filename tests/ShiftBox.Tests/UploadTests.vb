''' <summary>Firmware upload: Uploader decodes a .upg file and Instruction_252 sends it page by page.</summary>
Public Class UploadTests

    ''' <summary>
    ''' sample.upg lies beside the test assembly, so the tests read it from the base directory.
    ''' </summary>
    Private Shared ReadOnly Sample As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.upg")

    ''' <summary>The hex data lines of file that follow the segment header line starting with header.</summary>
    Private Shared Function SegmentData(ByVal file As String, ByVal header As String) As String
        ' Skips to the header line, drops it, and joins the following lines up to the next one
        ' containing a colon. For example, "T:…", "AB", "CD", "U:…" gives "ABCD".
        Return String.Concat(IO.File.ReadAllLines(file).SkipWhile(Function(line) Not line.StartsWith(header)).Skip(1).TakeWhile(Function(line) Not line.Contains(":")))
    End Function

    <Fact>
    Public Sub DecoderTurnsTheSampleIntoRecords()
        Using uploader As New Uploader()
            uploader.TextBox1.Text = IO.File.ReadAllText(Sample)
            ' Decoder is private, so it is invoked through reflection after the sample is placed
            ' in TextBox1.
            GetType(Uploader).GetMethod("Decoder", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(uploader, Nothing)
            ' Column 0 of rows 1 to 11 holds a record kind: rows 1 and 8 hold kinds 1 and 2, row
            ' 11 holds kind 3, and the rest hold 0.
            Assert.Equal(10, COM.ArrUploader(0, 0))
            Assert.Equal({1, 0, 0, 0, 0, 0, 0, 2, 0, 0, 3}, Enumerable.Range(1, 11).Select(Function(row) COM.ArrUploader(row, 0)))
            Assert.Equal({2, 0, 0, &H10}, Enumerable.Range(0, 4).Select(Function(column) COM.ArrUploader(8, column)))
            Assert.Equal(16, COM.ArrUploader(2, 1))
            Assert.Equal({0, 7, 14, 21}, Enumerable.Range(2, 4).Select(Function(column) COM.ArrUploader(2, column)))
            Assert.Equal(&HC8 + 31, COM.ArrUploader(10, 17))
            ' The type &H102 and the version 12.4 come from the "V:01020C04" field that the next
            ' test edits. It reads as 0102 for the type, then 0C = 12 and 04 = 4 for the version.
            Assert.Equal(&H102, COM.UploaderType)
            Assert.Equal("Upload version: 12.4", uploader.Label1.Text)
        End Using
    End Sub

    ''' <summary>The sample as it is, and with its last flash line cut to 8 bytes.</summary>
    <Theory>
    <InlineData(32)>
    <InlineData(16)>
    Public Sub UploadSendsEverySegmentPageByPageAndTheDeviceIsIdentifiedAgain(ByVal lastFlashLine As Integer)
        Dim file As String = IO.Path.GetTempFileName()
        Dim lines As String() = IO.File.ReadAllLines(Sample)
        lines(7) = lines(7).Substring(0, lastFlashLine)
        IO.File.WriteAllText(file, String.Join(vbCrLf, lines) & vbCrLf)
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            form.TabControl1.SelectedTab = form.Setup
            Dim seen As New List(Of String)
            Dim started As Boolean = False
            ' Windows other than the Uploader are either the file dialog, answered with the temp
            ' file, or message boxes, which are recorded and closed. The first time OK is enabled,
            ' the four labels are recorded and OK is pressed through BeginInvoke, so the upload
            ' does not run inside this timer tick. Once Cancel is enabled again, the result line
            ' is recorded and the window is closed.
            Watching(Sub() form.Bt_Uploader.PerformClick(),
                     Sub(open)
                         Dim uploader As Uploader = TryCast(open, Uploader)
                         If uploader Is Nothing Then
                             If Not ChooseFile(open, file) Then seen.Add(MessageOf(open)) : open.Close()
                         ElseIf Not started AndAlso uploader.OK_Button.Enabled Then
                             seen.AddRange({uploader.Label1.Text, uploader.Label2.Text, uploader.Label3.Text, uploader.Label4.Text})
                             started = True
                             uploader.BeginInvoke(Sub() uploader.OK_Button.PerformClick())
                         ElseIf started AndAlso uploader.Cancel_Button.Enabled Then
                             seen.Add(uploader.Label2.Text)
                             uploader.Close()
                         End If
                     End Sub)
            Assert.Equal({"Upload version: 12.4", "Do you really upload the device?", "MCU version: 12.3", "MCU serial: 123456",
                          "Uploading sucessfull 100% !"}, seen)
            Assert.True(WaitFor(Function() device.Count("segment") = 2 AndAlso device.Count("took 200") = 2))
            ' Each segment's reported data equals the hex lines under its header in the file that
            ' was sent, so a cut line arrives cut.
            Assert.Equal(1, device.Count("segment flash 000000: " & SegmentData(file, "T:")))
            Assert.Equal(1, device.Count("segment eeprom 000010: " & SegmentData(file, "U:")))
            ' ListBox1 logs 0, 1, 2 twice during the upload.
            Assert.Equal({0, 1, 2, 0, 1, 2}, form.ListBox1.Items.Cast(Of Integer)())
            ' The frame right after the first 252 frame whose payload starts with 21 1 0 is
            ' instruction 0 with no payload.
            Assert.Equal("took 0", device.Taken().SkipWhile(Function(line) Not line.StartsWith("took 252 21 1 0")).ElementAt(1))
        End Using
    End Sub

    <Fact>
    Public Sub UploaderRefusesOtherFilesAndCancelEndsBootMode()
        Dim notUpload As String = IO.Path.GetTempFileName()
        Dim otherType As String = IO.Path.GetTempFileName()
        Dim older As String = IO.Path.GetTempFileName()
        Dim text As String = IO.File.ReadAllText(Sample)
        ' The three files are refused in different ways: a map file, a changed type field, and an
        ' older version.
        IO.File.WriteAllText(notUpload, "Shiftbox" & vbCrLf & "Map version 001" & vbCrLf)
        IO.File.WriteAllText(otherType, text.Replace("V:0102", "V:0999"))
        IO.File.WriteAllText(older, text.Replace("V:01020C04", "V:01020B09"))
        Using device As New DeviceLink(), form As main = OpenMain()
            Connect(form)
            form.TabControl1.SelectedTab = form.Setup
            For Each file As String In {notUpload, otherType, older}
                Dim seen As New List(Of String)
                Dim answered As Boolean = False
                Watching(Sub() form.Bt_Uploader.PerformClick(),
                         Sub(open)
                             Dim uploader As Uploader = TryCast(open, Uploader)
                             If uploader Is Nothing Then
                                 If Not ChooseFile(open, file) Then seen.Add(MessageOf(open)) : open.Close()
                             ElseIf Not answered AndAlso uploader.Label2.Text <> "Question..." Then
                                 answered = True
                                 seen.Add(uploader.Label2.Text)
                                 Dim button As Button = If(file = otherType, uploader.OK_Button, uploader.Cancel_Button)
                                 uploader.BeginInvoke(Sub() button.PerformClick())
                             End If
                         End Sub)
                If file = notUpload Then
                    Assert.Equal({"Not compatible uploader file !"}, seen)
                ElseIf file = otherType Then
                    Assert.Equal({"Do you really upload the device?", "Not compatible uploader file !"}, seen)
                Else
                    Assert.Equal({"Uploder file is downgrade, do you really upload the device?"}, seen)
                End If
            Next
            ' Cancelling ends boot mode with a single 252 255 frame and never sends 252 254, and
            ' the device is identified again with a second 200.
            Assert.True(WaitFor(Function() device.Count("took 252 255") = 1 AndAlso device.Count("took 200") = 2))
            Assert.Equal(0, device.Count("took 252 254"))
        End Using
    End Sub

End Class
