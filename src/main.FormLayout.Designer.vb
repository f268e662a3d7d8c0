Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer10.Size = New System.Drawing.Size(732, 560)
        Me.ShapeContainer10.TabIndex = 71
        Me.ShapeContainer10.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 664
        Me.LineShape1.X2 = 705
        Me.LineShape1.Y1 = 349
        Me.LineShape1.Y2 = 349
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Set_Com, Me.ToolStripSeparator1, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(870, 43)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Set_Com
        '
        Me.Set_Com.AutoSize = False
        Me.Set_Com.Name = "Set_Com"
        Me.Set_Com.Size = New System.Drawing.Size(70, 21)
        Me.Set_Com.Text = "COM"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 43)
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.NewToolStripButton.Text = "&New map"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.OpenToolStripButton.Text = "&Open map"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.SaveToolStripButton.Text = "&Save map"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 43)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.PasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 43)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 40)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 43)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 643)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(870, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel1.Text = "COM"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(70, 17)
        Me.ToolStripStatusLabel2.Text = "FW:"
        Me.ToolStripStatusLabel2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(75, 17)
        Me.ToolStripStatusLabel3.Text = "SN:"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.ToolTipText = "reading..."
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(60, 17)
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(50, 17)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(50, 17)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel7.Text = "Map from:"
        '
        'Bt_Read
        '
        Me.Bt_Read.Location = New System.Drawing.Point(279, 10)
        Me.Bt_Read.Name = "Bt_Read"
        Me.Bt_Read.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Read.TabIndex = 3
        Me.Bt_Read.Text = "Read"
        Me.Bt_Read.UseVisualStyleBackColor = True
        '
        'Bt_Write
        '
        Me.Bt_Write.Location = New System.Drawing.Point(371, 10)
        Me.Bt_Write.Name = "Bt_Write"
        Me.Bt_Write.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Write.TabIndex = 4
        Me.Bt_Write.Text = "Write"
        Me.Bt_Write.UseVisualStyleBackColor = True
        '
        'Bt_TestUp
        '
        Me.Bt_TestUp.Location = New System.Drawing.Point(665, 10)
        Me.Bt_TestUp.Name = "Bt_TestUp"
        Me.Bt_TestUp.Size = New System.Drawing.Size(75, 23)
        Me.Bt_TestUp.TabIndex = 5
        Me.Bt_TestUp.Text = "Test Up"
        Me.Bt_TestUp.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(787, 609)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Lever"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(791, 274)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "Gear"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM"
        Me.SerialPort1.RtsEnable = True
        '
        'Label02
        '
        Me.Label02.AutoSize = True
        Me.Label02.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label02.Location = New System.Drawing.Point(769, 189)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(81, 90)
        Me.Label02.TabIndex = 50
        Me.Label02.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Bt_TestDown
        '
        Me.Bt_TestDown.Location = New System.Drawing.Point(756, 10)
        Me.Bt_TestDown.Name = "Bt_TestDown"
        Me.Bt_TestDown.Size = New System.Drawing.Size(75, 23)
        Me.Bt_TestDown.TabIndex = 54
        Me.Bt_TestDown.Text = "Test Down"
        Me.Bt_TestDown.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(781, 82)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(50, 16)
        Me.Label71.TabIndex = 66
        Me.Label71.Text = "Map 1"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(785, 157)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(35, 13)
        Me.Label86.TabIndex = 67
        Me.Label86.Text = "Brake"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RectangleShape15
        '
        Me.RectangleShape15.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape15.Location = New System.Drawing.Point(782, 127)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(39, 23)
        '
        'ShapeContainer11
        '
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape15})
        Me.ShapeContainer11.Size = New System.Drawing.Size(870, 665)
        Me.ShapeContainer11.TabIndex = 68
        Me.ShapeContainer11.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(519, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 69
        Me.Button3.Text = "Test"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(212, 66)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(78, 13)
        Me.Label153.TabIndex = 66
        Me.Label153.Text = "Maximum (bar):"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Pump_PressSensVoltSet_MaxBar
        '
        Me.NUD_Pump_PressSensVoltSet_MaxBar.Location = New System.Drawing.Point(294, 64)
        Me.NUD_Pump_PressSensVoltSet_MaxBar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Pump_PressSensVoltSet_MaxBar.Name = "NUD_Pump_PressSensVoltSet_MaxBar"
        Me.NUD_Pump_PressSensVoltSet_MaxBar.Size = New System.Drawing.Size(81, 20)
        Me.NUD_Pump_PressSensVoltSet_MaxBar.TabIndex = 65
        Me.NUD_Pump_PressSensVoltSet_MaxBar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CBX_Setup_Shifting_BlocOutForRevLight
        '
        Me.CBX_Setup_Shifting_BlocOutForRevLight.AutoSize = True
        Me.CBX_Setup_Shifting_BlocOutForRevLight.Location = New System.Drawing.Point(59, 126)
        Me.CBX_Setup_Shifting_BlocOutForRevLight.Name = "CBX_Setup_Shifting_BlocOutForRevLight"
        Me.CBX_Setup_Shifting_BlocOutForRevLight.Size = New System.Drawing.Size(192, 17)
        Me.CBX_Setup_Shifting_BlocOutForRevLight.TabIndex = 65
        Me.CBX_Setup_Shifting_BlocOutForRevLight.Text = "Blocation Output For Reverse Light"
        Me.CBX_Setup_Shifting_BlocOutForRevLight.UseVisualStyleBackColor = True
        '
        'PNL_Pump_AccuPressMon_Min
        '
        Me.PNL_Pump_AccuPressMon_Min.BackColor = System.Drawing.Color.Black
        Me.PNL_Pump_AccuPressMon_Min.Location = New System.Drawing.Point(122, 60)
        Me.PNL_Pump_AccuPressMon_Min.Name = "PNL_Pump_AccuPressMon_Min"
        Me.PNL_Pump_AccuPressMon_Min.Size = New System.Drawing.Size(2, 55)
        Me.PNL_Pump_AccuPressMon_Min.TabIndex = 71
        '
        'PNL_Pump_AccuPressMon_Max
        '
        Me.PNL_Pump_AccuPressMon_Max.BackColor = System.Drawing.Color.Black
        Me.PNL_Pump_AccuPressMon_Max.Location = New System.Drawing.Point(331, 60)
        Me.PNL_Pump_AccuPressMon_Max.Name = "PNL_Pump_AccuPressMon_Max"
        Me.PNL_Pump_AccuPressMon_Max.Size = New System.Drawing.Size(2, 55)
        Me.PNL_Pump_AccuPressMon_Max.TabIndex = 72
        '
        'Vertical_progress_bar1
        '
        Me.Vertical_progress_bar1.Location = New System.Drawing.Point(643, 254)
        Me.Vertical_progress_bar1.Maximum = 255
        Me.Vertical_progress_bar1.Name = "Vertical_progress_bar1"
        Me.Vertical_progress_bar1.Size = New System.Drawing.Size(21, 189)
        Me.Vertical_progress_bar1.TabIndex = 68
        Me.Vertical_progress_bar1.Value = 128
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 665)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Bt_TestDown)
        Me.Controls.Add(Me.Label02)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Bt_TestUp)
        Me.Controls.Add(Me.Bt_Write)
        Me.Controls.Add(Me.Bt_Read)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer11)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ShifBox"
        Me.TabControl1.ResumeLayout(False)
        Me.ShiftUp.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown07D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown04D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown08D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown09D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown16U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown07U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown04U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown08U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown09U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setup.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDown04S, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown02S, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown01S, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown03S, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pump.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.NUD_Pump_PressSensVoltSet_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Pump_PressSensVoltSet_Min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.NUD_Pump_AccuPressSet_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Pump_AccuPressSet_Min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.RPM.ResumeLayout(False)
        Me.RPM.PerformLayout()
        CType(Me.NUD_Rpm_FinalDrive_B_Pinion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_FinalDrive_A_Pinion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBR_Rpm_InputGear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBR_Rpm_InputRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_FinalDrive_B_Gear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_FinalDrive_A_Gear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_7.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_7.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_7_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_7_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_6.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_6.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_6_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_6_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_5.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_5.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_5_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_5_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_4.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_4.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_4_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_4_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_3.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_3.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_3_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_3_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_2.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_2.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_2_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_2_Output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL_Rpm_GearRatio_1.ResumeLayout(False)
        Me.PNL_Rpm_GearRatio_1.PerformLayout()
        CType(Me.NUD_Rpm_GearRatio_1_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_GearRatio_1_Output, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_LimitOnDownshift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_LimitOnUpshift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Rpm_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Monitor.ResumeLayout(False)
        Me.Monitor.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Setup2.ResumeLayout(False)
        Me.Setup2.PerformLayout()
        Me.Test.ResumeLayout(False)
        Me.Test.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.NUD_Pump_PressSensVoltSet_MaxBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
