' These are handlers on the main form for received instruction frames and for outgoing requests.
' Each reader takes its fields from RcvArr, one byte per row, starting at row ExcPntLine + 1 in
' column ExcPntClm. Instruction_50 decodes a status frame into labels, progress bars and shape
' fills, and updates the shared GearIndex, LeverLast, Brake, M_TPS and RPMTest fields.
' Instruction_200 decodes the device identity into DeviceType, DeviceRow, DeviceVer and
' DeviceSerial, then sends two requests through SendInstruct. Instruction_51 and Instruction_52
' only load the shared Trm fields and send, so those fields must be set right before each
' SendInstruct call.
Imports System
Imports System.IO.File

Imports System.IO.Ports

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "I 50"
    'I 50
    Sub Instruction_50()

        ' Temp is reused by every voltage field below and later holds the raw map index, so each
        ' section overwrites it before reading it.
        Dim Temp As Double = 0
        ' Def.Data is a shared scratch field: each section loads its own row into it, so code in
        ' one section must not expect an earlier section's value to survive.
        Def.Data = RcvArr(ExcPntLine + 1, ExcPntClm)

        Vertical_progress_bar1.Value = Def.Data
        ComStart = True
        Lever = Def.Data
        ' ViewLever runs only when the lever byte differs from the last frame, with LeverLast
        ' recording the last value shown, so repeated identical frames do not redraw it.
        If (Lever <> LeverLast) Then
            LeverLast = Lever
            ViewLever()
        End If

        ' The raw byte counts steps of 0.02 V, so raw*2 is hundredths of a volt and Temp is volts.
        ' The Mod tests pad the text to two decimals: raw 100 gives 200, a multiple of 100, so
        ' Temp 2 gets ",00"; raw 105 gives 210, a multiple of 10 only, so 2.1 gets a trailing "0";
        ' raw 101 gives 202 and 2.02 is shown as is. The same pattern repeats for each voltage
        ' field below.
        Temp = (Def.Data * 2) / 100
        If ((Def.Data * 2) Mod 100) = 0 Then
            Label01.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label01.Text = Temp & "0 V"

        Else
            Label01.Text = Temp & " V"
        End If
        ' Label104 mirrors this voltage so that Label3 can copy it further down.
        Label104.Text = Label01.Text

        '****** START Gear Unit ******
        Def.Data = RcvArr(ExcPntLine + 2, ExcPntClm)
        ' Gear values 0 to 9 are shown as digits, 10 is shown as R, and anything above 10 is shown
        ' as "-".
        If (Def.Data < 10) Then
            Label02.Text = Def.Data

            ' While CheckBox01G is checked, a nonzero gear no greater than NumericUpDown03S moves
            ' ComboBox1 to the zero-based index gear-1 and records it in GearIndex. For example,
            ' gear 3 selects index 2.
            If CheckBox01G.CheckState = CheckState.Checked Then
                If Def.Data <> 0 Then
                    If Def.Data < 10 Then
                        If Def.Data <= NumericUpDown03S.Value Then
                            ComboBox1.SelectedIndex = Def.Data - 1
                            GearIndex = Def.Data
                        Else
                            Label59.Text = "Different Gear"
                        End If
                    End If
                End If
            End If


        ElseIf Def.Data = 10 Then
            Label02.Text = "R"
        Else
            Label02.Text = "-"
        End If

        ' This check decides the final Label59 text whatever the branches above wrote. The raw
        ' value 10 (R), or any value above it, can only match if GearIndex already holds that
        ' number.
        If GearIndex <> Def.Data Then
            Label59.Text = "Different Gear"
        Else : Label59.Text = ""
        End If
        '****** END Gear Unit ******

        '****** START Gear Type ******
        Def.Data = RcvArr(ExcPntLine + 3, ExcPntClm)

        ' A byte of 255 means no value, so the status label is cleared instead of showing 255.
        If (Def.Data = 255) Then
            ToolStripStatusLabel5.Text = ""
        Else : ToolStripStatusLabel5.Text = (Def.Data)
        End If
        '****** END Gear Type ******

        '****** START Double Clutch Unit ******
        Def.Data = RcvArr(ExcPntLine + 4, ExcPntClm)

        ' As with the gear type, 255 blanks the double clutch label.
        If (Def.Data = 255) Then
            ToolStripStatusLabel6.Text = ""
        Else : ToolStripStatusLabel6.Text = (Def.Data)
        End If
        '****** END Double Clutch Unit ******

        '****** START Accu Unit ******
        Def.Data = RcvArr(ExcPntLine + 5, ExcPntClm)

        ' The accu voltage uses the same 0.02 V scale, and Label102 copies the result for Label6
        ' further down.
        Temp = (Def.Data * 2) / 100

        If (((Def.Data * 2) Mod 100) = 0) Then
            Label48.Text = Temp & ",00 V"

        ElseIf (((Def.Data * 2) Mod 10) = 0) Then
            Label48.Text = Temp & "0 V"

        Else
            Label48.Text = Temp & " V"
        End If
        Label102.Text = Label48.Text
        '****** END Accu Unit ******

        '****** START RELAY Ext. Unit ******
        Def.Data = RcvArr(ExcPntLine + 6, ExcPntClm)
        ' Each bit 0 to 7 of the external relay byte fills OvalShape1 to OvalShape8 in order: a
        ' set bit gives a solid fill and a clear bit a transparent one. For example, the value 5
        ' fills shapes 1 and 3.
        If StatusBit0(Def.Data) Then
            OvalShape1.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape1.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit1(Def.Data) Then
            OvalShape2.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape2.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit2(Def.Data) Then
            OvalShape3.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape3.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit3(Def.Data) Then
            OvalShape4.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape4.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit4(Def.Data) Then
            OvalShape5.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape5.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit5(Def.Data) Then
            OvalShape6.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape6.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit6(Def.Data) Then
            OvalShape7.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape7.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit7(Def.Data) Then
            OvalShape8.FillStyle = PowerPacks.FillStyle.Solid
        Else
            OvalShape8.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        '****** END RELAY Ext. Unit ******

        '****** START RELAY Int. Unit ******
        Def.Data = RcvArr(ExcPntLine + 7, ExcPntClm)
        ' Bits 0 to 3 of the internal relay byte drive RectangleShape1 to RectangleShape4. Bit 4
        ' changes nothing, and bits 5 to 7 drive the shapes handled further below.
        If StatusBit0(Def.Data) Then
            RectangleShape1.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape1.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit1(Def.Data) Then
            RectangleShape2.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape2.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit2(Def.Data) Then
            RectangleShape3.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape3.FillStyle = PowerPacks.FillStyle.Transparent
        End If

        If StatusBit3(Def.Data) Then
            RectangleShape4.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape4.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit4(Def.Data) Then
        End If
        ' Bit 5 drives two shapes at once: it fills RectangleShape16 and turns RectangleShape15
        ' red.
        If StatusBit5(Def.Data) Then
            RectangleShape16.FillStyle = PowerPacks.FillStyle.Solid
            RectangleShape15.FillColor = Color.Red
        Else
            RectangleShape16.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape15.FillColor = Color.Transparent
        End If

        ' Brake is taken from the same bit 5 that lights RectangleShape15 and RectangleShape16, so
        ' the flag and the display stay in step.
        If StatusBit5(Def.Data) Then
            Brake = True
        Else
            Brake = False
        End If


        ' Unlike the other bits, bit 6 never leaves RectangleShape14 empty: it shows lime when the
        ' bit is set and red when it is clear.
        If StatusBit6(Def.Data) Then
            RectangleShape14.FillColor = Color.Lime
        Else
            RectangleShape14.FillColor = Color.Red
        End If
        If StatusBit7(Def.Data) Then
            RectangleShape17.FillColor = Color.Lime
            RectangleShape18.FillColor = Color.Lime
        Else
            RectangleShape17.FillColor = Color.Transparent
            RectangleShape18.FillColor = Color.Transparent
        End If
        '****** END RELAY Int. Unit ******

        '****** START CLUTCH Int. Unit ******
        Def.Data = RcvArr(ExcPntLine + 8, ExcPntClm)
        ' Bits 1 and 2 always drive RectangleShape5 and RectangleShape9, whatever the state of bit
        ' 0.
        If StatusBit1(Def.Data) Then
            RectangleShape5.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape5.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        If StatusBit2(Def.Data) Then
            RectangleShape9.FillStyle = PowerPacks.FillStyle.Solid
        Else
            RectangleShape9.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        ' Bit 0 chooses which group of shapes bits 3 and up drive, and the group not chosen is
        ' cleared. Value 9 (bits 0 and 3) fills RectangleShape6 and empties shapes 7, 8 and 10 to
        ' 13. Value 8 (bit 3 only) fills RectangleShape10 instead and empties shapes 6 to 8. Only
        ' the bit-0-clear group uses bit 6.
        If StatusBit0(Def.Data) Then
            If StatusBit3(Def.Data) Then
                RectangleShape6.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape6.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            If StatusBit4(Def.Data) Then
                RectangleShape7.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape7.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            If StatusBit5(Def.Data) Then
                RectangleShape8.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape8.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            RectangleShape10.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape11.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape12.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape13.FillStyle = PowerPacks.FillStyle.Transparent
        Else
            If StatusBit3(Def.Data) Then
                RectangleShape10.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape10.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            If StatusBit4(Def.Data) Then
                RectangleShape11.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape11.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            If StatusBit5(Def.Data) Then
                RectangleShape12.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape12.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            If StatusBit6(Def.Data) Then
                RectangleShape13.FillStyle = PowerPacks.FillStyle.Solid
            Else
                RectangleShape13.FillStyle = PowerPacks.FillStyle.Transparent
            End If
            RectangleShape6.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape7.FillStyle = PowerPacks.FillStyle.Transparent
            RectangleShape8.FillStyle = PowerPacks.FillStyle.Transparent
        End If
        '****** END CLUTCH Int. Unit ******

        '****** START Clutch Unit ******
        '************ Clutch 11***********
        Def.Data = RcvArr(ExcPntLine + 9, ExcPntClm)

        ' Each of the three clutch voltages at rows 9 to 11 uses the same 0.02 V scale and
        ' two-decimal padding.
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label67.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label67.Text = Temp & "0 V"

        Else
            Label67.Text = Temp & " V"
        End If
        '************ Clutch 12***********
        Def.Data = RcvArr(ExcPntLine + 10, ExcPntClm)

        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label69.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label69.Text = Temp & "0 V"

        Else
            Label69.Text = Temp & " V"
        End If
        '************ Clutch 34***********
        Def.Data = RcvArr(ExcPntLine + 11, ExcPntClm)

        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label96.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label96.Text = Temp & "0 V"

        Else
            Label96.Text = Temp & " V"
        End If

        '****** END Clutch Unit ******

        '****** START Map Unit ******
        Def.Data = RcvArr(ExcPntLine + 12, ExcPntClm)
        ' The map byte is a zero-based index: it is shown plus one, so raw 0 appears as "Map 1",
        ' and it is compared directly with ComboBox2.SelectedIndex.
        Temp = Def.Data

        Label71.Text = "Map " & (Temp + 1)

        ' This comparison runs before the code below may move ComboBox2, so the label reflects the
        ' selection as it stood before this frame.
        If Temp = ComboBox2.SelectedIndex Then
            Label70.Text = ""
        Else
            Label70.Text = "Different Map"
        End If

        ' When CheckBox2 is enabled and checked, ComboBox2 follows the device's map and is locked.
        ' When it is unchecked, the user may choose. While CheckBox2 is disabled, the map labels
        ' are cleared instead. In the shown code, Instruction_200 enables CheckBox2 only for
        ' DeviceRow 12 or higher.
        If CheckBox2.Enabled = True Then
            If CheckBox2.CheckState = CheckState.Checked Then
                ComboBox2.SelectedIndex = CInt(Temp)
                ComboBox2.Enabled = False
            Else
                ComboBox2.Enabled = True
            End If
        Else
            Label70.Text = ""
            Label71.Text = ""
        End If
        '****** END Map Unit ******

        '****** START M_TPS Unit ******
        Def.Data = RcvArr(ExcPntLine + 13, ExcPntClm)
        ' M_TPS keeps the raw byte rather than the volts computed below.
        M_TPS = Def.Data

        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label88.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label88.Text = Temp & "0 V"

        Else
            Label88.Text = Temp & " V"
        End If
        Label98.Text = Label88.Text
        '****** END M_TPS Unit ******

        '****** START Horizontal Unit ******
        Def.Data = RcvArr(ExcPntLine + 14, ExcPntClm)
        ' The value is capped at 100 before it reaches the bar and the percent label, so readings
        ' from 101 to 255 are shown as 100%.
        If ((Def.Data) > 100) Then Def.Data = 100
        ProgressBar1.Value = Def.Data

        Label91.Text = Def.Data & "%"
        '****** END Horizontal Unit ******

        '****** START Select Unit ******
        Def.Data = RcvArr(ExcPntLine + 15, ExcPntClm)
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label89.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label89.Text = Temp & "0 V"

        Else
            Label89.Text = Temp & " V"
        End If
        '****** END Select Unit ******

        '****** START 4020 Unit ******
        Def.Data = RcvArr(ExcPntLine + 16, ExcPntClm)
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label90.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label90.Text = Temp & "0 V"

        Else
            Label90.Text = Temp & " V"
        End If
        '****** END 4020 Unit ******

        '****** START Accu Unit ******
        Def.Data = RcvArr(ExcPntLine + 17, ExcPntClm)
        ' This accu sensor uses a factor of 4, or 0.04 V per step. For example, raw 30 gives 120,
        ' a multiple of 10 but not 100, so 1.2 gets a trailing "0".
        Temp = (Def.Data * 4) / 100

        If ((Def.Data * 4) Mod 100) = 0 Then
            Label100.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 4) Mod 10) = 0 Then
            Label100.Text = Temp & "0 V"

        Else
            Label100.Text = Temp & " V"
        End If
        ' The pump panel label repeats this sensor voltage with a caption.
        LBL_Pump_AccuPressMon_SensVolt.Text = "Accu Sens: " & Label100.Text
        '****** END Accu Unit ******

        '****** START 4020 Unit ******
        Def.Data = RcvArr(ExcPntLine + 18, ExcPntClm)
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label94.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label94.Text = Temp & "0 V"

        Else
            Label94.Text = Temp & " V"
        End If
        '****** END 4020 Unit ******
        Label120.Text = Label67.Text
        ' The mirror labels are copied only after their sources have been written in this call;
        ' moving these lines earlier would show the previous frame's text.
        Label118.Text = Label69.Text

        Label6.Text = Label102.Text
        Label3.Text = Label104.Text

        Label111.Text = Label98.Text
        Label113.Text = Label96.Text
        Label118.Text = Label69.Text
        Label115.Text = Label94.Text
        Label38.Text = Label100.Text


        '****** START 5020 Unit ******
        Def.Data = RcvArr(ExcPntLine + 19, ExcPntClm)
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label154.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label154.Text = Temp & "0 V"

        Else
            Label154.Text = Temp & " V"
        End If
        '****** END 5020 Unit ******

        '****** START 5020 Unit ******
        Def.Data = RcvArr(ExcPntLine + 20, ExcPntClm)
        Temp = (Def.Data * 2) / 100

        If ((Def.Data * 2) Mod 100) = 0 Then
            Label152.Text = Temp & ",00 V"

        ElseIf ((Def.Data * 2) Mod 10) = 0 Then
            Label152.Text = Temp & "0 V"

        Else
            Label152.Text = Temp & " V"
        End If
        '****** END 5020 Unit ******

        '****** START RPM Unit ******
        Def.Byte_L = RcvArr(ExcPntLine + 21, ExcPntClm)
        ' The RPM value spans two rows, low byte first and high byte second, and Byte2ToInteger
        ' combines them. The same result goes to both the labels and RPMTest.
        Def.Byte_H = RcvArr(ExcPntLine + 22, ExcPntClm)

        Label140.Text = Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        LBL_Rpm_Rpm.Text = "RPM = " & Label140.Text
        RPMTest = Byte2ToInteger(Def.Byte_L, Def.Byte_H)
        Def.Data = RcvArr(ExcPntLine + 23, ExcPntClm)

        Label143.Text = Def.Data

        ' Only bits 0 and 1 of the RPM status byte are mapped, to RectangleShape19 and
        ' RectangleShape20. The whole byte is also shown in Label143.
        If StatusBit0(Def.Data) Then
            RectangleShape19.FillColor = Color.Lime
        Else
            RectangleShape19.FillColor = Color.Transparent
        End If
        If StatusBit1(Def.Data) Then
            RectangleShape20.FillColor = Color.Lime
        Else
            RectangleShape20.FillColor = Color.Transparent
        End If
        '****** END RPM Unit ******

        '****** Start Pressure Unit ******
        Def.Data = RcvArr(ExcPntLine + 24, ExcPntClm)
        ' The label shows the unclamped pressure byte, but the bar is capped at its Maximum so
        ' that a large reading still fits the bar.
        LBL_Pump_AccuPressMon_Bar.Text = Def.Data
        If Def.Data > ProgressBar2.Maximum Then
            ProgressBar2.Value = ProgressBar2.Maximum
        Else : ProgressBar2.Value = Def.Data
        End If
        '****** END Pressure Unit ******

    End Sub
