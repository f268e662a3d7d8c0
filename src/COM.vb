''' <summary>
''' Builds and parses the byte frames exchanged with the MCU over the serial link, and keeps the
''' link state in shared module fields. A frame is 222, 218, a length byte counting the bytes after
''' it, an instruction byte, any payload, and a checksum. The three transmit routines differ only in
''' where the header and payload come from. SciReceiver takes one received byte per call and files
''' each finished frame into a column of RcvArr. ComTiming counts calls while T_ComSendFlag is set.
''' </summary>
Module COM

    Public ComPortStatus As Boolean = False
    Public ComPortName As String
    Public ArrUploader(1, 1) As Integer
    Public DeviceRow As Integer
    Public DeviceVer As Integer
    Public DeviceType As Integer
    Public DeviceSerial As Integer
    Public UploaderType As Integer
    Public UploaderRow As String
    Public UploaderVer As String
    Public UplStatus As Boolean = False
    Public UplStart As Boolean = False
    Public UplAdrArr As Integer
    Public UplAdrRow As Integer
    Public UplAdrPage As Integer
    Public UplStatusCnt As Integer
    Public UplRowMem As Integer
    Public UplMemType As Integer
    Public TrmArr1(255) As Byte
    Public Instruction As Integer
    Public Param_01 As Integer
    Public TrmPntLine As Integer = 0
    Public TrmCntInstr As Integer = 0
    Public TrmNumInstr As Integer = 0
    Public TrmNumInstr2 As Integer = 0
    Public TrmChcksum As Integer = 0
    Public TrmArrClm As Integer

    '********************************************************************************
    '   function to send data to MCU
    '********************************************************************************
    Public Sub SciTransmit3(ByRef TrmArr1 As Array)
        Dim Cnt As Integer
        Dim FrameLen As Integer

        ' Fills the caller's array from module state: TrmCntInstr sets the length, TrmNumInstr
        ' sets the instruction, and TrmCntInstr - 1 payload bytes are copied from ArrSend starting
        ' at index 0.
        TrmArr1(0) = 222
        TrmArr1(1) = 218
        TrmArr1(2) = TrmCntInstr + 1
        TrmArr1(3) = TrmNumInstr
        ' FrameLen is the whole frame length. TrmCntInstr 3 gives length 4, a 7-byte frame with
        ' two payload bytes from ArrSend.
        FrameLen = TrmArr1(2) + 3
        TrmChcksum = TrmArr1(2) + TrmArr1(3)
        Cnt = 4
        If FrameLen > 5 Then
            ' After the loop Cnt is FrameLen - 1, one past the last payload byte; with no payload
            ' it stays 4. The checksum is written at Cnt.
            For Cnt = 4 To FrameLen - 2
                TrmArr1(Cnt) = ArrSend(Cnt - 4)
                TrmChcksum += TrmArr1(Cnt)
            Next
        End If

        Dim Remainder As Integer
        ' The checksum makes the bytes from index 2 onward sum to a multiple of 256. For example,
        ' length 2 and instruction 10 sum to 12, so 244 is written. A sum already divisible by 256
        ' gets 0, because 256 would not fit a byte.
        Remainder = TrmChcksum Mod 256
        If Remainder = 0 Then
            TrmArr1(Cnt) = 0
        Else
            TrmArr1(Cnt) = 256 - Remainder
        End If

    End Sub

    '********************************************************************************
    '   function to send data to MCU
    '********************************************************************************
    Public Sub SciTransmit2(ByRef TrmArr1 As Array)
        Dim Cnt As Integer
        Dim FrameLen As Integer

        ' Only the sync bytes and the checksum are written here. The caller must already have
        ' placed the length at index 2, the instruction at index 3 and any payload from index 4.
        TrmArr1(0) = 222
        TrmArr1(1) = 218
        FrameLen = TrmArr1(2) + 3
        TrmChcksum = TrmArr1(2) + TrmArr1(3)
        Cnt = 4
        If FrameLen > 5 Then
            For Cnt = 4 To FrameLen - 2
                TrmChcksum += TrmArr1(Cnt)
            Next
        End If

        Dim Remainder As Integer
        Remainder = TrmChcksum Mod 256
        If Remainder = 0 Then
            TrmArr1(Cnt) = 0
        Else
            TrmArr1(Cnt) = 256 - Remainder
        End If

    End Sub
    Public Sub SciTransmit(ByVal TrmNumInstr As Integer, ByVal TrmCntInstr As Integer, ByVal ArrGear As Array, ByVal TrmArrClm As Integer)
        Dim Cnt As Integer
        Dim FrameLen As Integer

        ' Builds into the module's TrmArr1 byte array. The parameters hide the module fields of
        ' the same names, so those fields are not changed, but TrmChcksum is overwritten. The
        ' payload is rows 0 upward of column TrmArrClm of ArrGear. A TrmCntInstr above 254 makes
        ' the length byte exceed 255, and that assignment fails.
        TrmArr1(0) = 222
        TrmArr1(1) = 218
        TrmArr1(2) = TrmCntInstr + 1
        FrameLen = TrmArr1(2) + 3
        TrmChcksum = TrmArr1(2)
        TrmArr1(3) = TrmNumInstr
        TrmChcksum += TrmArr1(3)
        Cnt = 4
        If FrameLen > 5 Then
            For Cnt = 4 To FrameLen - 2
                TrmArr1(Cnt) = ArrGear(Cnt - 4, TrmArrClm)
                TrmChcksum += ArrGear(Cnt - 4, TrmArrClm)
            Next
        End If

        Dim Remainder As Integer
        Remainder = TrmChcksum Mod 256
        If Remainder = 0 Then
            TrmArr1(Cnt) = 0
        Else
            TrmArr1(Cnt) = 256 - Remainder
        End If

    End Sub

    '********************************************************************************
    '   function to receive data from MCU
    '********************************************************************************
    Public RcvInstr As Integer = 49
    Public RcvWdth As Integer = 260
    ''' <summary>
    ''' Each of the 50 columns holds one frame. Row 0 is a ready flag, row 1 is the length minus
    ''' one, and rows from 2 hold the instruction and then the payload.
    ''' </summary>
    Public RcvArr(RcvWdth, RcvInstr) As Integer
    Public RcvPntLine As Integer = 0
    Public RcvPntClm As Integer = 0
    Public RcvCntInstr As Integer = 0
    Public RcvChcksum As Integer = 0
    Public RcvSync As Integer = 0
    Public PrcsInstr As Boolean = False
    Public Sub SciReceiver(ByVal Data As Integer)
        Dim Flag As Integer
        Dim Slot As Integer

        Flag = 0
        ' At the first byte of a new frame, the first column whose flag is 0 is chosen. A column
        ' that failed its checksum keeps flag 0 and is reused.
        If PrcsInstr = False Then
            PrcsInstr = True
            RcvPntLine = 1
            RcvSync = 0
            RcvPntClm = 0
            For Slot = 1 To 50
                Flag = RcvArr(0, RcvPntClm)
                If Flag <> 0 Then
                    RcvPntClm += 1
                    If RcvPntClm = RcvInstr + 1 Then
                        System.Windows.Forms.MessageBox.Show("Full instruction buffer")
                        Exit Sub
                    End If
                Else
                    Exit For
                End If
            Next
        End If
        '// synchronize with transmitted frame
        Select Case RcvSync
            ' Bytes before 222 are ignored. After 222, any byte other than 218 is ignored without
            ' returning to state 0.
            Case 0
                If (Data = 222) Then
                    RcvSync += 1
                End If
            Case 1
                If (Data = 218) Then
                    RcvSync += 1
                End If
            Case 2
                RcvArr(RcvPntLine, RcvPntClm) = Data - 1
                RcvChcksum = Data
                RcvCntInstr = Data - 1
                RcvPntLine += 1
                RcvSync += 1
            Case 3
                ' The running sum is kept between 1 and 256 by subtracting 256 only when it goes
                ' above 256. Adding the checksum byte therefore gives exactly 256 when the total
                ' is a multiple of 256. For example, length 2, instruction 10 and checksum 244
                ' reach 12 and then 256.
                If RcvCntInstr = 0 Then
                    RcvChcksum += Data
                    If RcvChcksum = 256 Then
                        RcvArr(0, RcvPntClm) = 1
                        PrcsInstr = False
                    Else
                        PrcsInstr = False
                    End If
                Else
                    RcvArr(RcvPntLine, RcvPntClm) = Data
                    RcvChcksum += Data
                    If RcvChcksum > 256 Then
                        RcvChcksum -= 256
                    End If
                    RcvPntLine += 1
                    RcvCntInstr -= 1
                End If
        End Select

    End Sub

    Public ExcPntLine As Integer = 0
    Public ExcPntClm As Integer = 0
    Public T_ComSend As Integer = 0
    Public T_ComSendFlag As Boolean = False
    ''' <summary>
    ''' Shows the warning on the 200th call, then holds the counter at 200. The next call's 201
    ''' fails the equality test and is pulled back to 200, so the warning appears only once.
    ''' </summary>
    Public Sub ComTiming()
        If T_ComSendFlag = True Then

            T_ComSend += 1
            If T_ComSend = 200 Then
                MsgBox("MCU not connected!")
            End If
            If T_ComSend > 200 Then
                T_ComSend -= 1
            End If

        End If
    End Sub

End Module
