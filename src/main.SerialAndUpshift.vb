' Connects the form to a device over a serial port and edits its up-shift gear table. Received
' bytes go to COM.SciReceiver. Timer1_Tick then scans ten columns of COM.RcvArr: row 0 equal to 1
' marks a column for handling and row 2 gives its instruction number. It runs the matching handler
' with COM.ExcPntClm and COM.ExcPntLine as a read cursor into that column, then frees the column.
' Instruction_252 drives an upload of COM.ArrUploader in which each device reply is answered with
' the next data packet, a memory header or an end code. The remaining handlers write control
' values into Def.ArrGear.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Exec|Received|Bootf
    Sub Instruction_252(ByVal Data As Integer)
        ' The locals start at zero on each call. PacketLength must be zero before the row-summing
        ' loops of sub-codes 11 and 21, because those loops only add to it.
        Dim SendIndex, PacketLength, DataColumn, RowCount As Integer
        SendIndex = 0
        PacketLength = 0
        DataColumn = 0
        RowCount = 0
        COM.ExcPntLine += 1
        Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)

        Select Case Data
            Case 1 ' Read Device id :0001 | Byte_H | Byte_L | Rev 
                COM.ExcPntLine += 1
                ' The device ID is read low byte first, then high byte, and joined by
                ' FUN.Byte2ToInteger.
                Def.Byte_L = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Byte_H = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.DeviceType = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
                COM.ExcPntLine += 1
                COM.DeviceRow = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                COM.DeviceVer = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                ' The two bytes just read are shown as "FW: row.ver", so 3 and 12 give "FW: 3.12".
                ToolStripStatusLabel2.Text = "FW: " + CStr(COM.DeviceRow) + "." + CStr(COM.DeviceVer)

                ' Adding 3 steps over the two cells after the version byte, so the serial number
                ' starts at the third cell.
                COM.ExcPntLine += 3 'read rev device
                Def.Byte_L = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Byte_H = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Byte_HH = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                ' The three following bytes, low first, are joined into the serial number.
                COM.DeviceSerial = FUN.Byte3ToInteger(Def.Byte_L, Def.Byte_H, Def.Byte_HH)

                COM.ExcPntLine += 1 'read rev uploader
                COM.UploaderRow = CStr(COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm))
                COM.ExcPntLine += 1
                COM.UploaderVer = CStr(COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm))

                ' When COM.UplStart is False, the reply is answered with the end code 255.
                ' Otherwise the cursor is put on row 1 of ArrUploader, whose column 0 sub-code 2
                ' reads as the memory type, and sub-code 2 is sent.
                If COM.UplStart = False Then
                    COM.TrmCntInstr = 2
                    COM.TrmNumInstr = 252
                    Def.ArrSend(0) = 255
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                Else
                    COM.UplAdrArr = 1
                    COM.UplAdrRow = 1
                    COM.TrmCntInstr = 2
                    COM.TrmNumInstr = 252
                    Def.ArrSend(0) = 2
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                End If

            ' Sends the memory header for row COM.UplAdrArr. A type of 1 in column 0 becomes code
            ' 10 and a type of 2 becomes code 20, each followed by the row's columns 1 to 3. Any
            ' other type sends nothing but still moves the cursor below.
            Case 2 ' Flash Down load
                COM.TrmCntInstr = 5
                COM.TrmNumInstr = 252
                Data = COM.ArrUploader(COM.UplAdrArr, 0)
                If Data = 1 Then
                    COM.UplMemType = 10
                    Def.ArrSend(0) = 10
                    Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrArr, 1)
                    Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrArr, 2)
                    Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrArr, 3)
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                ElseIf Data = 2 Then
                    COM.UplMemType = 20
                    Def.ArrSend(0) = 20
                    Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrArr, 1)
                    Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrArr, 2)
                    Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrArr, 3)
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                End If
                ' UplAdrArr becomes the first row after the header, so with UplAdrRow set to 1 by
                ' sub-code 1 this is row 2. UplRowMem is zeroed so the next page reply counts from
                ' that row.
                COM.UplAdrArr = COM.UplAdrRow + 1
                COM.UplAdrRow = 0
                COM.UplRowMem = 0


            ' The device reports a page number, and it is turned into the next ArrUploader row to
            ' send, depending on UplRowMem, the number of rows that went into the last packet.
            Case 11 'Write Flash page success infor
                COM.ExcPntLine += 1
                Def.Byte_L = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Byte_H = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.UplAdrPage = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H) 'Value Page
                ListBox1.Items.Add(COM.UplAdrPage)

                ' Worked rows with UplAdrArr 2: page 0 right after a header gives 0 + 0 + 2 = row
                ' 2. After a full packet of 4 rows, page 1 gives 1*4 + 2 = row 6. After a short
                ' packet of 2 rows, page 1 gives 0*4 + 2 + 2 = row 4.
                If COM.UplRowMem <> 4 Then
                    If COM.UplAdrPage <> 0 Then
                        COM.UplAdrRow = (COM.UplAdrPage - 1) * 4 + COM.UplRowMem + COM.UplAdrArr
                    Else
                        COM.UplAdrRow = COM.UplAdrPage * 4 + COM.UplRowMem + COM.UplAdrArr
                    End If
                Else
                    COM.UplAdrRow = COM.UplAdrPage * 4 + COM.UplAdrArr
                End If

                ' ArrUploader(0, 0) holds the last row number. Once the cursor passes it, the end
                ' code 255 is sent, progress is reset, and the sub exits before the progress and
                ' ListBox2 steps.
                If COM.UplAdrRow > COM.ArrUploader(0, 0) Then
                    COM.TrmCntInstr = 2
                    COM.TrmNumInstr = 252
                    SendIndex = 0
                    Def.ArrSend(SendIndex) = 255
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                    COM.UplStatusCnt = 0
                    COM.UplStatus = False
                    Exit Sub
                Else
                    ' Column 0 of the row picks the reply: 0 is a data row, 1 and 2 are headers
                    ' sending codes 10 and 20, and 3 is the end code.
                    Data = COM.ArrUploader(COM.UplAdrRow, 0)
                    If Data = 0 Then
                        ' The packet is code 11, the two page bytes as received, a length byte,
                        ' then 16 bytes per row. Four rows fill ArrSend(0) to ArrSend(67), and the
                        ' count stays 69 whatever the row count.
                        COM.TrmCntInstr = 69
                        COM.TrmNumInstr = 252
                        SendIndex = 0
                        Def.ArrSend(SendIndex) = 11
                        SendIndex += 1
                        'Page
                        Def.ArrSend(SendIndex) = Def.Byte_L
                        SendIndex += 1
                        Def.ArrSend(SendIndex) = Def.Byte_H
                        SendIndex += 1
                        ' get value size row
                        RowCount = 0
                        COM.UplRowMem = 0
                        ' Consecutive rows are taken while column 0 stays 0, summing their column
                        ' 1 lengths. The scan stops when the total reaches 64 or the next row's
                        ' index reaches ArrUploader(0, 0). Rows of 16 bytes stop after four rows
                        ' at 64. Rows of 16, 16 and 10 followed by a header row stop after three
                        ' rows at 42.
                        Do While COM.ArrUploader(COM.UplAdrRow + COM.UplRowMem, 0) = 0
                            PacketLength += COM.ArrUploader(COM.UplAdrRow + COM.UplRowMem, 1)
                            COM.UplRowMem += 1
                            RowCount += 1
                            If PacketLength >= 64 OrElse COM.UplAdrRow + COM.UplRowMem >= COM.ArrUploader(0, 0) Then
                                Exit Do
                            End If
                        Loop
                        ' The length field gets the total before PacketLength is counted down as
                        ' the remaining bytes.
                        Def.ArrSend(SendIndex) = PacketLength
                        SendIndex += 1
                        DataColumn = 2
                        ' Each row contributes columns 2 to 17. PacketLength counts down across
                        ' all rows, so bytes past the total are sent as 255: with 16, 16 and 10,
                        ' the last six bytes of the third row are 255. UplAdrRow ends on the first
                        ' unsent row, which the progress step uses.
                        Do While RowCount > 0
                            For i = 1 To 16
                                If 0 >= PacketLength Then
                                    Def.ArrSend(SendIndex) = 255
                                Else
                                    Def.ArrSend(SendIndex) = COM.ArrUploader(COM.UplAdrRow, DataColumn)
                                End If

                                SendIndex += 1
                                DataColumn += 1
                                PacketLength -= 1
                            Next
                            COM.UplAdrRow += 1
                            DataColumn = 2
                            RowCount -= 1
                        Loop
                    ElseIf Data = 1 Then
                        COM.TrmCntInstr = 5
                        COM.TrmNumInstr = 252
                        COM.UplMemType = 10
                        Def.ArrSend(0) = 10
                        Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrRow, 1)
                        Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrRow, 2)
                        Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrRow, 3)
                        COM.UplAdrArr = COM.UplAdrRow + 1
                        COM.UplAdrRow = 0
                        COM.UplRowMem = 0
                    ElseIf Data = 2 Then
                        COM.TrmCntInstr = 5
                        COM.TrmNumInstr = 252
                        COM.UplMemType = 20
                        Def.ArrSend(0) = 20
                        Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrRow, 1)
                        Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrRow, 2)
                        Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrRow, 3)
                        COM.UplAdrArr = COM.UplAdrRow + 1
                        COM.UplAdrRow = 0
                        COM.UplRowMem = 0
                    ElseIf Data = 3 Then
                        ' Type 3 sends the end code 255.
                        COM.TrmCntInstr = 2
                        COM.TrmNumInstr = 252
                        Def.ArrSend(0) = 255
                    End If
                    ' One send serves the data, header and end branches.
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                End If

            Case 12
                MessageBox.Show("Write Flash Error !")

            ' EEPROM replies follow the flash scheme, but the row is page * UplRowMem + UplAdrArr.
            ' For example, page 3 after one-row packets with UplAdrArr 10 gives row 13. Right
            ' after a header, UplRowMem is 0, so any page gives UplAdrArr.
            Case 21 'Write Eeprom page success infor 
                COM.ExcPntLine += 1
                Def.Byte_L = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Byte_H = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.UplAdrPage = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
                ListBox1.Items.Add(COM.UplAdrPage)
                COM.UplAdrRow = COM.UplAdrPage * COM.UplRowMem + COM.UplAdrArr
                If COM.UplAdrRow > COM.ArrUploader(0, 0) Then
                    ' Past the last row, this end sends instruction 0 with count 1, where the
                    ' flash end sends 252 with 255.
                    COM.TrmCntInstr = 1
                    COM.TrmNumInstr = 0
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                    COM.UplStatusCnt = 0
                    COM.UplStatus = False
                    Exit Sub
                Else
                    Data = COM.ArrUploader(COM.UplAdrRow, 0)
                    If Data = 0 Then
                        ' The packet is code 21, the page bytes, a length byte and 16 bytes per
                        ' row. One row fills ArrSend(0) to ArrSend(19).
                        COM.TrmCntInstr = 21
                        COM.TrmNumInstr = 252
                        SendIndex = 0
                        Def.ArrSend(SendIndex) = 21
                        SendIndex += 1
                        'Page
                        Def.ArrSend(SendIndex) = Def.Byte_L
                        SendIndex += 1
                        Def.ArrSend(SendIndex) = Def.Byte_H
                        SendIndex += 1
                        RowCount = 0
                        COM.UplRowMem = 0
                        ' Same summing as for flash, but the scan stops once the total reaches 16,
                        ' so rows of 16 bytes go one per packet.
                        Do While COM.ArrUploader(COM.UplAdrRow + COM.UplRowMem, 0) = 0
                            PacketLength += COM.ArrUploader(COM.UplAdrRow + COM.UplRowMem, 1)
                            COM.UplRowMem += 1
                            RowCount += 1
                            If PacketLength >= 16 OrElse COM.UplAdrRow + COM.UplRowMem >= COM.ArrUploader(0, 0) Then
                                Exit Do
                            End If
                        Loop
                        Def.ArrSend(SendIndex) = PacketLength
                        SendIndex += 1
                        DataColumn = 2
                        Do While RowCount > 0
                            For i = 1 To 16
                                If 0 >= PacketLength Then
                                    Def.ArrSend(SendIndex) = 255
                                Else
                                    Def.ArrSend(SendIndex) = COM.ArrUploader(COM.UplAdrRow, DataColumn)
                                End If
                                SendIndex += 1
                                DataColumn += 1
                                PacketLength -= 1
                            Next
                            COM.UplAdrRow += 1
                            DataColumn = 2
                            RowCount -= 1
                        Loop
                    ElseIf Data = 1 Then
                        COM.TrmCntInstr = 5
                        COM.TrmNumInstr = 252
                        COM.UplMemType = 10
                        Def.ArrSend(0) = 10
                        Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrRow, 1)
                        Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrRow, 2)
                        Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrRow, 3)
                        COM.UplAdrArr = COM.UplAdrRow + 1
                        COM.UplAdrRow = 0
                        COM.UplRowMem = 0
                    ElseIf Data = 2 Then
                        COM.TrmCntInstr = 5
                        COM.TrmNumInstr = 252
                        COM.UplMemType = 20
                        Def.ArrSend(0) = 20
                        Def.ArrSend(1) = COM.ArrUploader(COM.UplAdrRow, 1)
                        Def.ArrSend(2) = COM.ArrUploader(COM.UplAdrRow, 2)
                        Def.ArrSend(3) = COM.ArrUploader(COM.UplAdrRow, 3)
                        COM.UplAdrArr = COM.UplAdrRow + 1
                        COM.UplAdrRow = 0
                        COM.UplRowMem = 0
                    End If
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
                End If

            Case 22
                MessageBox.Show("Write Eeprom Error !")
        End Select


        ' Progress is UplAdrRow as a percentage of ArrUploader(0, 0), so row 50 of 200 gives 25.
        ' Math.Round rounds halves to even, and values over 100 are held at 100. A zero row count
        ' is skipped to avoid dividing by zero. After a header UplAdrRow is 0, so progress reads 0
        ' until the next page reply.
        If COM.UplStatus Then
            If COM.ArrUploader(0, 0) <> 0 Then
                COM.UplStatusCnt = Math.Round(COM.UplAdrRow / COM.ArrUploader(0, 0) * 100)
                If COM.UplStatusCnt > 100 Then
                    COM.UplStatusCnt = 100
                End If
            End If
        End If
        ' ListBox2 logs ArrSend(0), the code at the head of the last packet built, even when this
        ' call sent nothing.
        ListBox2.Items.Add(Def.ArrSend(0))
    End Sub

    Private Sub Set_Com_Click(sender As Object, e As EventArgs) Handles Set_Com.Click, Set_Com.MouseEnter
        Dim Port As String
        ' The list is cleared and refilled on every click, so it shows only the ports present now.
        ' Mono raises no Click here, so the list is also refilled when the mouse comes over it.
        Set_Com.Items.Clear()
        For Each Port In My.Computer.Ports.SerialPortNames 'Review serial ports and fill in the combobox
            Set_Com.Items.Add(Port)
        Next
    End Sub


    ''' <summary>
    ''' An open port is closed first, because SerialPort does not allow PortName to change while it
    ''' is open. Closing turns the status label red and resets COM.T_ComSend.
    ''' </summary>
    Private Sub Set_Com_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Set_Com.SelectedIndexChanged
        COM.ComPortName = Set_Com.Text
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
            ToolStripStatusLabel1.BackColor = Color.Red
            COM.T_ComSend = 0
        End If

        SerialPort1.PortName = COM.ComPortName
        ' A listed port can be gone or taken by the time it is chosen.
        Try
            SerialPort1.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The port is marked open and the label turned green only after Open succeeds.
        COM.ComPortStatus = True
        ToolStripStatusLabel1.Text = COM.ComPortName
        ToolStripStatusLabel1.BackColor = Color.Lime

        ' The first request after opening is instruction 200, with count 1 and column 0 of
        ' Def.ArrGear. Timer1_Tick hands instruction 200 packets to Instruction_200.
        COM.TrmCntInstr = 1
        COM.TrmNumInstr = 200
        COM.TrmArrClm = 0

        SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)

        COM.T_ComSendFlag = True
    End Sub


    ''' <summary>
    ''' The count of waiting bytes is taken once, so bytes that arrive during the loop wait for the
    ''' next event or timer tick. Each byte goes to COM.SciReceiver on its own. The event argument
    ''' is not used, which lets Timer1_Tick call this with Nothing.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim rByte As Integer = 0
        Dim rData As Integer = 0
        If SerialPort1.IsOpen = True Then
            rByte = SerialPort1.BytesToRead
            Do While rByte > 0
                ' A local, because the UI thread uses Def.Data at the same time.
                rData = SerialPort1.ReadByte()
                COM.SciReceiver(rData)
                rByte -= 1
            Loop
        End If
    End Sub

    Private Sub Bar1_Scroll(sender As Object, e As ScrollEventArgs) Handles Bar1.Scroll
    End Sub
    ''' <summary>
    ''' Each tick first sends at most one queued request, then handles every marked packet in the
    ''' ten receive columns, then runs COM.ComTiming.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim Cnt As Integer = 0

        ' Mono never raises DataReceived, so the waiting bytes are taken here.
        If OnMono Then SerialPort1_DataReceived(SerialPort1, Nothing)

        ' &HFF means nothing is queued. A queued 252 goes out with COM.Param_01 as its sub-code.
        ' Resetting to &HFF afterwards makes any queued value, known to the Select or not, go only
        ' once.
        If COM.Instruction <> &HFF Then
            Select Case COM.Instruction
                Case 252
                    COM.TrmCntInstr = 2
                    COM.TrmNumInstr = 252
                    Def.ArrSend(0) = COM.Param_01
                    SendInstruct3(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrSend)
            End Select
            COM.Instruction = &HFF
        End If 'The end instructions

        ' The cursor column follows the loop, so each handler reads its packet in column
        ' ExcPntClm, and ExcPntLine restarts at row 0 for each column.
        COM.ExcPntClm = 0
        For Cnt = 1 To 10
            COM.ExcPntLine = 0
            Def.Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
            ' A column is handled only when row 0 is 1. Row 0 is then cleared whether or not the
            ' instruction is known, so no packet runs twice.
            If Def.Data = 1 Then
                COM.ExcPntLine += 1
                ' Row 1 goes to Def.Cnt, and row 2 is the instruction number.
                Def.Cnt = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                COM.ExcPntLine += 1
                Def.Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                '----Instructions Execution-Start------------------------------------
                Select Case Def.Data
                    Case 19
                        Instruction_19()
                        COM.T_ComSend = 0
                    Case 50
                        Instruction_50()
                        COM.T_ComSend = 0
                    Case 51
                        Instruction_51()
                        COM.T_ComSend = 0
                    Case 52
                        Instruction_52()
                        COM.T_ComSend = 0
                    Case 200
                        Instruction_200()
                        COM.T_ComSend = 0
                    Case 201
                        ' For 201, 202 and 251, the next row is read here and passed in. For 252,
                        ' the instruction number is passed, and Instruction_252 reads its sub-code
                        ' itself. Every handled instruction zeroes COM.T_ComSend.
                        COM.ExcPntLine += 1
                        Def.Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                        Instruction_201(Def.Data)
                        COM.T_ComSend = 0
                    Case 202
                        COM.ExcPntLine += 1
                        Def.Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                        Instruction_202(Def.Data)
                        COM.T_ComSend = 0
                    Case 251
                        COM.ExcPntLine += 1
                        Def.Data = COM.RcvArr(COM.ExcPntLine, COM.ExcPntClm)
                        Instruction_251(Def.Data)
                        COM.T_ComSend = 0
                    Case 252
                        Instruction_252(Def.Data)
                        COM.T_ComSend = 0
                End Select
                '----Instructions Execution-end--------------------------------------
                COM.RcvArr(0, COM.ExcPntClm) = 0 ' Clear analyzed
            End If
            COM.ExcPntClm += 1
        Next
        COM.ComTiming()
        If ComStart = False Then
            ViewLever()
        End If

    End Sub

    ''' <summary>
    ''' Sets bit 0 of row 1 for gear Def.GearUp from the check state, which is 0 when unchecked and
    ''' 1 when checked. With CheckBox_EdtUp checked, gears 1 to 9 get the same bit.
    ''' </summary>
    Private Sub CheckBox01U_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox01U.CheckedChanged
        Dim gear As Integer = 0
        Def.Data = Def.ArrGear(1, Def.GearUp)
        Def.Bit = CheckBox01U.CheckState
        Def.Data = FUN.TransferBit0(Def.Data, Def.Bit)
        Def.ArrGear(1, Def.GearUp) = Def.Data
        ' Gear 0 is always edited alone, because the copy to gears 1 to 9 needs Def.GearUp other
        ' than 0.
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.Data = Def.ArrGear(1, gear)
                    Def.Bit = CheckBox01U.CheckState
                    Def.Data = FUN.TransferBit0(Def.Data, Def.Bit)
                    Def.ArrGear(1, gear) = Def.Data
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' As CheckBox01U, but for bit 1 through FUN.TransferBit1.
    ''' </summary>
    Private Sub CheckBox02U_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox02U.CheckedChanged
        Dim gear As Integer
        Def.Data = Def.ArrGear(1, Def.GearUp)
        Def.Bit = CheckBox02U.CheckState
        Def.Data = FUN.TransferBit1(Def.Data, Def.Bit)
        Def.ArrGear(1, Def.GearUp) = Def.Data
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.Data = Def.ArrGear(1, gear)
                    Def.Bit = CheckBox02U.CheckState
                    Def.Data = FUN.TransferBit1(Def.Data, Def.Bit)
                    Def.ArrGear(1, gear) = Def.Data
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' As CheckBox01U, but for bit 2 through FUN.TransferBit2.
    ''' </summary>
    Private Sub CheckBox03U_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox03U.CheckedChanged
        Dim gear As Integer
        Def.Data = Def.ArrGear(1, Def.GearUp)
        Def.Bit = CheckBox03U.CheckState
        Def.Data = FUN.TransferBit2(Def.Data, Def.Bit)
        Def.ArrGear(1, Def.GearUp) = Def.Data
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.Data = Def.ArrGear(1, gear)
                    Def.Bit = CheckBox03U.CheckState
                    Def.Data = FUN.TransferBit2(Def.Data, Def.Bit)
                    Def.ArrGear(1, gear) = Def.Data
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' As CheckBox01U, but for bit 3 through FUN.TransferBit3.
    ''' </summary>
    Private Sub CheckBox04U_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox04U.CheckedChanged
        Dim gear As Integer
        Def.Data = Def.ArrGear(1, Def.GearUp)
        Def.Bit = CheckBox04U.CheckState
        Def.Data = FUN.TransferBit3(Def.Data, Def.Bit)
        Def.ArrGear(1, Def.GearUp) = Def.Data
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.Data = Def.ArrGear(1, gear)
                    Def.Bit = CheckBox04U.CheckState
                    Def.Data = FUN.TransferBit3(Def.Data, Def.Bit)
                    Def.ArrGear(1, gear) = Def.Data
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 3 stores the shown value times 50 in one cell, so 4 becomes 200. The same copy rule to
    ''' gears 1 to 9 applies.
    ''' </summary>
    Private Sub NumericUpDown01U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown01U.ValueChanged
        Dim gear As Integer

        Def.ArrGear(3, Def.GearUp) = NumericUpDown01U.Value * 50
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(3, gear) = NumericUpDown01U.Value * 50
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The value is split by FUN.IntegerToByteL and FUN.IntegerToByteH into rows 4 and 5. Def.Data2
    ''' is shared scratch, reset by each of these handlers before use.
    ''' </summary>
    Private Sub NumericUpDown02U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown02U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown02U.Value
        Def.ArrGear(4, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(5, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(4, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(5, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 6 and 7.
    ''' </summary>
    Private Sub NumericUpDown03U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown03U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown03U.Value
        Def.ArrGear(6, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(7, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(6, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(7, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 8 and 9.
    ''' </summary>
    Private Sub NumericUpDown04U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown04U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown04U.Value
        Def.ArrGear(8, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(9, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(8, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(9, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same two-cell split, into rows 14 and 15.
    ''' </summary>
    Private Sub NumericUpDown07U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown07U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown07U.Value
        Def.ArrGear(14, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(15, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(14, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(15, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same two-cell split, into rows 16 and 17.
    ''' </summary>
    Private Sub NumericUpDown08U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown08U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown08U.Value
        Def.ArrGear(16, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(17, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(16, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(17, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 18 and 19.
    ''' </summary>
    Private Sub NumericUpDown09U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown09U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown09U.Value
        Def.ArrGear(18, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(19, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(18, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(19, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 20 and 21.
    ''' </summary>
    Private Sub NumericUpDown10U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown10U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown10U.Value
        Def.ArrGear(20, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(21, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(20, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(21, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Row 22 takes the value whole, without a split.
    ''' </summary>
    Private Sub NumericUpDown11U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown11U.ValueChanged
        Dim gear As Integer
        Def.ArrGear(22, Def.GearUp) = NumericUpDown11U.Value
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(22, gear) = NumericUpDown11U.Value
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 23 and 24.
    ''' </summary>
    Private Sub NumericUpDown12U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown12U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown12U.Value
        Def.ArrGear(23, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(24, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(23, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(24, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same two-cell split, into rows 25 and 26.
    ''' </summary>
    Private Sub NumericUpDown13U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown13U.ValueChanged
        Dim gear As Integer
        Def.Data2 = NumericUpDown13U.Value
        Def.ArrGear(25, Def.GearUp) = FUN.IntegerToByteL(Def.Data2)
        Def.ArrGear(26, Def.GearUp) = FUN.IntegerToByteH(Def.Data2)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(25, gear) = FUN.IntegerToByteL(Def.Data2)
                    Def.ArrGear(26, gear) = FUN.IntegerToByteH(Def.Data2)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Row 27 stores the magnitude, so -5 and 5 both store 5.
    ''' </summary>
    Private Sub NumericUpDown14U_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown14U.ValueChanged
        Dim gear As Integer
        Def.ArrGear(27, Def.GearUp) = Math.Abs(NumericUpDown14U.Value)
        If Def.GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For gear = 1 To 9
                    Def.ArrGear(27, gear) = Math.Abs(NumericUpDown14U.Value)
                Next
            End If
        End If
    End Sub
End Class
