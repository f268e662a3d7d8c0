Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.CheckBox02D.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox02D.TabIndex = 2
        Me.CheckBox02D.Text = "Paddle active"
        Me.CheckBox02D.UseVisualStyleBackColor = True
        '
        'CheckBox01D
        '
        Me.CheckBox01D.AutoSize = True
        Me.CheckBox01D.Location = New System.Drawing.Point(150, 22)
        Me.CheckBox01D.Name = "CheckBox01D"
        Me.CheckBox01D.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox01D.TabIndex = 0
        Me.CheckBox01D.Text = "Lever active"
        Me.CheckBox01D.UseVisualStyleBackColor = True
        '
        'NumericUpDown01D
        '
        Me.NumericUpDown01D.DecimalPlaces = 2
        Me.NumericUpDown01D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown01D.Location = New System.Drawing.Point(150, 43)
        Me.NumericUpDown01D.Maximum = New Decimal(New Integer() {510, 0, 0, 131072})
        Me.NumericUpDown01D.Name = "NumericUpDown01D"
        Me.NumericUpDown01D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown01D.TabIndex = 1
        Me.NumericUpDown01D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(13, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Shift lever voltage"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(237, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "[V]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown10D
        '
        Me.NumericUpDown10D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10D.Location = New System.Drawing.Point(150, 276)
        Me.NumericUpDown10D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown10D.Name = "NumericUpDown10D"
        Me.NumericUpDown10D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown10D.TabIndex = 11
        Me.NumericUpDown10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Shifting delay"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(13, 281)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(111, 13)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "Clutch output state on"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(237, 122)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "[ms]"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(237, 278)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 13)
        Me.Label32.TabIndex = 35
        Me.Label32.Text = "[ms]"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(237, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(26, 13)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "[ms]"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(13, 149)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 13)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Shifting state on"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown12D
        '
        Me.NumericUpDown12D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown12D.Location = New System.Drawing.Point(150, 355)
        Me.NumericUpDown12D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown12D.Name = "NumericUpDown12D"
        Me.NumericUpDown12D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown12D.TabIndex = 14
        Me.NumericUpDown12D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(13, 359)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 13)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Cutting delay"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(237, 357)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 13)
        Me.Label42.TabIndex = 26
        Me.Label42.Text = "[ms]"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(237, 226)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 13)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "[ms]"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown11D
        '
        Me.NumericUpDown11D.Location = New System.Drawing.Point(150, 302)
        Me.NumericUpDown11D.Name = "NumericUpDown11D"
        Me.NumericUpDown11D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown11D.TabIndex = 12
        Me.NumericUpDown11D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(13, 229)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 13)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Clutch input state on"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(13, 306)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(96, 13)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "Clutch speed open"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown08D
        '
        Me.NumericUpDown08D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown08D.Location = New System.Drawing.Point(150, 224)
        Me.NumericUpDown08D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown08D.Name = "NumericUpDown08D"
        Me.NumericUpDown08D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown08D.TabIndex = 9
        Me.NumericUpDown08D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown09D
        '
        Me.NumericUpDown09D.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown09D.Location = New System.Drawing.Point(150, 250)
        Me.NumericUpDown09D.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown09D.Name = "NumericUpDown09D"
        Me.NumericUpDown09D.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown09D.TabIndex = 10
        Me.NumericUpDown09D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(237, 252)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 13)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "[ms]"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 255)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(98, 13)
        Me.Label47.TabIndex = 21
        Me.Label47.Text = "Clutch output delay"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape13, Me.RectangleShape10, Me.RectangleShape12, Me.RectangleShape11, Me.RectangleShape9})
        Me.ShapeContainer7.Size = New System.Drawing.Size(283, 506)
        Me.ShapeContainer7.TabIndex = 41
        Me.ShapeContainer7.TabStop = False
        '
        'RectangleShape13
        '
        Me.RectangleShape13.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape13.Location = New System.Drawing.Point(109, 397)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape10.Location = New System.Drawing.Point(109, 53)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape12.Location = New System.Drawing.Point(109, 317)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape11.Location = New System.Drawing.Point(109, 161)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape9.Location = New System.Drawing.Point(109, 7)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(28, 12)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox01G)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(605, 133)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(109, 105)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Select Gear"
        '
        'CheckBox01G
        '
        Me.CheckBox01G.AutoSize = True
        Me.CheckBox01G.Location = New System.Drawing.Point(16, 76)
        Me.CheckBox01G.Name = "CheckBox01G"
        Me.CheckBox01G.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox01G.TabIndex = 54
        Me.CheckBox01G.Text = "By gearbox"
        Me.CheckBox01G.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(10, 23)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 13)
        Me.Label59.TabIndex = 53
        Me.Label59.Text = "Different Gear"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(16, 42)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox1.TabIndex = 52
        Me.ComboBox1.Text = "Gear 1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label138)
        Me.GroupBox1.Controls.Add(Me.Label137)
        Me.GroupBox1.Controls.Add(Me.Label136)
        Me.GroupBox1.Controls.Add(Me.Label135)
        Me.GroupBox1.Controls.Add(Me.Label134)
        Me.GroupBox1.Controls.Add(Me.Label133)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown16U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14U)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13U)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown02U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown07U)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown04U)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.CheckBox04U)
        Me.GroupBox1.Controls.Add(Me.CheckBox03U)
        Me.GroupBox1.Controls.Add(Me.CheckBox02U)
        Me.GroupBox1.Controls.Add(Me.CheckBox01U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown01U)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown03U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown10U)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12U)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown11U)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown08U)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown09U)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer6)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 525)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Timing Up "
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(13, 469)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(102, 13)
        Me.Label138.TabIndex = 60
        Me.Label138.Text = "TPS ramp Start (+/-)"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label138.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(13, 441)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(71, 13)
        Me.Label137.TabIndex = 59
        Me.Label137.Text = "TPS ramp Up"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(13, 412)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(73, 13)
        Me.Label136.TabIndex = 58
        Me.Label136.Text = "TPS cut open"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(238, 441)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(26, 13)
        Me.Label135.TabIndex = 57
        Me.Label135.Text = "[ms]"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(238, 468)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(21, 13)
        Me.Label134.TabIndex = 56
        Me.Label134.Text = "[%]"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label134.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(238, 412)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(21, 13)
        Me.Label133.TabIndex = 55
        Me.Label133.Text = "[%]"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown16U
        '
        Me.NumericUpDown16U.Location = New System.Drawing.Point(151, 466)
        Me.NumericUpDown16U.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown16U.Name = "NumericUpDown16U"
        Me.NumericUpDown16U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown16U.TabIndex = 54
        Me.NumericUpDown16U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown16U.Visible = False
        '
        'NumericUpDown15U
        '
        Me.NumericUpDown15U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown15U.Location = New System.Drawing.Point(151, 438)
        Me.NumericUpDown15U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown15U.Name = "NumericUpDown15U"
        Me.NumericUpDown15U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown15U.TabIndex = 53
        Me.NumericUpDown15U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown14U
        '
        Me.NumericUpDown14U.Location = New System.Drawing.Point(151, 410)
        Me.NumericUpDown14U.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown14U.Name = "NumericUpDown14U"
        Me.NumericUpDown14U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown14U.TabIndex = 52
        Me.NumericUpDown14U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(15, 384)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(81, 13)
        Me.Label84.TabIndex = 51
        Me.Label84.Text = "Cutting state on"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(238, 384)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(26, 13)
        Me.Label85.TabIndex = 50
        Me.Label85.Text = "[ms]"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown13U
        '
        Me.NumericUpDown13U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown13U.Location = New System.Drawing.Point(151, 381)
        Me.NumericUpDown13U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown13U.Name = "NumericUpDown13U"
        Me.NumericUpDown13U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown13U.TabIndex = 49
        Me.NumericUpDown13U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(13, 101)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 13)
        Me.Label73.TabIndex = 44
        Me.Label73.Text = "RPM Limit"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label73.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(238, 96)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(43, 13)
        Me.Label72.TabIndex = 43
        Me.Label72.Text = "[ot/min]"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label72.Visible = False
        '
        'NumericUpDown02U
        '
        Me.NumericUpDown02U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown02U.Location = New System.Drawing.Point(151, 94)
        Me.NumericUpDown02U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown02U.Name = "NumericUpDown02U"
        Me.NumericUpDown02U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown02U.TabIndex = 42
        Me.NumericUpDown02U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown02U.Visible = False
        '
        'NumericUpDown07U
        '
        Me.NumericUpDown07U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown07U.Location = New System.Drawing.Point(151, 199)
        Me.NumericUpDown07U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown07U.Name = "NumericUpDown07U"
        Me.NumericUpDown07U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown07U.TabIndex = 8
        Me.NumericUpDown07U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(238, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "[ms]"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 203)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Clutch delay"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown04U
        '
        Me.NumericUpDown04U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown04U.Location = New System.Drawing.Point(151, 146)
        Me.NumericUpDown04U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown04U.Name = "NumericUpDown04U"
        Me.NumericUpDown04U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown04U.TabIndex = 4
        Me.NumericUpDown04U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(238, 306)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "[%]"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox04U
        '
        Me.CheckBox04U.AutoSize = True
        Me.CheckBox04U.Location = New System.Drawing.Point(151, 329)
        Me.CheckBox04U.Name = "CheckBox04U"
        Me.CheckBox04U.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox04U.TabIndex = 13
        Me.CheckBox04U.Text = "Cutting active"
        Me.CheckBox04U.UseVisualStyleBackColor = True
        '
        'CheckBox03U
        '
        Me.CheckBox03U.AutoSize = True
        Me.CheckBox03U.Location = New System.Drawing.Point(151, 176)
        Me.CheckBox03U.Name = "CheckBox03U"
        Me.CheckBox03U.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox03U.TabIndex = 7
        Me.CheckBox03U.Text = "Clutch active"
        Me.CheckBox03U.UseVisualStyleBackColor = True
        '
        'CheckBox02U
        '
        Me.CheckBox02U.AutoSize = True
        Me.CheckBox02U.Location = New System.Drawing.Point(151, 71)
        Me.CheckBox02U.Name = "CheckBox02U"
        Me.CheckBox02U.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox02U.TabIndex = 2
        Me.CheckBox02U.Text = "Paddle active"
        Me.CheckBox02U.UseVisualStyleBackColor = True
        '
        'CheckBox01U
        '
        Me.CheckBox01U.AutoSize = True
        Me.CheckBox01U.Location = New System.Drawing.Point(151, 22)
        Me.CheckBox01U.Name = "CheckBox01U"
        Me.CheckBox01U.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox01U.TabIndex = 0
        Me.CheckBox01U.Text = "Lever active"
        Me.CheckBox01U.UseVisualStyleBackColor = True
        '
        'NumericUpDown01U
        '
        Me.NumericUpDown01U.DecimalPlaces = 2
        Me.NumericUpDown01U.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown01U.Location = New System.Drawing.Point(151, 43)
        Me.NumericUpDown01U.Maximum = New Decimal(New Integer() {510, 0, 0, 131072})
        Me.NumericUpDown01U.Name = "NumericUpDown01U"
        Me.NumericUpDown01U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown01U.TabIndex = 1
        Me.NumericUpDown01U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "Shift lever voltage"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(238, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 13)
        Me.Label23.TabIndex = 38
        Me.Label23.Text = "[V]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown03U
        '
        Me.NumericUpDown03U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown03U.Location = New System.Drawing.Point(151, 120)
        Me.NumericUpDown03U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown03U.Name = "NumericUpDown03U"
        Me.NumericUpDown03U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown03U.TabIndex = 3
        Me.NumericUpDown03U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown10U
        '
        Me.NumericUpDown10U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10U.Location = New System.Drawing.Point(151, 277)
        Me.NumericUpDown10U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown10U.Name = "NumericUpDown10U"
        Me.NumericUpDown10U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown10U.TabIndex = 11
        Me.NumericUpDown10U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Shifting delay"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 279)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Clutch output state on"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(238, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "[ms]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(238, 279)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 13)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "[ms]"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(238, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "[ms]"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Shifting state on"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown12U
        '
        Me.NumericUpDown12U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown12U.Location = New System.Drawing.Point(151, 352)
        Me.NumericUpDown12U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown12U.Name = "NumericUpDown12U"
        Me.NumericUpDown12U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown12U.TabIndex = 14
        Me.NumericUpDown12U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Cutting delay"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(238, 358)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "[ms]"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(238, 227)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "[ms]"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown11U
        '
        Me.NumericUpDown11U.Location = New System.Drawing.Point(151, 303)
        Me.NumericUpDown11U.Name = "NumericUpDown11U"
        Me.NumericUpDown11U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown11U.TabIndex = 12
        Me.NumericUpDown11U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 228)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Clutch input state on"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 305)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Clutch speed open"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NumericUpDown08U
        '
        Me.NumericUpDown08U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown08U.Location = New System.Drawing.Point(151, 225)
        Me.NumericUpDown08U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown08U.Name = "NumericUpDown08U"
        Me.NumericUpDown08U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown08U.TabIndex = 9
        Me.NumericUpDown08U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown09U
        '
        Me.NumericUpDown09U.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown09U.Location = New System.Drawing.Point(151, 251)
        Me.NumericUpDown09U.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown09U.Name = "NumericUpDown09U"
        Me.NumericUpDown09U.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown09U.TabIndex = 10
        Me.NumericUpDown09U.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(238, 253)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "[ms]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 254)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Clutch output delay"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5})
        Me.ShapeContainer6.Size = New System.Drawing.Size(283, 506)
        Me.ShapeContainer6.TabIndex = 41
        Me.ShapeContainer6.TabStop = False
        '
        'RectangleShape8
        '
        Me.RectangleShape8.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape8.Location = New System.Drawing.Point(111, 318)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape7.Location = New System.Drawing.Point(110, 161)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape6.Location = New System.Drawing.Point(110, 56)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(28, 12)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.Location = New System.Drawing.Point(110, 7)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(28, 12)
        '
        'Setup
        '
        Me.Setup.Controls.Add(Me.Bt_Uploader)
        Me.Setup.Controls.Add(Me.GroupBox8)
        Me.Setup.Controls.Add(Me.GroupBox14)
        Me.Setup.Controls.Add(Me.GroupBox19)
        Me.Setup.Controls.Add(Me.GroupBox12)
        Me.Setup.Controls.Add(Me.GroupBox11)
        Me.Setup.Controls.Add(Me.GroupBox10)
        Me.Setup.Controls.Add(Me.Bt_ResetDevice)
        Me.Setup.Controls.Add(Me.GroupBox7)
        Me.Setup.Controls.Add(Me.GroupBox6)
        Me.Setup.Controls.Add(Me.GroupBox4)
        Me.Setup.Location = New System.Drawing.Point(4, 22)
        Me.Setup.Name = "Setup"
        Me.Setup.Size = New System.Drawing.Size(732, 560)
        Me.Setup.TabIndex = 2
        Me.Setup.Text = "Setup"
        Me.Setup.UseVisualStyleBackColor = True
        '
        'Bt_Uploader
        '
        Me.Bt_Uploader.Location = New System.Drawing.Point(487, 523)
        Me.Bt_Uploader.Name = "Bt_Uploader"
        Me.Bt_Uploader.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Uploader.TabIndex = 65
        Me.Bt_Uploader.Text = "Uploader"
        Me.Bt_Uploader.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label141)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown04S)
        Me.GroupBox8.Controls.Add(Me.CheckBox18S)
        Me.GroupBox8.Location = New System.Drawing.Point(487, 426)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(219, 83)
        Me.GroupBox8.TabIndex = 70
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Display Type"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(20, 48)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(60, 13)
        Me.Label141.TabIndex = 65
        Me.Label141.Text = "RPM Light:"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown04S
        '
        Me.NumericUpDown04S.Location = New System.Drawing.Point(88, 46)
        Me.NumericUpDown04S.Maximum = New Decimal(New Integer() {22000, 0, 0, 0})
        Me.NumericUpDown04S.Name = "NumericUpDown04S"
        Me.NumericUpDown04S.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown04S.TabIndex = 64
        Me.NumericUpDown04S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox18S
        '
        Me.CheckBox18S.AutoSize = True
        Me.CheckBox18S.Location = New System.Drawing.Point(23, 21)
        Me.CheckBox18S.Name = "CheckBox18S"
        Me.CheckBox18S.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox18S.TabIndex = 61
        Me.CheckBox18S.Text = "Use R5 Display"
        Me.CheckBox18S.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox16S)
        Me.GroupBox14.Location = New System.Drawing.Point(487, 363)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(219, 56)
        Me.GroupBox14.TabIndex = 69
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Setting Maps"
        '
        'CheckBox16S
        '
        Me.CheckBox16S.AutoSize = True
        Me.CheckBox16S.Location = New System.Drawing.Point(23, 25)
        Me.CheckBox16S.Name = "CheckBox16S"
        Me.CheckBox16S.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox16S.TabIndex = 61
        Me.CheckBox16S.Text = "Use Only Map 1"
        Me.CheckBox16S.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label91)
        Me.GroupBox19.Controls.Add(Me.ProgressBar1)
        Me.GroupBox19.Controls.Add(Me.Label90)
        Me.GroupBox19.Controls.Add(Me.Label89)
        Me.GroupBox19.Controls.Add(Me.BT_Set100)
        Me.GroupBox19.Controls.Add(Me.BT_Set0)
        Me.GroupBox19.Controls.Add(Me.Label87)
        Me.GroupBox19.Controls.Add(Me.Label88)
        Me.GroupBox19.Location = New System.Drawing.Point(487, 209)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(219, 148)
        Me.GroupBox19.TabIndex = 68
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Setting TPS"
    End Sub

End Class
