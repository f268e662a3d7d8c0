' Stand-in for the gear-shift controller that ShiftBox configures (a device, which is not rebuilt).
' A console program on the far end of a pseudo-terminal pair made by socat: it answers ShiftBox's
' frames from its own state, as ../shared/device-protocol.md reads them off the program's code,
' streams status frames while asked to, and writes one line for each frame it takes.
' Usage: mono Device.exe [port], port /tmp/shiftbox-device by default, with the ptyfix library
' from stubs/ptyfix in LD_PRELOAD so that Mono can open the pseudo-terminal. A line "map N" on
' standard input turns the device's MODE switch to map N (0 = Map 1, 1 = Map 2). After 205 it is
' in boot mode: it takes a firmware upload (instruction 252) page by page, and when the upload ends
' it writes each segment it holds as "segment flash|eeprom header: data", in hex.
Module Device
    Const DeviceType As Integer = &H102
    Const FirmwareRow As Integer = 12
    Const FirmwareVersion As Integer = 3
    Const SerialNumber As Integer = 123456
    Const LoaderRow As Integer = 1
    Const LoaderVersion As Integer = 2

    Private Port As SerialPort
    ' Two maps (Map 1, Map 2), columns 0 to 21 by rows 0 to 32; row 0 is not stored.
    Private ReadOnly Maps(1, 21, 32) As Byte
    Private ReadOnly TestBytes(18) As Byte
    Private SelectedMap As Integer
    Private Streaming As Boolean
    Private Gear As Integer = 1
    Private Lever As Integer = 128
    Private Tps As Integer = 60
    Private TpsZero As Integer = 0
    Private TpsFull As Integer = 255
    Private Rpm As Integer = 3000
    Private Pressure As Integer = 45
    Private ExternalRelays As Integer = &H5
    Private InternalRelays As Integer = &H60
    Private ClutchBits As Integer = &H1B
    Private Booting As Boolean
    ' The segments of an upload: kind, header bytes and the bytes of the pages in order.
    Private ReadOnly Segments As New List(Of Tuple(Of String, String, List(Of Byte)))

    Sub Main(ByVal args As String())
        Dim frame As New List(Of Byte)
        Dim lastStatus As DateTime = DateTime.Now

        FillMaps()
        Dim modeSwitch As New Threading.Thread(AddressOf ReadModeSwitch) With {.IsBackground = True}
        modeSwitch.Start()
        Port = New SerialPort(If(args.Length > 0, args(0), "/tmp/shiftbox-device"))
        Port.Open()
        Console.WriteLine("ready")
        Do
            Do While Port.BytesToRead > 0
                frame.Add(CByte(Port.ReadByte()))
                TakeByte(frame)
            Loop
            If Streaming AndAlso (DateTime.Now - lastStatus).TotalMilliseconds >= 100 Then
                SendStatus()
                lastStatus = DateTime.Now
            End If
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Private Sub ReadModeSwitch()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            If line.StartsWith("map ") Then SelectedMap = CInt(line.Substring(4)) And 1
            line = Console.ReadLine()
        Loop
    End Sub

    ''' <summary>
    ''' The first map holds values inside every control's range; the second differs from it.
    ''' </summary>
    Private Sub FillMaps()
        For map As Integer = 0 To 1
            For column As Integer = 1 To 21
                For row As Integer = 1 To 32
                    Maps(map, column, row) = CByte((column * (7 + map * 4) + row * 3) Mod 100)
                Next
            Next
            Maps(map, 20, 9) = CByte(6 - map)        ' gears
            Maps(map, 20, 10) = &H20 : Maps(map, 20, 11) = &H4E  ' 20000 rpm
            Maps(map, 20, 17) = 5 : Maps(map, 20, 18) = 45 : Maps(map, 20, 19) = 100
            For gear As Integer = 0 To 6
                Maps(map, 21, 11 + gear) = CByte(13 + gear * 2)
                Maps(map, 21, 21 + gear) = CByte(40 - gear * 3 - map)
            Next
            Maps(map, 21, 8) = CByte(&H55 + map)
            Maps(map, 21, 10) = 41 : Maps(map, 21, 29) = 37
            Maps(map, 21, 30) = 11 : Maps(map, 21, 31) = CByte(12 + map)
        Next
    End Sub

    ''' <summary>
    ''' Collects one frame: 222, 218, length, instruction, payload, checksum. A frame whose bytes from
    ''' the length on do not add up to a multiple of 256 is dropped.
    ''' </summary>
    Private Sub TakeByte(ByVal frame As List(Of Byte))
        Dim sum As Integer = 0
        If (frame.Count = 1 AndAlso frame(0) <> 222) OrElse (frame.Count = 2 AndAlso frame(1) <> 218) OrElse (frame.Count = 3 AndAlso frame(2) < 2) Then
            frame.Clear()
            Return
        End If
        If frame.Count < 3 OrElse frame.Count < frame(2) + 3 Then Return
        For index As Integer = 2 To frame.Count - 1
            sum += frame(index)
        Next
        Dim instruction As Integer = frame(3)
        Dim payload As Byte() = frame.GetRange(4, frame.Count - 5).ToArray()
        frame.Clear()
        If sum Mod 256 <> 0 Then
            Console.WriteLine("dropped " & instruction)
        Else
            Console.WriteLine("took " & instruction & If(payload.Length > 0, " " & String.Join(" ", payload), ""))
            Answer(instruction, payload)
        End If
    End Sub

    Private Sub Answer(ByVal instruction As Integer, ByVal payload As Byte())
        Select Case instruction
            Case 200
                Send(200, {DeviceType And 255, DeviceType >> 8, FirmwareRow, FirmwareVersion, 0, 0,
                           SerialNumber And 255, (SerialNumber >> 8) And 255, SerialNumber >> 16})
            Case 201
                Send(201, ColumnOf(payload(0)))
            Case 202
                For row As Integer = 1 To payload.Length - 1
                    Maps(SelectedMap, payload(0), row) = payload(row)
                Next
                Send(202, {payload(0)})
            Case 51, 52
                SelectedMap = payload(0) And 1
                Send(instruction, {payload(0)})
            Case 204
                Streaming = True
            Case 205
                Streaming = False
                Booting = True
            Case 206
                Streaming = False
            Case 252
                If Booting Then Boot(payload)
            Case 0
                If Booting Then LeaveBoot()
            Case 19
                Send(19, TestBytes)
            Case 20
                Array.Copy(payload, TestBytes, TestBytes.Length)
            Case 9
                If Gear < 9 Then Gear += 1
            Case 10
                If Gear > 0 Then Gear -= 1
            Case 11
                Streaming = False
                Gear = 1
                Send(251, {0})
            Case 17
                TpsZero = payload(0)
            Case 18
                TpsFull = payload(0)
        End Select
    End Sub

    ''' <summary>Boot mode: identity, segment headers, flash pages of 64 bytes, EEPROM pages of 16.</summary>
    Private Sub Boot(ByVal payload As Byte())
        Dim page As Integer
        Select Case payload(0)
            Case 254
                Send(252, {1, DeviceType And 255, DeviceType >> 8, FirmwareRow, FirmwareVersion, 0, 0,
                           SerialNumber And 255, (SerialNumber >> 8) And 255, SerialNumber >> 16, LoaderRow, LoaderVersion})
            Case 2
                Send(252, {2})
            Case 10, 20
                Segments.Add(Tuple.Create(If(payload(0) = 10, "flash", "eeprom"), BitConverter.ToString(payload, 1, 3).Replace("-", ""), New List(Of Byte)))
                Send(252, {payload(0) + 1, 0, 0})
            Case 11, 21
                page = payload(1) + payload(2) * 256
                Segments.Last().Item3.AddRange(payload.Skip(4).Take(payload(3)))
                Send(252, {payload(0), (page + 1) And 255, (page + 1) >> 8})
            Case 255
                LeaveBoot()
        End Select
    End Sub

    Private Sub LeaveBoot()
        Booting = False
        For Each segment In Segments
            Console.WriteLine("segment " & segment.Item1 & " " & segment.Item2 & ": " & BitConverter.ToString(segment.Item3.ToArray()).Replace("-", ""))
        Next
        Segments.Clear()
        Send(251, {0})
    End Sub

    Private Function ColumnOf(ByVal column As Integer) As Integer()
        Dim values(32) As Integer
        values(0) = column
        For row As Integer = 1 To 32
            values(row) = Maps(SelectedMap, column, row)
        Next
        Return values
    End Function

    ''' <summary>Status frame 50: 24 bytes in the order that Instruction_50 reads them.</summary>
    Private Sub SendStatus()
        Dim percent As Integer = Math.Max(0, Math.Min(100, (Tps - TpsZero) * 100 \ Math.Max(1, TpsFull - TpsZero)))
        Send(50, {Lever, Gear, 255, 255, 130, ExternalRelays, InternalRelays, ClutchBits, 100, 120, 140,
                  SelectedMap, Tps, percent, 110, 150, 112, 90, Tps, Tps \ 2, Rpm And 255, Rpm >> 8, 1, Pressure})
    End Sub

    Private Sub Send(ByVal instruction As Integer, ByVal payload As IEnumerable)
        Dim frame As New List(Of Byte) From {222, 218, 0, CByte(instruction)}
        Dim sum As Integer = 0
        For Each value As Object In payload
            frame.Add(CByte(value))
        Next
        frame(2) = CByte(frame.Count - 2)
        For index As Integer = 2 To frame.Count - 1
            sum += frame(index)
        Next
        frame.Add(CByte((256 - sum Mod 256) Mod 256))
        Port.Write(frame.ToArray(), 0, frame.Count)
    End Sub
End Module
