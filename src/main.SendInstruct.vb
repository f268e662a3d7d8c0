' Fills the shared TrmArr1 frame buffer and writes it to SerialPort1. The first two methods set
' index 2 to the count plus one and index 3 to the instruction number, copy payload bytes from
' index 4 onward, and then call SciTransmit2. The third sends the buffer as it stands after
' SciTransmit3. Each method writes TrmArr1(2) + 3 bytes.
Imports System.IO.Ports
Imports System.Math

Partial Public Class main
    Inherits System.Windows.Forms.Form

    Public Sub SendInstruct(ByVal TrmNumInstr As Integer, ByVal TrmCntInstr As Integer, ByVal ArrGear As Array, ByVal TrmArrClm As Integer)
        Dim FrameLen, Cnt1 As Integer
        ' With TrmCntInstr 3 this stores 4, giving a 7-byte frame; with a count of 1 or less, no
        ' payload is copied.
        TrmArr1(2) = TrmCntInstr + 1
        TrmArr1(3) = TrmNumInstr
        ' FrameLen is the full frame length, and the loop stops at FrameLen - 2, so the last index
        ' is not filled here. With FrameLen 7 it fills indices 4 and 5 from rows 0 and 1.
        FrameLen = TrmArr1(2) + 3 '14.06.2012

        If (FrameLen > 5) Then
            For Cnt1 = 4 To FrameLen - 2
                ' Payload comes from one column of a two-dimensional array, and CByte throws if a
                ' value is outside 0 to 255.
                TrmArr1(Cnt1) = CByte(ArrGear(Cnt1 - 4, TrmArrClm))
            Next
        End If

        SciTransmit2(TrmArr1)

        If SerialPort1.IsOpen() Then
            SerialPort1.Write(TrmArr1, 0, TrmArr1(2) + 3)
        Else '09.03.2012
            MessageBox.Show("Not selected COM port")
            ToolStripStatusLabel4.Text = ""
        End If
    End Sub

    Public Sub SendInstruct2(ByVal TrmNumInstr As Integer, ByVal TrmCntInstr As Integer, ByVal ArrSend As Array)
        Dim FrameLen, Cnt1 As Integer
        TrmArr1(2) = TrmCntInstr + 1
        TrmArr1(3) = TrmNumInstr
        FrameLen = TrmArr1(2) + 3 '14.06.2012

        If (FrameLen > 5) Then
            For Cnt1 = 4 To FrameLen - 2
                TrmArr1(Cnt1) = CByte(ArrSend(Cnt1 - 4))
            Next
        End If

        SciTransmit2(TrmArr1)

        If SerialPort1.IsOpen() Then
            SerialPort1.Write(TrmArr1, 0, TrmArr1(2) + 3)
        Else '09.03.2012
            MessageBox.Show("Not selected COM port")
            ToolStripStatusLabel4.Text = ""
        End If
    End Sub

    Public Sub SendInstruct3(ByVal TrmNumInstr As Integer, ByVal TrmCntInstr As Integer, ByVal ArrSend As Array)
        ' This method sets no header bytes itself, so the write length comes from index 2 as it
        ' stands after SciTransmit3.
        SciTransmit3(TrmArr1)

        If SerialPort1.IsOpen() Then
            SerialPort1.Write(TrmArr1, 0, TrmArr1(2) + 3)
        Else '09.03.2012
            MessageBox.Show("Not selected COM port")
            ToolStripStatusLabel4.Text = ""
        End If

    End Sub

End Class
