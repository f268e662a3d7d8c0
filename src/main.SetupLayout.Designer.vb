Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(96, 59)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(21, 13)
        Me.Label91.TabIndex = 62
        Me.Label91.Text = "0%"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 55)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(172, 20)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 61
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(140, 123)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(38, 13)
        Me.Label90.TabIndex = 60
        Me.Label90.Text = "0,00 V"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(42, 123)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(38, 13)
        Me.Label89.TabIndex = 59
        Me.Label89.Text = "0,00 V"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT_Set100
        '
        Me.BT_Set100.Location = New System.Drawing.Point(120, 88)
        Me.BT_Set100.Name = "BT_Set100"
        Me.BT_Set100.Size = New System.Drawing.Size(75, 23)
        Me.BT_Set100.TabIndex = 58
        Me.BT_Set100.Text = "Set 100%"
        Me.BT_Set100.UseVisualStyleBackColor = True
        '
        'BT_Set0
        '
        Me.BT_Set0.Location = New System.Drawing.Point(23, 88)
        Me.BT_Set0.Name = "BT_Set0"
        Me.BT_Set0.Size = New System.Drawing.Size(75, 23)
        Me.BT_Set0.TabIndex = 57
        Me.BT_Set0.Text = "Set 0%"
        Me.BT_Set0.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(23, 29)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(97, 13)
        Me.Label87.TabIndex = 54
        Me.Label87.Text = "TPS Input Voltage:"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(145, 29)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 13)
        Me.Label88.TabIndex = 53
        Me.Label88.Text = "0,00 V"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Panel1)
        Me.GroupBox12.Controls.Add(Me.RadioButton2)
        Me.GroupBox12.Controls.Add(Me.CheckBox13S)
        Me.GroupBox12.Controls.Add(Me.RadioButton1)
        Me.GroupBox12.Location = New System.Drawing.Point(25, 413)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(414, 120)
        Me.GroupBox12.TabIndex = 65
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Throttle Blip"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Location = New System.Drawing.Point(243, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(151, 37)
        Me.Panel1.TabIndex = 67
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 9)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton3.TabIndex = 65
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "0 V (idle]"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(82, 9)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton4.TabIndex = 66
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "5 V (idle)"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(59, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton2.TabIndex = 64
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Digital Output"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'CheckBox13S
        '
        Me.CheckBox13S.AutoSize = True
        Me.CheckBox13S.Location = New System.Drawing.Point(59, 76)
        Me.CheckBox13S.Name = "CheckBox13S"
        Me.CheckBox13S.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox13S.TabIndex = 62
        Me.CheckBox13S.Text = "Throttle Blip Only With Brake"
        Me.CheckBox13S.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(59, 53)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(165, 17)
        Me.RadioButton1.TabIndex = 63
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Analog Output (By TPS Input)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox08S)
        Me.GroupBox11.Location = New System.Drawing.Point(25, 351)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(414, 56)
        Me.GroupBox11.TabIndex = 64
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = " Clutch Assistent "
        '
        'CheckBox08S
        '
        Me.CheckBox08S.AutoSize = True
        Me.CheckBox08S.Location = New System.Drawing.Point(59, 28)
        Me.CheckBox08S.Name = "CheckBox08S"
        Me.CheckBox08S.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox08S.TabIndex = 59
        Me.CheckBox08S.Text = "Finish Clutch By Next Gear"
        Me.CheckBox08S.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CBX_Setup_Shifting_BlocOutForRevLight)
        Me.GroupBox10.Controls.Add(Me.CheckBox15S)
        Me.GroupBox10.Controls.Add(Me.CheckBox10S)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown02S)
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Controls.Add(Me.CheckBox07S)
        Me.GroupBox10.Location = New System.Drawing.Point(25, 182)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(414, 163)
        Me.GroupBox10.TabIndex = 63
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " Shifting "
        '
        'CheckBox15S
        '
        Me.CheckBox15S.AutoSize = True
        Me.CheckBox15S.Location = New System.Drawing.Point(59, 103)
        Me.CheckBox15S.Name = "CheckBox15S"
        Me.CheckBox15S.Size = New System.Drawing.Size(224, 17)
        Me.CheckBox15S.TabIndex = 64
        Me.CheckBox15S.Text = "0 and R Paddle Function Only With Brake"
        Me.CheckBox15S.UseVisualStyleBackColor = True
        '
        'CheckBox10S
        '
        Me.CheckBox10S.AutoSize = True
        Me.CheckBox10S.Location = New System.Drawing.Point(59, 80)
        Me.CheckBox10S.Name = "CheckBox10S"
        Me.CheckBox10S.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox10S.TabIndex = 63
        Me.CheckBox10S.Text = "0 and R Paddle Function"
        Me.CheckBox10S.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(80, 55)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(178, 13)
        Me.Label63.TabIndex = 62
        Me.Label63.Text = "Delay Finish Shifting After Next Gear"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown02S
        '
        Me.NumericUpDown02S.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown02S.Location = New System.Drawing.Point(263, 53)
        Me.NumericUpDown02S.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown02S.Name = "NumericUpDown02S"
        Me.NumericUpDown02S.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown02S.TabIndex = 61
        Me.NumericUpDown02S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(350, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "[ms]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox07S
        '
        Me.CheckBox07S.AutoSize = True
        Me.CheckBox07S.Location = New System.Drawing.Point(59, 27)
        Me.CheckBox07S.Name = "CheckBox07S"
        Me.CheckBox07S.Size = New System.Drawing.Size(157, 17)
        Me.CheckBox07S.TabIndex = 58
        Me.CheckBox07S.Text = "Finish Shifting By Next Gear"
        Me.CheckBox07S.UseVisualStyleBackColor = True
        '
        'Bt_ResetDevice
        '
        Me.Bt_ResetDevice.Location = New System.Drawing.Point(590, 523)
        Me.Bt_ResetDevice.Name = "Bt_ResetDevice"
        Me.Bt_ResetDevice.Size = New System.Drawing.Size(116, 23)
        Me.Bt_ResetDevice.TabIndex = 53
        Me.Bt_ResetDevice.Text = "Reset Device"
        Me.Bt_ResetDevice.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox17S)
        Me.GroupBox7.Controls.Add(Me.CheckBox14S)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown01S)
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.CheckBox06S)
        Me.GroupBox7.Controls.Add(Me.CheckBox05S)
        Me.GroupBox7.Controls.Add(Me.ShapeContainer4)
        Me.GroupBox7.Location = New System.Drawing.Point(232, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(207, 152)
        Me.GroupBox7.TabIndex = 62
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " Cutting "
        '
        'CheckBox17S
        '
        Me.CheckBox17S.AutoSize = True
        Me.CheckBox17S.Location = New System.Drawing.Point(58, 124)
        Me.CheckBox17S.Name = "CheckBox17S"
        Me.CheckBox17S.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox17S.TabIndex = 61
        Me.CheckBox17S.Text = "Cutting By TPS"
        Me.CheckBox17S.UseVisualStyleBackColor = True
        '
        'CheckBox14S
        '
        Me.CheckBox14S.AutoSize = True
        Me.CheckBox14S.Location = New System.Drawing.Point(58, 102)
        Me.CheckBox14S.Name = "CheckBox14S"
        Me.CheckBox14S.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox14S.TabIndex = 60
        Me.CheckBox14S.Text = "All Cutting By Gearbox"
        Me.CheckBox14S.UseVisualStyleBackColor = True
        '
        'NumericUpDown01S
        '
        Me.NumericUpDown01S.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown01S.Location = New System.Drawing.Point(58, 74)
        Me.NumericUpDown01S.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown01S.Name = "NumericUpDown01S"
        Me.NumericUpDown01S.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown01S.TabIndex = 59
        Me.NumericUpDown01S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(145, 76)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(26, 13)
        Me.Label61.TabIndex = 58
        Me.Label61.Text = "[ms]"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox06S
        '
        Me.CheckBox06S.AutoSize = True
        Me.CheckBox06S.Location = New System.Drawing.Point(58, 51)
        Me.CheckBox06S.Name = "CheckBox06S"
        Me.CheckBox06S.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox06S.TabIndex = 57
        Me.CheckBox06S.Text = "All Cutting By Time"
        Me.CheckBox06S.UseVisualStyleBackColor = True
        '
        'CheckBox05S
        '
        Me.CheckBox05S.AutoSize = True
        Me.CheckBox05S.Location = New System.Drawing.Point(58, 29)
        Me.CheckBox05S.Name = "CheckBox05S"
        Me.CheckBox05S.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox05S.TabIndex = 56
        Me.CheckBox05S.Text = "Cutting Reverse"
        Me.CheckBox05S.UseVisualStyleBackColor = True
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(201, 133)
        Me.ShapeContainer4.TabIndex = 57
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.Location = New System.Drawing.Point(17, 14)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(28, 12)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox11S)
        Me.GroupBox6.Controls.Add(Me.CheckBox04S)
        Me.GroupBox6.Controls.Add(Me.CheckBox01S)
        Me.GroupBox6.Controls.Add(Me.CheckBox02S)
        Me.GroupBox6.Controls.Add(Me.CheckBox03S)
        Me.GroupBox6.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox6.Location = New System.Drawing.Point(25, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 152)
        Me.GroupBox6.TabIndex = 61
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Input Signal "
        '
        'CheckBox11S
        '
        Me.CheckBox11S.AutoSize = True
        Me.CheckBox11S.Location = New System.Drawing.Point(59, 122)
        Me.CheckBox11S.Name = "CheckBox11S"
        Me.CheckBox11S.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox11S.TabIndex = 56
        Me.CheckBox11S.Text = "Brake Switch Reverse"
        Me.CheckBox11S.UseVisualStyleBackColor = True
        '
        'CheckBox04S
        '
        Me.CheckBox04S.AutoSize = True
        Me.CheckBox04S.Location = New System.Drawing.Point(59, 99)
        Me.CheckBox04S.Name = "CheckBox04S"
        Me.CheckBox04S.Size = New System.Drawing.Size(134, 17)
        Me.CheckBox04S.TabIndex = 55
        Me.CheckBox04S.Text = "Clutch Switch Reverse"
        Me.CheckBox04S.UseVisualStyleBackColor = True
        '
        'CheckBox01S
        '
        Me.CheckBox01S.AutoSize = True
        Me.CheckBox01S.Location = New System.Drawing.Point(59, 29)
        Me.CheckBox01S.Name = "CheckBox01S"
        Me.CheckBox01S.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox01S.TabIndex = 52
        Me.CheckBox01S.Text = "Lever Reverse"
        Me.CheckBox01S.UseVisualStyleBackColor = True
        '
        'CheckBox02S
        '
        Me.CheckBox02S.AutoSize = True
        Me.CheckBox02S.Location = New System.Drawing.Point(59, 52)
        Me.CheckBox02S.Name = "CheckBox02S"
        Me.CheckBox02S.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox02S.TabIndex = 53
        Me.CheckBox02S.Text = "Paddle Up Reverse"
        Me.CheckBox02S.UseVisualStyleBackColor = True
        '
        'CheckBox03S
        '
        Me.CheckBox03S.AutoSize = True
        Me.CheckBox03S.Location = New System.Drawing.Point(59, 76)
        Me.CheckBox03S.Name = "CheckBox03S"
        Me.CheckBox03S.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox03S.TabIndex = 54
        Me.CheckBox03S.Text = "Paddle Down Reverse"
        Me.CheckBox03S.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape16, Me.RectangleShape3, Me.RectangleShape1, Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(194, 133)
        Me.ShapeContainer2.TabIndex = 55
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape16
        '
        Me.RectangleShape16.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape16.Location = New System.Drawing.Point(18, 107)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape3.Location = New System.Drawing.Point(18, 84)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.Location = New System.Drawing.Point(18, 37)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.Location = New System.Drawing.Point(18, 61)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(28, 12)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown03S)
        Me.GroupBox4.Controls.Add(Me.Bt_SetGear)
        Me.GroupBox4.Controls.Add(Me.Bt_SetGearStop)
        Me.GroupBox4.Controls.Add(Me.Bt_SetGearStart)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Location = New System.Drawing.Point(487, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(219, 179)
        Me.GroupBox4.TabIndex = 60
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Setting Gear "
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(35, 30)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(38, 13)
        Me.Label74.TabIndex = 63
        Me.Label74.Text = "Gears:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown03S
        '
        Me.NumericUpDown03S.Location = New System.Drawing.Point(79, 26)
        Me.NumericUpDown03S.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown03S.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown03S.Name = "NumericUpDown03S"
        Me.NumericUpDown03S.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown03S.TabIndex = 62
        Me.NumericUpDown03S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown03S.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Bt_SetGear
        '
        Me.Bt_SetGear.Location = New System.Drawing.Point(58, 90)
        Me.Bt_SetGear.Name = "Bt_SetGear"
        Me.Bt_SetGear.Size = New System.Drawing.Size(102, 32)
        Me.Bt_SetGear.TabIndex = 56
        Me.Bt_SetGear.Text = "Set Gear"
        Me.Bt_SetGear.UseVisualStyleBackColor = True
        '
        'Bt_SetGearStop
        '
        Me.Bt_SetGearStop.Location = New System.Drawing.Point(120, 134)
        Me.Bt_SetGearStop.Name = "Bt_SetGearStop"
        Me.Bt_SetGearStop.Size = New System.Drawing.Size(75, 23)
        Me.Bt_SetGearStop.TabIndex = 55
        Me.Bt_SetGearStop.Text = "Stop"
        Me.Bt_SetGearStop.UseVisualStyleBackColor = True
        '
        'Bt_SetGearStart
        '
        Me.Bt_SetGearStart.Location = New System.Drawing.Point(23, 134)
        Me.Bt_SetGearStart.Name = "Bt_SetGearStart"
        Me.Bt_SetGearStart.Size = New System.Drawing.Size(75, 23)
        Me.Bt_SetGearStart.TabIndex = 54
        Me.Bt_SetGearStart.Text = "Start"
        Me.Bt_SetGearStart.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(35, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 13)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Gear sensor voltage:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(146, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "0,00 V"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pump
        '
        Me.Pump.Controls.Add(Me.GroupBox18)
        Me.Pump.Controls.Add(Me.GroupBox21)
        Me.Pump.Controls.Add(Me.GroupBox20)
        Me.Pump.Location = New System.Drawing.Point(4, 22)
        Me.Pump.Name = "Pump"
        Me.Pump.Size = New System.Drawing.Size(732, 560)
        Me.Pump.TabIndex = 6
        Me.Pump.Text = "Pump"
        Me.Pump.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label153)
        Me.GroupBox18.Controls.Add(Me.NUD_Pump_PressSensVoltSet_MaxBar)
        Me.GroupBox18.Controls.Add(Me.Label147)
        Me.GroupBox18.Controls.Add(Me.Label148)
        Me.GroupBox18.Controls.Add(Me.NUD_Pump_PressSensVoltSet_Max)
        Me.GroupBox18.Controls.Add(Me.NUD_Pump_PressSensVoltSet_Min)
        Me.GroupBox18.Location = New System.Drawing.Point(17, 243)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(468, 102)
        Me.GroupBox18.TabIndex = 70
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Pressure Sensor Voltage Setup"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(221, 35)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(70, 13)
        Me.Label147.TabIndex = 64
        Me.Label147.Text = "Maximum (V):"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(33, 35)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(67, 13)
        Me.Label148.TabIndex = 55
        Me.Label148.Text = "Minimum (V):"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Pump_PressSensVoltSet_Max
        '
        Me.NUD_Pump_PressSensVoltSet_Max.DecimalPlaces = 1
        Me.NUD_Pump_PressSensVoltSet_Max.Location = New System.Drawing.Point(294, 33)
        Me.NUD_Pump_PressSensVoltSet_Max.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Pump_PressSensVoltSet_Max.Name = "NUD_Pump_PressSensVoltSet_Max"
        Me.NUD_Pump_PressSensVoltSet_Max.Size = New System.Drawing.Size(81, 20)
        Me.NUD_Pump_PressSensVoltSet_Max.TabIndex = 63
        Me.NUD_Pump_PressSensVoltSet_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Pump_PressSensVoltSet_Min
        '
        Me.NUD_Pump_PressSensVoltSet_Min.DecimalPlaces = 1
        Me.NUD_Pump_PressSensVoltSet_Min.Location = New System.Drawing.Point(107, 33)
        Me.NUD_Pump_PressSensVoltSet_Min.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD_Pump_PressSensVoltSet_Min.Name = "NUD_Pump_PressSensVoltSet_Min"
        Me.NUD_Pump_PressSensVoltSet_Min.Size = New System.Drawing.Size(81, 20)
        Me.NUD_Pump_PressSensVoltSet_Min.TabIndex = 62
        Me.NUD_Pump_PressSensVoltSet_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label106)
        Me.GroupBox21.Controls.Add(Me.Label105)
        Me.GroupBox21.Controls.Add(Me.NUD_Pump_AccuPressSet_Max)
        Me.GroupBox21.Controls.Add(Me.NUD_Pump_AccuPressSet_Min)
        Me.GroupBox21.Location = New System.Drawing.Point(17, 168)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(468, 69)
        Me.GroupBox21.TabIndex = 69
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Accumulator Pressure Setup"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(213, 33)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(76, 13)
        Me.Label106.TabIndex = 64
        Me.Label106.Text = "Maximum (psi):"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(29, 33)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(73, 13)
        Me.Label105.TabIndex = 55
        Me.Label105.Text = "Minimum (psi):"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Pump_AccuPressSet_Max
        '
        Me.NUD_Pump_AccuPressSet_Max.Location = New System.Drawing.Point(294, 31)
        Me.NUD_Pump_AccuPressSet_Max.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Pump_AccuPressSet_Max.Name = "NUD_Pump_AccuPressSet_Max"
        Me.NUD_Pump_AccuPressSet_Max.Size = New System.Drawing.Size(81, 20)
        Me.NUD_Pump_AccuPressSet_Max.TabIndex = 63
        Me.NUD_Pump_AccuPressSet_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Pump_AccuPressSet_Min
        '
        Me.NUD_Pump_AccuPressSet_Min.Location = New System.Drawing.Point(107, 31)
        Me.NUD_Pump_AccuPressSet_Min.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Pump_AccuPressSet_Min.Name = "NUD_Pump_AccuPressSet_Min"
        Me.NUD_Pump_AccuPressSet_Min.Size = New System.Drawing.Size(81, 20)
        Me.NUD_Pump_AccuPressSet_Min.TabIndex = 62
        Me.NUD_Pump_AccuPressSet_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label109)
        Me.GroupBox20.Controls.Add(Me.LBL_Pump_AccuPressMon_SensVolt)
        Me.GroupBox20.Controls.Add(Me.LBL_Pump_AccuPressMon_Bar)
        Me.GroupBox20.Controls.Add(Me.Label65)
        Me.GroupBox20.Controls.Add(Me.ProgressBar2)
        Me.GroupBox20.Controls.Add(Me.ShapeContainer5)
        Me.GroupBox20.Controls.Add(Me.PNL_Pump_AccuPressMon_Min)
        Me.GroupBox20.Controls.Add(Me.PNL_Pump_AccuPressMon_Max)
        Me.GroupBox20.Location = New System.Drawing.Point(17, 15)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(468, 147)
        Me.GroupBox20.TabIndex = 68
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Accumulator Pressure Monitor"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(29, 28)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(56, 13)
        Me.Label109.TabIndex = 70
        Me.Label109.Text = "Pump ON:"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Pump_AccuPressMon_SensVolt
        '
        Me.LBL_Pump_AccuPressMon_SensVolt.AutoSize = True
        Me.LBL_Pump_AccuPressMon_SensVolt.Location = New System.Drawing.Point(342, 28)
        Me.LBL_Pump_AccuPressMon_SensVolt.Name = "LBL_Pump_AccuPressMon_SensVolt"
        Me.LBL_Pump_AccuPressMon_SensVolt.Size = New System.Drawing.Size(72, 13)
        Me.LBL_Pump_AccuPressMon_SensVolt.TabIndex = 55
        Me.LBL_Pump_AccuPressMon_SensVolt.Text = "Sens voltage:"
        Me.LBL_Pump_AccuPressMon_SensVolt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Pump_AccuPressMon_Bar
        '
        Me.LBL_Pump_AccuPressMon_Bar.AutoSize = True
        Me.LBL_Pump_AccuPressMon_Bar.Location = New System.Drawing.Point(233, 123)
        Me.LBL_Pump_AccuPressMon_Bar.Name = "LBL_Pump_AccuPressMon_Bar"
        Me.LBL_Pump_AccuPressMon_Bar.Size = New System.Drawing.Size(32, 13)
        Me.LBL_Pump_AccuPressMon_Bar.TabIndex = 53
        Me.LBL_Pump_AccuPressMon_Bar.Text = "0 Bar"
        Me.LBL_Pump_AccuPressMon_Bar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(177, 123)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(51, 13)
        Me.Label65.TabIndex = 54
        Me.Label65.Text = "Pressure:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(30, 75)
        Me.ProgressBar2.Maximum = 255
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(400, 23)
        Me.ProgressBar2.TabIndex = 0
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape18})
        Me.ShapeContainer5.Size = New System.Drawing.Size(462, 128)
        Me.ShapeContainer5.TabIndex = 1
        Me.ShapeContainer5.TabStop = False
        '
        'RectangleShape18
        '
        Me.RectangleShape18.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape18.Location = New System.Drawing.Point(88, 9)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(16, 16)
        '
        'RPM
        '
        Me.RPM.Controls.Add(Me.LBL_Rpm_Rpm)
        Me.RPM.Controls.Add(Me.LBL_Rpm_CompareRPM)
        Me.RPM.Controls.Add(Me.LBL_Rpm_FinalDrive_B_Ratio)
        Me.RPM.Controls.Add(Me.LBL_Rpm_FinalDrive_A_Ratio)
        Me.RPM.Controls.Add(Me.Label150)
        Me.RPM.Controls.Add(Me.Label149)
        Me.RPM.Controls.Add(Me.NUD_Rpm_FinalDrive_B_Pinion)
        Me.RPM.Controls.Add(Me.NUD_Rpm_FinalDrive_A_Pinion)
        Me.RPM.Controls.Add(Me.LBL_Rpm_GearInput)
        Me.RPM.Controls.Add(Me.TBR_Rpm_InputGear)
        Me.RPM.Controls.Add(Me.LBL_Rpm_RpmInput)
        Me.RPM.Controls.Add(Me.TBR_Rpm_InputRpm)
        Me.RPM.Controls.Add(Me.NUD_Rpm_FinalDrive_B_Gear)
        Me.RPM.Controls.Add(Me.NUD_Rpm_FinalDrive_A_Gear)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_7)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_6)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_5)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_4)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_3)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_2)
        Me.RPM.Controls.Add(Me.PNL_Rpm_GearRatio_1)
        Me.RPM.Controls.Add(Me.Label164)
        Me.RPM.Controls.Add(Me.LBL_Rpm_FinalDrive_B)
        Me.RPM.Controls.Add(Me.LBL_Rpm_FinalDrive_A)
        Me.RPM.Controls.Add(Me.Label161)
        Me.RPM.Controls.Add(Me.NUD_Rpm_LimitOnDownshift)
        Me.RPM.Controls.Add(Me.Label160)
        Me.RPM.Controls.Add(Me.CBX_Rpm_AutomaticUpshiftActive)
        Me.RPM.Controls.Add(Me.CBX_Rpm_AutomaticDownshiftActive)
        Me.RPM.Controls.Add(Me.NUD_Rpm_LimitOnUpshift)
        Me.RPM.Controls.Add(Me.Label159)
        Me.RPM.Controls.Add(Me.CBX_Rpm_RPMDownshiftLimiterActive)
        Me.RPM.Controls.Add(Me.NUD_Rpm_Time)
        Me.RPM.Controls.Add(Me.Label158)
        Me.RPM.Controls.Add(Me.CBX_Rpm_PaddleIgnotationActive)
        Me.RPM.Controls.Add(Me.Label157)
        Me.RPM.Controls.Add(Me.Label156)
        Me.RPM.Controls.Add(Me.Label145)
        Me.RPM.Controls.Add(Me.Label144)
        Me.RPM.Location = New System.Drawing.Point(4, 22)
        Me.RPM.Name = "RPM"
        Me.RPM.Size = New System.Drawing.Size(732, 560)
        Me.RPM.TabIndex = 7
        Me.RPM.Text = "RPM"
        Me.RPM.UseVisualStyleBackColor = True
        '
        'LBL_Rpm_Rpm
        '
        Me.LBL_Rpm_Rpm.AutoSize = True
        Me.LBL_Rpm_Rpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Rpm_Rpm.Location = New System.Drawing.Point(487, 264)
        Me.LBL_Rpm_Rpm.Name = "LBL_Rpm_Rpm"
        Me.LBL_Rpm_Rpm.Size = New System.Drawing.Size(58, 16)
        Me.LBL_Rpm_Rpm.TabIndex = 115
        Me.LBL_Rpm_Rpm.Text = "RPM = 0"
        Me.LBL_Rpm_Rpm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_CompareRPM
        '
        Me.LBL_Rpm_CompareRPM.AutoSize = True
        Me.LBL_Rpm_CompareRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Rpm_CompareRPM.Location = New System.Drawing.Point(55, 431)
        Me.LBL_Rpm_CompareRPM.Name = "LBL_Rpm_CompareRPM"
        Me.LBL_Rpm_CompareRPM.Size = New System.Drawing.Size(117, 16)
        Me.LBL_Rpm_CompareRPM.TabIndex = 114
        Me.LBL_Rpm_CompareRPM.Text = "Compare RPM = 0"
        Me.LBL_Rpm_CompareRPM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBL_Rpm_CompareRPM.Visible = False
        '
        'LBL_Rpm_FinalDrive_B_Ratio
        '
        Me.LBL_Rpm_FinalDrive_B_Ratio.AutoSize = True
        Me.LBL_Rpm_FinalDrive_B_Ratio.Location = New System.Drawing.Point(192, 388)
        Me.LBL_Rpm_FinalDrive_B_Ratio.Name = "LBL_Rpm_FinalDrive_B_Ratio"
        Me.LBL_Rpm_FinalDrive_B_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_FinalDrive_B_Ratio.TabIndex = 113
        Me.LBL_Rpm_FinalDrive_B_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_FinalDrive_B_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_FinalDrive_A_Ratio
        '
        Me.LBL_Rpm_FinalDrive_A_Ratio.AutoSize = True
        Me.LBL_Rpm_FinalDrive_A_Ratio.Location = New System.Drawing.Point(192, 362)
        Me.LBL_Rpm_FinalDrive_A_Ratio.Name = "LBL_Rpm_FinalDrive_A_Ratio"
        Me.LBL_Rpm_FinalDrive_A_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_FinalDrive_A_Ratio.TabIndex = 112
        Me.LBL_Rpm_FinalDrive_A_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_FinalDrive_A_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(130, 338)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(36, 13)
        Me.Label150.TabIndex = 111
        Me.Label150.Text = "Pinion"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(73, 338)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(30, 13)
        Me.Label149.TabIndex = 110
        Me.Label149.Text = "Gear"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Rpm_FinalDrive_B_Pinion
        '
        Me.NUD_Rpm_FinalDrive_B_Pinion.Location = New System.Drawing.Point(124, 386)
        Me.NUD_Rpm_FinalDrive_B_Pinion.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_B_Pinion.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_B_Pinion.Name = "NUD_Rpm_FinalDrive_B_Pinion"
        Me.NUD_Rpm_FinalDrive_B_Pinion.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_FinalDrive_B_Pinion.TabIndex = 109
        Me.NUD_Rpm_FinalDrive_B_Pinion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_FinalDrive_B_Pinion.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Rpm_FinalDrive_A_Pinion
        '
        Me.NUD_Rpm_FinalDrive_A_Pinion.Location = New System.Drawing.Point(124, 360)
        Me.NUD_Rpm_FinalDrive_A_Pinion.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_A_Pinion.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_A_Pinion.Name = "NUD_Rpm_FinalDrive_A_Pinion"
        Me.NUD_Rpm_FinalDrive_A_Pinion.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_FinalDrive_A_Pinion.TabIndex = 108
        Me.NUD_Rpm_FinalDrive_A_Pinion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_FinalDrive_A_Pinion.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LBL_Rpm_GearInput
        '
        Me.LBL_Rpm_GearInput.AutoSize = True
        Me.LBL_Rpm_GearInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Rpm_GearInput.Location = New System.Drawing.Point(617, 513)
        Me.LBL_Rpm_GearInput.Name = "LBL_Rpm_GearInput"
        Me.LBL_Rpm_GearInput.Size = New System.Drawing.Size(58, 16)
        Me.LBL_Rpm_GearInput.TabIndex = 107
        Me.LBL_Rpm_GearInput.Text = "Gear = 0"
        Me.LBL_Rpm_GearInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBL_Rpm_GearInput.Visible = False
        '
        'TBR_Rpm_InputGear
        '
        Me.TBR_Rpm_InputGear.Location = New System.Drawing.Point(25, 508)
        Me.TBR_Rpm_InputGear.Maximum = 7
        Me.TBR_Rpm_InputGear.Name = "TBR_Rpm_InputGear"
        Me.TBR_Rpm_InputGear.Size = New System.Drawing.Size(579, 42)
        Me.TBR_Rpm_InputGear.TabIndex = 106
        Me.TBR_Rpm_InputGear.Visible = False
        '
        'LBL_Rpm_RpmInput
        '
        Me.LBL_Rpm_RpmInput.AutoSize = True
        Me.LBL_Rpm_RpmInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LBL_Rpm_RpmInput.Location = New System.Drawing.Point(617, 467)
        Me.LBL_Rpm_RpmInput.Name = "LBL_Rpm_RpmInput"
        Me.LBL_Rpm_RpmInput.Size = New System.Drawing.Size(58, 16)
        Me.LBL_Rpm_RpmInput.TabIndex = 105
        Me.LBL_Rpm_RpmInput.Text = "RPM = 0"
        Me.LBL_Rpm_RpmInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBL_Rpm_RpmInput.Visible = False
        '
        'TBR_Rpm_InputRpm
        '
        Me.TBR_Rpm_InputRpm.Location = New System.Drawing.Point(24, 461)
        Me.TBR_Rpm_InputRpm.Maximum = 20000
        Me.TBR_Rpm_InputRpm.Name = "TBR_Rpm_InputRpm"
        Me.TBR_Rpm_InputRpm.Size = New System.Drawing.Size(580, 42)
        Me.TBR_Rpm_InputRpm.TabIndex = 104
        Me.TBR_Rpm_InputRpm.Visible = False
        '
        'NUD_Rpm_FinalDrive_B_Gear
        '
        Me.NUD_Rpm_FinalDrive_B_Gear.Location = New System.Drawing.Point(58, 386)
        Me.NUD_Rpm_FinalDrive_B_Gear.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_B_Gear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_B_Gear.Name = "NUD_Rpm_FinalDrive_B_Gear"
        Me.NUD_Rpm_FinalDrive_B_Gear.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_FinalDrive_B_Gear.TabIndex = 102
        Me.NUD_Rpm_FinalDrive_B_Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_FinalDrive_B_Gear.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Rpm_FinalDrive_A_Gear
        '
        Me.NUD_Rpm_FinalDrive_A_Gear.Location = New System.Drawing.Point(58, 360)
        Me.NUD_Rpm_FinalDrive_A_Gear.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_A_Gear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_FinalDrive_A_Gear.Name = "NUD_Rpm_FinalDrive_A_Gear"
        Me.NUD_Rpm_FinalDrive_A_Gear.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_FinalDrive_A_Gear.TabIndex = 95
        Me.NUD_Rpm_FinalDrive_A_Gear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_FinalDrive_A_Gear.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_7
        '
        Me.PNL_Rpm_GearRatio_7.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.LBL_Rpm_GearRatio_7_Total)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.LBL_Rpm_GearRatio_7_Ratio)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.Label170)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.RBN_Rpm_GearRatio_7_B)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.NUD_Rpm_GearRatio_7_Input)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.RBN_Rpm_GearRatio_7_A)
        Me.PNL_Rpm_GearRatio_7.Controls.Add(Me.NUD_Rpm_GearRatio_7_Output)
        Me.PNL_Rpm_GearRatio_7.Location = New System.Drawing.Point(24, 250)
        Me.PNL_Rpm_GearRatio_7.Name = "PNL_Rpm_GearRatio_7"
        Me.PNL_Rpm_GearRatio_7.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_7.TabIndex = 101
        '
        'LBL_Rpm_GearRatio_7_Total
        '
        Me.LBL_Rpm_GearRatio_7_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_7_Total.Location = New System.Drawing.Point(348, 8)
        Me.LBL_Rpm_GearRatio_7_Total.Name = "LBL_Rpm_GearRatio_7_Total"
        Me.LBL_Rpm_GearRatio_7_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_7_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_7_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_7_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_7_Ratio
        '
        Me.LBL_Rpm_GearRatio_7_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_7_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_7_Ratio.Name = "LBL_Rpm_GearRatio_7_Ratio"
    End Sub
End Class
