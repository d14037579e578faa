Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'rtoBaud115200
        '
        Me.rtoBaud115200.UseVisualStyleBackColor = True
        '
        'rtoBaud57600
        '
        Me.rtoBaud57600.AutoSize = True
        Me.rtoBaud57600.Location = New System.Drawing.Point(15, 183)
        Me.rtoBaud57600.Name = "rtoBaud57600"
        Me.rtoBaud57600.Size = New System.Drawing.Size(69, 21)
        Me.rtoBaud57600.TabIndex = 3
        Me.rtoBaud57600.TabStop = True
        Me.rtoBaud57600.Text = "57600"
        Me.rtoBaud57600.UseVisualStyleBackColor = True
        '
        'rtoBaud38400
        '
        Me.rtoBaud38400.AutoSize = True
        Me.rtoBaud38400.Location = New System.Drawing.Point(15, 152)
        Me.rtoBaud38400.Name = "rtoBaud38400"
        Me.rtoBaud38400.Size = New System.Drawing.Size(69, 21)
        Me.rtoBaud38400.TabIndex = 2
        Me.rtoBaud38400.TabStop = True
        Me.rtoBaud38400.Text = "38400"
        Me.rtoBaud38400.UseVisualStyleBackColor = True
        '
        'rtoBaud9600
        '
        Me.rtoBaud9600.AutoSize = True
        Me.rtoBaud9600.Location = New System.Drawing.Point(15, 90)
        Me.rtoBaud9600.Name = "rtoBaud9600"
        Me.rtoBaud9600.Size = New System.Drawing.Size(61, 21)
        Me.rtoBaud9600.TabIndex = 0
        Me.rtoBaud9600.TabStop = True
        Me.rtoBaud9600.Text = "9600"
        Me.rtoBaud9600.UseVisualStyleBackColor = True
        '
        'rtoBaud19200
        '
        Me.rtoBaud19200.AutoSize = True
        Me.rtoBaud19200.Location = New System.Drawing.Point(15, 121)
        Me.rtoBaud19200.Name = "rtoBaud19200"
        Me.rtoBaud19200.Size = New System.Drawing.Size(69, 21)
        Me.rtoBaud19200.TabIndex = 1
        Me.rtoBaud19200.TabStop = True
        Me.rtoBaud19200.Text = "19200"
        Me.rtoBaud19200.UseVisualStyleBackColor = True
        '
        'tabWeichen
        '
        Me.tabWeichen.Controls.Add(Me.GroupBox20)
        Me.tabWeichen.Location = New System.Drawing.Point(4, 26)
        Me.tabWeichen.Name = "tabWeichen"
        Me.tabWeichen.Size = New System.Drawing.Size(647, 422)
        Me.tabWeichen.TabIndex = 5
        Me.tabWeichen.Text = "Weichen"
        Me.tabWeichen.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.numSOWeichenrückmeldungMode)
        Me.GroupBox20.Controls.Add(Me.numSOXpressnetFeedbackMapping)
        Me.GroupBox20.Controls.Add(Me.numSOWeichenwiederhohlung)
        Me.GroupBox20.Controls.Add(Me.numSOWeichenschaltzeit)
        Me.GroupBox20.Controls.Add(Me.Label143)
        Me.GroupBox20.Controls.Add(Me.chkSOInvertiereWeichenbefehl)
        Me.GroupBox20.Controls.Add(Me.Label127)
        Me.GroupBox20.Controls.Add(Me.Label124)
        Me.GroupBox20.Controls.Add(Me.Label125)
        Me.GroupBox20.Controls.Add(Me.panSOWeichenrückmeldungMode)
        Me.GroupBox20.Controls.Add(Me.panSOWeichenschaltzeit)
        Me.GroupBox20.Controls.Add(Me.panSOXpressnetFeedbackMapping)
        Me.GroupBox20.Controls.Add(Me.panSOWeichenwiederhohlung)
        Me.GroupBox20.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(522, 199)
        Me.GroupBox20.TabIndex = 103
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Weichen"
        '
        'numSOWeichenrückmeldungMode
        '
        Me.numSOWeichenrückmeldungMode.Location = New System.Drawing.Point(376, 158)
        Me.numSOWeichenrückmeldungMode.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOWeichenrückmeldungMode.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOWeichenrückmeldungMode.Name = "numSOWeichenrückmeldungMode"
        Me.numSOWeichenrückmeldungMode.Size = New System.Drawing.Size(68, 23)
        Me.numSOWeichenrückmeldungMode.TabIndex = 124
        Me.numSOWeichenrückmeldungMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOXpressnetFeedbackMapping
        '
        Me.numSOXpressnetFeedbackMapping.Location = New System.Drawing.Point(376, 127)
        Me.numSOXpressnetFeedbackMapping.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOXpressnetFeedbackMapping.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOXpressnetFeedbackMapping.Name = "numSOXpressnetFeedbackMapping"
        Me.numSOXpressnetFeedbackMapping.Size = New System.Drawing.Size(69, 23)
        Me.numSOXpressnetFeedbackMapping.TabIndex = 123
        Me.numSOXpressnetFeedbackMapping.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOWeichenwiederhohlung
        '
        Me.numSOWeichenwiederhohlung.Location = New System.Drawing.Point(376, 64)
        Me.numSOWeichenwiederhohlung.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOWeichenwiederhohlung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOWeichenwiederhohlung.Name = "numSOWeichenwiederhohlung"
        Me.numSOWeichenwiederhohlung.Size = New System.Drawing.Size(68, 23)
        Me.numSOWeichenwiederhohlung.TabIndex = 122
        Me.numSOWeichenwiederhohlung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOWeichenschaltzeit
        '
        Me.numSOWeichenschaltzeit.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numSOWeichenschaltzeit.Location = New System.Drawing.Point(376, 96)
        Me.numSOWeichenschaltzeit.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numSOWeichenschaltzeit.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOWeichenschaltzeit.Name = "numSOWeichenschaltzeit"
        Me.numSOWeichenschaltzeit.Size = New System.Drawing.Size(69, 23)
        Me.numSOWeichenschaltzeit.TabIndex = 121
        Me.numSOWeichenschaltzeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(32, 160)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(183, 17)
        Me.Label143.TabIndex = 103
        Me.Label143.Text = "Weichenrückmeldung Mode"
        '
        'chkSOInvertiereWeichenbefehl
        '
        Me.chkSOInvertiereWeichenbefehl.AutoSize = True
        Me.chkSOInvertiereWeichenbefehl.Location = New System.Drawing.Point(35, 31)
        Me.chkSOInvertiereWeichenbefehl.Name = "chkSOInvertiereWeichenbefehl"
        Me.chkSOInvertiereWeichenbefehl.Size = New System.Drawing.Size(187, 21)
        Me.chkSOInvertiereWeichenbefehl.TabIndex = 91
        Me.chkSOInvertiereWeichenbefehl.Text = "Invertiere Weichenbefehl"
        Me.chkSOInvertiereWeichenbefehl.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(32, 98)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(122, 17)
        Me.Label127.TabIndex = 94
        Me.Label127.Text = "Weichenschaltzeit"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(32, 66)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(147, 17)
        Me.Label124.TabIndex = 100
        Me.Label124.Text = "Weichenwiederholung"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(32, 129)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(196, 17)
        Me.Label125.TabIndex = 97
        Me.Label125.Text = "Xpressnet Feedback Mapping"
        '
        'panSOWeichenrückmeldungMode
        '
        Me.panSOWeichenrückmeldungMode.BackColor = System.Drawing.Color.Transparent
        Me.panSOWeichenrückmeldungMode.Location = New System.Drawing.Point(26, 155)
        Me.panSOWeichenrückmeldungMode.Name = "panSOWeichenrückmeldungMode"
        Me.panSOWeichenrückmeldungMode.Size = New System.Drawing.Size(462, 28)
        Me.panSOWeichenrückmeldungMode.TabIndex = 123
        '
        'panSOWeichenschaltzeit
        '
        Me.panSOWeichenschaltzeit.BackColor = System.Drawing.Color.Transparent
        Me.panSOWeichenschaltzeit.Controls.Add(Me.Label130)
        Me.panSOWeichenschaltzeit.Location = New System.Drawing.Point(26, 94)
        Me.panSOWeichenschaltzeit.Name = "panSOWeichenschaltzeit"
        Me.panSOWeichenschaltzeit.Size = New System.Drawing.Size(462, 28)
        Me.panSOWeichenschaltzeit.TabIndex = 122
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(421, 4)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(26, 17)
        Me.Label130.TabIndex = 102
        Me.Label130.Text = "ms"
        '
        'panSOXpressnetFeedbackMapping
        '
        Me.panSOXpressnetFeedbackMapping.BackColor = System.Drawing.Color.Transparent
        Me.panSOXpressnetFeedbackMapping.Location = New System.Drawing.Point(26, 125)
        Me.panSOXpressnetFeedbackMapping.Name = "panSOXpressnetFeedbackMapping"
        Me.panSOXpressnetFeedbackMapping.Size = New System.Drawing.Size(462, 28)
        Me.panSOXpressnetFeedbackMapping.TabIndex = 122
        '
        'panSOWeichenwiederhohlung
        '
        Me.panSOWeichenwiederhohlung.BackColor = System.Drawing.Color.Transparent
        Me.panSOWeichenwiederhohlung.Location = New System.Drawing.Point(26, 62)
        Me.panSOWeichenwiederhohlung.Name = "panSOWeichenwiederhohlung"
        Me.panSOWeichenwiederhohlung.Size = New System.Drawing.Size(462, 28)
        Me.panSOWeichenwiederhohlung.TabIndex = 122
        '
        'tabLokdecoder
        '
        Me.tabLokdecoder.Controls.Add(Me.Label145)
        Me.tabLokdecoder.Controls.Add(Me.Label137)
        Me.tabLokdecoder.Controls.Add(Me.Label131)
        Me.tabLokdecoder.Controls.Add(Me.grbVoreinstellungDCC)
        Me.tabLokdecoder.Controls.Add(Me.panSOFormatLokdatenbank)
        Me.tabLokdecoder.Controls.Add(Me.panSOFunktionsbefehleWiederholung)
        Me.tabLokdecoder.Controls.Add(Me.panSOGeschwindigkeitsbefehleWiederholung)
        Me.tabLokdecoder.Location = New System.Drawing.Point(4, 26)
        Me.tabLokdecoder.Name = "tabLokdecoder"
        Me.tabLokdecoder.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLokdecoder.Size = New System.Drawing.Size(647, 422)
        Me.tabLokdecoder.TabIndex = 1
        Me.tabLokdecoder.Text = "Lokdecoder"
        Me.tabLokdecoder.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(38, 158)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(208, 17)
        Me.Label145.TabIndex = 123
        Me.Label145.Text = "Funktionsbefehle Wiederholung"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(39, 195)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(244, 17)
        Me.Label137.TabIndex = 121
        Me.Label137.Text = "Format der Lokdatenbank (nur lesen)"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(38, 123)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(256, 17)
        Me.Label131.TabIndex = 102
        Me.Label131.Text = "Geschwindigkeitsbefehle Wiederholung"
        '
        'grbVoreinstellungDCC
        '
        Me.grbVoreinstellungDCC.Controls.Add(Me.Label126)
        Me.grbVoreinstellungDCC.Controls.Add(Me.rtoSODCCFormat128)
        Me.grbVoreinstellungDCC.Controls.Add(Me.rtoSODCCFormat28)
        Me.grbVoreinstellungDCC.Controls.Add(Me.rtoSODCCFormat14)
        Me.grbVoreinstellungDCC.Location = New System.Drawing.Point(41, 38)
        Me.grbVoreinstellungDCC.Name = "grbVoreinstellungDCC"
        Me.grbVoreinstellungDCC.Size = New System.Drawing.Size(336, 68)
        Me.grbVoreinstellungDCC.TabIndex = 0
        Me.grbVoreinstellungDCC.TabStop = False
        Me.grbVoreinstellungDCC.Text = "Voreinstellung DCC Format"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(217, 33)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(76, 17)
        Me.Label126.TabIndex = 78
        Me.Label126.Text = "Fahrstufen"
        '
        'rtoSODCCFormat128
        '
        Me.rtoSODCCFormat128.AutoSize = True
        Me.rtoSODCCFormat128.Location = New System.Drawing.Point(151, 32)
        Me.rtoSODCCFormat128.Name = "rtoSODCCFormat128"
        Me.rtoSODCCFormat128.Size = New System.Drawing.Size(53, 21)
        Me.rtoSODCCFormat128.TabIndex = 8
        Me.rtoSODCCFormat128.TabStop = True
        Me.rtoSODCCFormat128.Text = "128"
        Me.rtoSODCCFormat128.UseVisualStyleBackColor = True
        '
        'rtoSODCCFormat28
        '
        Me.rtoSODCCFormat28.AutoSize = True
        Me.rtoSODCCFormat28.Location = New System.Drawing.Point(92, 32)
        Me.rtoSODCCFormat28.Name = "rtoSODCCFormat28"
        Me.rtoSODCCFormat28.Size = New System.Drawing.Size(45, 21)
        Me.rtoSODCCFormat28.TabIndex = 7
        Me.rtoSODCCFormat28.TabStop = True
        Me.rtoSODCCFormat28.Text = "28"
        Me.rtoSODCCFormat28.UseVisualStyleBackColor = True
        '
        'rtoSODCCFormat14
        '
        Me.rtoSODCCFormat14.AutoSize = True
        Me.rtoSODCCFormat14.Location = New System.Drawing.Point(25, 32)
        Me.rtoSODCCFormat14.Name = "rtoSODCCFormat14"
        Me.rtoSODCCFormat14.Size = New System.Drawing.Size(45, 21)
        Me.rtoSODCCFormat14.TabIndex = 6
        Me.rtoSODCCFormat14.TabStop = True
        Me.rtoSODCCFormat14.Text = "14"
        Me.rtoSODCCFormat14.UseVisualStyleBackColor = True
        '
        'panSOFormatLokdatenbank
        '
        Me.panSOFormatLokdatenbank.BackColor = System.Drawing.Color.Transparent
        Me.panSOFormatLokdatenbank.Controls.Add(Me.txtSOFormatLokdatenbank)
        Me.panSOFormatLokdatenbank.Location = New System.Drawing.Point(25, 187)
        Me.panSOFormatLokdatenbank.Name = "panSOFormatLokdatenbank"
        Me.panSOFormatLokdatenbank.Size = New System.Drawing.Size(474, 33)
        Me.panSOFormatLokdatenbank.TabIndex = 128
        '
        'txtSOFormatLokdatenbank
        '
        Me.txtSOFormatLokdatenbank.Location = New System.Drawing.Point(382, 5)
        Me.txtSOFormatLokdatenbank.Name = "txtSOFormatLokdatenbank"
        Me.txtSOFormatLokdatenbank.ReadOnly = True
        Me.txtSOFormatLokdatenbank.Size = New System.Drawing.Size(77, 23)
        Me.txtSOFormatLokdatenbank.TabIndex = 122
        Me.txtSOFormatLokdatenbank.Text = "numerisch"
        Me.txtSOFormatLokdatenbank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'panSOFunktionsbefehleWiederholung
        '
        Me.panSOFunktionsbefehleWiederholung.BackColor = System.Drawing.Color.Transparent
        Me.panSOFunktionsbefehleWiederholung.Controls.Add(Me.numSOFunktionsbefehleWiederholung)
        Me.panSOFunktionsbefehleWiederholung.Location = New System.Drawing.Point(25, 153)
        Me.panSOFunktionsbefehleWiederholung.Name = "panSOFunktionsbefehleWiederholung"
        Me.panSOFunktionsbefehleWiederholung.Size = New System.Drawing.Size(474, 28)
        Me.panSOFunktionsbefehleWiederholung.TabIndex = 128
        '
        'numSOFunktionsbefehleWiederholung
        '
        Me.numSOFunktionsbefehleWiederholung.Location = New System.Drawing.Point(397, 3)
        Me.numSOFunktionsbefehleWiederholung.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOFunktionsbefehleWiederholung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOFunktionsbefehleWiederholung.Name = "numSOFunktionsbefehleWiederholung"
        Me.numSOFunktionsbefehleWiederholung.Size = New System.Drawing.Size(62, 23)
        Me.numSOFunktionsbefehleWiederholung.TabIndex = 126
        Me.numSOFunktionsbefehleWiederholung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'panSOGeschwindigkeitsbefehleWiederholung
        '
        Me.panSOGeschwindigkeitsbefehleWiederholung.BackColor = System.Drawing.Color.Transparent
        Me.panSOGeschwindigkeitsbefehleWiederholung.Controls.Add(Me.numSOGeschwindigkeitsbefehleWiederholung)
        Me.panSOGeschwindigkeitsbefehleWiederholung.Location = New System.Drawing.Point(25, 119)
        Me.panSOGeschwindigkeitsbefehleWiederholung.Name = "panSOGeschwindigkeitsbefehleWiederholung"
        Me.panSOGeschwindigkeitsbefehleWiederholung.Size = New System.Drawing.Size(474, 28)
        Me.panSOGeschwindigkeitsbefehleWiederholung.TabIndex = 127
        '
        'numSOGeschwindigkeitsbefehleWiederholung
        '
        Me.numSOGeschwindigkeitsbefehleWiederholung.Location = New System.Drawing.Point(397, 2)
        Me.numSOGeschwindigkeitsbefehleWiederholung.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOGeschwindigkeitsbefehleWiederholung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOGeschwindigkeitsbefehleWiederholung.Name = "numSOGeschwindigkeitsbefehleWiederholung"
        Me.numSOGeschwindigkeitsbefehleWiederholung.Size = New System.Drawing.Size(62, 23)
        Me.numSOGeschwindigkeitsbefehleWiederholung.TabIndex = 125
        Me.numSOGeschwindigkeitsbefehleWiederholung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabS88
        '
        Me.tabS88.Controls.Add(Me.GroupBox22)
        Me.tabS88.Controls.Add(Me.numSOS88Timing)
        Me.tabS88.Controls.Add(Me.GroupBox18)
        Me.tabS88.Controls.Add(Me.GroupBox17)
        Me.tabS88.Controls.Add(Me.Label129)
        Me.tabS88.Controls.Add(Me.Label122)
        Me.tabS88.Controls.Add(Me.chkSOS88EinlesenDerModule)
        Me.tabS88.Controls.Add(Me.panSOS88Timing)
        Me.tabS88.Location = New System.Drawing.Point(4, 26)
        Me.tabS88.Name = "tabS88"
        Me.tabS88.Size = New System.Drawing.Size(647, 422)
        Me.tabS88.TabIndex = 2
        Me.tabS88.Text = "S88"
        Me.tabS88.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.numSummenAnzahlDerMeldebits)
        Me.GroupBox22.Controls.Add(Me.Label144)
        Me.GroupBox22.Controls.Add(Me.panSummenAnzahlDerMeldebits)
        Me.GroupBox22.Location = New System.Drawing.Point(291, 269)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(284, 142)
        Me.GroupBox22.TabIndex = 125
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Total "
        '
        'numSummenAnzahlDerMeldebits
        '
        Me.numSummenAnzahlDerMeldebits.Location = New System.Drawing.Point(221, 36)
        Me.numSummenAnzahlDerMeldebits.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSummenAnzahlDerMeldebits.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSummenAnzahlDerMeldebits.Name = "numSummenAnzahlDerMeldebits"
        Me.numSummenAnzahlDerMeldebits.Size = New System.Drawing.Size(52, 23)
        Me.numSummenAnzahlDerMeldebits.TabIndex = 125
        Me.numSummenAnzahlDerMeldebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(10, 36)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(205, 17)
        Me.Label144.TabIndex = 122
        Me.Label144.Text = "Summen-Anzahl der Melderbits"
        '
        'panSummenAnzahlDerMeldebits
        '
        Me.panSummenAnzahlDerMeldebits.BackColor = System.Drawing.Color.Transparent
        Me.panSummenAnzahlDerMeldebits.Location = New System.Drawing.Point(6, 33)
        Me.panSummenAnzahlDerMeldebits.Name = "panSummenAnzahlDerMeldebits"
        Me.panSummenAnzahlDerMeldebits.Size = New System.Drawing.Size(272, 28)
        Me.panSummenAnzahlDerMeldebits.TabIndex = 129
        '
        'numSOS88Timing
        '
        Me.numSOS88Timing.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSOS88Timing.Location = New System.Drawing.Point(233, 28)
        Me.numSOS88Timing.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOS88Timing.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOS88Timing.Name = "numSOS88Timing"
        Me.numSOS88Timing.Size = New System.Drawing.Size(52, 23)
        Me.numSOS88Timing.TabIndex = 122
        Me.numSOS88Timing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.numSOS88AnzahlStrang3)
        Me.GroupBox18.Controls.Add(Me.numSOS88AnzahlStrang2)
        Me.GroupBox18.Controls.Add(Me.numSOS88AnzahlStrang1)
        Me.GroupBox18.Controls.Add(Me.Label115)
        Me.GroupBox18.Controls.Add(Me.Label116)
        Me.GroupBox18.Controls.Add(Me.Label118)
        Me.GroupBox18.Controls.Add(Me.Label117)
        Me.GroupBox18.Controls.Add(Me.Label119)
        Me.GroupBox18.Controls.Add(Me.Label120)
        Me.GroupBox18.Controls.Add(Me.panSOS88AnzahlStrang3)
        Me.GroupBox18.Controls.Add(Me.panSOS88AnzahlStrang2)
        Me.GroupBox18.Controls.Add(Me.panSOS88AnzahlStrang1)
        Me.GroupBox18.Location = New System.Drawing.Point(53, 269)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(232, 142)
        Me.GroupBox18.TabIndex = 95
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Anzahl der Module"
        '
        'numSOS88AnzahlStrang3
        '
        Me.numSOS88AnzahlStrang3.Location = New System.Drawing.Point(105, 98)
        Me.numSOS88AnzahlStrang3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOS88AnzahlStrang3.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOS88AnzahlStrang3.Name = "numSOS88AnzahlStrang3"
        Me.numSOS88AnzahlStrang3.Size = New System.Drawing.Size(52, 23)
        Me.numSOS88AnzahlStrang3.TabIndex = 124
        Me.numSOS88AnzahlStrang3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOS88AnzahlStrang2
        '
        Me.numSOS88AnzahlStrang2.Location = New System.Drawing.Point(105, 66)
        Me.numSOS88AnzahlStrang2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOS88AnzahlStrang2.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOS88AnzahlStrang2.Name = "numSOS88AnzahlStrang2"
        Me.numSOS88AnzahlStrang2.Size = New System.Drawing.Size(52, 23)
        Me.numSOS88AnzahlStrang2.TabIndex = 123
        Me.numSOS88AnzahlStrang2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOS88AnzahlStrang1
        '
        Me.numSOS88AnzahlStrang1.Location = New System.Drawing.Point(105, 34)
        Me.numSOS88AnzahlStrang1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOS88AnzahlStrang1.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOS88AnzahlStrang1.Name = "numSOS88AnzahlStrang1"
        Me.numSOS88AnzahlStrang1.Size = New System.Drawing.Size(52, 23)
        Me.numSOS88AnzahlStrang1.TabIndex = 122
        Me.numSOS88AnzahlStrang1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(26, 36)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(62, 17)
        Me.Label115.TabIndex = 78
        Me.Label115.Text = "Strang 1"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(163, 36)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(36, 17)
        Me.Label116.TabIndex = 79
        Me.Label116.Text = "Byte"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(26, 68)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(62, 17)
        Me.Label118.TabIndex = 81
        Me.Label118.Text = "Strang 2"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(163, 68)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(36, 17)
        Me.Label117.TabIndex = 82
        Me.Label117.Text = "Byte"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(163, 100)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(36, 17)
        Me.Label119.TabIndex = 85
        Me.Label119.Text = "Byte"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(26, 100)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(62, 17)
        Me.Label120.TabIndex = 84
        Me.Label120.Text = "Strang 3"
        '
        'panSOS88AnzahlStrang3
        '
        Me.panSOS88AnzahlStrang3.BackColor = System.Drawing.Color.Transparent
        Me.panSOS88AnzahlStrang3.Location = New System.Drawing.Point(20, 95)
        Me.panSOS88AnzahlStrang3.Name = "panSOS88AnzahlStrang3"
        Me.panSOS88AnzahlStrang3.Size = New System.Drawing.Size(206, 28)
        Me.panSOS88AnzahlStrang3.TabIndex = 129
        '
        'panSOS88AnzahlStrang2
        '
        Me.panSOS88AnzahlStrang2.BackColor = System.Drawing.Color.Transparent
        Me.panSOS88AnzahlStrang2.Location = New System.Drawing.Point(20, 63)
        Me.panSOS88AnzahlStrang2.Name = "panSOS88AnzahlStrang2"
        Me.panSOS88AnzahlStrang2.Size = New System.Drawing.Size(206, 28)
        Me.panSOS88AnzahlStrang2.TabIndex = 129
        '
        'panSOS88AnzahlStrang1
        '
        Me.panSOS88AnzahlStrang1.BackColor = System.Drawing.Color.Transparent
        Me.panSOS88AnzahlStrang1.Location = New System.Drawing.Point(20, 32)
        Me.panSOS88AnzahlStrang1.Name = "panSOS88AnzahlStrang1"
        Me.panSOS88AnzahlStrang1.Size = New System.Drawing.Size(206, 28)
        Me.panSOS88AnzahlStrang1.TabIndex = 128
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.numAnzahlWeichenrückmelder)
        Me.GroupBox17.Controls.Add(Me.numSOOffsetWeichenrückmeldung)
        Me.GroupBox17.Controls.Add(Me.chkSOWeichenRückmeldung)
        Me.GroupBox17.Controls.Add(Me.Label121)
        Me.GroupBox17.Controls.Add(Me.Label123)
        Me.GroupBox17.Controls.Add(Me.panAnzahlWeichenrückmelder)
        Me.GroupBox17.Controls.Add(Me.panSOOffsetWeichenrückmeldung)
        Me.GroupBox17.Location = New System.Drawing.Point(53, 118)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(522, 136)
        Me.GroupBox17.TabIndex = 94
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Weichenrückmeldung"
        '
        'numAnzahlWeichenrückmelder
        '
        Me.numAnzahlWeichenrückmelder.Location = New System.Drawing.Point(413, 97)
        Me.numAnzahlWeichenrückmelder.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnzahlWeichenrückmelder.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numAnzahlWeichenrückmelder.Name = "numAnzahlWeichenrückmelder"
        Me.numAnzahlWeichenrückmelder.Size = New System.Drawing.Size(52, 23)
        Me.numAnzahlWeichenrückmelder.TabIndex = 121
        Me.numAnzahlWeichenrückmelder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSOOffsetWeichenrückmeldung
        '
        Me.numSOOffsetWeichenrückmeldung.Location = New System.Drawing.Point(413, 66)
        Me.numSOOffsetWeichenrückmeldung.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOOffsetWeichenrückmeldung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOOffsetWeichenrückmeldung.Name = "numSOOffsetWeichenrückmeldung"
        Me.numSOOffsetWeichenrückmeldung.Size = New System.Drawing.Size(52, 23)
        Me.numSOOffsetWeichenrückmeldung.TabIndex = 120
        Me.numSOOffsetWeichenrückmeldung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSOWeichenRückmeldung
        '
        Me.chkSOWeichenRückmeldung.AutoSize = True
        Me.chkSOWeichenRückmeldung.Location = New System.Drawing.Point(29, 32)
        Me.chkSOWeichenRückmeldung.Name = "chkSOWeichenRückmeldung"
        Me.chkSOWeichenRückmeldung.Size = New System.Drawing.Size(242, 21)
        Me.chkSOWeichenRückmeldung.TabIndex = 1
        Me.chkSOWeichenRückmeldung.Text = "Weichenrückmeldung einschalten"
        Me.chkSOWeichenRückmeldung.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(25, 68)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(207, 17)
        Me.Label121.TabIndex = 87
        Me.Label121.Text = "Offset für Weichenrückmeldung"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(25, 99)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(227, 17)
        Me.Label123.TabIndex = 91
        Me.Label123.Text = "Anzahl Weichenrückmelder im S88"
        '
        'panAnzahlWeichenrückmelder
        '
        Me.panAnzahlWeichenrückmelder.BackColor = System.Drawing.Color.Transparent
        Me.panAnzahlWeichenrückmelder.Location = New System.Drawing.Point(20, 95)
        Me.panAnzahlWeichenrückmelder.Name = "panAnzahlWeichenrückmelder"
        Me.panAnzahlWeichenrückmelder.Size = New System.Drawing.Size(455, 28)
        Me.panAnzahlWeichenrückmelder.TabIndex = 128
        '
        'panSOOffsetWeichenrückmeldung
        '
        Me.panSOOffsetWeichenrückmeldung.BackColor = System.Drawing.Color.Transparent
        Me.panSOOffsetWeichenrückmeldung.Location = New System.Drawing.Point(20, 64)
        Me.panSOOffsetWeichenrückmeldung.Name = "panSOOffsetWeichenrückmeldung"
        Me.panSOOffsetWeichenrückmeldung.Size = New System.Drawing.Size(455, 28)
        Me.panSOOffsetWeichenrückmeldung.TabIndex = 128
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(297, 30)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(23, 17)
        Me.Label129.TabIndex = 93
        Me.Label129.Text = "µs"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(70, 30)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(79, 17)
        Me.Label122.TabIndex = 89
        Me.Label122.Text = "S88 Timing"
        '
        'chkSOS88EinlesenDerModule
        '
        Me.chkSOS88EinlesenDerModule.AutoSize = True
        Me.chkSOS88EinlesenDerModule.Location = New System.Drawing.Point(68, 75)
        Me.chkSOS88EinlesenDerModule.Name = "chkSOS88EinlesenDerModule"
        Me.chkSOS88EinlesenDerModule.Size = New System.Drawing.Size(294, 21)
        Me.chkSOS88EinlesenDerModule.TabIndex = 0
        Me.chkSOS88EinlesenDerModule.Text = "Einlesen der externen Module einschalten"
        Me.chkSOS88EinlesenDerModule.UseVisualStyleBackColor = True
        '
        'panSOS88Timing
        '
        Me.panSOS88Timing.BackColor = System.Drawing.Color.Transparent
        Me.panSOS88Timing.Location = New System.Drawing.Point(67, 26)
        Me.panSOS88Timing.Name = "panSOS88Timing"
        Me.panSOS88Timing.Size = New System.Drawing.Size(256, 28)
        Me.panSOS88Timing.TabIndex = 128
        '
        'tabProgramm
        '
        Me.tabProgramm.Controls.Add(Me.GroupBox24)
        Me.tabProgramm.Controls.Add(Me.GroupBox21)
        Me.tabProgramm.Location = New System.Drawing.Point(4, 26)
        Me.tabProgramm.Name = "tabProgramm"
        Me.tabProgramm.Size = New System.Drawing.Size(647, 422)
        Me.tabProgramm.TabIndex = 3
        Me.tabProgramm.Text = "Programmieren"
        Me.tabProgramm.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label135)
        Me.GroupBox24.Controls.Add(Me.numPoMWiederholung)
        Me.GroupBox24.Controls.Add(Me.panPoMWiederholung)
        Me.GroupBox24.Location = New System.Drawing.Point(40, 235)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(510, 74)
        Me.GroupBox24.TabIndex = 121
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "PoM (Programmieren auf dem Hauptgleis)"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(27, 35)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(128, 17)
        Me.Label135.TabIndex = 106
        Me.Label135.Text = "PoM Wiederholung"
        '
        'numPoMWiederholung
        '
        Me.numPoMWiederholung.Location = New System.Drawing.Point(417, 33)
        Me.numPoMWiederholung.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPoMWiederholung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numPoMWiederholung.Name = "numPoMWiederholung"
        Me.numPoMWiederholung.Size = New System.Drawing.Size(52, 23)
        Me.numPoMWiederholung.TabIndex = 117
        Me.numPoMWiederholung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'panPoMWiederholung
        '
        Me.panPoMWiederholung.BackColor = System.Drawing.Color.Transparent
        Me.panPoMWiederholung.Location = New System.Drawing.Point(25, 30)
        Me.panPoMWiederholung.Name = "panPoMWiederholung"
        Me.panPoMWiederholung.Size = New System.Drawing.Size(452, 28)
        Me.panPoMWiederholung.TabIndex = 130
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.numSOExtendetResets)
        Me.GroupBox21.Controls.Add(Me.numExtendetProgramCommands)
        Me.GroupBox21.Controls.Add(Me.Label134)
        Me.GroupBox21.Controls.Add(Me.Label132)
        Me.GroupBox21.Controls.Add(Me.panExtendetProgramCommands)
        Me.GroupBox21.Controls.Add(Me.panSOExtendetResets)
        Me.GroupBox21.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(517, 108)
        Me.GroupBox21.TabIndex = 116
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Programmiergleis"
        '
        'numSOExtendetResets
        '
        Me.numSOExtendetResets.Location = New System.Drawing.Point(417, 33)
        Me.numSOExtendetResets.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOExtendetResets.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOExtendetResets.Name = "numSOExtendetResets"
        Me.numSOExtendetResets.Size = New System.Drawing.Size(52, 23)
        Me.numSOExtendetResets.TabIndex = 119
        Me.numSOExtendetResets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numExtendetProgramCommands
        '
        Me.numExtendetProgramCommands.Location = New System.Drawing.Point(417, 64)
        Me.numExtendetProgramCommands.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numExtendetProgramCommands.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numExtendetProgramCommands.Name = "numExtendetProgramCommands"
        Me.numExtendetProgramCommands.Size = New System.Drawing.Size(52, 23)
        Me.numExtendetProgramCommands.TabIndex = 118
        Me.numExtendetProgramCommands.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(28, 66)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(199, 17)
        Me.Label134.TabIndex = 104
        Me.Label134.Text = "Extended Program Commands"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(28, 35)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(115, 17)
        Me.Label132.TabIndex = 102
        Me.Label132.Text = "Extended Resets"
        '
        'panExtendetProgramCommands
        '
        Me.panExtendetProgramCommands.BackColor = System.Drawing.Color.Transparent
        Me.panExtendetProgramCommands.Location = New System.Drawing.Point(26, 61)
        Me.panExtendetProgramCommands.Name = "panExtendetProgramCommands"
        Me.panExtendetProgramCommands.Size = New System.Drawing.Size(452, 28)
        Me.panExtendetProgramCommands.TabIndex = 130
        '
        'panSOExtendetResets
        '
        Me.panSOExtendetResets.BackColor = System.Drawing.Color.Transparent
        Me.panSOExtendetResets.Location = New System.Drawing.Point(25, 30)
        Me.panSOExtendetResets.Name = "panSOExtendetResets"
        Me.panSOExtendetResets.Size = New System.Drawing.Size(452, 28)
        Me.panSOExtendetResets.TabIndex = 129
        '
        'tabAbschalten
        '
        Me.tabAbschalten.Controls.Add(Me.GroupBox15)
        Me.tabAbschalten.Location = New System.Drawing.Point(4, 26)
        Me.tabAbschalten.Name = "tabAbschalten"
        Me.tabAbschalten.Size = New System.Drawing.Size(647, 422)
        Me.tabAbschalten.TabIndex = 4
        Me.tabAbschalten.Text = "Abschalten"
        Me.tabAbschalten.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.chkSOExerneAbschaltungErlaubt)
        Me.GroupBox15.Controls.Add(Me.numSOTotzeitAbschaltung)
        Me.GroupBox15.Controls.Add(Me.numAbschaltzeitProgrammiergleis)
        Me.GroupBox15.Controls.Add(Me.numAbschaltzeitHauptgleis)
        Me.GroupBox15.Controls.Add(Me.Label136)
        Me.GroupBox15.Controls.Add(Me.Label146)
        Me.GroupBox15.Controls.Add(Me.Label147)
        Me.GroupBox15.Controls.Add(Me.Label148)
        Me.GroupBox15.Controls.Add(Me.Label149)
        Me.GroupBox15.Controls.Add(Me.Label150)
        Me.GroupBox15.Controls.Add(Me.panSOTotzeitAbschaltung)
        Me.GroupBox15.Controls.Add(Me.panAbschaltzeitProgrammiergleis)
        Me.GroupBox15.Controls.Add(Me.panAbschaltzeitHauptgleis)
        Me.GroupBox15.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(522, 162)
        Me.GroupBox15.TabIndex = 114
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Abschalten"
        '
        'chkSOExerneAbschaltungErlaubt
        '
        Me.chkSOExerneAbschaltungErlaubt.AutoSize = True
        Me.chkSOExerneAbschaltungErlaubt.Location = New System.Drawing.Point(32, 129)
        Me.chkSOExerneAbschaltungErlaubt.Name = "chkSOExerneAbschaltungErlaubt"
        Me.chkSOExerneAbschaltungErlaubt.Size = New System.Drawing.Size(208, 21)
        Me.chkSOExerneAbschaltungErlaubt.TabIndex = 123
        Me.chkSOExerneAbschaltungErlaubt.Text = "Externe Abschaltung erlaubt"
        Me.chkSOExerneAbschaltungErlaubt.UseVisualStyleBackColor = True
        '
        'numSOTotzeitAbschaltung
        '
        Me.numSOTotzeitAbschaltung.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numSOTotzeitAbschaltung.Location = New System.Drawing.Point(396, 96)
        Me.numSOTotzeitAbschaltung.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numSOTotzeitAbschaltung.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOTotzeitAbschaltung.Name = "numSOTotzeitAbschaltung"
        Me.numSOTotzeitAbschaltung.Size = New System.Drawing.Size(52, 23)
        Me.numSOTotzeitAbschaltung.TabIndex = 122
        Me.numSOTotzeitAbschaltung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAbschaltzeitProgrammiergleis
        '
        Me.numAbschaltzeitProgrammiergleis.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numAbschaltzeitProgrammiergleis.Location = New System.Drawing.Point(396, 63)
        Me.numAbschaltzeitProgrammiergleis.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numAbschaltzeitProgrammiergleis.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numAbschaltzeitProgrammiergleis.Name = "numAbschaltzeitProgrammiergleis"
        Me.numAbschaltzeitProgrammiergleis.Size = New System.Drawing.Size(52, 23)
        Me.numAbschaltzeitProgrammiergleis.TabIndex = 121
        Me.numAbschaltzeitProgrammiergleis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAbschaltzeitHauptgleis
        '
        Me.numAbschaltzeitHauptgleis.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numAbschaltzeitHauptgleis.Location = New System.Drawing.Point(396, 31)
        Me.numAbschaltzeitHauptgleis.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numAbschaltzeitHauptgleis.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numAbschaltzeitHauptgleis.Name = "numAbschaltzeitHauptgleis"
        Me.numAbschaltzeitHauptgleis.Size = New System.Drawing.Size(52, 23)
        Me.numAbschaltzeitHauptgleis.TabIndex = 120
        Me.numAbschaltzeitHauptgleis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(455, 98)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(26, 17)
        Me.Label136.TabIndex = 113
        Me.Label136.Text = "ms"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(454, 65)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(26, 17)
        Me.Label146.TabIndex = 112
        Me.Label146.Text = "ms"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(454, 33)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(26, 17)
        Me.Label147.TabIndex = 103
        Me.Label147.Text = "ms"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(29, 36)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(253, 17)
        Me.Label148.TabIndex = 104
        Me.Label148.Text = "Abschaltzeit bei Kurzschluß Hauptgleis"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(28, 98)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(286, 17)
        Me.Label149.TabIndex = 110
        Me.Label149.Text = "Totzeit der externen Abschaltung nach Start"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(29, 65)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(296, 17)
        Me.Label150.TabIndex = 106
        Me.Label150.Text = "Abschaltzeit bei Kurzschluß Programmiergleis"
        '
        'panSOTotzeitAbschaltung
        '
        Me.panSOTotzeitAbschaltung.BackColor = System.Drawing.Color.Transparent
        Me.panSOTotzeitAbschaltung.Location = New System.Drawing.Point(16, 93)
        Me.panSOTotzeitAbschaltung.Name = "panSOTotzeitAbschaltung"
        Me.panSOTotzeitAbschaltung.Size = New System.Drawing.Size(472, 28)
        Me.panSOTotzeitAbschaltung.TabIndex = 131
        '
        'panAbschaltzeitProgrammiergleis
        '
        Me.panAbschaltzeitProgrammiergleis.BackColor = System.Drawing.Color.Transparent
        Me.panAbschaltzeitProgrammiergleis.Location = New System.Drawing.Point(16, 61)
        Me.panAbschaltzeitProgrammiergleis.Name = "panAbschaltzeitProgrammiergleis"
        Me.panAbschaltzeitProgrammiergleis.Size = New System.Drawing.Size(472, 28)
        Me.panAbschaltzeitProgrammiergleis.TabIndex = 131
    End Sub

End Class
