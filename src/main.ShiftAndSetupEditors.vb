' Handlers that turn edits on the shift-up, shift-down and setup panels into entries of the shared
' ArrGear table, plus a few controls that send instructions through SendInstruct. Each edit goes
' to the row its control owns, in the column named by GearUp, GearDw or StpPntr. Flags are read
' from the table, passed through a TransferBit helper and stored back, while larger values are
' split across two rows with IntegerToByteL and IntegerToByteH. When the matching edit-all box is
' checked and the current column is not 0, up and down edits are also copied across columns 1-9 or
' 12-19. The scratch fields Data, Data2 and Bit are reused by every handler that needs them, and
' sends set TrmNumInstr, TrmCntInstr and TrmArrClm before calling SendInstruct.
Imports System.IO.Ports

Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the value of NumericUpDown15U as a pair in rows 28 and 29 of the GearUp column, with
    ''' the IntegerToByteL result in the lower row and the IntegerToByteH result in the next one.
    ''' </summary>
    Private Sub NumericUpDown15U_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown15U.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown15U.Value
        ArrGear(28, GearUp) = IntegerToByteL(Data2)
        ArrGear(29, GearUp) = IntegerToByteH(Data2)
        ' Propagation happens only when GearUp is not 0 and CheckBox_EdtUp is checked. For
        ' example, with GearUp = 3 and the box checked, column 3 is written and then columns 1
        ' through 9 all get the same pair, so column 3 is written twice with equal bytes. Column 0
        ' is never inside the loop.
        If GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For i = 1 To 9 Step 1
                    ArrGear(28, i) = IntegerToByteL(Data2)
                    ArrGear(29, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 30 takes the spinner value directly in a single element rather than as a split pair, and
    ''' it is copied to columns 1-9 under the same two conditions.
    ''' </summary>
    Private Sub NumericUpDown16U_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown16U.ValueChanged
        Dim i As Integer
        ArrGear(30, GearUp) = NumericUpDown16U.Value
        If GearUp <> 0 Then
            If CheckBox_EdtUp.CheckState = CheckState.Checked Then
                For i = 1 To 9 Step 1
                    ArrGear(30, i) = NumericUpDown16U.Value
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Read-modify-write on row 1 of the GearDw column: the stored byte is read, the box's
    ''' CheckState goes in through TransferBit0, and the result is stored back. CheckBox02D-05D use
    ''' TransferBit1-4 on the same element, and because each handler re-reads the stored byte it
    ''' starts from whatever the others last stored.
    ''' </summary>
    Private Sub CheckBox01D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox01D.CheckedChanged
        Dim i As Integer
        Data = ArrGear(1, GearDw)
        Bit = CheckBox01D.CheckState
        Data = TransferBit0(Data, Bit)
        ArrGear(1, GearDw) = Data
        ' Down edits copy to columns 12 through 19, the counterpart of the 1-9 range used for
        ' GearUp. Nothing is copied when GearDw is 0 or CheckBox_EdtDw is unchecked.
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ' Each target column is read for itself, so only the one flag changes there
                    ' and that column's other flags are not taken from GearDw.
                    Data = ArrGear(1, i)
                    Bit = CheckBox01D.CheckState
                    Data = TransferBit0(Data, Bit)
                    ArrGear(1, i) = Data
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox01D, applied through TransferBit1 to row 1.
    ''' </summary>
    Private Sub CheckBox02D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox02D.CheckedChanged
        Dim i As Integer
        Data = ArrGear(1, GearDw)
        Bit = CheckBox02D.CheckState
        Data = TransferBit1(Data, Bit)
        ArrGear(1, GearDw) = Data
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    Data = ArrGear(1, i)
                    Bit = CheckBox02D.CheckState
                    Data = TransferBit1(Data, Bit)
                    ArrGear(1, i) = Data
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, through TransferBit2.
    ''' </summary>
    Private Sub CheckBox03D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox03D.CheckedChanged
        Dim i As Integer
        Data = ArrGear(1, GearDw)
        Bit = CheckBox03D.CheckState
        Data = TransferBit2(Data, Bit)
        ArrGear(1, GearDw) = Data
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    Data = ArrGear(1, i)
                    Bit = CheckBox03D.CheckState
                    Data = TransferBit2(Data, Bit)
                    ArrGear(1, i) = Data
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, through TransferBit3.
    ''' </summary>
    Private Sub CheckBox04D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox04D.CheckedChanged
        Dim i As Integer
        Data = ArrGear(1, GearDw)
        Bit = CheckBox04D.CheckState
        Data = TransferBit3(Data, Bit)
        ArrGear(1, GearDw) = Data
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    Data = ArrGear(1, i)
                    Bit = CheckBox04D.CheckState
                    Data = TransferBit3(Data, Bit)
                    ArrGear(1, i) = Data
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, through TransferBit4. This is the last of the down flags on row 1.
    ''' </summary>
    Private Sub CheckBox05D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox05D.CheckedChanged
        Dim i As Integer
        Data = ArrGear(1, GearDw)
        Bit = CheckBox05D.CheckState
        Data = TransferBit4(Data, Bit)
        ArrGear(1, GearDw) = Data
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    Data = ArrGear(1, i)
                    Bit = CheckBox05D.CheckState
                    Data = TransferBit4(Data, Bit)
                    ArrGear(1, i) = Data
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 3 holds the spinner value times 50, so a reading of 4 stores 200. It is the only down
    ''' field that is scaled before it is stored.
    ''' </summary>
    Private Sub NumericUpDown01D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown01D.ValueChanged
        Dim i As Integer
        ArrGear(3, GearDw) = NumericUpDown01D.Value * 50
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(3, i) = NumericUpDown01D.Value * 50
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rows 4 and 5 hold one value split by IntegerToByteL and IntegerToByteH. The following
    ''' handlers repeat this layout: 03D uses rows 6-7, 04D rows 8-9, 07D rows 14-15, 08D rows
    ''' 16-17, 09D rows 18-19 and 10D rows 20-21, each with the same 12-19 propagation.
    ''' </summary>
    Private Sub NumericUpDown02D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown02D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown02D.Value
        ArrGear(4, GearDw) = IntegerToByteL(Data2)
        ArrGear(5, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(4, i) = IntegerToByteL(Data2)
                    ArrGear(5, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown03D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown03D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown03D.Value
        ArrGear(6, GearDw) = IntegerToByteL(Data2)
        ArrGear(7, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(6, i) = IntegerToByteL(Data2)
                    ArrGear(7, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown04D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown04D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown04D.Value
        ArrGear(8, GearDw) = IntegerToByteL(Data2)
        ArrGear(9, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(8, i) = IntegerToByteL(Data2)
                    ArrGear(9, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown07D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown07D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown07D.Value
        ArrGear(14, GearDw) = IntegerToByteL(Data2)
        ArrGear(15, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(14, i) = IntegerToByteL(Data2)
                    ArrGear(15, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown08D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown08D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown08D.Value
        ArrGear(16, GearDw) = IntegerToByteL(Data2)
        ArrGear(17, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(16, i) = IntegerToByteL(Data2)
                    ArrGear(17, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown09D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown09D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown09D.Value
        ArrGear(18, GearDw) = IntegerToByteL(Data2)
        ArrGear(19, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(18, i) = IntegerToByteL(Data2)
                    ArrGear(19, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown10D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown10D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown10D.Value
        ArrGear(20, GearDw) = IntegerToByteL(Data2)
        ArrGear(21, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(20, i) = IntegerToByteL(Data2)
                    ArrGear(21, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 22 is a single element that takes the spinner value directly. It sits between the pair
    ''' in rows 20-21 and the pair in rows 23-24.
    ''' </summary>
    Private Sub NumericUpDown11D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11D.ValueChanged
        Dim i As Integer
        ArrGear(22, GearDw) = NumericUpDown11D.Value
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(22, i) = NumericUpDown11D.Value
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' 12D uses the pair in rows 23-24 and 13D uses 25-26.
    ''' </summary>
    Private Sub NumericUpDown12D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown12D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown12D.Value
        ArrGear(23, GearDw) = IntegerToByteL(Data2)
        ArrGear(24, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(23, i) = IntegerToByteL(Data2)
                    ArrGear(24, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown13D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown13D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown13D.Value
        ArrGear(25, GearDw) = IntegerToByteL(Data2)
        ArrGear(26, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(25, i) = IntegerToByteL(Data2)
                    ArrGear(26, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' In the down layout, 14D's pair occupies rows 27-28 and 15D a single row 29. In the up
    ''' layout, 15U's pair sits in rows 28-29 and 16U in a single row 30, so row numbers for
    ''' like-named controls differ between the two directions.
    ''' </summary>
    Private Sub NumericUpDown14D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown14D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown14D.Value
        ArrGear(27, GearDw) = IntegerToByteL(Data2)
        ArrGear(28, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(27, i) = IntegerToByteL(Data2)
                    ArrGear(28, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    Private Sub NumericUpDown15D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown15D.ValueChanged
        Dim i As Integer
        ArrGear(29, GearDw) = NumericUpDown15D.Value
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(29, i) = NumericUpDown15D.Value
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' The down layout ends with 16D's pair in rows 30-31.
    ''' </summary>
    Private Sub NumericUpDown16D_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown16D.ValueChanged
        Dim i As Integer
        Data2 = NumericUpDown16D.Value
        ArrGear(30, GearDw) = IntegerToByteL(Data2)
        ArrGear(31, GearDw) = IntegerToByteH(Data2)
        If GearDw <> 0 Then
            If CheckBox_EdtDw.CheckState = CheckState.Checked Then
                For i = 12 To 19 Step 1
                    ArrGear(30, i) = IntegerToByteL(Data2)
                    ArrGear(31, i) = IntegerToByteH(Data2)
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only while SerialPort1 is open and CheckBox2 is enabled, this shows "Reading..." and calls
    ''' SendInstruct with TrmNumInstr 51, TrmCntInstr 2 and the selected index as TrmArrClm.
    ''' Choosing the third entry therefore passes 2.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If SerialPort1.IsOpen Then
            If CheckBox2.Enabled = True Then
                ToolStripStatusLabel4.Text = "Reading..."
                TrmCntInstr = 2
                TrmNumInstr = 51
                TrmArrClm = ComboBox2.SelectedIndex
                SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
            End If
        End If
    End Sub

    ''' <summary>
    ''' GearIndex is one-based: the first entry gives 1 and a cleared selection (index -1) gives 0.
    ''' SetShifting is called on every change with that value already stored.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        GearIndex = ComboBox1.SelectedIndex + 1
        SetShifting()
    End Sub

    ''' <summary>
    ''' While CheckBox01G is checked, the gear selector ComboBox1 cannot be changed from the form.
    ''' </summary>
    Private Sub CheckBox01G_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox01G.CheckedChanged
        If CheckBox01G.CheckState = CheckState.Checked Then
            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the three Trm fields and passes them to SendInstruct: TrmNumInstr 11, TrmCntInstr 1 and
    ''' column 0.
    ''' </summary>
    Private Sub Bt_ResetDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_ResetDevice.Click
        TrmCntInstr = 1
        TrmNumInstr = 11
        TrmArrClm = 0
        SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub

    ''' <summary>
    ''' Setup flags on row 1 of the StpPntr column are written only to that one column, with no
    ''' edit-all copy. CheckBox01S-08S map in order to TransferBit0-7 on this element.
    ''' </summary>
    Private Sub CheckBox01S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox01S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox01S.CheckState
        Data = TransferBit0(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    Private Sub CheckBox02S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox02S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox02S.CheckState
        Data = TransferBit1(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    Private Sub CheckBox03S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox03S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox03S.CheckState
        Data = TransferBit2(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    Private Sub CheckBox04S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox04S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox04S.CheckState
        Data = TransferBit3(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    ''' <summary>
    ''' Row 2 of the setup column is shared. CheckBox10S, 11S, 13S, 14S and 15S use TransferBit1, 2,
    ''' 4, 5 and 6. RadioButton1/2 use TransferBit3 and RadioButton3/4 use TransferBit0.
    ''' </summary>
    Private Sub CheckBox11S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11S.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = CheckBox11S.CheckState
        Data = TransferBit2(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    Private Sub CheckBox05S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox05S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox05S.CheckState
        Data = TransferBit4(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    ''' <summary>
    ''' Besides writing its flag, CheckBox06S disables CheckBox14S and the 13U/13D spinners while it
    ''' is checked. CheckBox14S does the reverse for CheckBox06S, so from the form only one of the
    ''' two can be switched on at a time.
    ''' </summary>
    Private Sub CheckBox06S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox06S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox06S.CheckState
        Data = TransferBit5(Data, Bit)
        ArrGear(1, StpPntr) = Data
        If CheckBox06S.Checked Then
            CheckBox14S.Enabled = False
            NumericUpDown13U.Enabled = False
            NumericUpDown13D.Enabled = False
        Else
            CheckBox14S.Enabled = True
            NumericUpDown13U.Enabled = True
            NumericUpDown13D.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Rows 3 and 4 hold the value split by IntegerToByteL/IntegerToByteH. NumericUpDown02S uses
    ''' rows 5 and 6 in the same way.
    ''' </summary>
    Private Sub NumericUpDown01S_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown01S.ValueChanged
        Data2 = NumericUpDown01S.Value
        ArrGear(3, StpPntr) = IntegerToByteL(Data2)
        ArrGear(4, StpPntr) = IntegerToByteH(Data2)
    End Sub

    ''' <summary>
    ''' When checked, CheckBox14S also disables NumericUpDown01S and the 13U/13D spinners.
    ''' Unchecking re-enables all four controls.
    ''' </summary>
    Private Sub CheckBox14S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox14S.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = CheckBox14S.CheckState
        Data = TransferBit5(Data, Bit)
        ArrGear(2, StpPntr) = Data
        If CheckBox14S.Checked Then
            CheckBox06S.Enabled = False
            NumericUpDown01S.Enabled = False
            NumericUpDown13U.Enabled = False
            NumericUpDown13D.Enabled = False
        Else
            CheckBox06S.Enabled = True
            NumericUpDown01S.Enabled = True
            NumericUpDown13U.Enabled = True
            NumericUpDown13D.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 14 carries its own flags: CheckBox17S through TransferBit0 and
    ''' CBX_Setup_Shifting_BlocOutForRevLight through TransferBit2.
    ''' </summary>
    Private Sub CheckBox17S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox17S.CheckedChanged
        Data = ArrGear(14, StpPntr)
        Bit = CheckBox17S.CheckState
        Data = TransferBit0(Data, Bit)
        ArrGear(14, StpPntr) = Data
        ' Checking forces RadioButton1, disables RadioButton2-4 and enables the 14U-16U spinners.
        ' If RadioButton2 was checked, clearing it first runs its handler, which writes False
        ' through TransferBit3. Setting RadioButton1 afterwards runs that handler last, so True is
        ' what remains stored.
        If CheckBox17S.Checked Then
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
            RadioButton2.Checked = False
            RadioButton1.Checked = True
            NumericUpDown14U.Enabled = True
            NumericUpDown15U.Enabled = True
            NumericUpDown16U.Enabled = True
        Else
            ' Unchecking re-enables the radio buttons and disables the 14U-16U spinners, but it
            ' leaves the current radio selection as it is.
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
            NumericUpDown14U.Enabled = False
            NumericUpDown15U.Enabled = False
            NumericUpDown16U.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox07S and CheckBox08S fill TransferBit6 and TransferBit7 of row 1.
    ''' </summary>
    Private Sub CheckBox07S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox07S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox07S.CheckState
        Data = TransferBit6(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    Private Sub NumericUpDown02S_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown02S.ValueChanged
        Data2 = NumericUpDown02S.Value
        ArrGear(5, StpPntr) = IntegerToByteL(Data2)
        ArrGear(6, StpPntr) = IntegerToByteH(Data2)
    End Sub

    ''' <summary>
    ''' CheckBox10S writes TransferBit1 of row 2 and CheckBox15S writes TransferBit6 of the same
    ''' element.
    ''' </summary>
    Private Sub CheckBox10S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10S.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = CheckBox10S.CheckState
        Data = TransferBit1(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    Private Sub CheckBox15S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox15S.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = CheckBox15S.CheckState
        Data = TransferBit6(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    Private Sub CBX_Setup_Shifting_BlocOutForRevLight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_Setup_Shifting_BlocOutForRevLight.CheckedChanged
        Data = ArrGear(14, StpPntr)
        Bit = CBX_Setup_Shifting_BlocOutForRevLight.CheckState
        Data = TransferBit2(Data, Bit)
        ArrGear(14, StpPntr) = Data
    End Sub

    Private Sub CheckBox08S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox08S.CheckedChanged
        Data = ArrGear(1, StpPntr)
        Bit = CheckBox08S.CheckState
        Data = TransferBit7(Data, Bit)
        ArrGear(1, StpPntr) = Data
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the button becomes checked and when it is cleared, and this
    ''' handler writes False through TransferBit3 either way. RadioButton1 writes True in the same
    ''' way, so the stored flag follows whichever of the two handlers ran last.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = False
        Data = TransferBit3(Data, Bit)
        ArrGear(2, StpPntr) = Data
        ' RadioButton3 and RadioButton4 follow RadioButton2's Enabled state, not its Checked
        ' state. They are disabled along with it, as CheckBox17S does, and are enabled otherwise.
        If RadioButton2.Enabled = False Then
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
        Else
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' RadioButton3 writes True and RadioButton4 writes False through TransferBit0 on row 2. Both
    ''' write on every CheckedChanged, whether the button is being checked or cleared.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = True
        Data = TransferBit0(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = False
        Data = TransferBit0(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = True
        Data = TransferBit3(Data, Bit)
        ArrGear(2, StpPntr) = Data
        ' The test here is the inverse of RadioButton2's. While RadioButton1 is enabled,
        ' RadioButton3 and RadioButton4 are disabled, and they are enabled only when RadioButton1
        ' itself is disabled.
        If RadioButton1.Enabled = False Then
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
        Else
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox13S writes TransferBit4 of row 2.
    ''' </summary>
    Private Sub CheckBox13S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox13S.CheckedChanged
        Data = ArrGear(2, StpPntr)
        Bit = CheckBox13S.CheckState
        Data = TransferBit4(Data, Bit)
        ArrGear(2, StpPntr) = Data
    End Sub

    ''' <summary>
    ''' Row 9 stores the spinner value directly, and the same value rebuilds ComboBox1 with entries
    ''' "Gear 1" up to "Gear n". For 4, the list is Gear 1 through Gear 4. A value outside 1-9
    ''' matches no Case and leaves the list empty.
    ''' </summary>
    Private Sub NumericUpDown03S_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown03S.ValueChanged
        ArrGear(9, StpPntr) = NumericUpDown03S.Value

        Data = NumericUpDown03S.Value
        ' Clearing the items also clears the current selection, so a gear must be chosen again
        ' after the count changes.
        ComboBox1.Items.Clear()
        Select Case Data
            Case 1
                ComboBox1.Items.Add("Gear 1")
            Case 2
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
            Case 3
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
            Case 4
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
            Case 5
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
            Case 6
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
            Case 7
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
            Case 8
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
                ComboBox1.Items.Add("Gear 8")
            Case 9
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
                ComboBox1.Items.Add("Gear 8")
                ComboBox1.Items.Add("Gear 9")
        End Select
        If ComboBox1.SelectedIndex > Data Then
            ComboBox1.SelectedIndex = Data
        End If
    End Sub

    ''' <summary>
    ''' Uses the same send pattern as Bt_ResetDevice, but with TrmNumInstr 14. ArrGear is passed
    ''' along with column 0.
    ''' </summary>
    Private Sub Bt_SetGear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bt_SetGear.Click
        TrmCntInstr = 1
        TrmNumInstr = 14
        TrmArrClm = 0
        SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
    End Sub


End Class
