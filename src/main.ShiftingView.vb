' Loads one gear's shift-timing settings from the two-dimensional Def.ArrGear table into two
' panels of form controls, one for upshifts and one for downshifts. SetShifting picks a column for
' each direction from GearIndex and the gear count in NumericUpDown03S, and stores those columns
' in Def.GearUp and Def.GearDw. It then calls SetTimUp and SetTimDw, which read numbered fields of
' their column into check boxes and numeric boxes. Both fill methods use Def.Data, Def.Byte_L and
' Def.Byte_H as shared scratch fields, so after a call those hold the last field read. The first
' index of ArrGear is the field number and the second is the column.
Partial Public Class main
    Inherits Form

    ''' <summary>
    ''' Fills the upshift panel (controls ending in U) from column GearUp of ArrGear. Field 1 holds
    ''' flag bits, fields 22, 27 and 30 are single values clamped to 100, and the other numeric
    ''' boxes get low/high pairs passed through Byte2ToInteger. A value outside a NumericUpDown's
    ''' Minimum..Maximum makes the Value setter throw ArgumentOutOfRangeException, so the stored
    ''' data must fit each control's range.
    ''' </summary>
    Sub SetTimUp(ByRef ArrGear As Array, ByVal GearUp As Integer)
        '**Brake Press**
        Def.Data = ArrGear(1, GearUp)

        ' All four check boxes come from the same field-1 value, each tested through a different
        ' StatusBit helper. The upshift panel has no fifth flag, unlike SetTimDw.
        If StatusBit0(Def.Data) = True Then
            CheckBox01U.Checked = True
        Else
            CheckBox01U.Checked = False
        End If

        If StatusBit1(Def.Data) = True Then
            CheckBox02U.Checked = True
        Else
            CheckBox02U.Checked = False
        End If

        If StatusBit2(Def.Data) = True Then
            CheckBox03U.Checked = True
        Else
            CheckBox03U.Checked = False
        End If

        If StatusBit3(Def.Data) = True Then
            CheckBox04U.Checked = True
        Else
            CheckBox04U.Checked = False
        End If

        '**NumericUpDown01: Time Lag (1 Inc=2ms)**
        Def.Data = ArrGear(2, GearUp)
        Def.Data = ArrGear(3, GearUp)
        ' The raw count is doubled and divided by 100, so a stored 250 shows as 5. The "/" yields
        ' a Double, which is converted to the control's Decimal Value.
        NumericUpDown01U.Value = (Def.Data * 2) / 100

        '**NumericUpDown02: Fuel Start**
        Def.Byte_L = ArrGear(4, GearUp)
        Def.Byte_H = ArrGear(5, GearUp)
        ' Field 4 goes in as the low argument and field 5 as the high one, so swapping them
        ' changes the shown number whenever the two entries differ.
        NumericUpDown02U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown03: Fuel Stop**
        Def.Byte_L = ArrGear(6, GearUp)
        Def.Byte_H = ArrGear(7, GearUp)
        NumericUpDown03U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown04: T1 Time**
        Def.Byte_L = ArrGear(8, GearUp)
        Def.Byte_H = ArrGear(9, GearUp)
        NumericUpDown04U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown07: Vol Bat Hight**
        Def.Byte_L = ArrGear(10, GearUp)
        Def.Byte_H = ArrGear(11, GearUp)
        Def.Byte_L = ArrGear(12, GearUp)
        Def.Byte_H = ArrGear(13, GearUp)
        Def.Byte_L = ArrGear(14, GearUp)
        Def.Byte_H = ArrGear(15, GearUp)
        NumericUpDown07U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown08: Vol Bat Low**
        Def.Byte_L = ArrGear(16, GearUp)
        Def.Byte_H = ArrGear(17, GearUp)
        NumericUpDown08U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown09: Vol Aver Hight**
        Def.Byte_L = ArrGear(18, GearUp)
        Def.Byte_H = ArrGear(19, GearUp)
        NumericUpDown09U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown10: Vol Aver Low**
        Def.Byte_L = ArrGear(20, GearUp)
        Def.Byte_H = ArrGear(21, GearUp)
        NumericUpDown10U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown11: Spd MultiPly**
        Def.Data = ArrGear(22, GearUp)
        ' Values above 100 are capped before display, so a stored 150 shows as 100. Values at or
        ' below 100 pass unchanged.
        If Def.Data > 100 Then
            Def.Data = 100
        End If
        NumericUpDown11U.Value = Def.Data

        '**NumericUpDown12: Spd Offset**
        Def.Byte_L = ArrGear(23, GearUp)
        Def.Byte_H = ArrGear(24, GearUp)
        NumericUpDown12U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown13: Volt Offset**
        Def.Byte_L = ArrGear(25, GearUp)
        Def.Byte_H = ArrGear(26, GearUp)
        NumericUpDown13U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown14: Rpm Offset**
        Def.Data = ArrGear(27, GearUp)
        If Def.Data > 100 Then
            Def.Data = 100
        End If
        ' The cap runs before the sign flip. A stored 30 shows as -30, and a stored 180 is first
        ' cut to 100 and then shows as -100.
        NumericUpDown14U.Value = Def.Data * (-1)

        '**NumericUpDown15: RPM Offset**
        Def.Byte_L = ArrGear(28, GearUp)
        Def.Byte_H = ArrGear(29, GearUp)
        NumericUpDown15U.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown16: Load Offset**
        Def.Data = ArrGear(30, GearUp)
        If Def.Data > 100 Then
            Def.Data = 100
        End If
        ' Field 30 gets the same cap as fields 22 and 27 and is the last field the upshift layout
        ' reads.
        NumericUpDown16U.Value = Def.Data
    End Sub

    ''' <summary>
    ''' Fills the downshift panel from column GearDw of ArrGear. Its layout differs from SetTimUp
    ''' from field 27 on: 27-28 and 30-31 are byte pairs and 29 is a single clamped byte, so it
    ''' reads up to field 31. It also has a fifth flag bit.
    ''' </summary>
    Sub SetTimDw(ByRef ArrGear As Array, ByVal GearDw As Integer)
        '**Brake Press**
        Def.Data = ArrGear(1, GearDw)
        ' Field 1 carries five flags in the downshift layout. The extra StatusBit4 test drives
        ' CheckBox05D.
        If StatusBit0(Def.Data) = True Then
            CheckBox01D.Checked = True
        Else
            CheckBox01D.Checked = False
        End If

        If StatusBit1(Def.Data) = True Then
            CheckBox02D.Checked = True
        Else
            CheckBox02D.Checked = False
        End If

        If StatusBit2(Def.Data) = True Then
            CheckBox03D.Checked = True
        Else
            CheckBox03D.Checked = False
        End If

        If StatusBit3(Def.Data) = True Then
            CheckBox04D.Checked = True
        Else
            CheckBox04D.Checked = False
        End If

        If StatusBit4(Def.Data) = True Then
            CheckBox05D.Checked = True
        Else
            CheckBox05D.Checked = False
        End If

        '**NumericUpDown01: Time Lag (1 Inc=2ms)**
        Def.Data = ArrGear(2, GearDw)
        Def.Data = ArrGear(3, GearDw)
        ' Uses the same scaling as the upshift panel, so a stored 50 shows as 1.
        NumericUpDown01D.Value = (Def.Data * 2) / 100

        '**NumericUpDown02: Fuel Start**
        Def.Byte_L = ArrGear(4, GearDw)
        Def.Byte_H = ArrGear(5, GearDw)
        NumericUpDown02D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown03: Fuel Stop**
        Def.Byte_L = ArrGear(6, GearDw)
        Def.Byte_H = ArrGear(7, GearDw)
        NumericUpDown03D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown04: T1 Time**
        Def.Byte_L = ArrGear(8, GearDw)
        Def.Byte_H = ArrGear(9, GearDw)
        NumericUpDown04D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown07: Vol Bat Hight**
        Def.Byte_L = ArrGear(10, GearDw)
        Def.Byte_H = ArrGear(11, GearDw)
        Def.Byte_L = ArrGear(12, GearDw)
        Def.Byte_H = ArrGear(13, GearDw)
        Def.Byte_L = ArrGear(14, GearDw)
        Def.Byte_H = ArrGear(15, GearDw)
        NumericUpDown07D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown08: Vol Bat Low**
        Def.Byte_L = ArrGear(16, GearDw)
        Def.Byte_H = ArrGear(17, GearDw)
        NumericUpDown08D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown09: Vol Aver Hight**
        Def.Byte_L = ArrGear(18, GearDw)
        Def.Byte_H = ArrGear(19, GearDw)
        NumericUpDown09D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown10: Vol Aver Low**
        Def.Byte_L = ArrGear(20, GearDw)
        Def.Byte_H = ArrGear(21, GearDw)
        NumericUpDown10D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown11: Spd MultiPly**
        Def.Data = ArrGear(22, GearDw)
        If Def.Data > 100 Then
            Def.Data = 100
        End If
        NumericUpDown11D.Value = Def.Data

        '**NumericUpDown12: Spd Offset**
        Def.Byte_L = ArrGear(23, GearDw)
        Def.Byte_H = ArrGear(24, GearDw)
        NumericUpDown12D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown13: Volt Offset**
        Def.Byte_L = ArrGear(25, GearDw)
        Def.Byte_H = ArrGear(26, GearDw)
        NumericUpDown13D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown14: Rpm Offset**
        Def.Byte_L = ArrGear(27, GearDw)
        Def.Byte_H = ArrGear(28, GearDw)
        ' Unlike SetTimUp, fields 27 and 28 form a pair here, and no cap or sign flip is applied
        ' to NumericUpDown14D.
        NumericUpDown14D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)

        '**NumericUpDown15: RPM Offset**
        Def.Data = ArrGear(29, GearDw)
        ' Field 29 is a single value capped at 100, so a stored 120 shows as 100.
        If Def.Data > 100 Then
            Def.Data = 100
        End If
        NumericUpDown15D.Value = Def.Data

        '**NumericUpDown16: Load Offset**
        Def.Byte_L = ArrGear(30, GearDw)
        Def.Byte_H = ArrGear(31, GearDw)
        ' Fields 30 and 31 are the last pair read. The first dimension of ArrGear must reach index
        ' 31, or the late-bound read throws.
        NumericUpDown16D.Value = Byte2ToInteger(Def.Byte_L, Def.Byte_H)
    End Sub


    ''' <summary>
    ''' Maps the selected gear to one table column per direction. Gear N uses upshift column N and
    ''' downshift column N+10, and column 0 is used for a direction that does not apply. Each branch
    ''' stores the column in Def before filling its panel and then sets that panel's GroupBox
    ''' enabled state.
    ''' </summary>
    Sub SetShifting()
        Dim GearCount As Integer = 0
        ' The control's Decimal Value is converted implicitly to Integer for the top-gear
        ' comparisons below.
        GearCount = NumericUpDown03S.Value

        ' A GearIndex outside 1..9 matches no case. Nothing is loaded, and Def.GearUp and
        ' Def.GearDw keep their previous values.
        Select Case GearIndex
            Case 1
                ' First gear has no downshift. Upshift column 1 is loaded and enabled, while the
                ' downshift panel gets column 0 and is disabled.
                Def.GearUp = 1
                SetTimUp(Def.ArrGear, Def.GearUp)
                GroupBox1.Enabled = True
                Def.GearDw = 0
                ' Column 0 is still loaded, so the disabled panel shows column 0's contents rather
                ' than whatever the previous gear left there.
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = False

            Case 2
                ' Top-gear test. With GearIndex 2 and GearCount 5, upshift column 2 is loaded and
                ' enabled. With GearCount 2 there is no higher gear, so column 0 is loaded and
                ' GroupBox1 is disabled.
                If GearCount = 2 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 2
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                ' Downshift columns are offset by ten from the gear number, so gears 2 to 9 use
                ' columns 12 to 19.
                Def.GearDw = 12
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 3
                If GearCount = 3 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 3
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 13
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 4
                ' For example, GearIndex 4 with GearCount 6 loads upshift column 4 and downshift
                ' column 14 with both panels enabled. With GearCount 4, the upshift side falls
                ' back to column 0.
                If GearCount = 4 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 4
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 14
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 5
                If GearCount = 5 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 5
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 15
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 6
                If GearCount = 6 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 6
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 16
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 7
                If GearCount = 7 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 7
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 17
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            Case 8
                If GearCount = 8 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 8
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                Def.GearDw = 18
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True

            ' Nine is the highest gear handled. When GearCount is 9, this gear is the top one, so
            ' its upshift panel is disabled.
            Case 9
                If GearCount = 9 Then
                    Def.GearUp = 0
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = False
                Else
                    Def.GearUp = 9
                    SetTimUp(Def.ArrGear, Def.GearUp)
                    GroupBox1.Enabled = True
                End If
                ' Column 19 is the highest column any case uses, so the second dimension of
                ' ArrGear must reach index 19.
                Def.GearDw = 19
                SetTimDw(Def.ArrGear, Def.GearDw)
                GroupBox2.Enabled = True
        End Select
    End Sub
End Class
