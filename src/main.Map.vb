' Moves the shared ArrGear map between the form's controls, a text format and the serial link, and
' handles the main form's start-up and toolbar actions. SetSetup copies one setup row, chosen by
' StpPntr, and row 21 into the controls by decoding flag bytes and byte pairs, and it holds
' RPM_Count events off until all values are loaded. CreateMaptoFile and ReadMapFromFile convert
' between ArrGear and semicolon-separated text, with TextBox1 as the buffer that Save writes to
' disk and Open fills from disk. main_Load attaches the RPM tab's event handlers and starts from a
' new map. The Read, Write, Save and close handlers send numbered instructions through
' SendInstruct while SerialPort1 is open.
Imports System.IO.Ports
Imports System.Math

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup values are read from row StpPntr of ArrGear by their position within the row, and RPM
    ''' settings are read from row 21. Any exception, such as a stored value outside a
    ''' NumericUpDown's Minimum or Maximum, stops the copying silently and leaves the remaining
    ''' controls as they were. The flag reset and the RPM_Count call after the Try still run.
    ''' </summary>
    Sub SetSetup()
        Dim Y, BarOffset, GearSel As Integer

        RPMsetupDisable = True 'Disable RPM count event

        Try

            'Setup Control 0x65 (pag.17)
            Data = ArrGear(1, StpPntr)

            ' Each StatusBit test result is mirrored to one checkbox, and the same byte in Data
            ' feeds all eight tests of this group.
            If StatusBit0(Data) Then 'SetupControl Manumatic
                CheckBox01S.Checked = True
            Else
                CheckBox01S.Checked = False
            End If

            If StatusBit1(Data) Then 'SetupControl UpShiftAssist
                CheckBox02S.Checked = True
            Else
                CheckBox02S.Checked = False
            End If

            If StatusBit2(Data) Then 'SetupControl DownShiftAssist
                CheckBox03S.Checked = True
            Else
                CheckBox03S.Checked = False
            End If

            If StatusBit3(Data) Then 'SetupControl ReverseAuto Disengage
                CheckBox04S.Checked = True
            Else
                CheckBox04S.Checked = False
            End If

            If StatusBit4(Data) Then 'SetupControl ParkerActive
                CheckBox05S.Checked = True
            Else
                CheckBox05S.Checked = False
            End If

            If StatusBit5(Data) Then 'SetupControl EnergyActivationOption
                CheckBox06S.Checked = True
            Else
                CheckBox06S.Checked = False
            End If

            If StatusBit6(Data) Then 'SetupControl ReverseCruizeControlActive
                CheckBox07S.Checked = True
            Else
                CheckBox07S.Checked = False
            End If

            If StatusBit7(Data) Then 'SetupControl SpeedDependedUpShift
                CheckBox08S.Checked = True
            Else
                CheckBox08S.Checked = False
            End If

            'Setup Control 0x66 (pag.17)
            Data = ArrGear(2, StpPntr)

            ' The lever type is shown as a pair of radio buttons, so both are set explicitly to
            ' keep exactly one of them checked.
            If StatusBit0(Data) Then 'LeverType
                RadioButton3.Checked = True
                RadioButton4.Checked = False
            Else
                RadioButton3.Checked = False
                RadioButton4.Checked = True
            End If

            If StatusBit1(Data) Then 'LeverDirection
                CheckBox10S.Checked = True
            Else
                CheckBox10S.Checked = False
            End If

            If StatusBit2(Data) Then 'BrakeDirection
                CheckBox11S.Checked = True
            Else
                CheckBox11S.Checked = False
            End If

            If StatusBit3(Data) Then 'ParkType
                RadioButton1.Checked = True
                RadioButton2.Checked = False
            Else
                RadioButton1.Checked = False
                RadioButton2.Checked = True
            End If

            If StatusBit4(Data) Then 'ParkDirection
                CheckBox13S.Checked = True
            Else
                CheckBox13S.Checked = False
            End If

            If StatusBit5(Data) Then 'ReversePlug
                CheckBox14S.Checked = True
            Else
                CheckBox14S.Checked = False
            End If

            If StatusBit6(Data) Then 'NeutralPlug
                CheckBox15S.Checked = True
            Else
                CheckBox15S.Checked = False
            End If

            If StatusBit7(Data) Then 'ValvePosition
                CheckBox16S.Checked = True
            Else
                CheckBox16S.Checked = False
            End If

            'Setup Control 0x67 (pag.17)(Shift Pulse Torque L&H Byte)
            Byte_L = ArrGear(3, StpPntr)
            Byte_H = ArrGear(4, StpPntr)
            NumericUpDown01S.Value = Byte2ToInteger(Byte_L, Byte_H)

            'Setup Control 0x68 (pag.17)(End Load Pulse Torque L&H Byte)
            Byte_L = ArrGear(5, StpPntr)
            Byte_H = ArrGear(6, StpPntr)
            NumericUpDown02S.Value = Byte2ToInteger(Byte_L, Byte_H)

            'Setup Control 0x69 (pag.17)
            Data = ArrGear(9, StpPntr)

            'Limit the gear value <1;9>
            If Data < 1 Then Data = 1
            ' Clamping keeps the count within the nine entries the chain below can build; for
            ' example, a stored 0 shows one gear and a stored 12 shows nine.
            If Data > 9 Then Data = 9

            ' Clearing the gear list, here or in NumericUpDown03S_ValueChanged, drops the selection,
            ' so it is kept first.
            GearSel = ComboBox1.SelectedIndex
            NumericUpDown03S.Value = Data

            'Visualize the number of gears
            Data = NumericUpDown03S.Value

            ' Because Data is now between 1 and 9, exactly one branch below runs, and it lists
            ' Gear 1 up to Gear N.
            ComboBox1.Items.Clear()

            If Data = 1 Then
                ComboBox1.Items.Add("Gear 1")
            ElseIf Data = 2 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
            ElseIf Data = 3 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
            ElseIf Data = 4 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
            ElseIf Data = 5 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
            ElseIf Data = 6 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
            ElseIf Data = 7 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
            ElseIf Data = 8 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
                ComboBox1.Items.Add("Gear 8")
            ElseIf Data = 9 Then
                ComboBox1.Items.Add("Gear 1")
                ComboBox1.Items.Add("Gear 2")
                ComboBox1.Items.Add("Gear 3")
                ComboBox1.Items.Add("Gear 4")
                ComboBox1.Items.Add("Gear 5")
                ComboBox1.Items.Add("Gear 6")
                ComboBox1.Items.Add("Gear 7")
                ComboBox1.Items.Add("Gear 8")
                ComboBox1.Items.Add("Gear 9")
            End If

            ' A selection beyond the new list moves to the last gear: Gear 7 (index 6) with a
            ' count of 4 becomes index 3, Gear 4. An index of -1, meaning no selection, passes
            ' through unchanged.
            If GearSel > Data - 1 Then GearSel = Data - 1
            ComboBox1.SelectedIndex = GearSel

            'Shifting comfort to disengaged Clutch & Solenoid valves
            SetShifting()

            'Lock EnergyActivationOption During engage energy
            If CheckBox06S.Checked Then
                CheckBox14S.Enabled = False
                NumericUpDown13U.Enabled = False
                NumericUpDown13D.Enabled = False
            Else
                CheckBox14S.Enabled = True
                NumericUpDown13U.Enabled = True
                NumericUpDown13D.Enabled = True
            End If

            'Lock EnergyActivationOption During disengage energy
            If CheckBox14S.Checked Then
                ' This block runs after the one above, so its branches set the final Enabled state
                ' of NumericUpDown13U and NumericUpDown13D.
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

            'Setup Control 0x6A (pag.17)(Digital Neutra/Lock/Unlock RPM  Trinary L&H Byte)
            Byte_L = ArrGear(10, StpPntr)
            Byte_H = ArrGear(11, StpPntr)
            Y = Byte2ToInteger(Byte_L, Byte_H)
            If Y > 20000 Then Y = 20000       'rpm shift neutral/release/active value Max = 20000 
            NumericUpDown04S.Value = Y

            'Setup Control 0x6B (pag.18)/Setup control 2
            Data = ArrGear(14, StpPntr)

            If StatusBit0(Data) Then 'Releasing the brakes when changing gears
                CheckBox17S.Checked = True
            Else
                CheckBox17S.Checked = False
            End If

            If StatusBit1(Data) Then 'Engagement of the lever from the brake enable
                CheckBox18S.Checked = True
            Else
                CheckBox18S.Checked = False
            End If

            If StatusBit2(Data) Then 'Releasing the RevLight
                CBX_Setup_Shifting_BlocOutForRevLight.Checked = True
            Else
                CBX_Setup_Shifting_BlocOutForRevLight.Checked = False
            End If

            ' The accumulator pressure limits are shown as stored.
            NUD_Pump_AccuPressSet_Min.Value = ArrGear(15, StpPntr)
            NUD_Pump_AccuPressSet_Max.Value = ArrGear(16, StpPntr)

            ' The bar's Maximum is the sensor's full-scale bar value plus this offset, so the
            ' scale reaches 10 beyond that value.
            BarOffset = 10
            ' Sensor voltages are stored in tenths, so a stored 45 is shown as 4.5.
            NUD_Pump_PressSensVoltSet_Min.Value = ArrGear(17, StpPntr) / 10
            NUD_Pump_PressSensVoltSet_Max.Value = ArrGear(18, StpPntr) / 10
            NUD_Pump_PressSensVoltSet_MaxBar.Value = ArrGear(19, StpPntr)

            'Set Pump panel marker
            ProgressBar2.Maximum = NUD_Pump_PressSensVoltSet_MaxBar.Value + BarOffset

            ' Each marker sits at the fraction value/Maximum of the bar's width, shifted by the
            ' bar's left edge. With a MaxBar of 90 (Maximum 100), a width of 200, a minimum of 50
            ' and the bar at x 10, the marker lands at 200*50/100+10 = 110. The vertical position
            ' is fixed at 60.
            Y = Round(ProgressBar2.Width * NUD_Pump_AccuPressSet_Min.Value / ProgressBar2.Maximum + ProgressBar2.Location.X)
            PNL_Pump_AccuPressMon_Min.Location = New Point(Y, 60)

            Y = Round(ProgressBar2.Width * NUD_Pump_AccuPressSet_Max.Value / ProgressBar2.Maximum + ProgressBar2.Location.X)
            PNL_Pump_AccuPressMon_Max.Location = New Point(Y, 60)

            'RPM settings
            CBX_Rpm_PaddleIgnotationActive.Checked = StatusBit0(ArrGear(1, 21))
            CBX_Rpm_RPMDownshiftLimiterActive.Checked = StatusBit1(ArrGear(1, 21))
            CBX_Rpm_AutomaticDownshiftActive.Checked = StatusBit2(ArrGear(1, 21))
            CBX_Rpm_AutomaticUpshiftActive.Checked = StatusBit3(ArrGear(1, 21))

            Byte_L = ArrGear(2, 21)
            Byte_H = ArrGear(3, 21)
            NUD_Rpm_Time.Value = Byte2ToInteger(Byte_L, Byte_H)

            Byte_L = ArrGear(4, 21)
            Byte_H = ArrGear(5, 21)
            NUD_Rpm_LimitOnDownshift.Value = Byte2ToInteger(Byte_L, Byte_H)

            Byte_L = ArrGear(6, 21)
            Byte_H = ArrGear(7, 21)
            NUD_Rpm_LimitOnUpshift.Value = Byte2ToInteger(Byte_L, Byte_H)

            ' Bits 0 to 6 of ArrGear(8, 21) choose between the A and B buttons of the seven gear
            ' ratios, and only the chosen button of each pair is set here.
            If StatusBit0(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_1_A.Checked = True
            Else
                RBN_Rpm_GearRatio_1_B.Checked = True
            End If

            If StatusBit1(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_2_A.Checked = True
            Else
                RBN_Rpm_GearRatio_2_B.Checked = True
            End If

            If StatusBit2(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_3_A.Checked = True
            Else
                RBN_Rpm_GearRatio_3_B.Checked = True
            End If

            If StatusBit3(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_4_A.Checked = True
            Else
                RBN_Rpm_GearRatio_4_B.Checked = True
            End If

            If StatusBit4(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_5_A.Checked = True
            Else
                RBN_Rpm_GearRatio_5_B.Checked = True
            End If

            If StatusBit5(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_6_A.Checked = True
            Else
                RBN_Rpm_GearRatio_6_B.Checked = True
            End If

            If StatusBit6(ArrGear(8, 21)) Then
                RBN_Rpm_GearRatio_7_A.Checked = True
            Else
                RBN_Rpm_GearRatio_7_B.Checked = True
            End If

            ' Input and output values for ratios 1 to 7 sit at indexes 11–17 and 21–27 of row 21.
            NUD_Rpm_GearRatio_1_Input.Value = ArrGear(11, 21)
            NUD_Rpm_GearRatio_2_Input.Value = ArrGear(12, 21)
            NUD_Rpm_GearRatio_3_Input.Value = ArrGear(13, 21)
            NUD_Rpm_GearRatio_4_Input.Value = ArrGear(14, 21)
            NUD_Rpm_GearRatio_5_Input.Value = ArrGear(15, 21)
            NUD_Rpm_GearRatio_6_Input.Value = ArrGear(16, 21)
            NUD_Rpm_GearRatio_7_Input.Value = ArrGear(17, 21)

            NUD_Rpm_GearRatio_1_Output.Value = ArrGear(21, 21)
            NUD_Rpm_GearRatio_2_Output.Value = ArrGear(22, 21)
            NUD_Rpm_GearRatio_3_Output.Value = ArrGear(23, 21)
            NUD_Rpm_GearRatio_4_Output.Value = ArrGear(24, 21)
            NUD_Rpm_GearRatio_5_Output.Value = ArrGear(25, 21)
            NUD_Rpm_GearRatio_6_Output.Value = ArrGear(26, 21)
            NUD_Rpm_GearRatio_7_Output.Value = ArrGear(27, 21)

            ' The final drive values are not contiguous: the A gear is at index 10, and the B gear
            ' and both pinions are at 29 to 31.
            NUD_Rpm_FinalDrive_A_Gear.Value = ArrGear(10, 21)
            NUD_Rpm_FinalDrive_B_Gear.Value = ArrGear(29, 21)
            NUD_Rpm_FinalDrive_A_Pinion.Value = ArrGear(30, 21)
            NUD_Rpm_FinalDrive_B_Pinion.Value = ArrGear(31, 21)

        Catch ex As Exception
        End Try
        RPMsetupDisable = False 'Enable RPM count event

        ' This runs once after the event block is lifted, so the RPM figures reflect every value
        ' loaded above.
        RPM_Count() 'Actualize RPM settings  
    End Sub

    ''' <summary>
    ''' Writes ArrGear into TextBox1 in the layout ReadMapFromFile expects: a Shiftbox line, a Map
    ''' version 001 line, the row count 19, then one line for each of rows 1 to 19, and a closing
    ''' End of map line. Each row line holds columns 0 to SizeArr-1, each value followed by ';'. Row
    ''' 0 and rows above 19 are not written, and the caller saves TextBox1's text to disk.
    ''' </summary>
    Sub CreateMaptoFile()
        Dim Y As Integer
        Dim X As Integer

        TextBox1.Clear()

        Txt = "Shiftbox"
        TextBox1.AppendText(Txt + vbCrLf)

        Txt = "Map version 001"
        TextBox1.AppendText(Txt + vbCrLf)

        ' The row count is written as a literal and must match the loop bound below, because the
        ' reader parses exactly that many data lines.
        Txt = CStr(19)
        TextBox1.AppendText(Txt + vbCrLf)

        For Y = 1 To 19
            For X = 0 To (SizeArr - 1)
                Data = ArrGear(X, Y)
                TextBox1.AppendText(Data & ";")
            Next
            TextBox1.AppendText(vbCrLf)
        Next

        Txt = "End of map"
        TextBox1.AppendText(Txt & vbCrLf)
    End Sub

    ''' <summary>
    ''' Parses TextBox1 back into ArrGear by walking line starts with GetFirstCharIndexFromLine:
    ''' Data holds the start of the current line and Data2 the start of the next. Malformed text
    ''' raises an exception that reaches the caller, which reports an open error. The End of map
    ''' line is never read, because parsing stops after the counted rows.
    ''' </summary>
    Sub ReadMapFromFile()
        Dim Y As Integer  'RowCount
        Dim X As Integer  'ColumnCount
        Dim i As Integer  'Current Line
        Dim j As Integer  'Current character
        Dim DataNumberTxt As String

        i = 1
        Y = 1
        X = 1

        Data = 0
        Data2 = TextBox1.GetFirstCharIndexFromLine(i)
        Txt = TextBox1.Text.Substring(Data, Data2 - 1 - Data)
        Txt.Trim()
        Data = Data2
        i = i + 1
        ' A file without the header is rejected before any ArrGear value changes.
        If Not Txt.Contains("Shiftbox") Then
            MessageBox.Show("Not compatible map file !")
            Exit Sub
        End If

        'Map version 001
        Data2 = TextBox1.GetFirstCharIndexFromLine(i)
        Txt = TextBox1.Text.Substring(Data, Data2 - Data)
        ' Characters 12 to 14 follow the 12-character prefix 'Map version ', so 'Map version 001'
        ' yields '001', which is version 1.
        Txt = Txt.Substring(12, 3)

        Data3 = CInt(Txt)
        Data = Data2
        i = i + 1

        ' Only version 1 is parsed. Version 2 is accepted but loads nothing, and any other version
        ' leaves ArrGear untouched.
        Select Case Data3
            Case 1
                Data2 = TextBox1.GetFirstCharIndexFromLine(i)
                Txt = TextBox1.Text.Substring(Data, Data2 - Data)
                Cnt = CInt(Txt)
                Data = Data2
                i = i + 1
                For Y = 1 To Cnt

                    X = 0
                    Data2 = TextBox1.GetFirstCharIndexFromLine(i)
                    Txt = TextBox1.Text.Substring(Data, Data2 - Data)
                    Txt.Trim()
                    DataNumberTxt = String.Empty
                    ' The loop stops two characters before the end of the line, skipping the line
                    ' break. Each digit is appended to the current number, and each other
                    ' character, such as ';', stores that number at the next column. For '12;0;7;'
                    ' this gives ArrGear(0,Y)=12, (1,Y)=0 and (2,Y)=7, so every value needs its
                    ' trailing separator. A non-digit with no digits before it, such as a space or
                    ' minus sign, makes CInt fail.
                    For j = 0 To Txt.Length - 3
                        If IsNumeric(Txt.Substring(j, 1)) Then
                            DataNumberTxt &= Txt.Substring(j, 1)

                        Else
                            Data = CInt(DataNumberTxt)
                            ArrGear(X, Y) = Data
                            X = X + 1
                            DataNumberTxt = String.Empty
                        End If
                    Next
                    Data = Data2
                    i = i + 1
                Next

                SetShifting()
            Case 2
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Zeroes ArrGear over rows 0 to 19 and columns 1 to SizeArr, then calls SetShifting and labels
    ''' the status bar as a new map.
    ''' </summary>
    Sub NewMap()
        Dim Y As Integer
        Dim X As Integer
        For Y = 0 To 19
            For X = 1 To (SizeArr)
                ArrGear(X, Y) = 0
            Next
        Next

        SetShifting()

        ToolStripStatusLabel7.Text = "Map from: " & "New map"

    End Sub

    ''' <summary>
    ''' When the port is open, one last instruction, &amp;HCE, is sent before the port closes; when
    ''' the port is closed, nothing is sent.
    ''' </summary>
    Private Sub main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If SerialPort1.IsOpen = True Then

            TrmCntInstr = 1
            TrmNumInstr = &HCE
            TrmArrClm = 0
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)

            SerialPort1.Close()
        End If
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetArrGear()

        ' &H80 is 128, the same as ViewLever's LeverMax, so the lever starts with neither forward
        ' nor reverse fill.
        Lever = &H80
        Brake = False

        ' Clears the 20 entries of row 0 from column RcvPntClm onward.
        RcvArr(0, RcvPntClm) = 0
        RcvArr(0, RcvPntClm + 1) = 0
        RcvArr(0, RcvPntClm + 2) = 0
        RcvArr(0, RcvPntClm + 3) = 0
        RcvArr(0, RcvPntClm + 4) = 0
        RcvArr(0, RcvPntClm + 5) = 0
        RcvArr(0, RcvPntClm + 6) = 0
        RcvArr(0, RcvPntClm + 7) = 0
        RcvArr(0, RcvPntClm + 8) = 0
        RcvArr(0, RcvPntClm + 9) = 0
        RcvArr(0, RcvPntClm + 10) = 0
        RcvArr(0, RcvPntClm + 11) = 0
        RcvArr(0, RcvPntClm + 12) = 0
        RcvArr(0, RcvPntClm + 13) = 0
        RcvArr(0, RcvPntClm + 14) = 0
        RcvArr(0, RcvPntClm + 15) = 0
        RcvArr(0, RcvPntClm + 16) = 0
        RcvArr(0, RcvPntClm + 17) = 0
        RcvArr(0, RcvPntClm + 18) = 0
        RcvArr(0, RcvPntClm + 19) = 0

        'Visualize the number of gears
        ComboBox1.Items.Add("Gear 1")
        ' A single gear entry makes SelectedIndex 0 valid until SetSetup rebuilds the list from
        ' the map.
        ComboBox1.SelectedIndex = (0)

        ComboBox2.Items.Add("Map 1")
        ComboBox2.Items.Add("Map 2")
        ComboBox2.SelectedIndex = (0)

        NewMap()

        ' The state of CheckBox17S decides whether the park and lever radio buttons can be changed
        ' or the 14U to 16U values can be edited; when it is checked, RadioButton1 is forced on.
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
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
            NumericUpDown14U.Enabled = False
            NumericUpDown15U.Enabled = False
            NumericUpDown16U.Enabled = False
        End If

        Instruction = &HFF

        'RPM Panel control event

        For Each GPanel As Panel In RPM.Controls.OfType(Of Panel)()

            ' Controls.OfType lists only direct children, so this loop covers controls inside each
            ' panel of the RPM tab, and the loops below cover controls placed directly on the tab.
            ' The handlers are added once here; adding them again would run each handler twice per
            ' event.
            For Each NUD As NumericUpDown In GPanel.Controls.OfType(Of NumericUpDown)()
                AddHandler NUD.ValueChanged, AddressOf NumericUpDown_Change
            Next

            For Each RBN As RadioButton In GPanel.Controls.OfType(Of RadioButton)()
                AddHandler RBN.Click, AddressOf RadioButton_Change
            Next
        Next

        'Control eventes
        For Each NUD As NumericUpDown In RPM.Controls.OfType(Of NumericUpDown)()
            AddHandler NUD.ValueChanged, AddressOf RPM_Count
        Next

        ' add the handler to each checkbox
        For Each CBX As CheckBox In RPM.Controls.OfType(Of CheckBox)()
            AddHandler CBX.Click, AddressOf CheckBox_Change
        Next

        RBN_Rpm_GearRatio_1_A.Select()
        RBN_Rpm_GearRatio_2_A.Select()
        RBN_Rpm_GearRatio_3_A.Select()
        RBN_Rpm_GearRatio_4_A.Select()
        RBN_Rpm_GearRatio_5_A.Select()
        RBN_Rpm_GearRatio_6_A.Select()
        RBN_Rpm_GearRatio_7_A.Select()

        ' One initial calculation is needed, since the handlers fire only on later changes.
        RPM_Count()

        Button3.Visible = False
        ' The Test and Setup2 pages are removed at start-up, so they never appear.
        TabControl1.TabPages.Remove(Test)

        TabControl1.TabPages.Remove(Setup2)

    End Sub

    ''' <summary>
    ''' Draws the lever position straight onto the form with CreateGraphics. A Lever above 128 fills
    ''' the upper (forward) bar upward from its bottom by Lever - 128 pixels, and a Lever below 128
    ''' fills the lower (reverse) bar downward from its top by 128 - Lever. For Lever 200 the
    ''' forward fill is 72; for 100 the reverse fill is 28. The drawing is not kept by the form's
    ''' own painting, and LeverShape is set once drawing is done.
    ''' </summary>
    Private Sub ViewLever()
        Dim Fuchsia, White As System.Drawing.SolidBrush
        Dim PosX, PosY As Integer
        Dim g As Graphics
        Dim LeverMax, ForwardFill, ReverseFill, LvrWidth As Integer

        PosX = 794
        PosY = 309
        LeverMax = 128
        LvrWidth = 20

        Fuchsia = New SolidBrush(Color.Fuchsia)
        White = New SolidBrush(Color.White)


        g = CreateGraphics()

        ForwardFill = 0
        ReverseFill = 0

        If Lever > LeverMax Then ForwardFill = Lever - LeverMax
        If Lever < LeverMax Then ReverseFill = LeverMax - Lever

        ' Both bars are cleared to white inside their borders first, so a smaller fill than before
        ' leaves no stale colour.
        g.FillRectangle(White, PosX + 1, PosY + 1, LvrWidth - 1, LeverMax - 1)
        ' The reverse bar starts LeverMax + LvrWidth + 6 = 154 pixels below PosY, which leaves
        ' room for the neutral marker between the bars.
        g.FillRectangle(White, PosX + 1, PosY + 1 + LeverMax + LvrWidth + 6, LvrWidth - 1, LeverMax - 1)

        'Forward marker
        g.FillEllipse(System.Drawing.Brushes.Gray, PosX, PosY + LeverMax + 3, LvrWidth, LvrWidth)
        ' The forward fill starts at PosY + LeverMax - ForwardFill, so it always ends at the bar's
        ' bottom edge.
        g.FillRectangle(Fuchsia, PosX + 1, PosY + LeverMax - ForwardFill, LvrWidth - 1, ForwardFill)
        g.DrawRectangle(Pens.Black, PosX, PosY, LvrWidth, LeverMax)
        ' The neutral marker turns red only when the lever is exactly centred and ComStart is set;
        ' otherwise it stays grey.
        If Lever = LeverMax Then
            If ComStart Then g.FillEllipse(System.Drawing.Brushes.Red, PosX, PosY + LeverMax + 3, LvrWidth, LvrWidth)
        End If

        g.DrawEllipse(Pens.Black, PosX, PosY + LeverMax + 3, LvrWidth, LvrWidth)

        'Reverse
        g.FillRectangle(Fuchsia, PosX + 1, PosY + LeverMax + LvrWidth + 6 + 1, LvrWidth - 1, ReverseFill)
        g.DrawRectangle(Pens.Black, PosX, PosY + LeverMax + LvrWidth + 6, LvrWidth, LeverMax)
        g.Dispose()
        Fuchsia.Dispose()
        White.Dispose()

        LeverShape = True

    End Sub


    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Dim newMapDialog As New Dialog1

        ' Show the dialog as a modal dialog and determine if DialogResult = OK.
        If (newMapDialog.ShowDialog = Windows.Forms.DialogResult.OK) Then
            NewMap()
        End If

    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click

        OpenFileDialog1.Filter = "Shiftbox map files (*.shb)|*.shb"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Txt = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
                ' The label names the file before parsing, so it shows that file even when
                ' ReadMapFromFile rejects it.
                ToolStripStatusLabel7.Text = "Map from: " & OpenFileDialog1.FileName
                TextBox1.Text = Txt
                ' Exceptions from reading or parsing land in the Catch below, while a header
                ' mismatch returns after its own message.
                ReadMapFromFile()
            Catch
                MsgBox("Open file error.")
            End Try
        End If

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click

        ' With the port open, &HCD is sent and T_ComSendFlag is cleared before the file dialog,
        ' and &HCC is sent afterwards whether or not the user saved. T_ComSend is reset to 0
        ' before the flag is set again.
        If SerialPort1.IsOpen = True Then

            TrmCntInstr = 1
            TrmNumInstr = &HCD
            TrmArrClm = 0
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)

            T_ComSendFlag = False
        End If

        SaveFileDialog1.Filter = "Shiftbox map files (*.shb)|*.shb"

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' CreateMaptoFile overwrites TextBox1, and that text is what gets written to the
            ' chosen file.
            CreateMaptoFile()
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text, False)
        End If

        If SerialPort1.IsOpen = True Then

            TrmCntInstr = 1
            TrmNumInstr = &HCC
            TrmArrClm = 0
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)

            T_ComSend = 0
            T_ComSendFlag = True
        End If
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub Bt_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Read.Click

        ToolStripStatusLabel4.Text = "Reading..."

        ' Map 1 is read with instruction &HC9 at column 1. Other maps use &H33 with the combo
        ' index as the column, which is also 1 for Map 2.
        If ComboBox2.SelectedIndex = 0 Then

            TrmCntInstr = 2
            TrmNumInstr = &HC9
            TrmArrClm = 1
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        Else

            TrmCntInstr = 2
            TrmNumInstr = &H33
            TrmArrClm = ComboBox2.SelectedIndex
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        End If

    End Sub

    Private Sub Bt_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Write.Click
        ToolStripStatusLabel4.Text = "Writing..."

        ' Map 1 is written with &HCA and a count of M_GEAR + 2. Other maps use &H34 with a count
        ' of 2 and the combo index as the column.
        If ComboBox2.SelectedIndex = 0 Then
            TrmCntInstr = M_GEAR + 2
            TrmNumInstr = &HCA
            TrmArrClm = 1
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        Else
            TrmCntInstr = 2
            TrmNumInstr = &H34
            TrmArrClm = ComboBox2.SelectedIndex
            SendInstruct(TrmNumInstr, TrmCntInstr, ArrGear, TrmArrClm)
        End If

    End Sub

End Class
