Imports System.Math
Imports System.Environment
Imports System.Threading

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "Inizializzazione form principale"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'LBL_Rpm_GearRatio_7_Ratio
        '
        Me.LBL_Rpm_GearRatio_7_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_7_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_7_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_7_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(7, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(13, 13)
        Me.Label170.TabIndex = 57
        Me.Label170.Text = "7"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_7_B
        '
        Me.RBN_Rpm_GearRatio_7_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_7_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_7_B.Name = "RBN_Rpm_GearRatio_7_B"
        Me.RBN_Rpm_GearRatio_7_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_7_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_7_B.TabStop = True
        Me.RBN_Rpm_GearRatio_7_B.Text = "B"
        Me.RBN_Rpm_GearRatio_7_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_7_Input
        '
        Me.NUD_Rpm_GearRatio_7_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_7_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_7_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_7_Input.Name = "NUD_Rpm_GearRatio_7_Input"
        Me.NUD_Rpm_GearRatio_7_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_7_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_7_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_7_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_7_A
        '
        Me.RBN_Rpm_GearRatio_7_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_7_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_7_A.Name = "RBN_Rpm_GearRatio_7_A"
        Me.RBN_Rpm_GearRatio_7_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_7_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_7_A.TabStop = True
        Me.RBN_Rpm_GearRatio_7_A.Text = "A"
        Me.RBN_Rpm_GearRatio_7_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_7_Output
        '
        Me.NUD_Rpm_GearRatio_7_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_7_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_7_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_7_Output.Name = "NUD_Rpm_GearRatio_7_Output"
        Me.NUD_Rpm_GearRatio_7_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_7_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_7_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_7_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_6
        '
        Me.PNL_Rpm_GearRatio_6.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.LBL_Rpm_GearRatio_6_Total)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.LBL_Rpm_GearRatio_6_Ratio)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.Label169)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.RBN_Rpm_GearRatio_6_B)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.NUD_Rpm_GearRatio_6_Input)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.RBN_Rpm_GearRatio_6_A)
        Me.PNL_Rpm_GearRatio_6.Controls.Add(Me.NUD_Rpm_GearRatio_6_Output)
        Me.PNL_Rpm_GearRatio_6.Location = New System.Drawing.Point(24, 221)
        Me.PNL_Rpm_GearRatio_6.Name = "PNL_Rpm_GearRatio_6"
        Me.PNL_Rpm_GearRatio_6.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_6.TabIndex = 100
        '
        'LBL_Rpm_GearRatio_6_Total
        '
        Me.LBL_Rpm_GearRatio_6_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_6_Total.Location = New System.Drawing.Point(348, 8)
        Me.LBL_Rpm_GearRatio_6_Total.Name = "LBL_Rpm_GearRatio_6_Total"
        Me.LBL_Rpm_GearRatio_6_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_6_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_6_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_6_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_6_Ratio
        '
        Me.LBL_Rpm_GearRatio_6_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_6_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_6_Ratio.Name = "LBL_Rpm_GearRatio_6_Ratio"
        Me.LBL_Rpm_GearRatio_6_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_6_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_6_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_6_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(7, 8)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(13, 13)
        Me.Label169.TabIndex = 57
        Me.Label169.Text = "6"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_6_B
        '
        Me.RBN_Rpm_GearRatio_6_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_6_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_6_B.Name = "RBN_Rpm_GearRatio_6_B"
        Me.RBN_Rpm_GearRatio_6_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_6_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_6_B.TabStop = True
        Me.RBN_Rpm_GearRatio_6_B.Text = "B"
        Me.RBN_Rpm_GearRatio_6_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_6_Input
        '
        Me.NUD_Rpm_GearRatio_6_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_6_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_6_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_6_Input.Name = "NUD_Rpm_GearRatio_6_Input"
        Me.NUD_Rpm_GearRatio_6_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_6_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_6_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_6_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_6_A
        '
        Me.RBN_Rpm_GearRatio_6_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_6_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_6_A.Name = "RBN_Rpm_GearRatio_6_A"
        Me.RBN_Rpm_GearRatio_6_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_6_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_6_A.TabStop = True
        Me.RBN_Rpm_GearRatio_6_A.Text = "A"
        Me.RBN_Rpm_GearRatio_6_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_6_Output
        '
        Me.NUD_Rpm_GearRatio_6_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_6_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_6_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_6_Output.Name = "NUD_Rpm_GearRatio_6_Output"
        Me.NUD_Rpm_GearRatio_6_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_6_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_6_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_6_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_5
        '
        Me.PNL_Rpm_GearRatio_5.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.LBL_Rpm_GearRatio_5_Total)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.LBL_Rpm_GearRatio_5_Ratio)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.Label168)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.RBN_Rpm_GearRatio_5_B)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.NUD_Rpm_GearRatio_5_Input)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.RBN_Rpm_GearRatio_5_A)
        Me.PNL_Rpm_GearRatio_5.Controls.Add(Me.NUD_Rpm_GearRatio_5_Output)
        Me.PNL_Rpm_GearRatio_5.Location = New System.Drawing.Point(24, 192)
        Me.PNL_Rpm_GearRatio_5.Name = "PNL_Rpm_GearRatio_5"
        Me.PNL_Rpm_GearRatio_5.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_5.TabIndex = 99
        '
        'LBL_Rpm_GearRatio_5_Total
        '
        Me.LBL_Rpm_GearRatio_5_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_5_Total.Location = New System.Drawing.Point(348, 8)
        Me.LBL_Rpm_GearRatio_5_Total.Name = "LBL_Rpm_GearRatio_5_Total"
        Me.LBL_Rpm_GearRatio_5_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_5_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_5_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_5_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_5_Ratio
        '
        Me.LBL_Rpm_GearRatio_5_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_5_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_5_Ratio.Name = "LBL_Rpm_GearRatio_5_Ratio"
        Me.LBL_Rpm_GearRatio_5_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_5_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_5_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_5_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(7, 8)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(13, 13)
        Me.Label168.TabIndex = 57
        Me.Label168.Text = "5"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_5_B
        '
        Me.RBN_Rpm_GearRatio_5_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_5_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_5_B.Name = "RBN_Rpm_GearRatio_5_B"
        Me.RBN_Rpm_GearRatio_5_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_5_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_5_B.TabStop = True
        Me.RBN_Rpm_GearRatio_5_B.Text = "B"
        Me.RBN_Rpm_GearRatio_5_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_5_Input
        '
        Me.NUD_Rpm_GearRatio_5_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_5_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_5_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_5_Input.Name = "NUD_Rpm_GearRatio_5_Input"
        Me.NUD_Rpm_GearRatio_5_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_5_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_5_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_5_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_5_A
        '
        Me.RBN_Rpm_GearRatio_5_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_5_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_5_A.Name = "RBN_Rpm_GearRatio_5_A"
        Me.RBN_Rpm_GearRatio_5_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_5_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_5_A.TabStop = True
        Me.RBN_Rpm_GearRatio_5_A.Text = "A"
        Me.RBN_Rpm_GearRatio_5_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_5_Output
        '
        Me.NUD_Rpm_GearRatio_5_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_5_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_5_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_5_Output.Name = "NUD_Rpm_GearRatio_5_Output"
        Me.NUD_Rpm_GearRatio_5_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_5_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_5_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_5_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_4
        '
        Me.PNL_Rpm_GearRatio_4.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.LBL_Rpm_GearRatio_4_Total)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.LBL_Rpm_GearRatio_4_Ratio)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.Label167)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.RBN_Rpm_GearRatio_4_B)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.NUD_Rpm_GearRatio_4_Input)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.RBN_Rpm_GearRatio_4_A)
        Me.PNL_Rpm_GearRatio_4.Controls.Add(Me.NUD_Rpm_GearRatio_4_Output)
        Me.PNL_Rpm_GearRatio_4.Location = New System.Drawing.Point(24, 164)
        Me.PNL_Rpm_GearRatio_4.Name = "PNL_Rpm_GearRatio_4"
        Me.PNL_Rpm_GearRatio_4.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_4.TabIndex = 98
        '
        'LBL_Rpm_GearRatio_4_Total
        '
        Me.LBL_Rpm_GearRatio_4_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_4_Total.Location = New System.Drawing.Point(348, 8)
        Me.LBL_Rpm_GearRatio_4_Total.Name = "LBL_Rpm_GearRatio_4_Total"
        Me.LBL_Rpm_GearRatio_4_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_4_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_4_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_4_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_4_Ratio
        '
        Me.LBL_Rpm_GearRatio_4_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_4_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_4_Ratio.Name = "LBL_Rpm_GearRatio_4_Ratio"
        Me.LBL_Rpm_GearRatio_4_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_4_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_4_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_4_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(7, 8)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(13, 13)
        Me.Label167.TabIndex = 57
        Me.Label167.Text = "4"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_4_B
        '
        Me.RBN_Rpm_GearRatio_4_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_4_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_4_B.Name = "RBN_Rpm_GearRatio_4_B"
        Me.RBN_Rpm_GearRatio_4_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_4_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_4_B.TabStop = True
        Me.RBN_Rpm_GearRatio_4_B.Text = "B"
        Me.RBN_Rpm_GearRatio_4_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_4_Input
        '
        Me.NUD_Rpm_GearRatio_4_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_4_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_4_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_4_Input.Name = "NUD_Rpm_GearRatio_4_Input"
        Me.NUD_Rpm_GearRatio_4_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_4_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_4_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_4_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_4_A
        '
        Me.RBN_Rpm_GearRatio_4_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_4_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_4_A.Name = "RBN_Rpm_GearRatio_4_A"
        Me.RBN_Rpm_GearRatio_4_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_4_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_4_A.TabStop = True
        Me.RBN_Rpm_GearRatio_4_A.Text = "A"
        Me.RBN_Rpm_GearRatio_4_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_4_Output
        '
        Me.NUD_Rpm_GearRatio_4_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_4_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_4_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_4_Output.Name = "NUD_Rpm_GearRatio_4_Output"
        Me.NUD_Rpm_GearRatio_4_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_4_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_4_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_4_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_3
        '
        Me.PNL_Rpm_GearRatio_3.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.LBL_Rpm_GearRatio_3_Total)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.LBL_Rpm_GearRatio_3_Ratio)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.Label166)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.RBN_Rpm_GearRatio_3_B)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.NUD_Rpm_GearRatio_3_Input)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.RBN_Rpm_GearRatio_3_A)
        Me.PNL_Rpm_GearRatio_3.Controls.Add(Me.NUD_Rpm_GearRatio_3_Output)
        Me.PNL_Rpm_GearRatio_3.Location = New System.Drawing.Point(24, 135)
        Me.PNL_Rpm_GearRatio_3.Name = "PNL_Rpm_GearRatio_3"
        Me.PNL_Rpm_GearRatio_3.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_3.TabIndex = 97
        '
        'LBL_Rpm_GearRatio_3_Total
        '
        Me.LBL_Rpm_GearRatio_3_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_3_Total.Location = New System.Drawing.Point(348, 8)
        Me.LBL_Rpm_GearRatio_3_Total.Name = "LBL_Rpm_GearRatio_3_Total"
        Me.LBL_Rpm_GearRatio_3_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_3_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_3_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_3_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_3_Ratio
        '
        Me.LBL_Rpm_GearRatio_3_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_3_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_3_Ratio.Name = "LBL_Rpm_GearRatio_3_Ratio"
        Me.LBL_Rpm_GearRatio_3_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_3_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_3_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_3_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(7, 8)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(13, 13)
        Me.Label166.TabIndex = 57
        Me.Label166.Text = "3"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_3_B
        '
        Me.RBN_Rpm_GearRatio_3_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_3_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_3_B.Name = "RBN_Rpm_GearRatio_3_B"
        Me.RBN_Rpm_GearRatio_3_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_3_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_3_B.TabStop = True
        Me.RBN_Rpm_GearRatio_3_B.Text = "B"
        Me.RBN_Rpm_GearRatio_3_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_3_Input
        '
        Me.NUD_Rpm_GearRatio_3_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_3_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_3_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_3_Input.Name = "NUD_Rpm_GearRatio_3_Input"
        Me.NUD_Rpm_GearRatio_3_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_3_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_3_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_3_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_3_A
        '
        Me.RBN_Rpm_GearRatio_3_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_3_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_3_A.Name = "RBN_Rpm_GearRatio_3_A"
        Me.RBN_Rpm_GearRatio_3_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_3_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_3_A.TabStop = True
        Me.RBN_Rpm_GearRatio_3_A.Text = "A"
        Me.RBN_Rpm_GearRatio_3_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_3_Output
        '
        Me.NUD_Rpm_GearRatio_3_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_3_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_3_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_3_Output.Name = "NUD_Rpm_GearRatio_3_Output"
        Me.NUD_Rpm_GearRatio_3_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_3_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_3_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_3_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_2
        '
        Me.PNL_Rpm_GearRatio_2.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.LBL_Rpm_GearRatio_2_Total)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.LBL_Rpm_GearRatio_2_Ratio)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.Label165)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.RBN_Rpm_GearRatio_2_B)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.NUD_Rpm_GearRatio_2_Input)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.RBN_Rpm_GearRatio_2_A)
        Me.PNL_Rpm_GearRatio_2.Controls.Add(Me.NUD_Rpm_GearRatio_2_Output)
        Me.PNL_Rpm_GearRatio_2.Location = New System.Drawing.Point(24, 107)
        Me.PNL_Rpm_GearRatio_2.Name = "PNL_Rpm_GearRatio_2"
        Me.PNL_Rpm_GearRatio_2.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_2.TabIndex = 96
        '
        'LBL_Rpm_GearRatio_2_Total
        '
        Me.LBL_Rpm_GearRatio_2_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_2_Total.Location = New System.Drawing.Point(348, 7)
        Me.LBL_Rpm_GearRatio_2_Total.Name = "LBL_Rpm_GearRatio_2_Total"
        Me.LBL_Rpm_GearRatio_2_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_2_Total.TabIndex = 97
        Me.LBL_Rpm_GearRatio_2_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_2_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_2_Ratio
        '
        Me.LBL_Rpm_GearRatio_2_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_2_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_2_Ratio.Name = "LBL_Rpm_GearRatio_2_Ratio"
        Me.LBL_Rpm_GearRatio_2_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_2_Ratio.TabIndex = 96
        Me.LBL_Rpm_GearRatio_2_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_2_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(7, 8)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(13, 13)
        Me.Label165.TabIndex = 57
        Me.Label165.Text = "2"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_2_B
        '
        Me.RBN_Rpm_GearRatio_2_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_2_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_2_B.Name = "RBN_Rpm_GearRatio_2_B"
        Me.RBN_Rpm_GearRatio_2_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_2_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_2_B.TabStop = True
        Me.RBN_Rpm_GearRatio_2_B.Text = "B"
        Me.RBN_Rpm_GearRatio_2_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_2_Input
        '
        Me.NUD_Rpm_GearRatio_2_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_2_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_2_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_2_Input.Name = "NUD_Rpm_GearRatio_2_Input"
        Me.NUD_Rpm_GearRatio_2_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_2_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_2_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_2_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_2_A
        '
        Me.RBN_Rpm_GearRatio_2_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_2_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_2_A.Name = "RBN_Rpm_GearRatio_2_A"
        Me.RBN_Rpm_GearRatio_2_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_2_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_2_A.TabStop = True
        Me.RBN_Rpm_GearRatio_2_A.Text = "A"
        Me.RBN_Rpm_GearRatio_2_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_2_Output
        '
        Me.NUD_Rpm_GearRatio_2_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_2_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_2_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_2_Output.Name = "NUD_Rpm_GearRatio_2_Output"
        Me.NUD_Rpm_GearRatio_2_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_2_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_2_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_2_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PNL_Rpm_GearRatio_1
        '
        Me.PNL_Rpm_GearRatio_1.BackColor = System.Drawing.SystemColors.Control
        Me.PNL_Rpm_GearRatio_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.LBL_Rpm_GearRatio_1_Total)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.LBL_Rpm_GearRatio_1_Ratio)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.LBL_Rpm_GearRatio_1)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.RBN_Rpm_GearRatio_1_B)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.NUD_Rpm_GearRatio_1_Input)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.RBN_Rpm_GearRatio_1_A)
        Me.PNL_Rpm_GearRatio_1.Controls.Add(Me.NUD_Rpm_GearRatio_1_Output)
        Me.PNL_Rpm_GearRatio_1.Location = New System.Drawing.Point(24, 78)
        Me.PNL_Rpm_GearRatio_1.Name = "PNL_Rpm_GearRatio_1"
        Me.PNL_Rpm_GearRatio_1.Size = New System.Drawing.Size(430, 30)
        Me.PNL_Rpm_GearRatio_1.TabIndex = 95
        '
        'LBL_Rpm_GearRatio_1_Total
        '
        Me.LBL_Rpm_GearRatio_1_Total.AutoSize = True
        Me.LBL_Rpm_GearRatio_1_Total.Location = New System.Drawing.Point(348, 7)
        Me.LBL_Rpm_GearRatio_1_Total.Name = "LBL_Rpm_GearRatio_1_Total"
        Me.LBL_Rpm_GearRatio_1_Total.Size = New System.Drawing.Size(40, 13)
        Me.LBL_Rpm_GearRatio_1_Total.TabIndex = 96
        Me.LBL_Rpm_GearRatio_1_Total.Text = "Total ="
        Me.LBL_Rpm_GearRatio_1_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_1_Ratio
        '
        Me.LBL_Rpm_GearRatio_1_Ratio.AutoSize = True
        Me.LBL_Rpm_GearRatio_1_Ratio.Location = New System.Drawing.Point(167, 8)
        Me.LBL_Rpm_GearRatio_1_Ratio.Name = "LBL_Rpm_GearRatio_1_Ratio"
        Me.LBL_Rpm_GearRatio_1_Ratio.Size = New System.Drawing.Size(41, 13)
        Me.LBL_Rpm_GearRatio_1_Ratio.TabIndex = 95
        Me.LBL_Rpm_GearRatio_1_Ratio.Text = "Ratio ="
        Me.LBL_Rpm_GearRatio_1_Ratio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_GearRatio_1
        '
        Me.LBL_Rpm_GearRatio_1.AutoSize = True
        Me.LBL_Rpm_GearRatio_1.Location = New System.Drawing.Point(7, 8)
        Me.LBL_Rpm_GearRatio_1.Name = "LBL_Rpm_GearRatio_1"
        Me.LBL_Rpm_GearRatio_1.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Rpm_GearRatio_1.TabIndex = 57
        Me.LBL_Rpm_GearRatio_1.Text = "1"
        Me.LBL_Rpm_GearRatio_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBN_Rpm_GearRatio_1_B
        '
        Me.RBN_Rpm_GearRatio_1_B.AutoSize = True
        Me.RBN_Rpm_GearRatio_1_B.Location = New System.Drawing.Point(301, 6)
        Me.RBN_Rpm_GearRatio_1_B.Name = "RBN_Rpm_GearRatio_1_B"
        Me.RBN_Rpm_GearRatio_1_B.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_1_B.TabIndex = 94
        Me.RBN_Rpm_GearRatio_1_B.TabStop = True
        Me.RBN_Rpm_GearRatio_1_B.Text = "B"
        Me.RBN_Rpm_GearRatio_1_B.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_1_Input
        '
        Me.NUD_Rpm_GearRatio_1_Input.Location = New System.Drawing.Point(33, 5)
        Me.NUD_Rpm_GearRatio_1_Input.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_1_Input.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_1_Input.Name = "NUD_Rpm_GearRatio_1_Input"
        Me.NUD_Rpm_GearRatio_1_Input.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_1_Input.TabIndex = 63
        Me.NUD_Rpm_GearRatio_1_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_1_Input.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RBN_Rpm_GearRatio_1_A
        '
        Me.RBN_Rpm_GearRatio_1_A.AutoSize = True
        Me.RBN_Rpm_GearRatio_1_A.Location = New System.Drawing.Point(262, 6)
        Me.RBN_Rpm_GearRatio_1_A.Name = "RBN_Rpm_GearRatio_1_A"
        Me.RBN_Rpm_GearRatio_1_A.Size = New System.Drawing.Size(32, 17)
        Me.RBN_Rpm_GearRatio_1_A.TabIndex = 93
        Me.RBN_Rpm_GearRatio_1_A.TabStop = True
        Me.RBN_Rpm_GearRatio_1_A.Text = "A"
        Me.RBN_Rpm_GearRatio_1_A.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_GearRatio_1_Output
        '
        Me.NUD_Rpm_GearRatio_1_Output.Location = New System.Drawing.Point(99, 5)
        Me.NUD_Rpm_GearRatio_1_Output.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_1_Output.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Rpm_GearRatio_1_Output.Name = "NUD_Rpm_GearRatio_1_Output"
        Me.NUD_Rpm_GearRatio_1_Output.Size = New System.Drawing.Size(60, 20)
        Me.NUD_Rpm_GearRatio_1_Output.TabIndex = 70
        Me.NUD_Rpm_GearRatio_1_Output.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_GearRatio_1_Output.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(291, 59)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(57, 13)
        Me.Label164.TabIndex = 92
        Me.Label164.Text = "Final Drive"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_FinalDrive_B
        '
        Me.LBL_Rpm_FinalDrive_B.AutoSize = True
        Me.LBL_Rpm_FinalDrive_B.Location = New System.Drawing.Point(30, 388)
        Me.LBL_Rpm_FinalDrive_B.Name = "LBL_Rpm_FinalDrive_B"
        Me.LBL_Rpm_FinalDrive_B.Size = New System.Drawing.Size(14, 13)
        Me.LBL_Rpm_FinalDrive_B.TabIndex = 91
        Me.LBL_Rpm_FinalDrive_B.Text = "B"
        Me.LBL_Rpm_FinalDrive_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Rpm_FinalDrive_A
        '
        Me.LBL_Rpm_FinalDrive_A.AutoSize = True
        Me.LBL_Rpm_FinalDrive_A.Location = New System.Drawing.Point(30, 362)
        Me.LBL_Rpm_FinalDrive_A.Name = "LBL_Rpm_FinalDrive_A"
        Me.LBL_Rpm_FinalDrive_A.Size = New System.Drawing.Size(14, 13)
        Me.LBL_Rpm_FinalDrive_A.TabIndex = 90
        Me.LBL_Rpm_FinalDrive_A.Text = "A"
        Me.LBL_Rpm_FinalDrive_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label161.Location = New System.Drawing.Point(72, 306)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(83, 20)
        Me.Label161.TabIndex = 87
        Me.Label161.Text = "Final Drive"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Rpm_LimitOnDownshift
        '
        Me.NUD_Rpm_LimitOnDownshift.Location = New System.Drawing.Point(624, 118)
        Me.NUD_Rpm_LimitOnDownshift.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Rpm_LimitOnDownshift.Name = "NUD_Rpm_LimitOnDownshift"
        Me.NUD_Rpm_LimitOnDownshift.Size = New System.Drawing.Size(69, 20)
        Me.NUD_Rpm_LimitOnDownshift.TabIndex = 86
        Me.NUD_Rpm_LimitOnDownshift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(487, 120)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(131, 13)
        Me.Label160.TabIndex = 85
        Me.Label160.Text = "Limit On Downshift [RPM]:"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBX_Rpm_AutomaticUpshiftActive
        '
        Me.CBX_Rpm_AutomaticUpshiftActive.AutoSize = True
        Me.CBX_Rpm_AutomaticUpshiftActive.Location = New System.Drawing.Point(490, 210)
        Me.CBX_Rpm_AutomaticUpshiftActive.Name = "CBX_Rpm_AutomaticUpshiftActive"
        Me.CBX_Rpm_AutomaticUpshiftActive.Size = New System.Drawing.Size(142, 17)
        Me.CBX_Rpm_AutomaticUpshiftActive.TabIndex = 84
        Me.CBX_Rpm_AutomaticUpshiftActive.Text = "Automatic Upshift Active"
        Me.CBX_Rpm_AutomaticUpshiftActive.UseVisualStyleBackColor = True
        Me.CBX_Rpm_AutomaticUpshiftActive.Visible = False
        '
        'CBX_Rpm_AutomaticDownshiftActive
        '
        Me.CBX_Rpm_AutomaticDownshiftActive.AutoSize = True
        Me.CBX_Rpm_AutomaticDownshiftActive.Location = New System.Drawing.Point(490, 184)
        Me.CBX_Rpm_AutomaticDownshiftActive.Name = "CBX_Rpm_AutomaticDownshiftActive"
        Me.CBX_Rpm_AutomaticDownshiftActive.Size = New System.Drawing.Size(156, 17)
        Me.CBX_Rpm_AutomaticDownshiftActive.TabIndex = 83
        Me.CBX_Rpm_AutomaticDownshiftActive.Text = "Automatic Downshift Active"
        Me.CBX_Rpm_AutomaticDownshiftActive.UseVisualStyleBackColor = True
        Me.CBX_Rpm_AutomaticDownshiftActive.Visible = False
        '
        'NUD_Rpm_LimitOnUpshift
        '
        Me.NUD_Rpm_LimitOnUpshift.Location = New System.Drawing.Point(624, 150)
        Me.NUD_Rpm_LimitOnUpshift.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Rpm_LimitOnUpshift.Name = "NUD_Rpm_LimitOnUpshift"
        Me.NUD_Rpm_LimitOnUpshift.Size = New System.Drawing.Size(69, 20)
        Me.NUD_Rpm_LimitOnUpshift.TabIndex = 82
        Me.NUD_Rpm_LimitOnUpshift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_LimitOnUpshift.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(487, 152)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(117, 13)
        Me.Label159.TabIndex = 81
        Me.Label159.Text = "Limit On Upshift [RPM]:"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label159.Visible = False
        '
        'CBX_Rpm_RPMDownshiftLimiterActive
        '
        Me.CBX_Rpm_RPMDownshiftLimiterActive.AutoSize = True
        Me.CBX_Rpm_RPMDownshiftLimiterActive.Location = New System.Drawing.Point(490, 91)
        Me.CBX_Rpm_RPMDownshiftLimiterActive.Name = "CBX_Rpm_RPMDownshiftLimiterActive"
        Me.CBX_Rpm_RPMDownshiftLimiterActive.Size = New System.Drawing.Size(166, 17)
        Me.CBX_Rpm_RPMDownshiftLimiterActive.TabIndex = 80
        Me.CBX_Rpm_RPMDownshiftLimiterActive.Text = "RPM Downshift Limiter Active"
        Me.CBX_Rpm_RPMDownshiftLimiterActive.UseVisualStyleBackColor = True
        '
        'NUD_Rpm_Time
        '
        Me.NUD_Rpm_Time.Location = New System.Drawing.Point(548, 62)
        Me.NUD_Rpm_Time.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUD_Rpm_Time.Name = "NUD_Rpm_Time"
        Me.NUD_Rpm_Time.Size = New System.Drawing.Size(69, 20)
        Me.NUD_Rpm_Time.TabIndex = 79
        Me.NUD_Rpm_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Rpm_Time.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(487, 64)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(55, 13)
        Me.Label158.TabIndex = 78
        Me.Label158.Text = "Time [ms]:"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label158.Visible = False
        '
        'CBX_Rpm_PaddleIgnotationActive
        '
        Me.CBX_Rpm_PaddleIgnotationActive.AutoSize = True
        Me.CBX_Rpm_PaddleIgnotationActive.Location = New System.Drawing.Point(490, 33)
        Me.CBX_Rpm_PaddleIgnotationActive.Name = "CBX_Rpm_PaddleIgnotationActive"
        Me.CBX_Rpm_PaddleIgnotationActive.Size = New System.Drawing.Size(142, 17)
        Me.CBX_Rpm_PaddleIgnotationActive.TabIndex = 77
        Me.CBX_Rpm_PaddleIgnotationActive.Text = "Paddle Ignoration Active"
        Me.CBX_Rpm_PaddleIgnotationActive.UseVisualStyleBackColor = True
        Me.CBX_Rpm_PaddleIgnotationActive.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(130, 59)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(39, 13)
        Me.Label157.TabIndex = 76
        Me.Label157.Text = "Output"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(73, 59)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(31, 13)
        Me.Label156.TabIndex = 69
        Me.Label156.Text = "Input"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(21, 59)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(30, 13)
        Me.Label145.TabIndex = 56
        Me.Label145.Text = "Gear"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label144.Location = New System.Drawing.Point(72, 29)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(87, 20)
        Me.Label144.TabIndex = 55
        Me.Label144.Text = "Gear Ratio"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Monitor
        '
        Me.Monitor.Controls.Add(Me.Label143)
        Me.Monitor.Controls.Add(Me.GroupBox9)
        Me.Monitor.Controls.Add(Me.CheckBox1)
        Me.Monitor.Controls.Add(Me.GroupBox23)
        Me.Monitor.Controls.Add(Me.GroupBox22)
        Me.Monitor.Controls.Add(Me.GroupBox16)
        Me.Monitor.Location = New System.Drawing.Point(4, 22)
        Me.Monitor.Name = "Monitor"
        Me.Monitor.Size = New System.Drawing.Size(732, 560)
        Me.Monitor.TabIndex = 5
        Me.Monitor.Text = "Monitor"
        Me.Monitor.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(16, 526)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(25, 13)
        Me.Label143.TabIndex = 72
        Me.Label143.Text = "------"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label143.Visible = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label146)
        Me.GroupBox9.Controls.Add(Me.Label151)
        Me.GroupBox9.Controls.Add(Me.Label152)
        Me.GroupBox9.Controls.Add(Me.Label154)
        Me.GroupBox9.Location = New System.Drawing.Point(19, 247)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(173, 217)
        Me.GroupBox9.TabIndex = 67
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Output analog monitor"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(15, 29)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(37, 13)
        Me.Label146.TabIndex = 59
        Me.Label146.Text = "TPS1:"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(15, 50)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(37, 13)
        Me.Label151.TabIndex = 56
        Me.Label151.Text = "TPS2:"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(111, 50)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(38, 13)
        Me.Label152.TabIndex = 55
        Me.Label152.Text = "0,00 V"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(111, 29)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(38, 13)
        Me.Label154.TabIndex = 53
        Me.Label154.Text = "0,00 V"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(615, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox1.TabIndex = 71
        Me.CheckBox1.Text = "Development"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label110)
        Me.GroupBox23.Controls.Add(Me.ShapeContainer9)
        Me.GroupBox23.Location = New System.Drawing.Point(198, 247)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(173, 217)
        Me.GroupBox23.TabIndex = 70
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Output digital monitor"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(17, 29)
        Me.Label110.Name = "Label110"
    End Sub


#End Region



End Class
