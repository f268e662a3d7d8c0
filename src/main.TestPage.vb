' Drives the test page of the main form by sending instructions to the serial device and showing a
' received reply. Each button handler loads the shared COM.TrmCntInstr, COM.TrmNumInstr and
' COM.TrmArrClm fields and then passes those same values, with Def.ArrGear, to SendInstruct. The
' upload handler also clears the COM send state and opens the Uploader dialog. Instruction_19
' reads a received block from COM.RcvArr at the COM.ExcPntLine and COM.ExcPntClm position and
' writes the decoded values into labels.
Imports System.IO.Ports
Imports System.Data.OleDb
Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "Function"

    Private Sub Bt_TestUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_TestUp.Click
        ' Up sends instruction 9 with count 1 and column 0.
        COM.TrmCntInstr = 1
        COM.TrmNumInstr = 9
        COM.TrmArrClm = 0

        SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)
    End Sub

    Private Sub Bt_TestDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_TestDown.Click
        ' Down matches Up except that it sends instruction 10.
        COM.TrmCntInstr = 1
        COM.TrmNumInstr = 10
        COM.TrmArrClm = 0

        SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)
    End Sub

    Private Sub Bt_TestUIOinput_MouseDown(sender As Object, e As MouseEventArgs)
        ' Pressing sends instruction 15 with count 2 and column 0, while the leave and click
        ' handlers resend it with column 1.
        COM.TrmCntInstr = 2
        COM.TrmNumInstr = 15
        COM.TrmArrClm = 0

        SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)

    End Sub
    Private Sub Bt_TestUIOinput_MouseLeave(sender As Object, e As EventArgs)
        ' Leaving sends only while SerialPort1 is open, which the press handler does not check.
        If SerialPort1.IsOpen = True Then
            COM.TrmCntInstr = 2
            COM.TrmNumInstr = 15
            COM.TrmArrClm = 1
            SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)
        End If
    End Sub
    Private Sub Bt_TestUIOinput_Click(sender As Object, e As EventArgs)
        COM.TrmCntInstr = 2
        COM.TrmNumInstr = 15
        COM.TrmArrClm = 1
        SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)
    End Sub

    Private Sub Bt_Uploader_Click(sender As Object, e As EventArgs) Handles Bt_Uploader.Click
        If SerialPort1.IsOpen = True Then
            COM.TrmCntInstr = 1
            ' Instruction 205 goes out before the dialog opens, so it is sent while the port is
            ' known to be open.
            COM.TrmNumInstr = 205
            COM.TrmArrClm = 0
            SendInstruct(COM.TrmNumInstr, COM.TrmCntInstr, Def.ArrGear, COM.TrmArrClm)
            ' The send flag and counter are reset after the instruction is sent and before the
            ' dialog takes over.
            COM.T_ComSendFlag = False
            COM.T_ComSend = 0
            '---------
            Dim uploaderDialog As Uploader = New Uploader
            ' ShowDialog blocks this handler until the Uploader window closes.
            uploaderDialog.ShowDialog()
        Else
            MessageBox.Show("Not selected COM port")
        End If
    End Sub


#End Region


#Region "Instruction UI Data"

    Public Sub Instruction_19()
        ' Reads start one row past COM.ExcPntLine in column COM.ExcPntClm, and the row at
        ' ExcPntLine itself is not read. Rows +1 to +18 form nine low/high pairs, for example rows
        ' +1 and +2 fill Label128 and rows +17 and +18 fill Label129.
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 1, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 2, COM.ExcPntClm)
        Label128.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 3, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 4, COM.ExcPntClm)
        Label123.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 5, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 6, COM.ExcPntClm)
        Label122.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 7, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 8, COM.ExcPntClm)
        Label121.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 9, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 10, COM.ExcPntClm)
        Label126.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 11, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 12, COM.ExcPntClm)
        Label125.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 13, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 14, COM.ExcPntClm)
        Label124.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 15, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 16, COM.ExcPntClm)
        Label127.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Byte_L = COM.RcvArr(COM.ExcPntLine + 17, COM.ExcPntClm)
        Def.Byte_H = COM.RcvArr(COM.ExcPntLine + 18, COM.ExcPntClm)
        Label129.Text = FUN.Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        '---------
        Def.Data = COM.RcvArr(COM.ExcPntLine + 19, COM.ExcPntClm)
        Label130.Text = Def.Data

    End Sub


#End Region

End Class
