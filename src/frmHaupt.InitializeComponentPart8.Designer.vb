Option Strict Off
Option Explicit On

Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

#Region "Initialize von Komponenten"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHaupt))
        '
        'vbsFS20
        '
        Me.vsbFS20.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS20.TabIndex = 56
        Me.vsbFS20.Value = 141
        '
        'vbsFS19
        '
        Me.vsbFS19.LargeChange = 1
        Me.vsbFS19.Location = New System.Drawing.Point(640, 76)
        Me.vsbFS19.Maximum = 255
        Me.vsbFS19.Name = "vsbFS19"
        Me.vsbFS19.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS19.TabIndex = 55
        Me.vsbFS19.Value = 147
        '
        'vbsFS18
        '
        Me.vsbFS18.LargeChange = 1
        Me.vsbFS18.Location = New System.Drawing.Point(607, 76)
        Me.vsbFS18.Maximum = 255
        Me.vsbFS18.Name = "vsbFS18"
        Me.vsbFS18.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS18.TabIndex = 54
        Me.vsbFS18.Value = 153
        '
        'vbsFS17
        '
        Me.vsbFS17.LargeChange = 1
        Me.vsbFS17.Location = New System.Drawing.Point(573, 76)
        Me.vsbFS17.Maximum = 255
        Me.vsbFS17.Name = "vsbFS17"
        Me.vsbFS17.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS17.TabIndex = 53
        Me.vsbFS17.Value = 159
        '
        'vbsFS16
        '
        Me.vsbFS16.LargeChange = 1
        Me.vsbFS16.Location = New System.Drawing.Point(540, 76)
        Me.vsbFS16.Maximum = 255
        Me.vsbFS16.Name = "vsbFS16"
        Me.vsbFS16.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS16.TabIndex = 52
        Me.vsbFS16.Value = 165
        '
        'vbsFS15
        '
        Me.vsbFS15.LargeChange = 1
        Me.vsbFS15.Location = New System.Drawing.Point(507, 76)
        Me.vsbFS15.Maximum = 255
        Me.vsbFS15.Name = "vsbFS15"
        Me.vsbFS15.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS15.TabIndex = 51
        Me.vsbFS15.Value = 171
        '
        'vbsFS14
        '
        Me.vsbFS14.LargeChange = 1
        Me.vsbFS14.Location = New System.Drawing.Point(473, 76)
        Me.vsbFS14.Maximum = 255
        Me.vsbFS14.Name = "vsbFS14"
        Me.vsbFS14.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS14.TabIndex = 50
        Me.vsbFS14.Value = 177
        '
        'vbsFS13
        '
        Me.vsbFS13.LargeChange = 1
        Me.vsbFS13.Location = New System.Drawing.Point(440, 76)
        Me.vsbFS13.Maximum = 255
        Me.vsbFS13.Name = "vsbFS13"
        Me.vsbFS13.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS13.TabIndex = 49
        Me.vsbFS13.Value = 183
        '
        'vbsFS12
        '
        Me.vsbFS12.LargeChange = 1
        Me.vsbFS12.Location = New System.Drawing.Point(407, 76)
        Me.vsbFS12.Maximum = 255
        Me.vsbFS12.Name = "vsbFS12"
        Me.vsbFS12.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS12.TabIndex = 48
        Me.vsbFS12.Value = 189
        '
        'vbsFS11
        '
        Me.vsbFS11.LargeChange = 1
        Me.vsbFS11.Location = New System.Drawing.Point(373, 76)
        Me.vsbFS11.Maximum = 255
        Me.vsbFS11.Name = "vsbFS11"
        Me.vsbFS11.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS11.TabIndex = 47
        Me.vsbFS11.Value = 195
        '
        'vbsFS10
        '
        Me.vsbFS10.LargeChange = 1
        Me.vsbFS10.Location = New System.Drawing.Point(340, 76)
        Me.vsbFS10.Maximum = 255
        Me.vsbFS10.Name = "vsbFS10"
        Me.vsbFS10.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS10.TabIndex = 46
        Me.vsbFS10.Value = 201
        '
        'vbsFS9
        '
        Me.vsbFS9.LargeChange = 1
        Me.vsbFS9.Location = New System.Drawing.Point(307, 76)
        Me.vsbFS9.Maximum = 255
        Me.vsbFS9.Name = "vsbFS9"
        Me.vsbFS9.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS9.TabIndex = 45
        Me.vsbFS9.Value = 207
        '
        'vbsFS8
        '
        Me.vsbFS8.LargeChange = 1
        Me.vsbFS8.Location = New System.Drawing.Point(273, 76)
        Me.vsbFS8.Maximum = 255
        Me.vsbFS8.Name = "vsbFS8"
        Me.vsbFS8.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS8.TabIndex = 44
        Me.vsbFS8.Value = 213
        '
        'vbsFS7
        '
        Me.vsbFS7.LargeChange = 1
        Me.vsbFS7.Location = New System.Drawing.Point(240, 76)
        Me.vsbFS7.Maximum = 255
        Me.vsbFS7.Name = "vsbFS7"
        Me.vsbFS7.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS7.TabIndex = 43
        Me.vsbFS7.Value = 219
        '
        'vbsFS6
        '
        Me.vsbFS6.LargeChange = 1
        Me.vsbFS6.Location = New System.Drawing.Point(207, 76)
        Me.vsbFS6.Maximum = 255
        Me.vsbFS6.Name = "vsbFS6"
        Me.vsbFS6.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS6.TabIndex = 42
        Me.vsbFS6.Value = 225
        '
        'vbsFS5
        '
        Me.vsbFS5.LargeChange = 1
        Me.vsbFS5.Location = New System.Drawing.Point(173, 76)
        Me.vsbFS5.Maximum = 255
        Me.vsbFS5.Name = "vsbFS5"
        Me.vsbFS5.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS5.TabIndex = 41
        Me.vsbFS5.Value = 231
        '
        'vbsFS4
        '
        Me.vsbFS4.LargeChange = 1
        Me.vsbFS4.Location = New System.Drawing.Point(140, 76)
        Me.vsbFS4.Maximum = 255
        Me.vsbFS4.Name = "vsbFS4"
        Me.vsbFS4.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS4.TabIndex = 40
        Me.vsbFS4.Value = 237
        '
        'vbsFS3
        '
        Me.vsbFS3.LargeChange = 1
        Me.vsbFS3.Location = New System.Drawing.Point(107, 76)
        Me.vsbFS3.Maximum = 255
        Me.vsbFS3.Name = "vsbFS3"
        Me.vsbFS3.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS3.TabIndex = 39
        Me.vsbFS3.Value = 243
        '
        'vbsFS2
        '
        Me.vsbFS2.LargeChange = 1
        Me.vsbFS2.Location = New System.Drawing.Point(73, 76)
        Me.vsbFS2.Maximum = 255
        Me.vsbFS2.Name = "vsbFS2"
        Me.vsbFS2.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS2.TabIndex = 38
        Me.vsbFS2.Value = 249
        '
        'vbsFS1
        '
        Me.vsbFS1.LargeChange = 1
        Me.vsbFS1.Location = New System.Drawing.Point(41, 76)
        Me.vsbFS1.Maximum = 255
        Me.vsbFS1.Name = "vsbFS1"
        Me.vsbFS1.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS1.TabIndex = 37
        Me.vsbFS1.Value = 255
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(408, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 13)
        Me.Label56.TabIndex = 34
        Me.Label56.Text = "Funktionen"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(481, 96)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox1.TabIndex = 33
        Me.CheckBox1.Text = "F4"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(481, 73)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox2.TabIndex = 32
        Me.CheckBox2.Text = "F3"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(481, 50)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox3.TabIndex = 31
        Me.CheckBox3.Text = "F2"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(481, 27)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox4.TabIndex = 30
        Me.CheckBox4.Text = "F1"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(292, 52)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(37, 22)
        Me.NumericUpDown1.TabIndex = 27
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.ThousandsSeparator = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(292, 24)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(37, 22)
        Me.NumericUpDown2.TabIndex = 26
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.ThousandsSeparator = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 94)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 13)
        Me.Label57.TabIndex = 25
        Me.Label57.Text = "Regler"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(228, 88)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 25)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "Anhalten"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(93, 54)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(103, 22)
        Me.NumericUpDown3.TabIndex = 23
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.ThousandsSeparator = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(93, 26)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(103, 22)
        Me.NumericUpDown4.TabIndex = 22
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.ThousandsSeparator = True
        Me.NumericUpDown4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(581, 114)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton1.TabIndex = 20
        Me.RadioButton1.Text = "128 Fahrstufen"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(581, 91)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.Text = "28 Fahrstufen"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(581, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton3.TabIndex = 18
        Me.RadioButton3.Text = "14 Fahrstufen"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 2
        Me.HScrollBar1.Location = New System.Drawing.Point(93, 90)
        Me.HScrollBar1.Maximum = 15
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(103, 17)
        Me.HScrollBar1.TabIndex = 17
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(581, 26)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 25)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Senden"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(217, 54)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 13)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "Richtung"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(10, 28)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(62, 13)
        Me.Label59.TabIndex = 9
        Me.Label59.Text = "Lokadresse"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(217, 26)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 13)
        Me.Label60.TabIndex = 13
        Me.Label60.Text = "Licht"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 56)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(38, 13)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "Speed"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(408, 25)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 13)
        Me.Label62.TabIndex = 34
        Me.Label62.Text = "Funktionen"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(481, 96)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox5.TabIndex = 33
        Me.CheckBox5.Text = "F4"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(481, 73)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox6.TabIndex = 32
        Me.CheckBox6.Text = "F3"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(481, 50)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox7.TabIndex = 31
        Me.CheckBox7.Text = "F2"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(481, 27)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox8.TabIndex = 30
        Me.CheckBox8.Text = "F1"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(292, 52)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(37, 22)
        Me.NumericUpDown5.TabIndex = 27
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.ThousandsSeparator = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(292, 24)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(37, 22)
        Me.NumericUpDown6.TabIndex = 26
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6.ThousandsSeparator = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 94)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(38, 13)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "Regler"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(228, 88)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(101, 25)
        Me.Button8.TabIndex = 24
        Me.Button8.Text = "Anhalten"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(93, 54)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(103, 22)
        Me.NumericUpDown7.TabIndex = 23
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown7.ThousandsSeparator = True
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(93, 26)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(103, 22)
        Me.NumericUpDown8.TabIndex = 22
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown8.ThousandsSeparator = True
        Me.NumericUpDown8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(581, 114)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton4.TabIndex = 20
        Me.RadioButton4.Text = "128 Fahrstufen"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(581, 91)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton5.TabIndex = 19
        Me.RadioButton5.Text = "28 Fahrstufen"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(581, 68)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton6.TabIndex = 18
        Me.RadioButton6.Text = "14 Fahrstufen"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 2
        Me.HScrollBar2.Location = New System.Drawing.Point(93, 90)
        Me.HScrollBar2.Maximum = 15
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(103, 17)
        Me.HScrollBar2.TabIndex = 17
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(581, 26)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(101, 25)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Senden"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(217, 54)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 13)
        Me.Label64.TabIndex = 15
        Me.Label64.Text = "Richtung"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 28)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 13)
        Me.Label65.TabIndex = 9
        Me.Label65.Text = "Lokadresse"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(217, 26)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 13)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "Licht"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(10, 56)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(38, 13)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "Speed"
        '
        'ssStatusSchnittstelle
        '
        Me.ssStatusSchnittstelle.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssStatusSS, Me.SSVersionZentrale})
        Me.ssStatusSchnittstelle.Location = New System.Drawing.Point(0, 818)
        Me.ssStatusSchnittstelle.Name = "ssStatusSchnittstelle"
        Me.ssStatusSchnittstelle.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.ssStatusSchnittstelle.Size = New System.Drawing.Size(1006, 25)
        Me.ssStatusSchnittstelle.TabIndex = 4
        Me.ssStatusSchnittstelle.Text = "StatusStrip1"
        '
        'ssStatusSS
        '
        Me.ssStatusSS.Name = "ssStatusSS"
        Me.ssStatusSS.Size = New System.Drawing.Size(133, 20)
        Me.ssStatusSS.Text = "Status Schnittstelle"
        '
        'SSVersionZentrale
        '
        Me.SSVersionZentrale.Name = "SSVersionZentrale"
        Me.SSVersionZentrale.Size = New System.Drawing.Size(117, 20)
        Me.SSVersionZentrale.Text = "Firmwareversion"
        '
        'tmrTimeOutZentrale
        '
        Me.tmrTimeOutZentrale.Interval = 8000
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.pfeil_re
        Me.Button2.Location = New System.Drawing.Point(351, 52)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 20)
        Me.Button2.TabIndex = 29
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.licht_aus
        Me.Button3.Location = New System.Drawing.Point(351, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 20)
        Me.Button3.TabIndex = 28
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.pfeil_re
        Me.Button6.Location = New System.Drawing.Point(351, 52)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 20)
        Me.Button6.TabIndex = 29
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.licht_aus
        Me.Button7.Location = New System.Drawing.Point(351, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 20)
        Me.Button7.TabIndex = 28
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "Configurationstool für das Projekt PrireNor von Max Mustermann"
        Me.NotifyIcon1.BalloonTipTitle = "PrireNor"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "PrireNor Configurationstool"
        Me.NotifyIcon1.Visible = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(29, 36)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(320, 17)
        Me.Label138.TabIndex = 104
        Me.Label138.Text = "Abschaltzeit bei Kurzschluß Hauptgleis, default: 6"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(406, 117)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(64, 22)
        Me.TextBox22.TabIndex = 111
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(406, 30)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(64, 22)
        Me.TextBox24.TabIndex = 105
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(29, 123)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(353, 17)
        Me.Label139.TabIndex = 110
        Me.Label139.Text = "Totzeit der externen Abschaltung nach Start, default: 6"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(29, 65)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(363, 17)
        Me.Label140.TabIndex = 106
        Me.Label140.Text = "Abschaltzeit bei Kurzschluß Programmiergleis, default: 8"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(406, 88)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(64, 22)
        Me.TextBox25.TabIndex = 109
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(406, 59)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(64, 22)
        Me.TextBox26.TabIndex = 107
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(32, 94)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(253, 17)
        Me.Label141.TabIndex = 108
        Me.Label141.Text = "Externe Abschaltung erlaubt, default: 0"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(20, 86)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(412, 21)
        Me.RadioButton15.TabIndex = 11
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Der AccQuery Befehl zum Anmelden von Loks wird gesendet"
        Me.RadioButton15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(20, 59)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(397, 21)
        Me.RadioButton16.TabIndex = 10
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Der IdNotify Befehl zum Anmelden von Loks wird gesendet"
        Me.RadioButton16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(20, 32)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(92, 21)
        Me.RadioButton17.TabIndex = 9
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Mit Cutout"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(26, 91)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(413, 21)
        Me.CheckBox16.TabIndex = 118
        Me.CheckBox16.Text = "Der AccQuery Befehl zum Anmelden von Loks wird gesendet"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(26, 35)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox17.TabIndex = 116
        Me.CheckBox17.Text = "Mit Cutout"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(26, 63)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(398, 21)
        Me.CheckBox18.TabIndex = 117
        Me.CheckBox18.Text = "Der IdNotify Befehl zum Anmelden von Loks wird gesendet"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'tmrTakt1s
        '
        Me.tmrTakt1s.Enabled = True
        Me.tmrTakt1s.Interval = 1000
        '
        'tmrZyklus
        '
        Me.tmrZyklus.Interval = 500
        '
        'btnLogfile
        '
        Me.btnLogfile.Location = New System.Drawing.Point(691, 12)
        Me.btnLogfile.Name = "btnLogfile"
        Me.btnLogfile.Size = New System.Drawing.Size(109, 24)
        Me.btnLogfile.TabIndex = 27
        Me.btnLogfile.Text = "Logfile"
        Me.btnLogfile.UseVisualStyleBackColor = True
        Me.btnLogfile.Visible = False
        '
        'frmHaupt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1006, 843)
        Me.Controls.Add(Me.ssStatusSchnittstelle)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1034, 888)
        Me.Name = "frmHaupt"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalvoMex"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tabSchnittstelle.ResumeLayout(False)
        Me.tabSchnittstelle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tkbTestSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTestSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTestLok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.nudTestWeichenStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTestWeichenadresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbS88_Bus.ResumeLayout(False)
        Me.gbS88_Bus.PerformLayout()
        CType(Me.nudTestModulS88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS88_1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.picPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLokdatenbank.ResumeLayout(False)
        Me.tabLokdatenbank.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nudEinzelLokAdresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabKonfiguration.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.numTestSO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.tabAllgemein.ResumeLayout(False)
        Me.tabAllgemein.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        CType(Me.numSOCTSUsage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSOCTSUsage.ResumeLayout(False)
        Me.panSOCTSUsage.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.numSOFastClock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.grbSOBauderate.ResumeLayout(False)
        Me.grbSOBauderate.PerformLayout()
        Me.tabWeichen.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.numSOWeichenrückmeldungMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOXpressnetFeedbackMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOWeichenwiederhohlung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOWeichenschaltzeit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSOWeichenschaltzeit.ResumeLayout(False)
        Me.panSOWeichenschaltzeit.PerformLayout()
        Me.tabLokdecoder.ResumeLayout(False)
        Me.tabLokdecoder.PerformLayout()
        Me.grbVoreinstellungDCC.ResumeLayout(False)
        Me.grbVoreinstellungDCC.PerformLayout()
        Me.panSOFormatLokdatenbank.ResumeLayout(False)
        Me.panSOFormatLokdatenbank.PerformLayout()
        Me.panSOFunktionsbefehleWiederholung.ResumeLayout(False)
        CType(Me.numSOFunktionsbefehleWiederholung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSOGeschwindigkeitsbefehleWiederholung.ResumeLayout(False)
        CType(Me.numSOGeschwindigkeitsbefehleWiederholung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabS88.ResumeLayout(False)
        Me.tabS88.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.numSummenAnzahlDerMeldebits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOS88Timing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.numSOS88AnzahlStrang3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOS88AnzahlStrang2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOS88AnzahlStrang1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.numAnzahlWeichenrückmelder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSOOffsetWeichenrückmeldung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProgramm.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.numPoMWiederholung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.numSOExtendetResets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExtendetProgramCommands, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAbschalten.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.numSOTotzeitAbschaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAbschaltzeitProgrammiergleis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAbschaltzeitHauptgleis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBiDi.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.tabDirekt.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.numSOBefehl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEinzelSOSchreiben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProgrammieren.ResumeLayout(False)
        Me.gbLokProgrammierung.ResumeLayout(False)
        Me.gbLokProgrammierung.PerformLayout()
        CType(Me.numLokAdressePoM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMittlereSpannung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConfigDaten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nudDecoderWert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDecoderAdresse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKDLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKILast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKPLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaximalspannung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBremsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBeschleunigung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStartspannung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasisadresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeschwindigkeit.ResumeLayout(False)
        Me.gbFahrstufen.ResumeLayout(False)
        Me.gbFahrstufen.PerformLayout()
        CType(Me.nudFS28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ssStatusSchnittstelle.ResumeLayout(False)
        Me.ssStatusSchnittstelle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
