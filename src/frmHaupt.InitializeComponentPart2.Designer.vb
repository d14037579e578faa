Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHaupt))
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(93, 42)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(103, 22)
        Me.TextBox3.TabIndex = 10
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(19, 73)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(30, 13)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "Licht"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(19, 49)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Speed"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(93, 66)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(103, 22)
        Me.TextBox4.TabIndex = 12
        '
        'tmrTimeOutSS
        '
        Me.tmrTimeOutSS.Interval = 45000
        '
        'tmrS88Lesen
        '
        Me.tmrS88Lesen.Interval = 500
        '
        'tabSchnittstelle
        '
        Me.tabSchnittstelle.Controls.Add(Me.btnLogfile)
        Me.tabSchnittstelle.Controls.Add(Me.txtSchreibindex2)
        Me.tabSchnittstelle.Controls.Add(Me.Label156)
        Me.tabSchnittstelle.Controls.Add(Me.txtLeseindex2)
        Me.tabSchnittstelle.Controls.Add(Me.Label155)
        Me.tabSchnittstelle.Controls.Add(Me.GroupBox1)
        Me.tabSchnittstelle.Controls.Add(Me.GroupBox5)
        Me.tabSchnittstelle.Controls.Add(Me.GroupBox3)
        Me.tabSchnittstelle.Controls.Add(Me.GroupBox2)
        Me.tabSchnittstelle.Controls.Add(Me.gbS88_Bus)
        Me.tabSchnittstelle.Location = New System.Drawing.Point(4, 26)
        Me.tabSchnittstelle.Margin = New System.Windows.Forms.Padding(4)
        Me.tabSchnittstelle.Name = "tabSchnittstelle"
        Me.tabSchnittstelle.Size = New System.Drawing.Size(1008, 683)
        Me.tabSchnittstelle.TabIndex = 3
        Me.tabSchnittstelle.Text = "Grundfunktionen Zentrale"
        Me.tabSchnittstelle.UseVisualStyleBackColor = True
        '
        'txtSchreibindex2
        '
        Me.txtSchreibindex2.Location = New System.Drawing.Point(589, 12)
        Me.txtSchreibindex2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSchreibindex2.Name = "txtSchreibindex2"
        Me.txtSchreibindex2.Size = New System.Drawing.Size(68, 23)
        Me.txtSchreibindex2.TabIndex = 19
        Me.txtSchreibindex2.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(489, 15)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(89, 17)
        Me.Label156.TabIndex = 18
        Me.Label156.Text = "Schreibindex"
        Me.Label156.Visible = False
        '
        'txtLeseindex2
        '
        Me.txtLeseindex2.Location = New System.Drawing.Point(369, 14)
        Me.txtLeseindex2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLeseindex2.Name = "txtLeseindex2"
        Me.txtLeseindex2.Size = New System.Drawing.Size(68, 23)
        Me.txtLeseindex2.TabIndex = 26
        Me.txtLeseindex2.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(269, 17)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(72, 17)
        Me.Label155.TabIndex = 25
        Me.Label155.Text = "Leseindex"
        Me.Label155.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnReglerF4)
        Me.GroupBox1.Controls.Add(Me.btnReglerF3)
        Me.GroupBox1.Controls.Add(Me.btnReglerF2)
        Me.GroupBox1.Controls.Add(Me.btnReglerF1)
        Me.GroupBox1.Controls.Add(Me.btnReglerLicht)
        Me.GroupBox1.Controls.Add(Me.btnReglerVorwärts)
        Me.GroupBox1.Controls.Add(Me.btnReglerRückwärts)
        Me.GroupBox1.Controls.Add(Me.tkbTestSpeed)
        Me.GroupBox1.Controls.Add(Me.btnReglerHalt)
        Me.GroupBox1.Controls.Add(Me.nudTestSpeed)
        Me.GroupBox1.Controls.Add(Me.nudTestLok)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(88, 327)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(259, 323)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lokbefehl P50Xa"
        '
        'btnReglerF4
        '
        Me.btnReglerF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerF4.Location = New System.Drawing.Point(179, 47)
        Me.btnReglerF4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerF4.Name = "btnReglerF4"
        Me.btnReglerF4.Size = New System.Drawing.Size(40, 25)
        Me.btnReglerF4.TabIndex = 42
        Me.btnReglerF4.Text = "F4"
        Me.btnReglerF4.UseVisualStyleBackColor = True
        '
        'btnReglerF3
        '
        Me.btnReglerF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerF3.Location = New System.Drawing.Point(134, 47)
        Me.btnReglerF3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerF3.Name = "btnReglerF3"
        Me.btnReglerF3.Size = New System.Drawing.Size(40, 25)
        Me.btnReglerF3.TabIndex = 41
        Me.btnReglerF3.Text = "F3"
        Me.btnReglerF3.UseVisualStyleBackColor = True
        '
        'btnReglerF2
        '
        Me.btnReglerF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerF2.Location = New System.Drawing.Point(89, 47)
        Me.btnReglerF2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerF2.Name = "btnReglerF2"
        Me.btnReglerF2.Size = New System.Drawing.Size(40, 25)
        Me.btnReglerF2.TabIndex = 40
        Me.btnReglerF2.Text = "F2"
        Me.btnReglerF2.UseVisualStyleBackColor = True
        '
        'btnReglerF1
        '
        Me.btnReglerF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerF1.Location = New System.Drawing.Point(44, 47)
        Me.btnReglerF1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerF1.Name = "btnReglerF1"
        Me.btnReglerF1.Size = New System.Drawing.Size(40, 25)
        Me.btnReglerF1.TabIndex = 39
        Me.btnReglerF1.Text = "F1"
        Me.btnReglerF1.UseVisualStyleBackColor = True
        '
        'btnReglerLicht
        '
        Me.btnReglerLicht.BackColor = System.Drawing.Color.Transparent
        Me.btnReglerLicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerLicht.Location = New System.Drawing.Point(44, 157)
        Me.btnReglerLicht.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerLicht.Name = "btnReglerLicht"
        Me.btnReglerLicht.Size = New System.Drawing.Size(100, 25)
        Me.btnReglerLicht.TabIndex = 38
        Me.btnReglerLicht.Text = "Licht"
        Me.btnReglerLicht.UseVisualStyleBackColor = False
        '
        'btnReglerVorwärts
        '
        Me.btnReglerVorwärts.BackColor = System.Drawing.Color.PaleGreen
        Me.btnReglerVorwärts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerVorwärts.Location = New System.Drawing.Point(44, 191)
        Me.btnReglerVorwärts.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerVorwärts.Name = "btnReglerVorwärts"
        Me.btnReglerVorwärts.Size = New System.Drawing.Size(100, 25)
        Me.btnReglerVorwärts.TabIndex = 37
        Me.btnReglerVorwärts.Text = "Vorwärts"
        Me.btnReglerVorwärts.UseVisualStyleBackColor = False
        '
        'btnReglerRückwärts
        '
        Me.btnReglerRückwärts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerRückwärts.Location = New System.Drawing.Point(44, 224)
        Me.btnReglerRückwärts.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerRückwärts.Name = "btnReglerRückwärts"
        Me.btnReglerRückwärts.Size = New System.Drawing.Size(100, 25)
        Me.btnReglerRückwärts.TabIndex = 36
        Me.btnReglerRückwärts.Text = "Rückwärts"
        Me.btnReglerRückwärts.UseVisualStyleBackColor = True
        '
        'tkbTestSpeed
        '
        Me.tkbTestSpeed.BackColor = System.Drawing.Color.LemonChiffon
        Me.tkbTestSpeed.Location = New System.Drawing.Point(160, 94)
        Me.tkbTestSpeed.Maximum = 126
        Me.tkbTestSpeed.Name = "tkbTestSpeed"
        Me.tkbTestSpeed.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tkbTestSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tkbTestSpeed.RightToLeftLayout = True
        Me.tkbTestSpeed.Size = New System.Drawing.Size(56, 194)
        Me.tkbTestSpeed.SmallChange = 2
        Me.tkbTestSpeed.TabIndex = 35
        Me.tkbTestSpeed.TickFrequency = 10
        Me.tkbTestSpeed.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'btnReglerHalt
        '
        Me.btnReglerHalt.BackColor = System.Drawing.Color.PeachPuff
        Me.btnReglerHalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReglerHalt.Location = New System.Drawing.Point(44, 257)
        Me.btnReglerHalt.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReglerHalt.Name = "btnReglerHalt"
        Me.btnReglerHalt.Size = New System.Drawing.Size(100, 25)
        Me.btnReglerHalt.TabIndex = 24
        Me.btnReglerHalt.Text = "Halt"
        Me.btnReglerHalt.UseVisualStyleBackColor = False
        '
        'nudTestSpeed
        '
        Me.nudTestSpeed.Location = New System.Drawing.Point(90, 125)
        Me.nudTestSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTestSpeed.Maximum = New Decimal(New Integer() {126, 0, 0, 0})
        Me.nudTestSpeed.Name = "nudTestSpeed"
        Me.nudTestSpeed.Size = New System.Drawing.Size(54, 23)
        Me.nudTestSpeed.TabIndex = 23
        Me.nudTestSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTestSpeed.ThousandsSeparator = True
        '
        'nudTestLok
        '
        Me.nudTestLok.Location = New System.Drawing.Point(90, 94)
        Me.nudTestLok.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTestLok.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.nudTestLok.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTestLok.Name = "nudTestLok"
        Me.nudTestLok.Size = New System.Drawing.Size(54, 23)
        Me.nudTestLok.TabIndex = 22
        Me.nudTestLok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTestLok.ThousandsSeparator = True
        Me.nudTestLok.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 96)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Adr."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(41, 127)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Speed"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.txtTestByte9)
        Me.GroupBox5.Controls.Add(Me.txtTestByte8)
        Me.GroupBox5.Controls.Add(Me.txtTestByte7)
        Me.GroupBox5.Controls.Add(Me.txtTestByte6)
        Me.GroupBox5.Controls.Add(Me.txtTestByte5)
        Me.GroupBox5.Controls.Add(Me.txtTestByte4)
        Me.GroupBox5.Controls.Add(Me.txtTestByte3)
        Me.GroupBox5.Controls.Add(Me.txtTestByte2)
        Me.GroupBox5.Controls.Add(Me.txtTestByte1)
        Me.GroupBox5.Controls.Add(Me.btnSendenXb)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.txtEmpfangenXb)
        Me.GroupBox5.Location = New System.Drawing.Point(88, 177)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(815, 122)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Befehl P50Xb direkt"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(573, 32)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 17)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = "0x"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(517, 32)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 17)
        Me.Label51.TabIndex = 20
        Me.Label51.Text = "0x"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(461, 32)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 17)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "0x"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(405, 32)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(22, 17)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "0x"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(349, 32)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 17)
        Me.Label48.TabIndex = 17
        Me.Label48.Text = "0x"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(293, 32)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 17)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "0x"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(237, 32)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 17)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "0x"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(181, 32)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(22, 17)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "0x"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(125, 32)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(22, 17)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "0x"
        '
        'txtTestByte9
        '
        Me.txtTestByte9.Location = New System.Drawing.Point(600, 28)
        Me.txtTestByte9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte9.MaxLength = 2
        Me.txtTestByte9.Name = "txtTestByte9"
        Me.txtTestByte9.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte9.TabIndex = 12
        '
        'txtTestByte8
        '
        Me.txtTestByte8.Location = New System.Drawing.Point(544, 28)
        Me.txtTestByte8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte8.MaxLength = 2
        Me.txtTestByte8.Name = "txtTestByte8"
        Me.txtTestByte8.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte8.TabIndex = 11
        '
        'txtTestByte7
        '
        Me.txtTestByte7.Location = New System.Drawing.Point(488, 28)
        Me.txtTestByte7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte7.MaxLength = 2
        Me.txtTestByte7.Name = "txtTestByte7"
        Me.txtTestByte7.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte7.TabIndex = 10
        '
        'txtTestByte6
        '
        Me.txtTestByte6.Location = New System.Drawing.Point(432, 28)
        Me.txtTestByte6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte6.MaxLength = 2
        Me.txtTestByte6.Name = "txtTestByte6"
        Me.txtTestByte6.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte6.TabIndex = 9
        '
        'txtTestByte5
        '
        Me.txtTestByte5.Location = New System.Drawing.Point(376, 28)
        Me.txtTestByte5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte5.MaxLength = 2
        Me.txtTestByte5.Name = "txtTestByte5"
        Me.txtTestByte5.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte5.TabIndex = 8
        '
        'txtTestByte4
        '
        Me.txtTestByte4.Location = New System.Drawing.Point(320, 28)
        Me.txtTestByte4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte4.MaxLength = 2
        Me.txtTestByte4.Name = "txtTestByte4"
        Me.txtTestByte4.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte4.TabIndex = 7
        '
        'txtTestByte3
        '
        Me.txtTestByte3.Location = New System.Drawing.Point(264, 28)
        Me.txtTestByte3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte3.MaxLength = 2
        Me.txtTestByte3.Name = "txtTestByte3"
        Me.txtTestByte3.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte3.TabIndex = 6
        '
        'txtTestByte2
        '
        Me.txtTestByte2.Location = New System.Drawing.Point(208, 28)
        Me.txtTestByte2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte2.MaxLength = 2
        Me.txtTestByte2.Name = "txtTestByte2"
        Me.txtTestByte2.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte2.TabIndex = 5
        '
        'txtTestByte1
        '
        Me.txtTestByte1.Location = New System.Drawing.Point(152, 28)
        Me.txtTestByte1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTestByte1.MaxLength = 2
        Me.txtTestByte1.Name = "txtTestByte1"
        Me.txtTestByte1.Size = New System.Drawing.Size(25, 23)
        Me.txtTestByte1.TabIndex = 4
        '
        'btnSendenXb
        '
        Me.btnSendenXb.Location = New System.Drawing.Point(663, 46)
        Me.btnSendenXb.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSendenXb.Name = "btnSendenXb"
        Me.btnSendenXb.Size = New System.Drawing.Size(136, 31)
        Me.btnSendenXb.TabIndex = 0
        Me.btnSendenXb.Text = "Senden"
        Me.ToolTip1.SetToolTip(Me.btnSendenXb, resources.GetString("btnSendenXb.ToolTip"))
        Me.btnSendenXb.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 32)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 17)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Senden"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 73)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 17)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Empfangen"
        '
        'txtEmpfangenXb
        '
        Me.txtEmpfangenXb.Location = New System.Drawing.Point(124, 69)
        Me.txtEmpfangenXb.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmpfangenXb.Name = "txtEmpfangenXb"
        Me.txtEmpfangenXb.Size = New System.Drawing.Size(505, 23)
        Me.txtEmpfangenXb.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.nudTestWeichenStatus)
        Me.GroupBox3.Controls.Add(Me.nudTestWeichenadresse)
        Me.GroupBox3.Controls.Add(Me.btnTestWeichenrichtung)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(489, 327)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(414, 148)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Weichenbefehl P50Xa"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(204, 115)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(196, 17)
        Me.Label41.TabIndex = 33
        Me.Label41.Text = "1 =  Weichenrückmeldung Ein"
        '
        'nudTestWeichenStatus
        '
        Me.nudTestWeichenStatus.Location = New System.Drawing.Point(124, 112)
        Me.nudTestWeichenStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTestWeichenStatus.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTestWeichenStatus.Name = "nudTestWeichenStatus"
        Me.nudTestWeichenStatus.Size = New System.Drawing.Size(53, 23)
        Me.nudTestWeichenStatus.TabIndex = 32
        Me.nudTestWeichenStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTestWeichenStatus.ThousandsSeparator = True
        Me.nudTestWeichenStatus.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudTestWeichenadresse
        '
        Me.nudTestWeichenadresse.Location = New System.Drawing.Point(123, 36)
        Me.nudTestWeichenadresse.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTestWeichenadresse.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.nudTestWeichenadresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTestWeichenadresse.Name = "nudTestWeichenadresse"
        Me.nudTestWeichenadresse.Size = New System.Drawing.Size(54, 23)
        Me.nudTestWeichenadresse.TabIndex = 31
        Me.nudTestWeichenadresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTestWeichenadresse.ThousandsSeparator = True
        Me.nudTestWeichenadresse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnTestWeichenrichtung
        '
        Me.btnTestWeichenrichtung.Image = My.Resources.Resources.weiche_re
        Me.btnTestWeichenrichtung.Location = New System.Drawing.Point(123, 75)
        Me.btnTestWeichenrichtung.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestWeichenrichtung.Name = "btnTestWeichenrichtung"
        Me.btnTestWeichenrichtung.Size = New System.Drawing.Size(54, 25)
        Me.btnTestWeichenrichtung.TabIndex = 30
        Me.btnTestWeichenrichtung.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 39)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 17)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Weichen- Nr."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 114)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 17)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Status"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 76)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 17)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Richtung"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.txtSenden)
        Me.GroupBox2.Controls.Add(Me.btnSenden)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtEmpfangen)
        Me.GroupBox2.Location = New System.Drawing.Point(88, 36)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(815, 121)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Befehl P50Xa direkt"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(337, 32)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(37, 17)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "&&HD"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(125, 32)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 17)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "X"
        '
        'txtSenden
        '
        Me.txtSenden.AccessibleDescription = ""
        Me.txtSenden.Location = New System.Drawing.Point(147, 28)
        Me.txtSenden.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSenden.MaxLength = 62
        Me.txtSenden.Name = "txtSenden"
        Me.txtSenden.Size = New System.Drawing.Size(181, 23)
        Me.txtSenden.TabIndex = 3
        '
        'btnSenden
        '
        Me.btnSenden.Location = New System.Drawing.Point(665, 47)
        Me.btnSenden.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSenden.Name = "btnSenden"
        Me.btnSenden.Size = New System.Drawing.Size(136, 31)
        Me.btnSenden.TabIndex = 0
        Me.btnSenden.Text = "Senden"
        Me.ToolTip1.SetToolTip(Me.btnSenden, resources.GetString("btnSenden.ToolTip"))
        Me.btnSenden.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Senden"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 73)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Empfangen"
        '
        'txtEmpfangen
        '
        Me.txtEmpfangen.Location = New System.Drawing.Point(124, 69)
        Me.txtEmpfangen.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmpfangen.Name = "txtEmpfangen"
        Me.txtEmpfangen.Size = New System.Drawing.Size(505, 23)
        Me.txtEmpfangen.TabIndex = 4
        '
        'gbS88_Bus
        '
        Me.gbS88_Bus.Controls.Add(Me.LabelErgebnisS88Auslesen)
        Me.gbS88_Bus.Controls.Add(Me.nudTestModulS88)
        Me.gbS88_Bus.Controls.Add(Me.btnZyklS88_Lesen)
        Me.gbS88_Bus.Controls.Add(Me.btn_S88_Lesen)
        Me.gbS88_Bus.Controls.Add(Me.Label23)
        Me.gbS88_Bus.Controls.Add(Me.Label24)
        Me.gbS88_Bus.Controls.Add(Me.Label47)
        Me.gbS88_Bus.Controls.Add(Me.Label25)
        Me.gbS88_Bus.Controls.Add(Me.Label26)
        Me.gbS88_Bus.Controls.Add(Me.Label27)
        Me.gbS88_Bus.Controls.Add(Me.Label28)
        Me.gbS88_Bus.Controls.Add(Me.Label29)
        Me.gbS88_Bus.Controls.Add(Me.Label30)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_16)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_15)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_14)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_13)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_12)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_11)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_10)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_9)
        Me.gbS88_Bus.Controls.Add(Me.Label22)
        Me.gbS88_Bus.Controls.Add(Me.Label21)
        Me.gbS88_Bus.Controls.Add(Me.Label20)
        Me.gbS88_Bus.Controls.Add(Me.Label19)
        Me.gbS88_Bus.Controls.Add(Me.Label18)
        Me.gbS88_Bus.Controls.Add(Me.Label17)
        Me.gbS88_Bus.Controls.Add(Me.Label16)
        Me.gbS88_Bus.Controls.Add(Me.Label15)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_8)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_7)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_6)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_5)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_4)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_3)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_2)
        Me.gbS88_Bus.Controls.Add(Me.picS88_1_1)
        Me.gbS88_Bus.Location = New System.Drawing.Point(489, 502)
        Me.gbS88_Bus.Margin = New System.Windows.Forms.Padding(4)
        Me.gbS88_Bus.Name = "gbS88_Bus"
        Me.gbS88_Bus.Padding = New System.Windows.Forms.Padding(4)
        Me.gbS88_Bus.Size = New System.Drawing.Size(414, 148)
        Me.gbS88_Bus.TabIndex = 19
        Me.gbS88_Bus.TabStop = False
        Me.gbS88_Bus.Text = "S88 Bus"
        '
        'LabelErgebnisS88Auslesen
        '
        Me.LabelErgebnisS88Auslesen.AutoSize = True
        Me.LabelErgebnisS88Auslesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErgebnisS88Auslesen.Location = New System.Drawing.Point(224, 108)
        Me.LabelErgebnisS88Auslesen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelErgebnisS88Auslesen.Name = "LabelErgebnisS88Auslesen"
        Me.LabelErgebnisS88Auslesen.Size = New System.Drawing.Size(45, 17)
        Me.LabelErgebnisS88Auslesen.TabIndex = 99
        Me.LabelErgebnisS88Auslesen.Text = "Error"
        Me.LabelErgebnisS88Auslesen.Visible = False
        '
        'nudTestModulS88
        '
        Me.nudTestModulS88.Location = New System.Drawing.Point(91, 23)
        Me.nudTestModulS88.Margin = New System.Windows.Forms.Padding(4)
        Me.nudTestModulS88.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.nudTestModulS88.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTestModulS88.Name = "nudTestModulS88"
        Me.nudTestModulS88.Size = New System.Drawing.Size(91, 23)
        Me.nudTestModulS88.TabIndex = 98
        Me.nudTestModulS88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTestModulS88.ThousandsSeparator = True
        Me.nudTestModulS88.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnZyklS88_Lesen
        '
        Me.btnZyklS88_Lesen.BackColor = System.Drawing.Color.Transparent
        Me.btnZyklS88_Lesen.Location = New System.Drawing.Point(228, 68)
        Me.btnZyklS88_Lesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnZyklS88_Lesen.Name = "btnZyklS88_Lesen"
        Me.btnZyklS88_Lesen.Size = New System.Drawing.Size(135, 31)
        Me.btnZyklS88_Lesen.TabIndex = 97
        Me.btnZyklS88_Lesen.TabStop = False
        Me.btnZyklS88_Lesen.Text = "Zyklisch lesen "
        Me.btnZyklS88_Lesen.UseVisualStyleBackColor = False
        '
        'btn_S88_Lesen
        '
        Me.btn_S88_Lesen.Location = New System.Drawing.Point(228, 27)
        Me.btn_S88_Lesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_S88_Lesen.Name = "btn_S88_Lesen"
        Me.btn_S88_Lesen.Size = New System.Drawing.Size(135, 31)
        Me.btn_S88_Lesen.TabIndex = 19
        Me.btn_S88_Lesen.TabStop = False
        Me.btn_S88_Lesen.Text = "Lesen"
        Me.btn_S88_Lesen.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 123)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 17)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "9"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(33, 123)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 17)
        Me.Label24.TabIndex = 95
        Me.Label24.Text = "10"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(16, 27)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 17)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "Modul "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(56, 123)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 17)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "11"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(76, 123)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 17)
        Me.Label26.TabIndex = 93
        Me.Label26.Text = "12"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(97, 123)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 17)
        Me.Label27.TabIndex = 92
        Me.Label27.Text = "13"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(119, 123)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 17)
        Me.Label28.TabIndex = 91
        Me.Label28.Text = "14"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(140, 123)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 17)
        Me.Label29.TabIndex = 90
        Me.Label29.Text = "15"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(161, 123)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 17)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "16"
        '
        'picS88_1_16
        '
        Me.picS88_1_16.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_16.Location = New System.Drawing.Point(169, 107)
        Me.picS88_1_16.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_16.Name = "picS88_1_16"
        Me.picS88_1_16.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_16.TabIndex = 88
        Me.picS88_1_16.TabStop = False
        '
        'picS88_1_15
        '
        Me.picS88_1_15.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_15.Location = New System.Drawing.Point(147, 107)
        Me.picS88_1_15.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_15.Name = "picS88_1_15"
        Me.picS88_1_15.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_15.TabIndex = 87
        Me.picS88_1_15.TabStop = False
        '
        'picS88_1_14
        '
        Me.picS88_1_14.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_14.Location = New System.Drawing.Point(125, 107)
        Me.picS88_1_14.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_14.Name = "picS88_1_14"
        Me.picS88_1_14.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_14.TabIndex = 86
        Me.picS88_1_14.TabStop = False
        '
        'picS88_1_13
        '
        Me.picS88_1_13.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_13.Location = New System.Drawing.Point(104, 107)
        Me.picS88_1_13.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_13.Name = "picS88_1_13"
        Me.picS88_1_13.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_13.TabIndex = 85
        Me.picS88_1_13.TabStop = False
        '
        'picS88_1_12
        '
        Me.picS88_1_12.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_12.Location = New System.Drawing.Point(83, 107)
        Me.picS88_1_12.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_12.Name = "picS88_1_12"
        Me.picS88_1_12.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_12.TabIndex = 84
        Me.picS88_1_12.TabStop = False
        '
        'picS88_1_11
        '
        Me.picS88_1_11.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_11.Location = New System.Drawing.Point(61, 107)
        Me.picS88_1_11.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_11.Name = "picS88_1_11"
        Me.picS88_1_11.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_11.TabIndex = 83
        Me.picS88_1_11.TabStop = False
        '
        'picS88_1_10
        '
        Me.picS88_1_10.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_10.Location = New System.Drawing.Point(40, 107)
        Me.picS88_1_10.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_10.Name = "picS88_1_10"
        Me.picS88_1_10.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_10.TabIndex = 82
        Me.picS88_1_10.TabStop = False
        '
        'picS88_1_9
        '
        Me.picS88_1_9.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_9.Location = New System.Drawing.Point(19, 107)
        Me.picS88_1_9.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_9.Name = "picS88_1_9"
        Me.picS88_1_9.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_9.TabIndex = 81
        Me.picS88_1_9.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 82)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 17)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(39, 82)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 17)
        Me.Label21.TabIndex = 79
        Me.Label21.Text = "2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(60, 82)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 17)
        Me.Label20.TabIndex = 78
        Me.Label20.Text = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(81, 82)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 17)
        Me.Label19.TabIndex = 77
    End Sub

End Class
