Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

#Region " Vom Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'txtBeschleunigung
        '
        Me.txtBeschleunigung.Location = New System.Drawing.Point(233, 110)
        Me.txtBeschleunigung.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBeschleunigung.MaxLength = 3
        Me.txtBeschleunigung.Name = "txtBeschleunigung"
        Me.txtBeschleunigung.Size = New System.Drawing.Size(62, 23)
        Me.txtBeschleunigung.TabIndex = 2
        Me.txtBeschleunigung.Text = "?"
        Me.txtBeschleunigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBremsen
        '
        Me.txtBremsen.AccessibleDescription = ""
        Me.txtBremsen.Enabled = False
        Me.txtBremsen.Location = New System.Drawing.Point(233, 149)
        Me.txtBremsen.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBremsen.MaxLength = 3
        Me.txtBremsen.Name = "txtBremsen"
        Me.txtBremsen.Size = New System.Drawing.Size(62, 23)
        Me.txtBremsen.TabIndex = 3
        Me.txtBremsen.Text = "?"
        Me.txtBremsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMaximalspannung
        '
        Me.txtMaximalspannung.AccessibleDescription = ""
        Me.txtMaximalspannung.Enabled = False
        Me.txtMaximalspannung.Location = New System.Drawing.Point(233, 266)
        Me.txtMaximalspannung.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMaximalspannung.MaxLength = 3
        Me.txtMaximalspannung.Name = "txtMaximalspannung"
        Me.txtMaximalspannung.Size = New System.Drawing.Size(62, 23)
        Me.txtMaximalspannung.TabIndex = 4
        Me.txtMaximalspannung.Text = "?"
        Me.txtMaximalspannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKPLast
        '
        Me.txtKPLast.AccessibleDescription = ""
        Me.txtKPLast.Enabled = False
        Me.txtKPLast.Location = New System.Drawing.Point(233, 344)
        Me.txtKPLast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKPLast.MaxLength = 3
        Me.txtKPLast.Name = "txtKPLast"
        Me.txtKPLast.Size = New System.Drawing.Size(62, 23)
        Me.txtKPLast.TabIndex = 5
        Me.txtKPLast.Text = "?"
        Me.txtKPLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKILast
        '
        Me.txtKILast.AccessibleDescription = ""
        Me.txtKILast.Enabled = False
        Me.txtKILast.Location = New System.Drawing.Point(233, 383)
        Me.txtKILast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKILast.MaxLength = 3
        Me.txtKILast.Name = "txtKILast"
        Me.txtKILast.Size = New System.Drawing.Size(62, 23)
        Me.txtKILast.TabIndex = 6
        Me.txtKILast.Text = "?"
        Me.txtKILast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKDLast
        '
        Me.txtKDLast.AccessibleDescription = ""
        Me.txtKDLast.Enabled = False
        Me.txtKDLast.Location = New System.Drawing.Point(233, 422)
        Me.txtKDLast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKDLast.MaxLength = 3
        Me.txtKDLast.Name = "txtKDLast"
        Me.txtKDLast.Size = New System.Drawing.Size(62, 23)
        Me.txtKDLast.TabIndex = 7
        Me.txtKDLast.Text = "?"
        Me.txtKDLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnHerstellerLokdecoderLesen
        '
        Me.btnHerstellerLokdecoderLesen.Location = New System.Drawing.Point(315, 496)
        Me.btnHerstellerLokdecoderLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHerstellerLokdecoderLesen.Name = "btnHerstellerLokdecoderLesen"
        Me.btnHerstellerLokdecoderLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnHerstellerLokdecoderLesen.TabIndex = 19
        Me.btnHerstellerLokdecoderLesen.Text = "Lesen"
        Me.btnHerstellerLokdecoderLesen.UseVisualStyleBackColor = True
        '
        'btnVersionLokdecoderLesen
        '
        Me.btnVersionLokdecoderLesen.Location = New System.Drawing.Point(316, 457)
        Me.btnVersionLokdecoderLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnVersionLokdecoderLesen.Name = "btnVersionLokdecoderLesen"
        Me.btnVersionLokdecoderLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnVersionLokdecoderLesen.TabIndex = 18
        Me.btnVersionLokdecoderLesen.Text = "Lesen"
        Me.btnVersionLokdecoderLesen.UseVisualStyleBackColor = True
        '
        'btnKDLastSchreiben
        '
        Me.btnKDLastSchreiben.Location = New System.Drawing.Point(568, 418)
        Me.btnKDLastSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKDLastSchreiben.Name = "btnKDLastSchreiben"
        Me.btnKDLastSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnKDLastSchreiben.TabIndex = 35
        Me.btnKDLastSchreiben.Text = "Schreiben"
        Me.btnKDLastSchreiben.UseVisualStyleBackColor = True
        '
        'btnKDLastLesen
        '
        Me.btnKDLastLesen.Location = New System.Drawing.Point(316, 418)
        Me.btnKDLastLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKDLastLesen.Name = "btnKDLastLesen"
        Me.btnKDLastLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnKDLastLesen.TabIndex = 17
        Me.btnKDLastLesen.Text = "Lesen"
        Me.btnKDLastLesen.UseVisualStyleBackColor = True
        '
        'btnKILastSchreiben
        '
        Me.btnKILastSchreiben.Location = New System.Drawing.Point(568, 379)
        Me.btnKILastSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKILastSchreiben.Name = "btnKILastSchreiben"
        Me.btnKILastSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnKILastSchreiben.TabIndex = 34
        Me.btnKILastSchreiben.Text = "Schreiben"
        Me.btnKILastSchreiben.UseVisualStyleBackColor = True
        '
        'btnKILastLesen
        '
        Me.btnKILastLesen.Location = New System.Drawing.Point(316, 379)
        Me.btnKILastLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKILastLesen.Name = "btnKILastLesen"
        Me.btnKILastLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnKILastLesen.TabIndex = 16
        Me.btnKILastLesen.Text = "Lesen"
        Me.btnKILastLesen.UseVisualStyleBackColor = True
        '
        'btnKPLastSchreiben
        '
        Me.btnKPLastSchreiben.Location = New System.Drawing.Point(570, 340)
        Me.btnKPLastSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKPLastSchreiben.Name = "btnKPLastSchreiben"
        Me.btnKPLastSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnKPLastSchreiben.TabIndex = 33
        Me.btnKPLastSchreiben.Text = "Schreiben"
        Me.btnKPLastSchreiben.UseVisualStyleBackColor = True
        '
        'btnKPLastLesen
        '
        Me.btnKPLastLesen.Location = New System.Drawing.Point(316, 340)
        Me.btnKPLastLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKPLastLesen.Name = "btnKPLastLesen"
        Me.btnKPLastLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnKPLastLesen.TabIndex = 15
        Me.btnKPLastLesen.Text = "Lesen"
        Me.btnKPLastLesen.UseVisualStyleBackColor = True
        '
        'btnMaximalspannungSchreiben
        '
        Me.btnMaximalspannungSchreiben.Location = New System.Drawing.Point(570, 262)
        Me.btnMaximalspannungSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMaximalspannungSchreiben.Name = "btnMaximalspannungSchreiben"
        Me.btnMaximalspannungSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnMaximalspannungSchreiben.TabIndex = 32
        Me.btnMaximalspannungSchreiben.Text = "Schreiben"
        Me.btnMaximalspannungSchreiben.UseVisualStyleBackColor = True
        '
        'btnMaximalspannungLesen
        '
        Me.btnMaximalspannungLesen.Location = New System.Drawing.Point(316, 262)
        Me.btnMaximalspannungLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMaximalspannungLesen.Name = "btnMaximalspannungLesen"
        Me.btnMaximalspannungLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnMaximalspannungLesen.TabIndex = 14
        Me.btnMaximalspannungLesen.Text = "Lesen"
        Me.btnMaximalspannungLesen.UseVisualStyleBackColor = True
        '
        'btnBremsenSchreiben
        '
        Me.btnBremsenSchreiben.Location = New System.Drawing.Point(570, 145)
        Me.btnBremsenSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBremsenSchreiben.Name = "btnBremsenSchreiben"
        Me.btnBremsenSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnBremsenSchreiben.TabIndex = 31
        Me.btnBremsenSchreiben.Text = "Schreiben"
        Me.btnBremsenSchreiben.UseVisualStyleBackColor = True
        '
        'btnBremsenLesen
        '
        Me.btnBremsenLesen.Location = New System.Drawing.Point(316, 145)
        Me.btnBremsenLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBremsenLesen.Name = "btnBremsenLesen"
        Me.btnBremsenLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnBremsenLesen.TabIndex = 13
        Me.btnBremsenLesen.Text = "Lesen"
        Me.btnBremsenLesen.UseVisualStyleBackColor = True
        '
        'btnBeschleunigungSchreiben
        '
        Me.btnBeschleunigungSchreiben.Location = New System.Drawing.Point(570, 107)
        Me.btnBeschleunigungSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBeschleunigungSchreiben.Name = "btnBeschleunigungSchreiben"
        Me.btnBeschleunigungSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnBeschleunigungSchreiben.TabIndex = 30
        Me.btnBeschleunigungSchreiben.Text = "Schreiben"
        Me.btnBeschleunigungSchreiben.UseVisualStyleBackColor = True
        '
        'btnBeschleunigungLesen
        '
        Me.btnBeschleunigungLesen.Location = New System.Drawing.Point(316, 106)
        Me.btnBeschleunigungLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBeschleunigungLesen.Name = "btnBeschleunigungLesen"
        Me.btnBeschleunigungLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnBeschleunigungLesen.TabIndex = 12
        Me.btnBeschleunigungLesen.Text = "Lesen"
        Me.btnBeschleunigungLesen.UseVisualStyleBackColor = True
        '
        'btnStartspannungSchreiben
        '
        Me.btnStartspannungSchreiben.Location = New System.Drawing.Point(568, 184)
        Me.btnStartspannungSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStartspannungSchreiben.Name = "btnStartspannungSchreiben"
        Me.btnStartspannungSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnStartspannungSchreiben.TabIndex = 29
        Me.btnStartspannungSchreiben.Text = "Schreiben"
        Me.btnStartspannungSchreiben.UseVisualStyleBackColor = True
        '
        'btnStartspannungLesen
        '
        Me.btnStartspannungLesen.Location = New System.Drawing.Point(315, 184)
        Me.btnStartspannungLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStartspannungLesen.Name = "btnStartspannungLesen"
        Me.btnStartspannungLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnStartspannungLesen.TabIndex = 11
        Me.btnStartspannungLesen.Text = "Lesen"
        Me.btnStartspannungLesen.UseVisualStyleBackColor = True
        '
        'btnBasisadresseSchreiben
        '
        Me.btnBasisadresseSchreiben.Location = New System.Drawing.Point(569, 68)
        Me.btnBasisadresseSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBasisadresseSchreiben.Name = "btnBasisadresseSchreiben"
        Me.btnBasisadresseSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnBasisadresseSchreiben.TabIndex = 28
        Me.btnBasisadresseSchreiben.Text = "Schreiben"
        Me.btnBasisadresseSchreiben.UseVisualStyleBackColor = True
        '
        'btnBasisadresseLesen
        '
        Me.btnBasisadresseLesen.Location = New System.Drawing.Point(316, 68)
        Me.btnBasisadresseLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBasisadresseLesen.Name = "btnBasisadresseLesen"
        Me.btnBasisadresseLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnBasisadresseLesen.TabIndex = 10
        Me.btnBasisadresseLesen.Text = "Lesen"
        Me.btnBasisadresseLesen.UseVisualStyleBackColor = True
        '
        'nudKDLast
        '
        Me.nudKDLast.Location = New System.Drawing.Point(479, 422)
        Me.nudKDLast.Margin = New System.Windows.Forms.Padding(4)
        Me.nudKDLast.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudKDLast.Name = "nudKDLast"
        Me.nudKDLast.Size = New System.Drawing.Size(68, 23)
        Me.nudKDLast.TabIndex = 27
        Me.nudKDLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKDLast.ThousandsSeparator = True
        Me.nudKDLast.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'nudKILast
        '
        Me.nudKILast.Location = New System.Drawing.Point(479, 383)
        Me.nudKILast.Margin = New System.Windows.Forms.Padding(4)
        Me.nudKILast.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudKILast.Name = "nudKILast"
        Me.nudKILast.Size = New System.Drawing.Size(69, 23)
        Me.nudKILast.TabIndex = 26
        Me.nudKILast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKILast.ThousandsSeparator = True
        '
        'nudKPLast
        '
        Me.nudKPLast.Location = New System.Drawing.Point(479, 344)
        Me.nudKPLast.Margin = New System.Windows.Forms.Padding(4)
        Me.nudKPLast.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudKPLast.Name = "nudKPLast"
        Me.nudKPLast.Size = New System.Drawing.Size(68, 23)
        Me.nudKPLast.TabIndex = 25
        Me.nudKPLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKPLast.ThousandsSeparator = True
        Me.nudKPLast.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudMaximalspannung
        '
        Me.nudMaximalspannung.Location = New System.Drawing.Point(479, 266)
        Me.nudMaximalspannung.Margin = New System.Windows.Forms.Padding(4)
        Me.nudMaximalspannung.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMaximalspannung.Name = "nudMaximalspannung"
        Me.nudMaximalspannung.Size = New System.Drawing.Size(69, 23)
        Me.nudMaximalspannung.TabIndex = 24
        Me.nudMaximalspannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudMaximalspannung.ThousandsSeparator = True
        Me.nudMaximalspannung.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'nudBremsen
        '
        Me.nudBremsen.Location = New System.Drawing.Point(479, 149)
        Me.nudBremsen.Margin = New System.Windows.Forms.Padding(4)
        Me.nudBremsen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBremsen.Name = "nudBremsen"
        Me.nudBremsen.Size = New System.Drawing.Size(69, 23)
        Me.nudBremsen.TabIndex = 23
        Me.nudBremsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudBremsen.ThousandsSeparator = True
        Me.nudBremsen.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudBeschleunigung
        '
        Me.nudBeschleunigung.Location = New System.Drawing.Point(479, 110)
        Me.nudBeschleunigung.Margin = New System.Windows.Forms.Padding(4)
        Me.nudBeschleunigung.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudBeschleunigung.Name = "nudBeschleunigung"
        Me.nudBeschleunigung.Size = New System.Drawing.Size(69, 23)
        Me.nudBeschleunigung.TabIndex = 22
        Me.nudBeschleunigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudBeschleunigung.ThousandsSeparator = True
        Me.nudBeschleunigung.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudStartspannung
        '
        Me.nudStartspannung.Location = New System.Drawing.Point(479, 188)
        Me.nudStartspannung.Margin = New System.Windows.Forms.Padding(4)
        Me.nudStartspannung.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudStartspannung.Name = "nudStartspannung"
        Me.nudStartspannung.Size = New System.Drawing.Size(68, 23)
        Me.nudStartspannung.TabIndex = 21
        Me.nudStartspannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudStartspannung.ThousandsSeparator = True
        '
        'nudBasisadresse
        '
        Me.nudBasisadresse.Location = New System.Drawing.Point(479, 73)
        Me.nudBasisadresse.Margin = New System.Windows.Forms.Padding(4)
        Me.nudBasisadresse.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.nudBasisadresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasisadresse.Name = "nudBasisadresse"
        Me.nudBasisadresse.Size = New System.Drawing.Size(69, 23)
        Me.nudBasisadresse.TabIndex = 20
        Me.nudBasisadresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudBasisadresse.ThousandsSeparator = True
        Me.nudBasisadresse.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'btnDecoderAllesSchreiben
        '
        Me.btnDecoderAllesSchreiben.Location = New System.Drawing.Point(696, 183)
        Me.btnDecoderAllesSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecoderAllesSchreiben.Name = "btnDecoderAllesSchreiben"
        Me.btnDecoderAllesSchreiben.Size = New System.Drawing.Size(143, 31)
        Me.btnDecoderAllesSchreiben.TabIndex = 38
        Me.btnDecoderAllesSchreiben.Text = "Schreiben Alles"
        Me.btnDecoderAllesSchreiben.UseVisualStyleBackColor = True
        '
        'txtHerstellerLok
        '
        Me.txtHerstellerLok.AccessibleDescription = ""
        Me.txtHerstellerLok.Enabled = False
        Me.txtHerstellerLok.Location = New System.Drawing.Point(233, 500)
        Me.txtHerstellerLok.Margin = New System.Windows.Forms.Padding(4)
        Me.txtHerstellerLok.MaxLength = 3
        Me.txtHerstellerLok.Name = "txtHerstellerLok"
        Me.txtHerstellerLok.Size = New System.Drawing.Size(62, 23)
        Me.txtHerstellerLok.TabIndex = 9
        Me.txtHerstellerLok.Text = "?"
        Me.txtHerstellerLok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(36, 503)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(148, 17)
        Me.Label76.TabIndex = 53
        Me.Label76.Text = "Hersteller Lokdecoder"
        Me.ToolTip1.SetToolTip(Me.Label76, "CV8")
        '
        'txtVersionLok
        '
        Me.txtVersionLok.AccessibleDescription = ""
        Me.txtVersionLok.Enabled = False
        Me.txtVersionLok.Location = New System.Drawing.Point(233, 461)
        Me.txtVersionLok.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVersionLok.MaxLength = 3
        Me.txtVersionLok.Name = "txtVersionLok"
        Me.txtVersionLok.Size = New System.Drawing.Size(62, 23)
        Me.txtVersionLok.TabIndex = 8
        Me.txtVersionLok.Text = "?"
        Me.txtVersionLok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(36, 464)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(135, 17)
        Me.Label78.TabIndex = 52
        Me.Label78.Text = "Version Lokdecoder"
        Me.ToolTip1.SetToolTip(Me.Label78, "CV7")
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(36, 425)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(155, 17)
        Me.Label75.TabIndex = 51
        Me.Label75.Text = "KD Lastregelparameter"
        Me.ToolTip1.SetToolTip(Me.Label75, "CV52")
        '
        'btnWerksreset
        '
        Me.btnWerksreset.Location = New System.Drawing.Point(695, 68)
        Me.btnWerksreset.Margin = New System.Windows.Forms.Padding(4)
        Me.btnWerksreset.Name = "btnWerksreset"
        Me.btnWerksreset.Size = New System.Drawing.Size(144, 31)
        Me.btnWerksreset.TabIndex = 36
        Me.btnWerksreset.Text = "Werks Reset"
        Me.btnWerksreset.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(36, 386)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(152, 17)
        Me.Label74.TabIndex = 50
        Me.Label74.Text = "KI Lastregelparameter "
        Me.ToolTip1.SetToolTip(Me.Label74, "CV51")
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(36, 347)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(154, 17)
        Me.Label72.TabIndex = 49
        Me.Label72.Text = "KP Lastregelparameter"
        Me.ToolTip1.SetToolTip(Me.Label72, "CV50")
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(36, 269)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(121, 17)
        Me.Label70.TabIndex = 48
        Me.Label70.Text = "Maximalspannung"
        Me.ToolTip1.SetToolTip(Me.Label70, "CV5")
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(36, 152)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 17)
        Me.Label69.TabIndex = 47
        Me.Label69.Text = "Bremsrate "
        Me.ToolTip1.SetToolTip(Me.Label69, "CV4")
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(36, 113)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(145, 17)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "Beschleunigungsrate "
        Me.ToolTip1.SetToolTip(Me.Label68, "CV3")
        '
        'btnDecoderAllesLesen
        '
        Me.btnDecoderAllesLesen.Location = New System.Drawing.Point(696, 144)
        Me.btnDecoderAllesLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecoderAllesLesen.Name = "btnDecoderAllesLesen"
        Me.btnDecoderAllesLesen.Size = New System.Drawing.Size(143, 31)
        Me.btnDecoderAllesLesen.TabIndex = 37
        Me.btnDecoderAllesLesen.Text = "Lesen Alles"
        Me.btnDecoderAllesLesen.UseVisualStyleBackColor = True
        '
        'LabelBasisadresse
        '
        Me.LabelBasisadresse.AutoSize = True
        Me.LabelBasisadresse.Location = New System.Drawing.Point(36, 74)
        Me.LabelBasisadresse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelBasisadresse.Name = "LabelBasisadresse"
        Me.LabelBasisadresse.Size = New System.Drawing.Size(64, 17)
        Me.LabelBasisadresse.TabIndex = 44
        Me.LabelBasisadresse.Text = "Adresse "
        Me.ToolTip1.SetToolTip(Me.LabelBasisadresse, "Je nach Einstellung im CV29:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit5 = 0    =>    Basisadresse im" & _
        " CV1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bit5 = 1    =>    erweiterte Adresse CV17/18")
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(36, 191)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(101, 17)
        Me.Label73.TabIndex = 45
        Me.Label73.Text = "Startspannung"
        Me.ToolTip1.SetToolTip(Me.Label73, "CV2")
        '
        'tabGeschwindigkeit
        '
        Me.tabGeschwindigkeit.Controls.Add(Me.gbFahrstufen)
        Me.tabGeschwindigkeit.Location = New System.Drawing.Point(4, 26)
        Me.tabGeschwindigkeit.Margin = New System.Windows.Forms.Padding(4)
        Me.tabGeschwindigkeit.Name = "tabGeschwindigkeit"
        Me.tabGeschwindigkeit.Size = New System.Drawing.Size(1008, 683)
        Me.tabGeschwindigkeit.TabIndex = 5
        Me.tabGeschwindigkeit.Text = "Geschwindigkeitskennlinie Lok"
        Me.tabGeschwindigkeit.UseVisualStyleBackColor = True
        '
        'gbFahrstufen
        '
        Me.gbFahrstufen.Controls.Add(Me.pcbKennlinie)
        Me.gbFahrstufen.Controls.Add(Me.lblProgrammierungKlennkinieLäuft)
        Me.gbFahrstufen.Controls.Add(Me.Label112)
        Me.gbFahrstufen.Controls.Add(Me.txtDecoderNameGeschwindigkeit)
        Me.gbFahrstufen.Controls.Add(Me.Label110)
        Me.gbFahrstufen.Controls.Add(Me.LabelPOM1)
        Me.gbFahrstufen.Controls.Add(Me.btnFSAlleSchreiben)
        Me.gbFahrstufen.Controls.Add(Me.btnFSAlleLesen)
        Me.gbFahrstufen.Controls.Add(Me.txtFS25)
        Me.gbFahrstufen.Controls.Add(Me.txtFS27)
        Me.gbFahrstufen.Controls.Add(Me.txtFS28)
        Me.gbFahrstufen.Controls.Add(Me.txtFS26)
        Me.gbFahrstufen.Controls.Add(Me.txtFS24)
        Me.gbFahrstufen.Controls.Add(Me.txtFS22)
        Me.gbFahrstufen.Controls.Add(Me.txtFS20)
        Me.gbFahrstufen.Controls.Add(Me.txtFS18)
        Me.gbFahrstufen.Controls.Add(Me.txtFS16)
        Me.gbFahrstufen.Controls.Add(Me.txtFS14)
        Me.gbFahrstufen.Controls.Add(Me.txtFS12)
        Me.gbFahrstufen.Controls.Add(Me.txtFS10)
        Me.gbFahrstufen.Controls.Add(Me.txtFS8)
        Me.gbFahrstufen.Controls.Add(Me.txtFS6)
        Me.gbFahrstufen.Controls.Add(Me.txtFS4)
        Me.gbFahrstufen.Controls.Add(Me.txtFS23)
        Me.gbFahrstufen.Controls.Add(Me.txtFS21)
        Me.gbFahrstufen.Controls.Add(Me.txtFS19)
        Me.gbFahrstufen.Controls.Add(Me.txtFS17)
        Me.gbFahrstufen.Controls.Add(Me.txtFS15)
        Me.gbFahrstufen.Controls.Add(Me.txtFS13)
        Me.gbFahrstufen.Controls.Add(Me.txtFS11)
        Me.gbFahrstufen.Controls.Add(Me.txtFS9)
        Me.gbFahrstufen.Controls.Add(Me.txtFS7)
        Me.gbFahrstufen.Controls.Add(Me.txtFS5)
        Me.gbFahrstufen.Controls.Add(Me.nudFS28)
        Me.gbFahrstufen.Controls.Add(Me.nudFS27)
        Me.gbFahrstufen.Controls.Add(Me.nudFS26)
        Me.gbFahrstufen.Controls.Add(Me.nudFS25)
        Me.gbFahrstufen.Controls.Add(Me.nudFS24)
        Me.gbFahrstufen.Controls.Add(Me.nudFS23)
        Me.gbFahrstufen.Controls.Add(Me.nudFS22)
        Me.gbFahrstufen.Controls.Add(Me.nudFS21)
        Me.gbFahrstufen.Controls.Add(Me.nudFS20)
        Me.gbFahrstufen.Controls.Add(Me.nudFS19)
        Me.gbFahrstufen.Controls.Add(Me.nudFS18)
        Me.gbFahrstufen.Controls.Add(Me.nudFS17)
        Me.gbFahrstufen.Controls.Add(Me.nudFS16)
        Me.gbFahrstufen.Controls.Add(Me.nudFS15)
        Me.gbFahrstufen.Controls.Add(Me.nudFS14)
        Me.gbFahrstufen.Controls.Add(Me.nudFS13)
        Me.gbFahrstufen.Controls.Add(Me.nudFS12)
        Me.gbFahrstufen.Controls.Add(Me.nudFS11)
        Me.gbFahrstufen.Controls.Add(Me.nudFS10)
        Me.gbFahrstufen.Controls.Add(Me.nudFS9)
        Me.gbFahrstufen.Controls.Add(Me.nudFS8)
        Me.gbFahrstufen.Controls.Add(Me.nudFS7)
        Me.gbFahrstufen.Controls.Add(Me.nudFS6)
        Me.gbFahrstufen.Controls.Add(Me.nudFS5)
        Me.gbFahrstufen.Controls.Add(Me.Label107)
        Me.gbFahrstufen.Controls.Add(Me.Label108)
        Me.gbFahrstufen.Controls.Add(Me.Label109)
        Me.gbFahrstufen.Controls.Add(Me.Label102)
        Me.gbFahrstufen.Controls.Add(Me.Label103)
        Me.gbFahrstufen.Controls.Add(Me.Label104)
        Me.gbFahrstufen.Controls.Add(Me.Label105)
        Me.gbFahrstufen.Controls.Add(Me.Label106)
        Me.gbFahrstufen.Controls.Add(Me.Label97)
        Me.gbFahrstufen.Controls.Add(Me.Label98)
        Me.gbFahrstufen.Controls.Add(Me.Label99)
        Me.gbFahrstufen.Controls.Add(Me.Label100)
        Me.gbFahrstufen.Controls.Add(Me.Label101)
        Me.gbFahrstufen.Controls.Add(Me.Label92)
        Me.gbFahrstufen.Controls.Add(Me.Label93)
        Me.gbFahrstufen.Controls.Add(Me.Label94)
        Me.gbFahrstufen.Controls.Add(Me.Label95)
        Me.gbFahrstufen.Controls.Add(Me.Label96)
        Me.gbFahrstufen.Controls.Add(Me.Label87)
        Me.gbFahrstufen.Controls.Add(Me.Label88)
        Me.gbFahrstufen.Controls.Add(Me.Label89)
        Me.gbFahrstufen.Controls.Add(Me.Label90)
        Me.gbFahrstufen.Controls.Add(Me.Label91)
        Me.gbFahrstufen.Controls.Add(Me.Label86)
        Me.gbFahrstufen.Controls.Add(Me.Label85)
        Me.gbFahrstufen.Controls.Add(Me.Label84)
        Me.gbFahrstufen.Controls.Add(Me.Label83)
        Me.gbFahrstufen.Controls.Add(Me.Label82)
        Me.gbFahrstufen.Controls.Add(Me.nudFS4)
        Me.gbFahrstufen.Controls.Add(Me.nudFS3)
        Me.gbFahrstufen.Controls.Add(Me.nudFS2)
        Me.gbFahrstufen.Controls.Add(Me.txtFS3)
        Me.gbFahrstufen.Controls.Add(Me.txtFS2)
        Me.gbFahrstufen.Controls.Add(Me.nudFS1)
        Me.gbFahrstufen.Controls.Add(Me.txtFS1)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS28)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS27)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS26)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS25)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS24)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS23)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS22)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS21)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS20)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS19)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS18)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS17)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS16)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS15)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS14)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS13)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS12)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS11)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS10)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS9)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS8)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS7)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS6)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS5)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS4)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS3)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS2)
        Me.gbFahrstufen.Controls.Add(Me.vsbFS1)
        Me.gbFahrstufen.Location = New System.Drawing.Point(19, 16)
        Me.gbFahrstufen.Margin = New System.Windows.Forms.Padding(4)
        Me.gbFahrstufen.Name = "gbFahrstufen"
        Me.gbFahrstufen.Padding = New System.Windows.Forms.Padding(4)
        Me.gbFahrstufen.Size = New System.Drawing.Size(984, 657)
        Me.gbFahrstufen.TabIndex = 0
        Me.gbFahrstufen.TabStop = False
        Me.gbFahrstufen.Text = "FahrStufen"
        '
        'pcbKennlinie
        '
        Me.pcbKennlinie.ForeColor = System.Drawing.Color.Khaki
        Me.pcbKennlinie.Location = New System.Drawing.Point(815, 617)
        Me.pcbKennlinie.Maximum = 10
        Me.pcbKennlinie.Name = "pcbKennlinie"
        Me.pcbKennlinie.Size = New System.Drawing.Size(141, 18)
        Me.pcbKennlinie.TabIndex = 158
        Me.pcbKennlinie.Visible = False
        '
        'lblProgrammierungKlennkinieLäuft
        '
        Me.lblProgrammierungKlennkinieLäuft.AutoSize = True
        Me.lblProgrammierungKlennkinieLäuft.Location = New System.Drawing.Point(812, 599)
        Me.lblProgrammierungKlennkinieLäuft.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProgrammierungKlennkinieLäuft.Name = "lblProgrammierungKlennkinieLäuft"
        Me.lblProgrammierungKlennkinieLäuft.Size = New System.Drawing.Size(144, 17)
        Me.lblProgrammierungKlennkinieLäuft.TabIndex = 157
        Me.lblProgrammierungKlennkinieLäuft.Text = "Programmierung läuft"
        Me.lblProgrammierungKlennkinieLäuft.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(21, 609)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(66, 17)
        Me.Label112.TabIndex = 155
        Me.Label112.Text = "Lokname"
        '
        'txtDecoderNameGeschwindigkeit
        '
        Me.txtDecoderNameGeschwindigkeit.AccessibleDescription = ""
        Me.txtDecoderNameGeschwindigkeit.Enabled = False
        Me.txtDecoderNameGeschwindigkeit.Location = New System.Drawing.Point(100, 606)
        Me.txtDecoderNameGeschwindigkeit.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDecoderNameGeschwindigkeit.MaxLength = 62
        Me.txtDecoderNameGeschwindigkeit.Name = "txtDecoderNameGeschwindigkeit"
        Me.txtDecoderNameGeschwindigkeit.Size = New System.Drawing.Size(191, 23)
        Me.txtDecoderNameGeschwindigkeit.TabIndex = 154
        Me.txtDecoderNameGeschwindigkeit.Text = "?"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(324, 602)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(155, 17)
        Me.Label110.TabIndex = 153
        Me.Label110.Text = "Programmierung auf"
        '
        'LabelPOM1
        '
        Me.LabelPOM1.AutoSize = True
        Me.LabelPOM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPOM1.ForeColor = System.Drawing.Color.Red
        Me.LabelPOM1.Location = New System.Drawing.Point(324, 630)
        Me.LabelPOM1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPOM1.Name = "LabelPOM1"
        Me.LabelPOM1.Size = New System.Drawing.Size(134, 17)
        Me.LabelPOM1.TabIndex = 152
        Me.LabelPOM1.Text = "Programmiergleis"
        '
        'btnFSAlleSchreiben
        '
        Me.btnFSAlleSchreiben.Location = New System.Drawing.Point(654, 606)
        Me.btnFSAlleSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFSAlleSchreiben.Name = "btnFSAlleSchreiben"
        Me.btnFSAlleSchreiben.Size = New System.Drawing.Size(135, 31)
        Me.btnFSAlleSchreiben.TabIndex = 151
        Me.btnFSAlleSchreiben.Text = "Schreiben alle FS"
        Me.btnFSAlleSchreiben.UseVisualStyleBackColor = True
        '
        'btnFSAlleLesen
        '
        Me.btnFSAlleLesen.Location = New System.Drawing.Point(495, 606)
        Me.btnFSAlleLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFSAlleLesen.Name = "btnFSAlleLesen"
        Me.btnFSAlleLesen.Size = New System.Drawing.Size(135, 31)
        Me.btnFSAlleLesen.TabIndex = 150
        Me.btnFSAlleLesen.Text = "Lesen alle FS"
        Me.btnFSAlleLesen.UseVisualStyleBackColor = True
        '
        'txtFS25
        '
        Me.txtFS25.AccessibleDescription = ""
        Me.txtFS25.Enabled = False
        Me.txtFS25.Location = New System.Drawing.Point(828, 486)
        Me.txtFS25.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS25.MaxLength = 3
        Me.txtFS25.Name = "txtFS25"
        Me.txtFS25.Size = New System.Drawing.Size(32, 23)
        Me.txtFS25.TabIndex = 149
        Me.txtFS25.Text = "144"
        Me.txtFS25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS27
        '
        Me.txtFS27.AccessibleDescription = ""
        Me.txtFS27.Enabled = False
        Me.txtFS27.Location = New System.Drawing.Point(897, 486)
        Me.txtFS27.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS27.MaxLength = 3
        Me.txtFS27.Name = "txtFS27"
        Me.txtFS27.Size = New System.Drawing.Size(32, 23)
        Me.txtFS27.TabIndex = 148
        Me.txtFS27.Text = "156"
        Me.txtFS27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS28
        '
        Me.txtFS28.AccessibleDescription = ""
        Me.txtFS28.Enabled = False
        Me.txtFS28.Location = New System.Drawing.Point(928, 556)
        Me.txtFS28.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS28.MaxLength = 3
        Me.txtFS28.Name = "txtFS28"
        Me.txtFS28.Size = New System.Drawing.Size(32, 23)
        Me.txtFS28.TabIndex = 147
        Me.txtFS28.Text = "162"
        Me.txtFS28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS26
        '
        Me.txtFS26.AccessibleDescription = ""
        Me.txtFS26.Enabled = False
        Me.txtFS26.Location = New System.Drawing.Point(861, 556)
        Me.txtFS26.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS26.MaxLength = 3
        Me.txtFS26.Name = "txtFS26"
        Me.txtFS26.Size = New System.Drawing.Size(32, 23)
        Me.txtFS26.TabIndex = 145
        Me.txtFS26.Text = "150"
        Me.txtFS26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS24
        '
        Me.txtFS24.AccessibleDescription = ""
        Me.txtFS24.Enabled = False
        Me.txtFS24.Location = New System.Drawing.Point(795, 556)
        Me.txtFS24.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS24.MaxLength = 3
        Me.txtFS24.Name = "txtFS24"
        Me.txtFS24.Size = New System.Drawing.Size(32, 23)
        Me.txtFS24.TabIndex = 144
        Me.txtFS24.Text = "138"
        Me.txtFS24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS22
        '
        Me.txtFS22.AccessibleDescription = ""
        Me.txtFS22.Enabled = False
        Me.txtFS22.Location = New System.Drawing.Point(731, 556)
        Me.txtFS22.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS22.MaxLength = 3
        Me.txtFS22.Name = "txtFS22"
        Me.txtFS22.Size = New System.Drawing.Size(32, 23)
        Me.txtFS22.TabIndex = 143
        Me.txtFS22.Text = "126"
        Me.txtFS22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS20
        '
        Me.txtFS20.AccessibleDescription = ""
        Me.txtFS20.Enabled = False
        Me.txtFS20.Location = New System.Drawing.Point(659, 556)
        Me.txtFS20.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS20.MaxLength = 3
        Me.txtFS20.Name = "txtFS20"
        Me.txtFS20.Size = New System.Drawing.Size(32, 23)
        Me.txtFS20.TabIndex = 142
        Me.txtFS20.Text = "114"
        Me.txtFS20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS18
        '
        Me.txtFS18.AccessibleDescription = ""
        Me.txtFS18.Enabled = False
        Me.txtFS18.Location = New System.Drawing.Point(595, 556)
        Me.txtFS18.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS18.MaxLength = 3
        Me.txtFS18.Name = "txtFS18"
        Me.txtFS18.Size = New System.Drawing.Size(32, 23)
        Me.txtFS18.TabIndex = 141
        Me.txtFS18.Text = "102"
        Me.txtFS18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS16
        '
        Me.txtFS16.AccessibleDescription = ""
        Me.txtFS16.Enabled = False
        Me.txtFS16.Location = New System.Drawing.Point(525, 556)
        Me.txtFS16.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS16.MaxLength = 3
        Me.txtFS16.Name = "txtFS16"
        Me.txtFS16.Size = New System.Drawing.Size(32, 23)
        Me.txtFS16.TabIndex = 140
        Me.txtFS16.Text = "90"
        Me.txtFS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS14
        '
        Me.txtFS14.AccessibleDescription = ""
        Me.txtFS14.Enabled = False
        Me.txtFS14.Location = New System.Drawing.Point(461, 556)
        Me.txtFS14.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS14.MaxLength = 3
        Me.txtFS14.Name = "txtFS14"
        Me.txtFS14.Size = New System.Drawing.Size(32, 23)
        Me.txtFS14.TabIndex = 139
        Me.txtFS14.Text = "78"
        Me.txtFS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS12
        '
        Me.txtFS12.AccessibleDescription = ""
        Me.txtFS12.Enabled = False
        Me.txtFS12.Location = New System.Drawing.Point(392, 556)
        Me.txtFS12.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS12.MaxLength = 3
        Me.txtFS12.Name = "txtFS12"
        Me.txtFS12.Size = New System.Drawing.Size(32, 23)
        Me.txtFS12.TabIndex = 138
        Me.txtFS12.Text = "66"
        Me.txtFS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS10
        '
        Me.txtFS10.AccessibleDescription = ""
        Me.txtFS10.Enabled = False
        Me.txtFS10.Location = New System.Drawing.Point(328, 556)
        Me.txtFS10.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS10.MaxLength = 3
        Me.txtFS10.Name = "txtFS10"
        Me.txtFS10.Size = New System.Drawing.Size(32, 23)
        Me.txtFS10.TabIndex = 137
        Me.txtFS10.Text = "54"
        Me.txtFS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS8
        '
        Me.txtFS8.AccessibleDescription = ""
        Me.txtFS8.Enabled = False
        Me.txtFS8.Location = New System.Drawing.Point(259, 556)
        Me.txtFS8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS8.MaxLength = 3
        Me.txtFS8.Name = "txtFS8"
        Me.txtFS8.Size = New System.Drawing.Size(32, 23)
        Me.txtFS8.TabIndex = 136
        Me.txtFS8.Text = "42"
        Me.txtFS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS6
        '
        Me.txtFS6.AccessibleDescription = ""
        Me.txtFS6.Enabled = False
        Me.txtFS6.Location = New System.Drawing.Point(195, 556)
        Me.txtFS6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS6.MaxLength = 3
        Me.txtFS6.Name = "txtFS6"
        Me.txtFS6.Size = New System.Drawing.Size(32, 23)
        Me.txtFS6.TabIndex = 135
        Me.txtFS6.Text = "30"
        Me.txtFS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS4
        '
        Me.txtFS4.AccessibleDescription = ""
        Me.txtFS4.Enabled = False
        Me.txtFS4.Location = New System.Drawing.Point(125, 556)
        Me.txtFS4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS4.MaxLength = 3
        Me.txtFS4.Name = "txtFS4"
        Me.txtFS4.Size = New System.Drawing.Size(32, 23)
        Me.txtFS4.TabIndex = 134
        Me.txtFS4.Text = "18"
        Me.txtFS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS23
        '
        Me.txtFS23.AccessibleDescription = ""
        Me.txtFS23.Enabled = False
        Me.txtFS23.Location = New System.Drawing.Point(761, 486)
        Me.txtFS23.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS23.MaxLength = 3
        Me.txtFS23.Name = "txtFS23"
        Me.txtFS23.Size = New System.Drawing.Size(32, 23)
        Me.txtFS23.TabIndex = 133
        Me.txtFS23.Text = "132"
        Me.txtFS23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFS21
        '
        Me.txtFS21.AccessibleDescription = ""
        Me.txtFS21.Enabled = False
        Me.txtFS21.Location = New System.Drawing.Point(692, 486)
        Me.txtFS21.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFS21.MaxLength = 3
        Me.txtFS21.Name = "txtFS21"
    End Sub

#End Region

End Class
