Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label110
        '
        Me.Label110.Size = New System.Drawing.Size(56, 13)
        Me.Label110.TabIndex = 69
        Me.Label110.Text = "Pump ON:"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape17})
        Me.ShapeContainer9.Size = New System.Drawing.Size(167, 198)
        Me.ShapeContainer9.TabIndex = 68
        Me.ShapeContainer9.TabStop = False
        '
        'RectangleShape17
        '
        Me.RectangleShape17.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape17.Location = New System.Drawing.Point(120, 13)
        Me.RectangleShape17.Name = "RectangleShape14"
        Me.RectangleShape17.Size = New System.Drawing.Size(16, 12)
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label142)
        Me.GroupBox22.Controls.Add(Me.Label140)
        Me.GroupBox22.Controls.Add(Me.Label139)
        Me.GroupBox22.Controls.Add(Me.Label75)
        Me.GroupBox22.Controls.Add(Me.Label108)
        Me.GroupBox22.Controls.Add(Me.ShapeContainer8)
        Me.GroupBox22.Location = New System.Drawing.Point(198, 24)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(173, 217)
        Me.GroupBox22.TabIndex = 67
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Input digital monitor"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(17, 73)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(51, 13)
        Me.Label142.TabIndex = 72
        Me.Label142.Text = "RPM pin:"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(100, 183)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 13)
        Me.Label140.TabIndex = 71
        Me.Label140.Text = "0"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(17, 183)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(34, 13)
        Me.Label139.TabIndex = 70
        Me.Label139.Text = "RPM:"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(17, 51)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(57, 13)
        Me.Label75.TabIndex = 69
        Me.Label75.Text = "Clutch pin:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(17, 29)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(65, 13)
        Me.Label108.TabIndex = 67
        Me.Label108.Text = "Main power:"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape20, Me.RectangleShape19, Me.RectangleShape14})
        Me.ShapeContainer8.Size = New System.Drawing.Size(167, 198)
        Me.ShapeContainer8.TabIndex = 68
        Me.ShapeContainer8.TabStop = False
        '
        'RectangleShape20
        '
        Me.RectangleShape20.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape20.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape20.Location = New System.Drawing.Point(120, 55)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(16, 12)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape19.Location = New System.Drawing.Point(120, 34)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(16, 12)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.FillColor = System.Drawing.Color.Red
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape14.Location = New System.Drawing.Point(120, 13)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(16, 12)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label104)
        Me.GroupBox16.Controls.Add(Me.Label103)
        Me.GroupBox16.Controls.Add(Me.Label102)
        Me.GroupBox16.Controls.Add(Me.Label101)
        Me.GroupBox16.Controls.Add(Me.Label100)
        Me.GroupBox16.Controls.Add(Me.Label99)
        Me.GroupBox16.Controls.Add(Me.Label98)
        Me.GroupBox16.Controls.Add(Me.Label97)
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Controls.Add(Me.Label95)
        Me.GroupBox16.Controls.Add(Me.Label94)
        Me.GroupBox16.Controls.Add(Me.Label68)
        Me.GroupBox16.Controls.Add(Me.Label93)
        Me.GroupBox16.Controls.Add(Me.Label69)
        Me.GroupBox16.Controls.Add(Me.Label66)
        Me.GroupBox16.Controls.Add(Me.Label67)
        Me.GroupBox16.Location = New System.Drawing.Point(19, 24)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(173, 217)
        Me.GroupBox16.TabIndex = 66
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = " Input analog monitor"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(111, 95)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(38, 13)
        Me.Label104.TabIndex = 66
        Me.Label104.Text = "0,00 V"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(15, 95)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(37, 13)
        Me.Label103.TabIndex = 65
        Me.Label103.Text = "Lever:"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(111, 73)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 13)
        Me.Label102.TabIndex = 64
        Me.Label102.Text = "0,00 V"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(15, 73)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(33, 13)
        Me.Label101.TabIndex = 63
        Me.Label101.Text = "Gear:"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(111, 183)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 13)
        Me.Label100.TabIndex = 62
        Me.Label100.Text = "0,00 V"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(15, 183)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(62, 13)
        Me.Label99.TabIndex = 61
        Me.Label99.Text = "Accu Sens:"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(111, 117)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 60
        Me.Label98.Text = "0,00 V"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(15, 117)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(37, 13)
        Me.Label97.TabIndex = 59
        Me.Label97.Text = "TPS1:"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(111, 161)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 13)
        Me.Label96.TabIndex = 58
        Me.Label96.Text = "0,00 V"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(15, 161)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 13)
        Me.Label95.TabIndex = 57
        Me.Label95.Text = "Mode:"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(111, 139)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(38, 13)
        Me.Label94.TabIndex = 55
        Me.Label94.Text = "0,00 V"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(15, 51)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(74, 13)
        Me.Label68.TabIndex = 56
        Me.Label68.Text = "Paddle Down:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(15, 139)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 13)
        Me.Label93.TabIndex = 56
        Me.Label93.Text = "TPS2:"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(111, 51)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(38, 13)
        Me.Label69.TabIndex = 55
        Me.Label69.Text = "0,00 V"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(15, 29)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 13)
        Me.Label66.TabIndex = 54
        Me.Label66.Text = "Paddle Up:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(111, 29)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(38, 13)
        Me.Label67.TabIndex = 53
        Me.Label67.Text = "0,00 V"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setup2
        '
        Me.Setup2.Controls.Add(Me.HScrollBar3)
        Me.Setup2.Controls.Add(Me.P_GearView)
        Me.Setup2.Controls.Add(Me.Label132)
        Me.Setup2.Controls.Add(Me.Label131)
        Me.Setup2.Controls.Add(Me.RadioButton14)
        Me.Setup2.Controls.Add(Me.RadioButton13)
        Me.Setup2.Controls.Add(Me.Label130)
        Me.Setup2.Controls.Add(Me.Label129)
        Me.Setup2.Controls.Add(Me.HScrollBar2)
        Me.Setup2.Controls.Add(Me.RadioButton12)
        Me.Setup2.Controls.Add(Me.RadioButton11)
        Me.Setup2.Controls.Add(Me.RadioButton10)
        Me.Setup2.Controls.Add(Me.RadioButton9)
        Me.Setup2.Controls.Add(Me.RadioButton8)
        Me.Setup2.Controls.Add(Me.RadioButton7)
        Me.Setup2.Controls.Add(Me.RadioButton6)
        Me.Setup2.Controls.Add(Me.RadioButton5)
        Me.Setup2.Controls.Add(Me.Label128)
        Me.Setup2.Controls.Add(Me.Label127)
        Me.Setup2.Controls.Add(Me.Label126)
        Me.Setup2.Controls.Add(Me.Label125)
        Me.Setup2.Controls.Add(Me.Label124)
        Me.Setup2.Controls.Add(Me.Label123)
        Me.Setup2.Controls.Add(Me.Label122)
        Me.Setup2.Controls.Add(Me.Label121)
        Me.Setup2.Controls.Add(Me.Label3)
        Me.Setup2.Controls.Add(Me.Label5)
        Me.Setup2.Controls.Add(Me.Label6)
        Me.Setup2.Controls.Add(Me.Label37)
        Me.Setup2.Controls.Add(Me.Label38)
        Me.Setup2.Controls.Add(Me.Label62)
        Me.Setup2.Controls.Add(Me.Label111)
        Me.Setup2.Controls.Add(Me.Label112)
        Me.Setup2.Controls.Add(Me.Label113)
        Me.Setup2.Controls.Add(Me.Label114)
        Me.Setup2.Controls.Add(Me.Label115)
        Me.Setup2.Controls.Add(Me.Label116)
        Me.Setup2.Controls.Add(Me.Label117)
        Me.Setup2.Controls.Add(Me.Label118)
        Me.Setup2.Controls.Add(Me.Label119)
        Me.Setup2.Controls.Add(Me.Label120)
        Me.Setup2.Location = New System.Drawing.Point(4, 22)
        Me.Setup2.Name = "Setup2"
        Me.Setup2.Size = New System.Drawing.Size(732, 560)
        Me.Setup2.TabIndex = 4
        Me.Setup2.Text = "Setup 2"
        Me.Setup2.UseVisualStyleBackColor = True
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(275, 438)
        Me.HScrollBar3.Maximum = 400
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(270, 23)
        Me.HScrollBar3.TabIndex = 72
        '
        'P_GearView
        '
        Me.P_GearView.Location = New System.Drawing.Point(342, 111)
        Me.P_GearView.Name = "P_GearView"
        Me.P_GearView.Size = New System.Drawing.Size(352, 299)
        Me.P_GearView.TabIndex = 71
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(155, 220)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(35, 13)
        Me.Label132.TabIndex = 105
        Me.Label132.Text = "DA5V"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(155, 197)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(29, 13)
        Me.Label131.TabIndex = 104
        Me.Label131.Text = "DAC"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(46, 220)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 103
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(46, 197)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 102
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(79, 220)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(31, 13)
        Me.Label130.TabIndex = 101
        Me.Label130.Text = "1000"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(79, 197)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(31, 13)
        Me.Label129.TabIndex = 100
        Me.Label129.Text = "1000"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(342, 27)
        Me.HScrollBar2.Maximum = 2000
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(278, 16)
        Me.HScrollBar2.TabIndex = 99
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(46, 174)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 98
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(46, 153)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 97
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(46, 132)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 96
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(46, 111)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 95
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(46, 90)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 94
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(46, 69)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 93
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(46, 48)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 92
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(46, 27)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 91
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(79, 174)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(31, 13)
        Me.Label128.TabIndex = 90
        Me.Label128.Text = "1000"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(79, 153)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(31, 13)
        Me.Label127.TabIndex = 89
        Me.Label127.Text = "1000"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(79, 132)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(31, 13)
        Me.Label126.TabIndex = 88
        Me.Label126.Text = "1000"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(79, 111)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(31, 13)
        Me.Label125.TabIndex = 87
        Me.Label125.Text = "1000"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(79, 90)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(31, 13)
        Me.Label124.TabIndex = 86
        Me.Label124.Text = "1000"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(79, 69)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(31, 13)
        Me.Label123.TabIndex = 85
        Me.Label123.Text = "1000"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(79, 48)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(31, 13)
        Me.Label122.TabIndex = 84
        Me.Label122.Text = "1000"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(79, 26)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(31, 13)
        Me.Label121.TabIndex = 83
        Me.Label121.Text = "1000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "0,00 V"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(155, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Lever:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(251, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "0,00 V"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(155, 69)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 79
        Me.Label37.Text = "Gear:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(251, 174)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 78
        Me.Label38.Text = "0,00 V"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(155, 174)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(35, 13)
        Me.Label62.TabIndex = 77
        Me.Label62.Text = "Accu:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(251, 111)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(38, 13)
        Me.Label111.TabIndex = 76
        Me.Label111.Text = "0,00 V"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(155, 111)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(37, 13)
        Me.Label112.TabIndex = 75
        Me.Label112.Text = "TPS1:"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(251, 132)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 13)
        Me.Label113.TabIndex = 74
        Me.Label113.Text = "0,00 V"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(155, 132)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(37, 13)
        Me.Label114.TabIndex = 73
        Me.Label114.Text = "Mode:"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(251, 153)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(38, 13)
        Me.Label115.TabIndex = 69
        Me.Label115.Text = "0,00 V"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(155, 48)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(74, 13)
        Me.Label116.TabIndex = 71
        Me.Label116.Text = "Paddle Down:"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(155, 153)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(37, 13)
        Me.Label117.TabIndex = 72
        Me.Label117.Text = "TPS2:"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(251, 48)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(38, 13)
        Me.Label118.TabIndex = 70
        Me.Label118.Text = "0,00 V"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(155, 27)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 13)
        Me.Label119.TabIndex = 68
        Me.Label119.Text = "Paddle Up:"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(251, 27)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(38, 13)
        Me.Label120.TabIndex = 67
        Me.Label120.Text = "0,00 V"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Test
        '
        Me.Test.Controls.Add(Me.ListBox2)
        Me.Test.Controls.Add(Me.Button4)
        Me.Test.Controls.Add(Me.Label01)
        Me.Test.Controls.Add(Me.Label58)
        Me.Test.Controls.Add(Me.Label57)
        Me.Test.Controls.Add(Me.Label64)
        Me.Test.Controls.Add(Me.GroupBox15)
        Me.Test.Controls.Add(Me.HScrollBar1)
        Me.Test.Controls.Add(Me.Label60)
        Me.Test.Controls.Add(Me.GroupBox5)
        Me.Test.Controls.Add(Me.TextBox1)
        Me.Test.Controls.Add(Me.Bar1)
        Me.Test.Controls.Add(Me.TrackBar1)
        Me.Test.Controls.Add(Me.Vertical_progress_bar1)
        Me.Test.Controls.Add(Me.ListBox1)
        Me.Test.Controls.Add(Me.ShapeContainer10)
        Me.Test.Location = New System.Drawing.Point(4, 22)
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(732, 560)
        Me.Test.TabIndex = 3
        Me.Test.Text = "Test"
        Me.Test.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(408, 246)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(123, 225)
        Me.ListBox2.TabIndex = 72
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(41, 422)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 70
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label01
        '
        Me.Label01.AutoSize = True
        Me.Label01.Location = New System.Drawing.Point(637, 469)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(38, 13)
        Me.Label01.TabIndex = 47
        Me.Label01.Text = "0,00 V"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(643, 446)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(21, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Text = "Up"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(640, 229)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 13)
        Me.Label57.TabIndex = 52
        Me.Label57.Text = "Down"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(601, 496)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 13)
        Me.Label64.TabIndex = 70
        Me.Label64.Text = "Label64"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Bt_Udw1)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud6)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud1)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud5)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud2)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud4)
        Me.GroupBox15.Controls.Add(Me.Bt_Udw2)
        Me.GroupBox15.Controls.Add(Me.Bt_Ud3)
        Me.GroupBox15.Location = New System.Drawing.Point(144, 126)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(110, 291)
        Me.GroupBox15.TabIndex = 65
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = " Output Test "
        '
        'Bt_Udw1
        '
        Me.Bt_Udw1.Location = New System.Drawing.Point(16, 33)
        Me.Bt_Udw1.Name = "Bt_Udw1"
        Me.Bt_Udw1.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Udw1.TabIndex = 57
        Me.Bt_Udw1.Text = "UDW1"
        Me.Bt_Udw1.UseVisualStyleBackColor = True
        '
        'Bt_Ud6
        '
        Me.Bt_Ud6.Location = New System.Drawing.Point(16, 236)
        Me.Bt_Ud6.Name = "Bt_Ud6"
        Me.Bt_Ud6.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud6.TabIndex = 64
        Me.Bt_Ud6.Text = "UD6"
        Me.Bt_Ud6.UseVisualStyleBackColor = True
        '
        'Bt_Ud1
        '
        Me.Bt_Ud1.Location = New System.Drawing.Point(16, 62)
        Me.Bt_Ud1.Name = "Bt_Ud1"
        Me.Bt_Ud1.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud1.TabIndex = 58
        Me.Bt_Ud1.Text = "UD1"
        Me.Bt_Ud1.UseVisualStyleBackColor = True
        '
        'Bt_Ud5
        '
        Me.Bt_Ud5.Location = New System.Drawing.Point(16, 207)
        Me.Bt_Ud5.Name = "Bt_Ud5"
        Me.Bt_Ud5.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud5.TabIndex = 63
        Me.Bt_Ud5.Text = "UD5"
        Me.Bt_Ud5.UseVisualStyleBackColor = True
        '
        'Bt_Ud2
        '
        Me.Bt_Ud2.Location = New System.Drawing.Point(16, 91)
        Me.Bt_Ud2.Name = "Bt_Ud2"
        Me.Bt_Ud2.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud2.TabIndex = 59
        Me.Bt_Ud2.Text = "UD2"
        Me.Bt_Ud2.UseVisualStyleBackColor = True
        '
        'Bt_Ud4
        '
        Me.Bt_Ud4.Location = New System.Drawing.Point(16, 178)
        Me.Bt_Ud4.Name = "Bt_Ud4"
        Me.Bt_Ud4.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud4.TabIndex = 62
        Me.Bt_Ud4.Text = "UD4"
        Me.Bt_Ud4.UseVisualStyleBackColor = True
        '
        'Bt_Udw2
        '
        Me.Bt_Udw2.Location = New System.Drawing.Point(16, 120)
        Me.Bt_Udw2.Name = "Bt_Udw2"
        Me.Bt_Udw2.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Udw2.TabIndex = 60
        Me.Bt_Udw2.Text = "UDW2"
        Me.Bt_Udw2.UseVisualStyleBackColor = True
        '
        'Bt_Ud3
        '
        Me.Bt_Ud3.Location = New System.Drawing.Point(16, 149)
        Me.Bt_Ud3.Name = "Bt_Ud3"
        Me.Bt_Ud3.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Ud3.TabIndex = 61
        Me.Bt_Ud3.Text = "UD3"
        Me.Bt_Ud3.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(231, 496)
        Me.HScrollBar1.Maximum = 4095
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(353, 16)
        Me.HScrollBar1.TabIndex = 69
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(289, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(181, 13)
        Me.Label60.TabIndex = 56
        Me.Label60.Text = "Nechat takto siroke - nacitani map !!!"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox5.Location = New System.Drawing.Point(260, 126)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(81, 237)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Bit test "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(13, 206)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 13)
        Me.Label56.TabIndex = 8
        Me.Label56.Text = "Bit 7"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(13, 180)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 13)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "Bit 6"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(13, 154)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 13)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "Bit 5"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(13, 128)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 13)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "Bit 4"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(13, 102)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 13)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Bit 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(13, 76)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 13)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Bit 2"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(13, 50)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 13)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "Bit 1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(13, 24)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Bit 0"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape8, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.OvalShape3, Me.OvalShape2, Me.OvalShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(75, 218)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape8
        '
        Me.OvalShape8.FillColor = System.Drawing.Color.Lime
        Me.OvalShape8.Location = New System.Drawing.Point(49, 189)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape7
        '
        Me.OvalShape7.FillColor = System.Drawing.Color.Lime
        Me.OvalShape7.Location = New System.Drawing.Point(49, 163)
        Me.OvalShape7.Name = "OvalShape7"
        Me.OvalShape7.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape6
        '
        Me.OvalShape6.FillColor = System.Drawing.Color.Lime
        Me.OvalShape6.Location = New System.Drawing.Point(49, 137)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape5
        '
        Me.OvalShape5.FillColor = System.Drawing.Color.Lime
        Me.OvalShape5.Location = New System.Drawing.Point(49, 111)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape4
        '
        Me.OvalShape4.FillColor = System.Drawing.Color.Lime
        Me.OvalShape4.Location = New System.Drawing.Point(49, 85)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape3
        '
        Me.OvalShape3.FillColor = System.Drawing.Color.Lime
        Me.OvalShape3.Location = New System.Drawing.Point(49, 59)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape2
        '
        Me.OvalShape2.FillColor = System.Drawing.Color.Lime
        Me.OvalShape2.Location = New System.Drawing.Point(49, 33)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape1
        '
        Me.OvalShape1.FillColor = System.Drawing.Color.Lime
        Me.OvalShape1.Location = New System.Drawing.Point(49, 7)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(14, 14)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(14, 18)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(696, 102)
        Me.TextBox1.TabIndex = 53
        Me.TextBox1.WordWrap = False
        '
        'Bar1
        '
        Me.Bar1.Location = New System.Drawing.Point(367, 205)
        Me.Bar1.Maximum = 263
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(179, 16)
        Me.Bar1.TabIndex = 38
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(367, 148)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(253, 42)
        Me.TrackBar1.TabIndex = 38
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(14, 126)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(123, 290)
        Me.ListBox1.TabIndex = 40
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
    End Sub

End Class
