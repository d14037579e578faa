Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtFS21
        '
        Me.txtFS21.Size = New System.Drawing.Size(32, 23)
        Me.txtFS21.TabIndex = 132
        Me.txtFS21.Text = "120"
        Me.txtFS21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS19
        '
        Me.txtFS19.AccessibleDescription = ""
        Me.txtFS19.Enabled = False
        Me.txtFS19.Location = New System.Drawing.Point(628, 486)
        Me.txtFS19.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS19.MaxLength = 3
        Me.txtFS19.Name = "txtFS19"
        Me.txtFS19.Size = New System.Drawing.Size(32, 23)
        Me.txtFS19.TabIndex = 131
        Me.txtFS19.Text = "108"
        Me.txtFS19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS17
        '
        Me.txtFS17.AccessibleDescription = ""
        Me.txtFS17.Enabled = False
        Me.txtFS17.Location = New System.Drawing.Point(559, 486)
        Me.txtFS17.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS17.MaxLength = 3
        Me.txtFS17.Name = "txtFS17"
        Me.txtFS17.Size = New System.Drawing.Size(32, 23)
        Me.txtFS17.TabIndex = 130
        Me.txtFS17.Text = "96"
        Me.txtFS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS15
        '
        Me.txtFS15.AccessibleDescription = ""
        Me.txtFS15.Enabled = False
        Me.txtFS15.Location = New System.Drawing.Point(495, 486)
        Me.txtFS15.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS15.MaxLength = 3
        Me.txtFS15.Name = "txtFS15"
        Me.txtFS15.Size = New System.Drawing.Size(32, 23)
        Me.txtFS15.TabIndex = 129
        Me.txtFS15.Text = "84"
        Me.txtFS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS13
        '
        Me.txtFS13.AccessibleDescription = ""
        Me.txtFS13.Enabled = False
        Me.txtFS13.Location = New System.Drawing.Point(425, 486)
        Me.txtFS13.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS13.MaxLength = 3
        Me.txtFS13.Name = "txtFS13"
        Me.txtFS13.Size = New System.Drawing.Size(32, 23)
        Me.txtFS13.TabIndex = 128
        Me.txtFS13.Text = "72"
        Me.txtFS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS11
        '
        Me.txtFS11.AccessibleDescription = ""
        Me.txtFS11.Enabled = False
        Me.txtFS11.Location = New System.Drawing.Point(361, 486)
        Me.txtFS11.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS11.MaxLength = 3
        Me.txtFS11.Name = "txtFS11"
        Me.txtFS11.Size = New System.Drawing.Size(32, 23)
        Me.txtFS11.TabIndex = 127
        Me.txtFS11.Text = "60"
        Me.txtFS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS9
        '
        Me.txtFS9.AccessibleDescription = ""
        Me.txtFS9.Enabled = False
        Me.txtFS9.Location = New System.Drawing.Point(292, 486)
        Me.txtFS9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS9.MaxLength = 3
        Me.txtFS9.Name = "txtFS9"
        Me.txtFS9.Size = New System.Drawing.Size(32, 23)
        Me.txtFS9.TabIndex = 126
        Me.txtFS9.Text = "48"
        Me.txtFS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS7
        '
        Me.txtFS7.AccessibleDescription = ""
        Me.txtFS7.Enabled = False
        Me.txtFS7.Location = New System.Drawing.Point(228, 486)
        Me.txtFS7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS7.MaxLength = 3
        Me.txtFS7.Name = "txtFS7"
        Me.txtFS7.Size = New System.Drawing.Size(32, 23)
        Me.txtFS7.TabIndex = 125
        Me.txtFS7.Text = "36"
        Me.txtFS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS5
        '
        Me.txtFS5.AccessibleDescription = ""
        Me.txtFS5.Enabled = False
        Me.txtFS5.Location = New System.Drawing.Point(159, 486)
        Me.txtFS5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS5.MaxLength = 3
        Me.txtFS5.Name = "txtFS5"
        Me.txtFS5.Size = New System.Drawing.Size(32, 23)
        Me.txtFS5.TabIndex = 124
        Me.txtFS5.Text = "24"
        Me.txtFS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFS28
        '
        Me.nudFS28.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS28.Location = New System.Drawing.Point(911, 529)
        Me.nudFS28.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS28.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS28.Name = "nudFS28"
        Me.nudFS28.Size = New System.Drawing.Size(51, 19)
        Me.nudFS28.TabIndex = 123
        Me.nudFS28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS28.ThousandsSeparator = True
        '
        'nudFS27
        '
        Me.nudFS27.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS27.Location = New System.Drawing.Point(880, 459)
        Me.nudFS27.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS27.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS27.Name = "nudFS27"
        Me.nudFS27.Size = New System.Drawing.Size(51, 19)
        Me.nudFS27.TabIndex = 122
        Me.nudFS27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS27.ThousandsSeparator = True
        '
        'nudFS26
        '
        Me.nudFS26.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS26.Location = New System.Drawing.Point(844, 529)
        Me.nudFS26.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS26.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS26.Name = "nudFS26"
        Me.nudFS26.Size = New System.Drawing.Size(51, 19)
        Me.nudFS26.TabIndex = 121
        Me.nudFS26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS26.ThousandsSeparator = True
        '
        'nudFS25
        '
        Me.nudFS25.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS25.Location = New System.Drawing.Point(813, 459)
        Me.nudFS25.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS25.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS25.Name = "nudFS25"
        Me.nudFS25.Size = New System.Drawing.Size(51, 19)
        Me.nudFS25.TabIndex = 120
        Me.nudFS25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS25.ThousandsSeparator = True
        '
        'nudFS24
        '
        Me.nudFS24.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS24.Location = New System.Drawing.Point(777, 529)
        Me.nudFS24.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS24.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS24.Name = "nudFS24"
        Me.nudFS24.Size = New System.Drawing.Size(51, 19)
        Me.nudFS24.TabIndex = 119
        Me.nudFS24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS24.ThousandsSeparator = True
        '
        'nudFS23
        '
        Me.nudFS23.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS23.Location = New System.Drawing.Point(744, 459)
        Me.nudFS23.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS23.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS23.Name = "nudFS23"
        Me.nudFS23.Size = New System.Drawing.Size(51, 19)
        Me.nudFS23.TabIndex = 118
        Me.nudFS23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS23.ThousandsSeparator = True
        '
        'nudFS22
        '
        Me.nudFS22.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS22.Location = New System.Drawing.Point(713, 529)
        Me.nudFS22.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS22.Name = "nudFS22"
        Me.nudFS22.Size = New System.Drawing.Size(51, 19)
        Me.nudFS22.TabIndex = 117
        Me.nudFS22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS22.ThousandsSeparator = True
        '
        'nudFS21
        '
        Me.nudFS21.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS21.Location = New System.Drawing.Point(675, 459)
        Me.nudFS21.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS21.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS21.Name = "nudFS21"
        Me.nudFS21.Size = New System.Drawing.Size(51, 19)
        Me.nudFS21.TabIndex = 116
        Me.nudFS21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS21.ThousandsSeparator = True
        '
        'nudFS20
        '
        Me.nudFS20.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS20.Location = New System.Drawing.Point(644, 529)
        Me.nudFS20.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS20.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS20.Name = "nudFS20"
        Me.nudFS20.Size = New System.Drawing.Size(51, 19)
        Me.nudFS20.TabIndex = 115
        Me.nudFS20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS20.ThousandsSeparator = True
        '
        'nudFS19
        '
        Me.nudFS19.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS19.Location = New System.Drawing.Point(611, 459)
        Me.nudFS19.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS19.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS19.Name = "nudFS19"
        Me.nudFS19.Size = New System.Drawing.Size(51, 19)
        Me.nudFS19.TabIndex = 114
        Me.nudFS19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS19.ThousandsSeparator = True
        '
        'nudFS18
        '
        Me.nudFS18.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS18.Location = New System.Drawing.Point(577, 529)
        Me.nudFS18.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS18.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS18.Name = "nudFS18"
        Me.nudFS18.Size = New System.Drawing.Size(51, 19)
        Me.nudFS18.TabIndex = 113
        Me.nudFS18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS18.ThousandsSeparator = True
        '
        'nudFS17
        '
        Me.nudFS17.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS17.Location = New System.Drawing.Point(541, 459)
        Me.nudFS17.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS17.Name = "nudFS17"
        Me.nudFS17.Size = New System.Drawing.Size(51, 19)
        Me.nudFS17.TabIndex = 112
        Me.nudFS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS17.ThousandsSeparator = True
        '
        'nudFS16
        '
        Me.nudFS16.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS16.Location = New System.Drawing.Point(511, 529)
        Me.nudFS16.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS16.Name = "nudFS16"
        Me.nudFS16.Size = New System.Drawing.Size(51, 19)
        Me.nudFS16.TabIndex = 111
        Me.nudFS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS16.ThousandsSeparator = True
        '
        'nudFS15
        '
        Me.nudFS15.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS15.Location = New System.Drawing.Point(477, 459)
        Me.nudFS15.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS15.Name = "nudFS15"
        Me.nudFS15.Size = New System.Drawing.Size(51, 19)
        Me.nudFS15.TabIndex = 110
        Me.nudFS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS15.ThousandsSeparator = True
        '
        'nudFS14
        '
        Me.nudFS14.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS14.Location = New System.Drawing.Point(444, 529)
        Me.nudFS14.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS14.Name = "nudFS14"
        Me.nudFS14.Size = New System.Drawing.Size(51, 19)
        Me.nudFS14.TabIndex = 109
        Me.nudFS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS14.ThousandsSeparator = True
        '
        'nudFS13
        '
        Me.nudFS13.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS13.Location = New System.Drawing.Point(408, 459)
        Me.nudFS13.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS13.Name = "nudFS13"
        Me.nudFS13.Size = New System.Drawing.Size(51, 19)
        Me.nudFS13.TabIndex = 108
        Me.nudFS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS13.ThousandsSeparator = True
        '
        'nudFS12
        '
        Me.nudFS12.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS12.Location = New System.Drawing.Point(377, 529)
        Me.nudFS12.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS12.Name = "nudFS12"
        Me.nudFS12.Size = New System.Drawing.Size(51, 19)
        Me.nudFS12.TabIndex = 107
        Me.nudFS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS12.ThousandsSeparator = True
        '
        'nudFS11
        '
        Me.nudFS11.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS11.Location = New System.Drawing.Point(344, 459)
        Me.nudFS11.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS11.Name = "nudFS11"
        Me.nudFS11.Size = New System.Drawing.Size(51, 19)
        Me.nudFS11.TabIndex = 106
        Me.nudFS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS11.ThousandsSeparator = True
        '
        'nudFS10
        '
        Me.nudFS10.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS10.Location = New System.Drawing.Point(311, 529)
        Me.nudFS10.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS10.Name = "nudFS10"
        Me.nudFS10.Size = New System.Drawing.Size(51, 19)
        Me.nudFS10.TabIndex = 105
        Me.nudFS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS10.ThousandsSeparator = True
        '
        'nudFS9
        '
        Me.nudFS9.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS9.Location = New System.Drawing.Point(275, 459)
        Me.nudFS9.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS9.Name = "nudFS9"
        Me.nudFS9.Size = New System.Drawing.Size(51, 19)
        Me.nudFS9.TabIndex = 104
        Me.nudFS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS9.ThousandsSeparator = True
        '
        'nudFS8
        '
        Me.nudFS8.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS8.Location = New System.Drawing.Point(244, 529)
        Me.nudFS8.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS8.Name = "nudFS8"
        Me.nudFS8.Size = New System.Drawing.Size(51, 19)
        Me.nudFS8.TabIndex = 103
        Me.nudFS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS8.ThousandsSeparator = True
        '
        'nudFS7
        '
        Me.nudFS7.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS7.Location = New System.Drawing.Point(211, 459)
        Me.nudFS7.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS7.Name = "nudFS7"
        Me.nudFS7.Size = New System.Drawing.Size(51, 19)
        Me.nudFS7.TabIndex = 102
        Me.nudFS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS7.ThousandsSeparator = True
        '
        'nudFS6
        '
        Me.nudFS6.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS6.Location = New System.Drawing.Point(177, 529)
        Me.nudFS6.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS6.Name = "nudFS6"
        Me.nudFS6.Size = New System.Drawing.Size(51, 19)
        Me.nudFS6.TabIndex = 101
        Me.nudFS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS6.ThousandsSeparator = True
        '
        'nudFS5
        '
        Me.nudFS5.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS5.Location = New System.Drawing.Point(141, 459)
        Me.nudFS5.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS5.Name = "nudFS5"
        Me.nudFS5.Size = New System.Drawing.Size(51, 19)
        Me.nudFS5.TabIndex = 100
        Me.nudFS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS5.ThousandsSeparator = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(936, 49)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(26, 17)
        Me.Label107.TabIndex = 99
        Me.Label107.Text = "28"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(903, 49)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(26, 17)
        Me.Label108.TabIndex = 98
        Me.Label108.Text = "27"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(869, 49)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(26, 17)
        Me.Label109.TabIndex = 97
        Me.Label109.Text = "26"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(836, 49)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(26, 17)
        Me.Label102.TabIndex = 96
        Me.Label102.Text = "25"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(803, 49)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(26, 17)
        Me.Label103.TabIndex = 95
        Me.Label103.Text = "24"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(769, 49)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(26, 17)
        Me.Label104.TabIndex = 94
        Me.Label104.Text = "23"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(736, 49)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(26, 17)
        Me.Label105.TabIndex = 93
        Me.Label105.Text = "22"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(703, 49)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(26, 17)
        Me.Label106.TabIndex = 92
        Me.Label106.Text = "21"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(669, 49)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(26, 17)
        Me.Label97.TabIndex = 91
        Me.Label97.Text = "20"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(636, 49)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(26, 17)
        Me.Label98.TabIndex = 90
        Me.Label98.Text = "19"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(603, 49)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(26, 17)
        Me.Label99.TabIndex = 89
        Me.Label99.Text = "18"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(569, 49)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(26, 17)
        Me.Label100.TabIndex = 88
        Me.Label100.Text = "17"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(536, 49)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(26, 17)
        Me.Label101.TabIndex = 87
        Me.Label101.Text = "16"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(503, 49)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(26, 17)
        Me.Label92.TabIndex = 86
        Me.Label92.Text = "15"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(469, 49)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(26, 17)
        Me.Label93.TabIndex = 85
        Me.Label93.Text = "14"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(436, 49)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(26, 17)
        Me.Label94.TabIndex = 84
        Me.Label94.Text = "13"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(403, 49)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(26, 17)
        Me.Label95.TabIndex = 83
        Me.Label95.Text = "12"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(369, 49)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(26, 17)
        Me.Label96.TabIndex = 82
        Me.Label96.Text = "11"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(336, 49)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(26, 17)
        Me.Label87.TabIndex = 81
        Me.Label87.Text = "10"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(309, 49)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(17, 17)
        Me.Label88.TabIndex = 80
        Me.Label88.Text = "9"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(276, 49)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(17, 17)
        Me.Label89.TabIndex = 79
        Me.Label89.Text = "8"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(243, 49)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(17, 17)
        Me.Label90.TabIndex = 78
        Me.Label90.Text = "7"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(207, 49)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(17, 17)
        Me.Label91.TabIndex = 77
        Me.Label91.Text = "6"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(176, 49)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(17, 17)
        Me.Label86.TabIndex = 76
        Me.Label86.Text = "5"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(143, 49)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(17, 17)
        Me.Label85.TabIndex = 75
        Me.Label85.Text = "4"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(109, 49)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(17, 17)
        Me.Label84.TabIndex = 74
        Me.Label84.Text = "3"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(76, 49)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(17, 17)
        Me.Label83.TabIndex = 73
        Me.Label83.Text = "2"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(40, 49)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(17, 17)
        Me.Label82.TabIndex = 72
        Me.Label82.Text = "1"
        '
        'nudFS4
        '
        Me.nudFS4.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS4.Location = New System.Drawing.Point(111, 529)
        Me.nudFS4.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS4.Name = "nudFS4"
        Me.nudFS4.Size = New System.Drawing.Size(51, 19)
        Me.nudFS4.TabIndex = 71
        Me.nudFS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS4.ThousandsSeparator = True
        '
        'nudFS3
        '
        Me.nudFS3.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS3.Location = New System.Drawing.Point(77, 459)
        Me.nudFS3.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS3.Name = "nudFS3"
        Me.nudFS3.Size = New System.Drawing.Size(51, 19)
        Me.nudFS3.TabIndex = 70
        Me.nudFS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS3.ThousandsSeparator = True
        '
        'nudFS2
        '
        Me.nudFS2.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS2.Location = New System.Drawing.Point(44, 529)
        Me.nudFS2.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS2.Name = "nudFS2"
        Me.nudFS2.Size = New System.Drawing.Size(51, 19)
        Me.nudFS2.TabIndex = 69
        Me.nudFS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS2.ThousandsSeparator = True
        '
        'txtFS3
        '
        Me.txtFS3.AccessibleDescription = ""
        Me.txtFS3.Enabled = False
        Me.txtFS3.Location = New System.Drawing.Point(95, 486)
        Me.txtFS3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS3.MaxLength = 3
        Me.txtFS3.Name = "txtFS3"
        Me.txtFS3.Size = New System.Drawing.Size(32, 23)
        Me.txtFS3.TabIndex = 68
        Me.txtFS3.Text = "12"
        Me.txtFS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS2
        '
        Me.txtFS2.AccessibleDescription = ""
        Me.txtFS2.Enabled = False
        Me.txtFS2.Location = New System.Drawing.Point(61, 556)
        Me.txtFS2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS2.MaxLength = 3
        Me.txtFS2.Name = "txtFS2"
        Me.txtFS2.Size = New System.Drawing.Size(32, 23)
        Me.txtFS2.TabIndex = 67
        Me.txtFS2.Text = "6"
        Me.txtFS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFS1
        '
        Me.nudFS1.BackColor = System.Drawing.SystemColors.Window
        Me.nudFS1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudFS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFS1.Location = New System.Drawing.Point(8, 459)
        Me.nudFS1.Margin = New System.Windows.Forms.Padding(4)
        Me.nudFS1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFS1.Name = "nudFS1"
        Me.nudFS1.Size = New System.Drawing.Size(51, 19)
        Me.nudFS1.TabIndex = 66
        Me.nudFS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudFS1.ThousandsSeparator = True
        '
        'txtFS1
        '
        Me.txtFS1.AccessibleDescription = ""
        Me.txtFS1.Enabled = False
        Me.txtFS1.Location = New System.Drawing.Point(25, 486)
        Me.txtFS1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS1.MaxLength = 3
        Me.txtFS1.Name = "txtFS1"
        Me.txtFS1.Size = New System.Drawing.Size(32, 23)
        Me.txtFS1.TabIndex = 65
        Me.txtFS1.Text = "0"
        Me.txtFS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vsbFS28
        '
        Me.vsbFS28.LargeChange = 1
        Me.vsbFS28.Location = New System.Drawing.Point(940, 76)
        Me.vsbFS28.Maximum = 255
        Me.vsbFS28.Name = "vsbFS28"
        Me.vsbFS28.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS28.TabIndex = 64
        Me.vsbFS28.Value = 93
        '
        'vsbFS27
        '
        Me.vsbFS27.LargeChange = 1
        Me.vsbFS27.Location = New System.Drawing.Point(907, 76)
        Me.vsbFS27.Maximum = 255
        Me.vsbFS27.Name = "vsbFS27"
        Me.vsbFS27.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS27.TabIndex = 63
        Me.vsbFS27.Value = 99
        '
        'vsbFS26
        '
        Me.vsbFS26.LargeChange = 1
        Me.vsbFS26.Location = New System.Drawing.Point(873, 76)
        Me.vsbFS26.Maximum = 255
        Me.vsbFS26.Name = "vsbFS26"
        Me.vsbFS26.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS26.TabIndex = 62
        Me.vsbFS26.Value = 105
        '
        'vsbFS25
        '
        Me.vsbFS25.LargeChange = 1
        Me.vsbFS25.Location = New System.Drawing.Point(840, 76)
        Me.vsbFS25.Maximum = 255
        Me.vsbFS25.Name = "vsbFS25"
        Me.vsbFS25.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS25.TabIndex = 61
        Me.vsbFS25.Value = 111
        '
        'vsbFS24
        '
        Me.vsbFS24.LargeChange = 1
        Me.vsbFS24.Location = New System.Drawing.Point(807, 76)
        Me.vsbFS24.Maximum = 255
        Me.vsbFS24.Name = "vsbFS24"
        Me.vsbFS24.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS24.TabIndex = 60
        Me.vsbFS24.Value = 117
        '
        'vsbFS23
        '
        Me.vsbFS23.LargeChange = 1
        Me.vsbFS23.Location = New System.Drawing.Point(773, 76)
        Me.vsbFS23.Maximum = 255
        Me.vsbFS23.Name = "vsbFS23"
        Me.vsbFS23.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS23.TabIndex = 59
        Me.vsbFS23.Value = 123
        '
        'vsbFS22
        '
        Me.vsbFS22.LargeChange = 1
        Me.vsbFS22.Location = New System.Drawing.Point(740, 76)
        Me.vsbFS22.Maximum = 255
        Me.vsbFS22.Name = "vsbFS22"
        Me.vsbFS22.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS22.TabIndex = 58
        Me.vsbFS22.Value = 129
        '
        'vsbFS21
        '
        Me.vsbFS21.LargeChange = 1
        Me.vsbFS21.Location = New System.Drawing.Point(707, 76)
        Me.vsbFS21.Maximum = 255
        Me.vsbFS21.Name = "vsbFS21"
        Me.vsbFS21.Size = New System.Drawing.Size(16, 369)
        Me.vsbFS21.TabIndex = 57
        Me.vsbFS21.Value = 135
        '
        'vsbFS20
        '
        Me.vsbFS20.LargeChange = 1
        Me.vsbFS20.Location = New System.Drawing.Point(673, 76)
        Me.vsbFS20.Maximum = 255
        Me.vsbFS20.Name = "vsbFS20"
    End Sub


End Class