#End Region

#Region "I 51"
    'I 51
    Sub Instruction_51()

        ' The arguments are the instruction number, the count, the Def.ArrGear array and the array
        ' column. These are the same values Instruction_200 sends after decoding the identity.
        TrmCntInstr = 2
        TrmNumInstr = 201
        TrmArrClm = 1
        SendInstruct(TrmNumInstr, TrmCntInstr, Def.ArrGear, TrmArrClm)

    End Sub
#End Region

#Region "I 52"
    'I 52

    Sub Instruction_52()
        ' This sends instruction number 202 with a count of 26 and the same gear array and column
        ' as Instruction_51.
        TrmCntInstr = 26
        TrmNumInstr = 202
        TrmArrClm = 1
        SendInstruct(TrmNumInstr, TrmCntInstr, Def.ArrGear, TrmArrClm)
    End Sub
#End Region

#Region "I 200"

    ''' <summary>
    ''' The identity frame carries the device type in rows 1 and 2, the program row and version in
    ''' rows 3 and 4, and a three-byte serial number in rows 7 to 9.
    ''' </summary>
    Sub Instruction_200()
        Def.Byte_L = RcvArr(ExcPntLine + 1, ExcPntClm)
        Def.Byte_H = RcvArr(ExcPntLine + 2, ExcPntClm)
        DeviceType = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        'Program row
        Def.Data = RcvArr(ExcPntLine + 3, ExcPntClm)
        'Program version
        Def.Data2 = RcvArr(ExcPntLine + 4, ExcPntClm)

        DeviceRow = Def.Data
        DeviceVer = Def.Data2

        ' The firmware text joins row and version with a dot. For example, row 12 and version 3
        ' show as "FW: 12.3".
        ToolStripStatusLabel2.Text = "FW: " & Def.Data & "." & Def.Data2

        Def.Data = RcvArr(ExcPntLine + 5, ExcPntClm)
        Def.Data = RcvArr(ExcPntLine + 6, ExcPntClm)

        Def.Byte_L = RcvArr(ExcPntLine + 7, ExcPntClm)
        Def.Byte_H = RcvArr(ExcPntLine + 8, ExcPntClm)
        Def.Byte_HH = RcvArr(ExcPntLine + 9, ExcPntClm)

        ' The three serial bytes are passed lowest first to Byte3ToInteger, and the result is
        ' stored in DeviceSerial and shown in the status bar.
        Def.Data3 = Byte3ToInteger(Def.Byte_L, Def.Byte_H, Def.Byte_HH)
        DeviceSerial = Def.Data3
        ToolStripStatusLabel3.Text = "SN: " & Def.Data3

        ' After identification, the form sends the same 201 request as Instruction_51, and then
        ' instruction 204 with count 1 and column 0, marking the status bar "Reading...".
        TrmCntInstr = 2
        TrmNumInstr = 201
        TrmArrClm = 1
        SendInstruct(TrmNumInstr, TrmCntInstr, Def.ArrGear, TrmArrClm)

        ToolStripStatusLabel4.Text = "Reading..."
        TrmCntInstr = 1
        TrmNumInstr = 204
        TrmArrClm = 0
        SendInstruct(TrmNumInstr, TrmCntInstr, Def.ArrGear, TrmArrClm)

        ' CheckBox2 is only ever enabled here, never disabled, so once a device with row 12 or
        ' higher is seen, map following stays available.
        If DeviceRow >= 12 Then
            CheckBox2.Enabled = True
        End If

    End Sub
#End Region

End Class
