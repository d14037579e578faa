Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'panAbschaltzeitHauptgleis
        '
        Me.panAbschaltzeitHauptgleis.BackColor = System.Drawing.Color.Transparent
        Me.panAbschaltzeitHauptgleis.Location = New System.Drawing.Point(16, 29)
        Me.panAbschaltzeitHauptgleis.Name = "panAbschaltzeitHauptgleis"
        Me.panAbschaltzeitHauptgleis.Size = New System.Drawing.Size(472, 28)
        Me.panAbschaltzeitHauptgleis.TabIndex = 130
        '
        'tabBiDi
        '
        Me.tabBiDi.Controls.Add(Me.GroupBox19)
        Me.tabBiDi.Location = New System.Drawing.Point(4, 26)
        Me.tabBiDi.Name = "tabBiDi"
        Me.tabBiDi.Size = New System.Drawing.Size(647, 422)
        Me.tabBiDi.TabIndex = 6
        Me.tabBiDi.Text = "BiDi"
        Me.tabBiDi.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.chkSOBiDiAccQuery)
        Me.GroupBox19.Controls.Add(Me.chkSOBiDiCutout)
        Me.GroupBox19.Controls.Add(Me.chkSOBiDiIdNotify)
        Me.GroupBox19.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(517, 131)
        Me.GroupBox19.TabIndex = 115
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "BiDi (railcom)"
        '
        'chkSOBiDiAccQuery
        '
        Me.chkSOBiDiAccQuery.AutoSize = True
        Me.chkSOBiDiAccQuery.Location = New System.Drawing.Point(26, 91)
        Me.chkSOBiDiAccQuery.Name = "chkSOBiDiAccQuery"
        Me.chkSOBiDiAccQuery.Size = New System.Drawing.Size(413, 21)
        Me.chkSOBiDiAccQuery.TabIndex = 118
        Me.chkSOBiDiAccQuery.Text = "Der AccQuery Befehl zum Anmelden von Loks wird gesendet"
        Me.chkSOBiDiAccQuery.UseVisualStyleBackColor = True
        '
        'chkSOBiDiCutout
        '
        Me.chkSOBiDiCutout.AutoSize = True
        Me.chkSOBiDiCutout.Location = New System.Drawing.Point(26, 35)
        Me.chkSOBiDiCutout.Name = "chkSOBiDiCutout"
        Me.chkSOBiDiCutout.Size = New System.Drawing.Size(93, 21)
        Me.chkSOBiDiCutout.TabIndex = 116
        Me.chkSOBiDiCutout.Text = "Mit Cutout"
        Me.chkSOBiDiCutout.UseVisualStyleBackColor = True
        '
        'chkSOBiDiIdNotify
        '
        Me.chkSOBiDiIdNotify.AutoSize = True
        Me.chkSOBiDiIdNotify.Location = New System.Drawing.Point(26, 63)
        Me.chkSOBiDiIdNotify.Name = "chkSOBiDiIdNotify"
        Me.chkSOBiDiIdNotify.Size = New System.Drawing.Size(398, 21)
        Me.chkSOBiDiIdNotify.TabIndex = 117
        Me.chkSOBiDiIdNotify.Text = "Der IdNotify Befehl zum Anmelden von Loks wird gesendet"
        Me.chkSOBiDiIdNotify.UseVisualStyleBackColor = True
        '
        'tabDirekt
        '
        Me.tabDirekt.Controls.Add(Me.GroupBox11)
        Me.tabDirekt.Location = New System.Drawing.Point(4, 26)
        Me.tabDirekt.Name = "tabDirekt"
        Me.tabDirekt.Size = New System.Drawing.Size(647, 422)
        Me.tabDirekt.TabIndex = 7
        Me.tabDirekt.Text = "Direkt"
        Me.tabDirekt.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblSOName)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit0)
        Me.GroupBox11.Controls.Add(Me.Label133)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit1)
        Me.GroupBox11.Controls.Add(Me.numSOBefehl)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit2)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit5)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit3)
        Me.GroupBox11.Controls.Add(Me.txtEinzelSOLesen)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit4)
        Me.GroupBox11.Controls.Add(Me.btnEinzelSOLesen)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit5)
        Me.GroupBox11.Controls.Add(Me.btnEinzelSOSchreiben)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit6)
        Me.GroupBox11.Controls.Add(Me.numEinzelSOSchreiben)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOSchreibenBit7)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit7)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit0)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit6)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit1)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit4)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit2)
        Me.GroupBox11.Controls.Add(Me.chkEinzelSOLesenBit3)
        Me.GroupBox11.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(575, 145)
        Me.GroupBox11.TabIndex = 61
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Einzel Parameter"
        '
        'lblSOName
        '
        Me.lblSOName.AutoEllipsis = True
        Me.lblSOName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSOName.Location = New System.Drawing.Point(157, 37)
        Me.lblSOName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSOName.Name = "lblSOName"
        Me.lblSOName.Size = New System.Drawing.Size(411, 19)
        Me.lblSOName.TabIndex = 76
        Me.lblSOName.Text = "SO Name"
        '
        'chkEinzelSOSchreibenBit0
        '
        Me.chkEinzelSOSchreibenBit0.AutoSize = True
        Me.chkEinzelSOSchreibenBit0.Location = New System.Drawing.Point(339, 105)
        Me.chkEinzelSOSchreibenBit0.Name = "chkEinzelSOSchreibenBit0"
        Me.chkEinzelSOSchreibenBit0.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit0.TabIndex = 95
        Me.chkEinzelSOSchreibenBit0.Text = "0"
        Me.chkEinzelSOSchreibenBit0.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(35, 39)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(28, 17)
        Me.Label133.TabIndex = 53
        Me.Label133.Text = "SO"
        '
        'chkEinzelSOSchreibenBit1
        '
        Me.chkEinzelSOSchreibenBit1.AutoSize = True
        Me.chkEinzelSOSchreibenBit1.Location = New System.Drawing.Point(296, 105)
        Me.chkEinzelSOSchreibenBit1.Name = "chkEinzelSOSchreibenBit1"
        Me.chkEinzelSOSchreibenBit1.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit1.TabIndex = 94
        Me.chkEinzelSOSchreibenBit1.Text = "1"
        Me.chkEinzelSOSchreibenBit1.UseVisualStyleBackColor = True
        '
        'numSOBefehl
        '
        Me.numSOBefehl.Location = New System.Drawing.Point(81, 37)
        Me.numSOBefehl.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numSOBefehl.Name = "numSOBefehl"
        Me.numSOBefehl.Size = New System.Drawing.Size(56, 23)
        Me.numSOBefehl.TabIndex = 53
        Me.numSOBefehl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkEinzelSOSchreibenBit2
        '
        Me.chkEinzelSOSchreibenBit2.AutoSize = True
        Me.chkEinzelSOSchreibenBit2.Location = New System.Drawing.Point(253, 105)
        Me.chkEinzelSOSchreibenBit2.Name = "chkEinzelSOSchreibenBit2"
        Me.chkEinzelSOSchreibenBit2.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit2.TabIndex = 93
        Me.chkEinzelSOSchreibenBit2.Text = "2"
        Me.chkEinzelSOSchreibenBit2.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit5
        '
        Me.chkEinzelSOLesenBit5.AutoCheck = False
        Me.chkEinzelSOLesenBit5.AutoSize = True
        Me.chkEinzelSOLesenBit5.Location = New System.Drawing.Point(124, 77)
        Me.chkEinzelSOLesenBit5.Name = "chkEinzelSOLesenBit5"
        Me.chkEinzelSOLesenBit5.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit5.TabIndex = 82
        Me.chkEinzelSOLesenBit5.Text = "5"
        Me.chkEinzelSOLesenBit5.UseVisualStyleBackColor = True
        '
        'chkEinzelSOSchreibenBit3
        '
        Me.chkEinzelSOSchreibenBit3.AutoSize = True
        Me.chkEinzelSOSchreibenBit3.Location = New System.Drawing.Point(210, 104)
        Me.chkEinzelSOSchreibenBit3.Name = "chkEinzelSOSchreibenBit3"
        Me.chkEinzelSOSchreibenBit3.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit3.TabIndex = 92
        Me.chkEinzelSOSchreibenBit3.Text = "3"
        Me.chkEinzelSOSchreibenBit3.UseVisualStyleBackColor = True
        '
        'txtEinzelSOLesen
        '
        Me.txtEinzelSOLesen.Location = New System.Drawing.Point(389, 75)
        Me.txtEinzelSOLesen.Name = "txtEinzelSOLesen"
        Me.txtEinzelSOLesen.ReadOnly = True
        Me.txtEinzelSOLesen.Size = New System.Drawing.Size(54, 23)
        Me.txtEinzelSOLesen.TabIndex = 77
        Me.txtEinzelSOLesen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkEinzelSOSchreibenBit4
        '
        Me.chkEinzelSOSchreibenBit4.AutoSize = True
        Me.chkEinzelSOSchreibenBit4.Location = New System.Drawing.Point(167, 104)
        Me.chkEinzelSOSchreibenBit4.Name = "chkEinzelSOSchreibenBit4"
        Me.chkEinzelSOSchreibenBit4.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit4.TabIndex = 91
        Me.chkEinzelSOSchreibenBit4.Text = "4"
        Me.chkEinzelSOSchreibenBit4.UseVisualStyleBackColor = True
        '
        'btnEinzelSOLesen
        '
        Me.btnEinzelSOLesen.Location = New System.Drawing.Point(459, 74)
        Me.btnEinzelSOLesen.Name = "btnEinzelSOLesen"
        Me.btnEinzelSOLesen.Size = New System.Drawing.Size(83, 25)
        Me.btnEinzelSOLesen.TabIndex = 76
        Me.btnEinzelSOLesen.Text = "lesen"
        Me.btnEinzelSOLesen.UseVisualStyleBackColor = True
        '
        'chkEinzelSOSchreibenBit5
        '
        Me.chkEinzelSOSchreibenBit5.AutoSize = True
        Me.chkEinzelSOSchreibenBit5.Location = New System.Drawing.Point(124, 104)
        Me.chkEinzelSOSchreibenBit5.Name = "chkEinzelSOSchreibenBit5"
        Me.chkEinzelSOSchreibenBit5.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit5.TabIndex = 90
        Me.chkEinzelSOSchreibenBit5.Text = "5"
        Me.chkEinzelSOSchreibenBit5.UseVisualStyleBackColor = True
        '
        'btnEinzelSOSchreiben
        '
        Me.btnEinzelSOSchreiben.Location = New System.Drawing.Point(459, 102)
        Me.btnEinzelSOSchreiben.Name = "btnEinzelSOSchreiben"
        Me.btnEinzelSOSchreiben.Size = New System.Drawing.Size(83, 25)
        Me.btnEinzelSOSchreiben.TabIndex = 78
        Me.btnEinzelSOSchreiben.Text = "schreiben"
        Me.btnEinzelSOSchreiben.UseVisualStyleBackColor = True
        '
        'chkEinzelSOSchreibenBit6
        '
        Me.chkEinzelSOSchreibenBit6.AutoSize = True
        Me.chkEinzelSOSchreibenBit6.Location = New System.Drawing.Point(81, 105)
        Me.chkEinzelSOSchreibenBit6.Name = "chkEinzelSOSchreibenBit6"
        Me.chkEinzelSOSchreibenBit6.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit6.TabIndex = 89
        Me.chkEinzelSOSchreibenBit6.Text = "6"
        Me.chkEinzelSOSchreibenBit6.UseVisualStyleBackColor = True
        '
        'numEinzelSOSchreiben
        '
        Me.numEinzelSOSchreiben.Location = New System.Drawing.Point(389, 103)
        Me.numEinzelSOSchreiben.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEinzelSOSchreiben.Name = "numEinzelSOSchreiben"
        Me.numEinzelSOSchreiben.Size = New System.Drawing.Size(56, 23)
        Me.numEinzelSOSchreiben.TabIndex = 79
        Me.numEinzelSOSchreiben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkEinzelSOSchreibenBit7
        '
        Me.chkEinzelSOSchreibenBit7.AutoSize = True
        Me.chkEinzelSOSchreibenBit7.Location = New System.Drawing.Point(38, 105)
        Me.chkEinzelSOSchreibenBit7.Name = "chkEinzelSOSchreibenBit7"
        Me.chkEinzelSOSchreibenBit7.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOSchreibenBit7.TabIndex = 88
        Me.chkEinzelSOSchreibenBit7.Text = "7"
        Me.chkEinzelSOSchreibenBit7.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit7
        '
        Me.chkEinzelSOLesenBit7.AutoCheck = False
        Me.chkEinzelSOLesenBit7.AutoSize = True
        Me.chkEinzelSOLesenBit7.Location = New System.Drawing.Point(38, 78)
        Me.chkEinzelSOLesenBit7.Name = "chkEinzelSOLesenBit7"
        Me.chkEinzelSOLesenBit7.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit7.TabIndex = 80
        Me.chkEinzelSOLesenBit7.Text = "7"
        Me.chkEinzelSOLesenBit7.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit0
        '
        Me.chkEinzelSOLesenBit0.AutoCheck = False
        Me.chkEinzelSOLesenBit0.AutoSize = True
        Me.chkEinzelSOLesenBit0.Location = New System.Drawing.Point(339, 78)
        Me.chkEinzelSOLesenBit0.Name = "chkEinzelSOLesenBit0"
        Me.chkEinzelSOLesenBit0.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit0.TabIndex = 87
        Me.chkEinzelSOLesenBit0.Text = "0"
        Me.chkEinzelSOLesenBit0.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit6
        '
        Me.chkEinzelSOLesenBit6.AutoCheck = False
        Me.chkEinzelSOLesenBit6.AutoSize = True
        Me.chkEinzelSOLesenBit6.Location = New System.Drawing.Point(81, 78)
        Me.chkEinzelSOLesenBit6.Name = "chkEinzelSOLesenBit6"
        Me.chkEinzelSOLesenBit6.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit6.TabIndex = 81
        Me.chkEinzelSOLesenBit6.Text = "6"
        Me.chkEinzelSOLesenBit6.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit1
        '
        Me.chkEinzelSOLesenBit1.AutoCheck = False
        Me.chkEinzelSOLesenBit1.AutoSize = True
        Me.chkEinzelSOLesenBit1.Location = New System.Drawing.Point(296, 78)
        Me.chkEinzelSOLesenBit1.Name = "chkEinzelSOLesenBit1"
        Me.chkEinzelSOLesenBit1.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit1.TabIndex = 86
        Me.chkEinzelSOLesenBit1.Text = "1"
        Me.chkEinzelSOLesenBit1.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit4
        '
        Me.chkEinzelSOLesenBit4.AutoCheck = False
        Me.chkEinzelSOLesenBit4.AutoSize = True
        Me.chkEinzelSOLesenBit4.Location = New System.Drawing.Point(167, 77)
        Me.chkEinzelSOLesenBit4.Name = "chkEinzelSOLesenBit4"
        Me.chkEinzelSOLesenBit4.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit4.TabIndex = 83
        Me.chkEinzelSOLesenBit4.Text = "4"
        Me.chkEinzelSOLesenBit4.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit2
        '
        Me.chkEinzelSOLesenBit2.AutoCheck = False
        Me.chkEinzelSOLesenBit2.AutoSize = True
        Me.chkEinzelSOLesenBit2.Location = New System.Drawing.Point(253, 78)
        Me.chkEinzelSOLesenBit2.Name = "chkEinzelSOLesenBit2"
        Me.chkEinzelSOLesenBit2.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit2.TabIndex = 85
        Me.chkEinzelSOLesenBit2.Text = "2"
        Me.chkEinzelSOLesenBit2.UseVisualStyleBackColor = True
        '
        'chkEinzelSOLesenBit3
        '
        Me.chkEinzelSOLesenBit3.AutoCheck = False
        Me.chkEinzelSOLesenBit3.AutoSize = True
        Me.chkEinzelSOLesenBit3.Location = New System.Drawing.Point(210, 77)
        Me.chkEinzelSOLesenBit3.Name = "chkEinzelSOLesenBit3"
        Me.chkEinzelSOLesenBit3.Size = New System.Drawing.Size(38, 21)
        Me.chkEinzelSOLesenBit3.TabIndex = 84
        Me.chkEinzelSOLesenBit3.Text = "3"
        Me.chkEinzelSOLesenBit3.UseVisualStyleBackColor = True
        '
        'tabProgrammieren
        '
        Me.tabProgrammieren.Controls.Add(Me.gbLokProgrammierung)
        Me.tabProgrammieren.Location = New System.Drawing.Point(4, 26)
        Me.tabProgrammieren.Margin = New System.Windows.Forms.Padding(4)
        Me.tabProgrammieren.Name = "tabProgrammieren"
        Me.tabProgrammieren.Size = New System.Drawing.Size(1008, 683)
        Me.tabProgrammieren.TabIndex = 4
        Me.tabProgrammieren.Text = "Lokdecoder Parameter"
        Me.tabProgrammieren.UseVisualStyleBackColor = True
        '
        'gbLokProgrammierung
        '
        Me.gbLokProgrammierung.Controls.Add(Me.lblProgrammierungLäuft)
        Me.gbLokProgrammierung.Controls.Add(Me.pcbDecoder)
        Me.gbLokProgrammierung.Controls.Add(Me.lblLokadressePoM)
        Me.gbLokProgrammierung.Controls.Add(Me.numLokAdressePoM)
        Me.gbLokProgrammierung.Controls.Add(Me.btnMittlereSpannungSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.nudMittlereSpannung)
        Me.gbLokProgrammierung.Controls.Add(Me.btnMittlereSpannungLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.txtMittlereSpannung)
        Me.gbLokProgrammierung.Controls.Add(Me.Label113)
        Me.gbLokProgrammierung.Controls.Add(Me.Label38)
        Me.gbLokProgrammierung.Controls.Add(Me.lvwLokdaten)
        Me.gbLokProgrammierung.Controls.Add(Me.txtDecoderName)
        Me.gbLokProgrammierung.Controls.Add(Me.Label111)
        Me.gbLokProgrammierung.Controls.Add(Me.txtConfigDaten)
        Me.gbLokProgrammierung.Controls.Add(Me.btnConfigDatenSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnConfigDatenLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.nudConfigDaten)
        Me.gbLokProgrammierung.Controls.Add(Me.Label71)
        Me.gbLokProgrammierung.Controls.Add(Me.LabelHerstellerkennung)
        Me.gbLokProgrammierung.Controls.Add(Me.LabelErgebnisDecoderReset)
        Me.gbLokProgrammierung.Controls.Add(Me.LabelPOM)
        Me.gbLokProgrammierung.Controls.Add(Me.GroupBox12)
        Me.gbLokProgrammierung.Controls.Add(Me.btnDecoderListeAblegen)
        Me.gbLokProgrammierung.Controls.Add(Me.Label77)
        Me.gbLokProgrammierung.Controls.Add(Me.txtBasisadresse)
        Me.gbLokProgrammierung.Controls.Add(Me.txtStartspannung)
        Me.gbLokProgrammierung.Controls.Add(Me.txtBeschleunigung)
        Me.gbLokProgrammierung.Controls.Add(Me.txtBremsen)
        Me.gbLokProgrammierung.Controls.Add(Me.txtMaximalspannung)
        Me.gbLokProgrammierung.Controls.Add(Me.txtKPLast)
        Me.gbLokProgrammierung.Controls.Add(Me.txtKILast)
        Me.gbLokProgrammierung.Controls.Add(Me.txtKDLast)
        Me.gbLokProgrammierung.Controls.Add(Me.btnHerstellerLokdecoderLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnVersionLokdecoderLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKDLastSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKDLastLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKILastSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKILastLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKPLastSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnKPLastLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnMaximalspannungSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnMaximalspannungLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBremsenSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBremsenLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBeschleunigungSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBeschleunigungLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnStartspannungSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnStartspannungLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBasisadresseSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.btnBasisadresseLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.nudKDLast)
        Me.gbLokProgrammierung.Controls.Add(Me.nudKILast)
        Me.gbLokProgrammierung.Controls.Add(Me.nudKPLast)
        Me.gbLokProgrammierung.Controls.Add(Me.nudMaximalspannung)
        Me.gbLokProgrammierung.Controls.Add(Me.nudBremsen)
        Me.gbLokProgrammierung.Controls.Add(Me.nudBeschleunigung)
        Me.gbLokProgrammierung.Controls.Add(Me.nudStartspannung)
        Me.gbLokProgrammierung.Controls.Add(Me.nudBasisadresse)
        Me.gbLokProgrammierung.Controls.Add(Me.btnDecoderAllesSchreiben)
        Me.gbLokProgrammierung.Controls.Add(Me.txtHerstellerLok)
        Me.gbLokProgrammierung.Controls.Add(Me.Label76)
        Me.gbLokProgrammierung.Controls.Add(Me.txtVersionLok)
        Me.gbLokProgrammierung.Controls.Add(Me.Label78)
        Me.gbLokProgrammierung.Controls.Add(Me.Label75)
        Me.gbLokProgrammierung.Controls.Add(Me.btnWerksreset)
        Me.gbLokProgrammierung.Controls.Add(Me.Label74)
        Me.gbLokProgrammierung.Controls.Add(Me.Label72)
        Me.gbLokProgrammierung.Controls.Add(Me.Label70)
        Me.gbLokProgrammierung.Controls.Add(Me.Label69)
        Me.gbLokProgrammierung.Controls.Add(Me.Label68)
        Me.gbLokProgrammierung.Controls.Add(Me.btnDecoderAllesLesen)
        Me.gbLokProgrammierung.Controls.Add(Me.LabelBasisadresse)
        Me.gbLokProgrammierung.Controls.Add(Me.Label73)
        Me.gbLokProgrammierung.Location = New System.Drawing.Point(37, 17)
        Me.gbLokProgrammierung.Margin = New System.Windows.Forms.Padding(4)
        Me.gbLokProgrammierung.Name = "gbLokProgrammierung"
        Me.gbLokProgrammierung.Padding = New System.Windows.Forms.Padding(4)
        Me.gbLokProgrammierung.Size = New System.Drawing.Size(944, 654)
        Me.gbLokProgrammierung.TabIndex = 0
        Me.gbLokProgrammierung.TabStop = False
        Me.gbLokProgrammierung.Text = "CV-  Lok Programmierung  mit  P50Xa- Befehlen"
        '
        'lblProgrammierungLäuft
        '
        Me.lblProgrammierungLäuft.AutoSize = True
        Me.lblProgrammierungLäuft.Location = New System.Drawing.Point(695, 227)
        Me.lblProgrammierungLäuft.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProgrammierungLäuft.Name = "lblProgrammierungLäuft"
        Me.lblProgrammierungLäuft.Size = New System.Drawing.Size(144, 17)
        Me.lblProgrammierungLäuft.TabIndex = 77
        Me.lblProgrammierungLäuft.Text = "Programmierung läuft"
        Me.lblProgrammierungLäuft.Visible = False
        '
        'pcbDecoder
        '
        Me.pcbDecoder.ForeColor = System.Drawing.Color.Khaki
        Me.pcbDecoder.Location = New System.Drawing.Point(696, 251)
        Me.pcbDecoder.Maximum = 10
        Me.pcbDecoder.Name = "pcbDecoder"
        Me.pcbDecoder.Size = New System.Drawing.Size(143, 17)
        Me.pcbDecoder.TabIndex = 76
        Me.pcbDecoder.Visible = False
        '
        'lblLokadressePoM
        '
        Me.lblLokadressePoM.AutoSize = True
        Me.lblLokadressePoM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLokadressePoM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLokadressePoM.Location = New System.Drawing.Point(766, 31)
        Me.lblLokadressePoM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLokadressePoM.Name = "lblLokadressePoM"
        Me.lblLokadressePoM.Size = New System.Drawing.Size(92, 17)
        Me.lblLokadressePoM.TabIndex = 75
        Me.lblLokadressePoM.Text = "Lokadresse"
        '
        'numLokAdressePoM
        '
        Me.numLokAdressePoM.BackColor = System.Drawing.Color.LemonChiffon
        Me.numLokAdressePoM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLokAdressePoM.Location = New System.Drawing.Point(695, 30)
        Me.numLokAdressePoM.Margin = New System.Windows.Forms.Padding(4)
        Me.numLokAdressePoM.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.numLokAdressePoM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLokAdressePoM.Name = "numLokAdressePoM"
        Me.numLokAdressePoM.Size = New System.Drawing.Size(67, 22)
        Me.numLokAdressePoM.TabIndex = 74
        Me.numLokAdressePoM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLokAdressePoM.ThousandsSeparator = True
        Me.numLokAdressePoM.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'btnMittlereSpannungSchreiben
        '
        Me.btnMittlereSpannungSchreiben.Location = New System.Drawing.Point(568, 223)
        Me.btnMittlereSpannungSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMittlereSpannungSchreiben.Name = "btnMittlereSpannungSchreiben"
        Me.btnMittlereSpannungSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnMittlereSpannungSchreiben.TabIndex = 73
        Me.btnMittlereSpannungSchreiben.Text = "Schreiben"
        Me.btnMittlereSpannungSchreiben.UseVisualStyleBackColor = True
        '
        'nudMittlereSpannung
        '
        Me.nudMittlereSpannung.Location = New System.Drawing.Point(479, 227)
        Me.nudMittlereSpannung.Margin = New System.Windows.Forms.Padding(4)
        Me.nudMittlereSpannung.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMittlereSpannung.Name = "nudMittlereSpannung"
        Me.nudMittlereSpannung.Size = New System.Drawing.Size(69, 23)
        Me.nudMittlereSpannung.TabIndex = 72
        Me.nudMittlereSpannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudMittlereSpannung.ThousandsSeparator = True
        Me.nudMittlereSpannung.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'btnMittlereSpannungLesen
        '
        Me.btnMittlereSpannungLesen.Location = New System.Drawing.Point(316, 223)
        Me.btnMittlereSpannungLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMittlereSpannungLesen.Name = "btnMittlereSpannungLesen"
        Me.btnMittlereSpannungLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnMittlereSpannungLesen.TabIndex = 71
        Me.btnMittlereSpannungLesen.Text = "Lesen"
        Me.btnMittlereSpannungLesen.UseVisualStyleBackColor = True
        '
        'txtMittlereSpannung
        '
        Me.txtMittlereSpannung.AccessibleDescription = ""
        Me.txtMittlereSpannung.Enabled = False
        Me.txtMittlereSpannung.Location = New System.Drawing.Point(233, 227)
        Me.txtMittlereSpannung.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMittlereSpannung.MaxLength = 3
        Me.txtMittlereSpannung.Name = "txtMittlereSpannung"
        Me.txtMittlereSpannung.Size = New System.Drawing.Size(62, 23)
        Me.txtMittlereSpannung.TabIndex = 70
        Me.txtMittlereSpannung.Text = "?"
        Me.txtMittlereSpannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(36, 230)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(123, 17)
        Me.Label113.TabIndex = 69
        Me.Label113.Text = "Mittlere Spannung"
        Me.ToolTip1.SetToolTip(Me.Label113, "CV6")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(36, 31)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 17)
        Me.Label38.TabIndex = 66
        Me.Label38.Text = "Lokname"
        '
        'lvwLokdaten
        '
        Me.lvwLokdaten.FullRowSelect = True
        Me.lvwLokdaten.HideSelection = False
        Me.lvwLokdaten.Location = New System.Drawing.Point(701, 301)
        Me.lvwLokdaten.Margin = New System.Windows.Forms.Padding(4)
        Me.lvwLokdaten.Name = "lvwLokdaten"
        Me.lvwLokdaten.Size = New System.Drawing.Size(210, 189)
        Me.lvwLokdaten.TabIndex = 65
        Me.lvwLokdaten.UseCompatibleStateImageBehavior = False
        Me.lvwLokdaten.View = System.Windows.Forms.View.Details
        '
        'txtDecoderName
        '
        Me.txtDecoderName.AccessibleDescription = ""
        Me.txtDecoderName.Enabled = False
        Me.txtDecoderName.Location = New System.Drawing.Point(233, 27)
        Me.txtDecoderName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDecoderName.MaxLength = 62
        Me.txtDecoderName.Name = "txtDecoderName"
        Me.txtDecoderName.Size = New System.Drawing.Size(174, 23)
        Me.txtDecoderName.TabIndex = 64
        Me.txtDecoderName.Text = "?"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(434, 31)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(155, 17)
        Me.Label111.TabIndex = 63
        Me.Label111.Text = "Programmierung auf"
        '
        'txtConfigDaten
        '
        Me.txtConfigDaten.AccessibleDescription = ""
        Me.txtConfigDaten.Enabled = False
        Me.txtConfigDaten.Location = New System.Drawing.Point(233, 305)
        Me.txtConfigDaten.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConfigDaten.MaxLength = 3
        Me.txtConfigDaten.Name = "txtConfigDaten"
        Me.txtConfigDaten.Size = New System.Drawing.Size(62, 23)
        Me.txtConfigDaten.TabIndex = 58
        Me.txtConfigDaten.Text = "?"
        Me.txtConfigDaten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnConfigDatenSchreiben
        '
        Me.btnConfigDatenSchreiben.Location = New System.Drawing.Point(569, 301)
        Me.btnConfigDatenSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConfigDatenSchreiben.Name = "btnConfigDatenSchreiben"
        Me.btnConfigDatenSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnConfigDatenSchreiben.TabIndex = 61
        Me.btnConfigDatenSchreiben.Text = "Schreiben"
        Me.btnConfigDatenSchreiben.UseVisualStyleBackColor = True
        '
        'btnConfigDatenLesen
        '
        Me.btnConfigDatenLesen.Location = New System.Drawing.Point(316, 301)
        Me.btnConfigDatenLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConfigDatenLesen.Name = "btnConfigDatenLesen"
        Me.btnConfigDatenLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnConfigDatenLesen.TabIndex = 59
        Me.btnConfigDatenLesen.Text = "Lesen"
        Me.btnConfigDatenLesen.UseVisualStyleBackColor = True
        '
        'nudConfigDaten
        '
        Me.nudConfigDaten.Location = New System.Drawing.Point(479, 305)
        Me.nudConfigDaten.Margin = New System.Windows.Forms.Padding(4)
        Me.nudConfigDaten.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudConfigDaten.Name = "nudConfigDaten"
        Me.nudConfigDaten.Size = New System.Drawing.Size(69, 23)
        Me.nudConfigDaten.TabIndex = 60
        Me.nudConfigDaten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudConfigDaten.ThousandsSeparator = True
        Me.nudConfigDaten.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(36, 308)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(155, 17)
        Me.Label71.TabIndex = 62
        Me.Label71.Text = "Config- Daten 1 (CV29)"
        Me.ToolTip1.SetToolTip(Me.Label71, "CV29")
        '
        'LabelHerstellerkennung
        '
        Me.LabelHerstellerkennung.AutoSize = True
        Me.LabelHerstellerkennung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHerstellerkennung.Location = New System.Drawing.Point(444, 503)
        Me.LabelHerstellerkennung.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelHerstellerkennung.Name = "LabelHerstellerkennung"
        Me.LabelHerstellerkennung.Size = New System.Drawing.Size(84, 17)
        Me.LabelHerstellerkennung.TabIndex = 57
        Me.LabelHerstellerkennung.Text = "unbekannt"
        '
        'LabelErgebnisDecoderReset
        '
        Me.LabelErgebnisDecoderReset.AutoSize = True
        Me.LabelErgebnisDecoderReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErgebnisDecoderReset.Location = New System.Drawing.Point(697, 113)
        Me.LabelErgebnisDecoderReset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelErgebnisDecoderReset.Name = "LabelErgebnisDecoderReset"
        Me.LabelErgebnisDecoderReset.Size = New System.Drawing.Size(45, 17)
        Me.LabelErgebnisDecoderReset.TabIndex = 56
        Me.LabelErgebnisDecoderReset.Text = "Error"
        Me.LabelErgebnisDecoderReset.Visible = False
        '
        'LabelPOM
        '
        Me.LabelPOM.AutoSize = True
        Me.LabelPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPOM.ForeColor = System.Drawing.Color.Red
        Me.LabelPOM.Location = New System.Drawing.Point(588, 30)
        Me.LabelPOM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPOM.Name = "LabelPOM"
        Me.LabelPOM.Size = New System.Drawing.Size(134, 17)
        Me.LabelPOM.TabIndex = 55
        Me.LabelPOM.Text = "Programmiergleis"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtDecoderWertBinaer)
        Me.GroupBox12.Controls.Add(Me.LabelConfigDecoder)
        Me.GroupBox12.Controls.Add(Me.txtDecoderWert)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert0)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert1)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert2)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert3)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert4)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert5)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert6)
        Me.GroupBox12.Controls.Add(Me.cbDecoderWert7)
        Me.GroupBox12.Controls.Add(Me.nudDecoderWert)
        Me.GroupBox12.Controls.Add(Me.btnDecoderWertSchreiben)
        Me.GroupBox12.Controls.Add(Me.btnDecoderWertLesen)
        Me.GroupBox12.Controls.Add(Me.nudDecoderAdresse)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 543)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(928, 103)
        Me.GroupBox12.TabIndex = 54
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Einzel CV"
        '
        'txtDecoderWertBinaer
        '
        Me.txtDecoderWertBinaer.AccessibleDescription = ""
        Me.txtDecoderWertBinaer.Enabled = False
        Me.txtDecoderWertBinaer.Location = New System.Drawing.Point(561, 69)
        Me.txtDecoderWertBinaer.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDecoderWertBinaer.MaxLength = 100
        Me.txtDecoderWertBinaer.Name = "txtDecoderWertBinaer"
        Me.txtDecoderWertBinaer.Size = New System.Drawing.Size(91, 23)
        Me.txtDecoderWertBinaer.TabIndex = 57
        Me.txtDecoderWertBinaer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelConfigDecoder
        '
        Me.LabelConfigDecoder.AutoSize = True
        Me.LabelConfigDecoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConfigDecoder.Location = New System.Drawing.Point(689, 32)
        Me.LabelConfigDecoder.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelConfigDecoder.Name = "LabelConfigDecoder"
        Me.LabelConfigDecoder.Size = New System.Drawing.Size(174, 17)
        Me.LabelConfigDecoder.TabIndex = 56
        Me.LabelConfigDecoder.Text = "Config- Daten Decoder"
        '
        'txtDecoderWert
        '
        Me.txtDecoderWert.AccessibleDescription = ""
        Me.txtDecoderWert.Enabled = False
        Me.txtDecoderWert.Location = New System.Drawing.Point(211, 28)
        Me.txtDecoderWert.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDecoderWert.MaxLength = 3
        Me.txtDecoderWert.Name = "txtDecoderWert"
        Me.txtDecoderWert.Size = New System.Drawing.Size(79, 23)
        Me.txtDecoderWert.TabIndex = 15
        Me.txtDecoderWert.Text = "0"
        Me.txtDecoderWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(159, 32)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 17)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Wert"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(28, 32)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 17)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "CV"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(28, 74)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 17)
        Me.Label79.TabIndex = 14
        Me.Label79.Text = "Bit"
        '
        'cbDecoderWert0
        '
        Me.cbDecoderWert0.AutoSize = True
        Me.cbDecoderWert0.Location = New System.Drawing.Point(497, 73)
        Me.cbDecoderWert0.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert0.Name = "cbDecoderWert0"
        Me.cbDecoderWert0.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert0.TabIndex = 13
        Me.cbDecoderWert0.Text = "0"
        Me.cbDecoderWert0.UseVisualStyleBackColor = True
        '
        'cbDecoderWert1
        '
        Me.cbDecoderWert1.AutoSize = True
        Me.cbDecoderWert1.Location = New System.Drawing.Point(437, 73)
        Me.cbDecoderWert1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert1.Name = "cbDecoderWert1"
        Me.cbDecoderWert1.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert1.TabIndex = 12
        Me.cbDecoderWert1.Text = "1"
        Me.cbDecoderWert1.UseVisualStyleBackColor = True
        '
        'cbDecoderWert2
        '
        Me.cbDecoderWert2.AutoSize = True
        Me.cbDecoderWert2.Location = New System.Drawing.Point(377, 73)
        Me.cbDecoderWert2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert2.Name = "cbDecoderWert2"
        Me.cbDecoderWert2.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert2.TabIndex = 11
        Me.cbDecoderWert2.Text = "2"
        Me.cbDecoderWert2.UseVisualStyleBackColor = True
        '
        'cbDecoderWert3
        '
        Me.cbDecoderWert3.AutoSize = True
        Me.cbDecoderWert3.Location = New System.Drawing.Point(317, 73)
        Me.cbDecoderWert3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert3.Name = "cbDecoderWert3"
        Me.cbDecoderWert3.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert3.TabIndex = 10
        Me.cbDecoderWert3.Text = "3"
        Me.cbDecoderWert3.UseVisualStyleBackColor = True
        '
        'cbDecoderWert4
        '
        Me.cbDecoderWert4.AutoSize = True
        Me.cbDecoderWert4.Location = New System.Drawing.Point(257, 73)
        Me.cbDecoderWert4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert4.Name = "cbDecoderWert4"
        Me.cbDecoderWert4.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert4.TabIndex = 9
        Me.cbDecoderWert4.Text = "4"
        Me.cbDecoderWert4.UseVisualStyleBackColor = True
        '
        'cbDecoderWert5
        '
        Me.cbDecoderWert5.AutoSize = True
        Me.cbDecoderWert5.Location = New System.Drawing.Point(197, 73)
        Me.cbDecoderWert5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert5.Name = "cbDecoderWert5"
        Me.cbDecoderWert5.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert5.TabIndex = 8
        Me.cbDecoderWert5.Text = "5"
        Me.cbDecoderWert5.UseVisualStyleBackColor = True
        '
        'cbDecoderWert6
        '
        Me.cbDecoderWert6.AutoSize = True
        Me.cbDecoderWert6.Location = New System.Drawing.Point(137, 73)
        Me.cbDecoderWert6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert6.Name = "cbDecoderWert6"
        Me.cbDecoderWert6.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert6.TabIndex = 7
        Me.cbDecoderWert6.Text = "6"
        Me.cbDecoderWert6.UseVisualStyleBackColor = True
        '
        'cbDecoderWert7
        '
        Me.cbDecoderWert7.AutoSize = True
        Me.cbDecoderWert7.Location = New System.Drawing.Point(77, 73)
        Me.cbDecoderWert7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDecoderWert7.Name = "cbDecoderWert7"
        Me.cbDecoderWert7.Size = New System.Drawing.Size(38, 21)
        Me.cbDecoderWert7.TabIndex = 0
        Me.cbDecoderWert7.Text = "7"
        Me.cbDecoderWert7.UseVisualStyleBackColor = True
        '
        'nudDecoderWert
        '
        Me.nudDecoderWert.Location = New System.Drawing.Point(460, 30)
        Me.nudDecoderWert.Margin = New System.Windows.Forms.Padding(4)
        Me.nudDecoderWert.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudDecoderWert.Name = "nudDecoderWert"
        Me.nudDecoderWert.Size = New System.Drawing.Size(80, 23)
        Me.nudDecoderWert.TabIndex = 3
        Me.nudDecoderWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudDecoderWert.ThousandsSeparator = True
        '
        'btnDecoderWertSchreiben
        '
        Me.btnDecoderWertSchreiben.Location = New System.Drawing.Point(561, 25)
        Me.btnDecoderWertSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecoderWertSchreiben.Name = "btnDecoderWertSchreiben"
        Me.btnDecoderWertSchreiben.Size = New System.Drawing.Size(92, 31)
        Me.btnDecoderWertSchreiben.TabIndex = 1
        Me.btnDecoderWertSchreiben.Text = "Schreiben"
        Me.btnDecoderWertSchreiben.UseVisualStyleBackColor = True
        '
        'btnDecoderWertLesen
        '
        Me.btnDecoderWertLesen.Location = New System.Drawing.Point(311, 23)
        Me.btnDecoderWertLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecoderWertLesen.Name = "btnDecoderWertLesen"
        Me.btnDecoderWertLesen.Size = New System.Drawing.Size(92, 31)
        Me.btnDecoderWertLesen.TabIndex = 0
        Me.btnDecoderWertLesen.Text = "Lesen"
        Me.btnDecoderWertLesen.UseVisualStyleBackColor = True
        '
        'nudDecoderAdresse
        '
        Me.nudDecoderAdresse.Location = New System.Drawing.Point(71, 28)
        Me.nudDecoderAdresse.Margin = New System.Windows.Forms.Padding(4)
        Me.nudDecoderAdresse.Maximum = New Decimal(New Integer() {1024, 0, 0, 0})
        Me.nudDecoderAdresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDecoderAdresse.Name = "nudDecoderAdresse"
        Me.nudDecoderAdresse.Size = New System.Drawing.Size(80, 23)
        Me.nudDecoderAdresse.TabIndex = 2
        Me.nudDecoderAdresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudDecoderAdresse.ThousandsSeparator = True
        Me.nudDecoderAdresse.Value = New Decimal(New Integer() {29, 0, 0, 0})
        '
        'btnDecoderListeAblegen
        '
        Me.btnDecoderListeAblegen.Location = New System.Drawing.Point(701, 505)
        Me.btnDecoderListeAblegen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDecoderListeAblegen.Name = "btnDecoderListeAblegen"
        Me.btnDecoderListeAblegen.Size = New System.Drawing.Size(210, 31)
        Me.btnDecoderListeAblegen.TabIndex = 40
        Me.btnDecoderListeAblegen.Text = "in Liste ablegen"
        Me.btnDecoderListeAblegen.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(698, 279)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(119, 17)
        Me.Label77.TabIndex = 43
        Me.Label77.Text = "Lokdecoderdaten"
        '
        'txtBasisadresse
        '
        Me.txtBasisadresse.AccessibleDescription = ""
        Me.txtBasisadresse.Enabled = False
        Me.txtBasisadresse.Location = New System.Drawing.Point(233, 71)
        Me.txtBasisadresse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBasisadresse.MaxLength = 5
        Me.txtBasisadresse.Name = "txtBasisadresse"
        Me.txtBasisadresse.Size = New System.Drawing.Size(62, 23)
        Me.txtBasisadresse.TabIndex = 0
        Me.txtBasisadresse.Text = "?"
        Me.txtBasisadresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStartspannung
        '
        Me.txtStartspannung.AccessibleDescription = ""
        Me.txtStartspannung.Enabled = False
        Me.txtStartspannung.Location = New System.Drawing.Point(233, 188)
        Me.txtStartspannung.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStartspannung.MaxLength = 3
        Me.txtStartspannung.Name = "txtStartspannung"
        Me.txtStartspannung.Size = New System.Drawing.Size(62, 23)
        Me.txtStartspannung.TabIndex = 1
        Me.txtStartspannung.Text = "?"
        Me.txtStartspannung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBeschleunigung
        '
        Me.txtBeschleunigung.AccessibleDescription = ""
        Me.txtBeschleunigung.Enabled = False
    End Sub

End Class
