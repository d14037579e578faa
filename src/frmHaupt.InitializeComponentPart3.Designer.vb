Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label19.Text = "4"
        ' 
        ' Label18
        ' 
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(103, 82)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 17)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "5"
        ' 
        ' Label17
        ' 
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(124, 82)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 17)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "6"
        ' 
        ' Label16
        ' 
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(145, 82)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 17)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "7"
        ' 
        ' Label15
        ' 
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(167, 82)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 17)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "8"
        ' 
        ' picS88_1_8
        ' 
        Me.picS88_1_8.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_8.Location = New System.Drawing.Point(168, 68)
        Me.picS88_1_8.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_8.Name = "picS88_1_8"
        Me.picS88_1_8.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_8.TabIndex = 72
        Me.picS88_1_8.TabStop = False
        ' 
        ' picS88_1_7
        ' 
        Me.picS88_1_7.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_7.Location = New System.Drawing.Point(147, 68)
        Me.picS88_1_7.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_7.Name = "picS88_1_7"
        Me.picS88_1_7.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_7.TabIndex = 71
        Me.picS88_1_7.TabStop = False
        ' 
        ' picS88_1_6
        ' 
        Me.picS88_1_6.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_6.Location = New System.Drawing.Point(125, 68)
        Me.picS88_1_6.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_6.Name = "picS88_1_6"
        Me.picS88_1_6.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_6.TabIndex = 70
        Me.picS88_1_6.TabStop = False
        ' 
        ' picS88_1_5
        ' 
        Me.picS88_1_5.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_5.Location = New System.Drawing.Point(104, 68)
        Me.picS88_1_5.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_5.Name = "picS88_1_5"
        Me.picS88_1_5.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_5.TabIndex = 69
        Me.picS88_1_5.TabStop = False
        ' 
        ' picS88_1_4
        ' 
        Me.picS88_1_4.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_4.Location = New System.Drawing.Point(83, 68)
        Me.picS88_1_4.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_4.Name = "picS88_1_4"
        Me.picS88_1_4.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_4.TabIndex = 68
        Me.picS88_1_4.TabStop = False
        ' 
        ' picS88_1_3
        ' 
        Me.picS88_1_3.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_3.Location = New System.Drawing.Point(61, 68)
        Me.picS88_1_3.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_3.Name = "picS88_1_3"
        Me.picS88_1_3.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_3.TabIndex = 67
        Me.picS88_1_3.TabStop = False
        ' 
        ' picS88_1_2
        ' 
        Me.picS88_1_2.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_2.Location = New System.Drawing.Point(40, 68)
        Me.picS88_1_2.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_2.Name = "picS88_1_2"
        Me.picS88_1_2.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_2.TabIndex = 66
        Me.picS88_1_2.TabStop = False
        ' 
        ' picS88_1_1
        ' 
        Me.picS88_1_1.BackColor = System.Drawing.Color.Khaki
        Me.picS88_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picS88_1_1.Location = New System.Drawing.Point(19, 68)
        Me.picS88_1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.picS88_1_1.Name = "picS88_1_1"
        Me.picS88_1_1.Size = New System.Drawing.Size(13, 12)
        Me.picS88_1_1.TabIndex = 65
        Me.picS88_1_1.TabStop = False
        ' 
        ' GroupBox7
        ' 
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.cboPorts)
        Me.GroupBox7.Location = New System.Drawing.Point(41, 33)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(291, 76)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "COM Port"
        ' 
        ' Label39
        ' 
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(25, 32)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 17)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Port"
        ' 
        ' cboPorts
        ' 
        Me.cboPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPorts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.cboPorts.FormattingEnabled = True
        Me.cboPorts.Location = New System.Drawing.Point(88, 28)
        Me.cboPorts.Margin = New System.Windows.Forms.Padding(5)
        Me.cboPorts.Name = "cboPorts"
        Me.cboPorts.Size = New System.Drawing.Size(172, 25)
        Me.cboPorts.Sorted = True
        Me.cboPorts.TabIndex = 24
        ' 
        ' GroupBox4
        ' 
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.picPT)
        Me.GroupBox4.Controls.Add(Me.btnTestStop)
        Me.GroupBox4.Controls.Add(Me.btnTestHalt)
        Me.GroupBox4.Controls.Add(Me.btnTestGO)
        Me.GroupBox4.Location = New System.Drawing.Point(372, 33)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(615, 76)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zentrale"
        ' 
        ' Label55
        ' 
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(535, 32)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 17)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "PT"
        ' 
        ' picPT
        ' 
        Me.picPT.BackColor = System.Drawing.SystemColors.Control
        Me.picPT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPT.Location = New System.Drawing.Point(567, 36)
        Me.picPT.Margin = New System.Windows.Forms.Padding(4)
        Me.picPT.Name = "picPT"
        Me.picPT.Size = New System.Drawing.Size(13, 12)
        Me.picPT.TabIndex = 66
        Me.picPT.TabStop = False
        ' 
        ' btnTestStop
        ' 
        Me.btnTestStop.Location = New System.Drawing.Point(196, 25)
        Me.btnTestStop.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestStop.Name = "btnTestStop"
        Me.btnTestStop.Size = New System.Drawing.Size(135, 31)
        Me.btnTestStop.TabIndex = 18
        Me.btnTestStop.Text = "Stop"
        Me.btnTestStop.UseVisualStyleBackColor = True
        ' 
        ' btnTestHalt
        ' 
        Me.btnTestHalt.Location = New System.Drawing.Point(365, 25)
        Me.btnTestHalt.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestHalt.Name = "btnTestHalt"
        Me.btnTestHalt.Size = New System.Drawing.Size(135, 31)
        Me.btnTestHalt.TabIndex = 17
        Me.btnTestHalt.Text = "Halt"
        Me.btnTestHalt.UseVisualStyleBackColor = True
        ' 
        ' btnTestGO
        ' 
        Me.btnTestGO.Location = New System.Drawing.Point(27, 25)
        Me.btnTestGO.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestGO.Name = "btnTestGO"
        Me.btnTestGO.Size = New System.Drawing.Size(135, 31)
        Me.btnTestGO.TabIndex = 16
        Me.btnTestGO.Text = "GO"
        Me.btnTestGO.UseVisualStyleBackColor = True
        ' 
        ' tabLokdatenbank
        ' 
        Me.tabLokdatenbank.BackColor = System.Drawing.Color.Transparent
        Me.tabLokdatenbank.Controls.Add(Me.GroupBox10)
        Me.tabLokdatenbank.Controls.Add(Me.GroupBox9)
        Me.tabLokdatenbank.Controls.Add(Me.GroupBox8)
        Me.tabLokdatenbank.Controls.Add(Me.txtStatus)
        Me.tabLokdatenbank.Controls.Add(Me.txtSchreibindex)
        Me.tabLokdatenbank.Controls.Add(Me.txtLeseindex)
        Me.tabLokdatenbank.Controls.Add(Me.Label9)
        Me.tabLokdatenbank.Controls.Add(Me.Label8)
        Me.tabLokdatenbank.Controls.Add(Me.Label3)
        Me.tabLokdatenbank.Controls.Add(Me.lvwDaten)
        Me.tabLokdatenbank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tabLokdatenbank.Location = New System.Drawing.Point(4, 26)
        Me.tabLokdatenbank.Margin = New System.Windows.Forms.Padding(4)
        Me.tabLokdatenbank.Name = "tabLokdatenbank"
        Me.tabLokdatenbank.Padding = New System.Windows.Forms.Padding(4)
        Me.tabLokdatenbank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabLokdatenbank.Size = New System.Drawing.Size(1008, 683)
        Me.tabLokdatenbank.TabIndex = 0
        Me.tabLokdatenbank.Text = "Lokdatenbank"
        Me.tabLokdatenbank.UseVisualStyleBackColor = True
        ' 
        ' GroupBox10
        ' 
        Me.GroupBox10.Controls.Add(Me.txtDatenEmpfang)
        Me.GroupBox10.Location = New System.Drawing.Point(608, 438)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(387, 85)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Antwort von PrireNor"
        ' 
        ' txtDatenEmpfang
        ' 
        Me.txtDatenEmpfang.Location = New System.Drawing.Point(19, 37)
        Me.txtDatenEmpfang.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDatenEmpfang.Name = "txtDatenEmpfang"
        Me.txtDatenEmpfang.Size = New System.Drawing.Size(349, 23)
        Me.txtDatenEmpfang.TabIndex = 22
        ' 
        ' GroupBox9
        ' 
        Me.GroupBox9.Controls.Add(Me.btnMultiMouse)
        Me.GroupBox9.Controls.Add(Me.btnDatenLöschen)
        Me.GroupBox9.Controls.Add(Me.btnDatenLesen)
        Me.GroupBox9.Controls.Add(Me.btnDatenSchreiben)
        Me.GroupBox9.Location = New System.Drawing.Point(608, 203)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(387, 210)
        Me.GroupBox9.TabIndex = 24
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Alle Datensätze"
        ' 
        ' btnMultiMouse
        ' 
        Me.btnMultiMouse.Location = New System.Drawing.Point(20, 162)
        Me.btnMultiMouse.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMultiMouse.Name = "btnMultiMouse"
        Me.btnMultiMouse.Size = New System.Drawing.Size(349, 26)
        Me.btnMultiMouse.TabIndex = 20
        Me.btnMultiMouse.Text = "Datenbank an multiMAUS ® ausgeben"
        Me.btnMultiMouse.UseVisualStyleBackColor = True
        ' 
        ' btnDatenLöschen
        ' 
        Me.btnDatenLöschen.Location = New System.Drawing.Point(20, 117)
        Me.btnDatenLöschen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDatenLöschen.Name = "btnDatenLöschen"
        Me.btnDatenLöschen.Size = New System.Drawing.Size(349, 26)
        Me.btnDatenLöschen.TabIndex = 13
        Me.btnDatenLöschen.Text = "Datensätze in PrireNor löschen"
        Me.btnDatenLöschen.UseVisualStyleBackColor = True
        ' 
        ' btnDatenLesen
        ' 
        Me.btnDatenLesen.Location = New System.Drawing.Point(20, 73)
        Me.btnDatenLesen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDatenLesen.Name = "btnDatenLesen"
        Me.btnDatenLesen.Size = New System.Drawing.Size(349, 26)
        Me.btnDatenLesen.TabIndex = 12
        Me.btnDatenLesen.Text = "Datensätze aus PrireNor lesen"
        Me.btnDatenLesen.UseVisualStyleBackColor = True
        ' 
        ' btnDatenSchreiben
        ' 
        Me.btnDatenSchreiben.Location = New System.Drawing.Point(20, 27)
        Me.btnDatenSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDatenSchreiben.Name = "btnDatenSchreiben"
        Me.btnDatenSchreiben.Size = New System.Drawing.Size(349, 26)
        Me.btnDatenSchreiben.TabIndex = 11
        Me.btnDatenSchreiben.Text = "Datensätze in PrireNor schreiben"
        Me.btnDatenSchreiben.UseVisualStyleBackColor = True
        ' 
        ' GroupBox8
        ' 
        Me.GroupBox8.Controls.Add(Me.cbEinzelSpeedSteps)
        Me.GroupBox8.Controls.Add(Me.cbEinzelFormatLok)
        Me.GroupBox8.Controls.Add(Me.txtEinzelLokName)
        Me.GroupBox8.Controls.Add(Me.nudEinzelLokAdresse)
        Me.GroupBox8.Controls.Add(Me.LabelEinzelLokName)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.btnEinzellSchreiben)
        Me.GroupBox8.Location = New System.Drawing.Point(608, 30)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(387, 148)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Einzelldatensatz"
        ' 
        ' cbEinzelSpeedSteps
        ' 
        Me.cbEinzelSpeedSteps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEinzelSpeedSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.cbEinzelSpeedSteps.FormattingEnabled = True
        Me.cbEinzelSpeedSteps.Location = New System.Drawing.Point(111, 49)
        Me.cbEinzelSpeedSteps.Margin = New System.Windows.Forms.Padding(5)
        Me.cbEinzelSpeedSteps.MaxDropDownItems = 3
        Me.cbEinzelSpeedSteps.Name = "cbEinzelSpeedSteps"
        Me.cbEinzelSpeedSteps.Size = New System.Drawing.Size(65, 25)
        Me.cbEinzelSpeedSteps.TabIndex = 51
        ' 
        ' cbEinzelFormatLok
        ' 
        Me.cbEinzelFormatLok.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEinzelFormatLok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.cbEinzelFormatLok.FormattingEnabled = True
        Me.cbEinzelFormatLok.Location = New System.Drawing.Point(189, 49)
        Me.cbEinzelFormatLok.Margin = New System.Windows.Forms.Padding(5)
        Me.cbEinzelFormatLok.Name = "cbEinzelFormatLok"
        Me.cbEinzelFormatLok.Size = New System.Drawing.Size(65, 25)
        Me.cbEinzelFormatLok.TabIndex = 50
        ' 
        ' txtEinzelLokName
        ' 
        Me.txtEinzelLokName.Location = New System.Drawing.Point(268, 50)
        Me.txtEinzelLokName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEinzelLokName.MaxLength = 10
        Me.txtEinzelLokName.Name = "txtEinzelLokName"
        Me.txtEinzelLokName.Size = New System.Drawing.Size(99, 23)
        Me.txtEinzelLokName.TabIndex = 49
        ' 
        ' nudEinzelLokAdresse
        ' 
        Me.nudEinzelLokAdresse.Location = New System.Drawing.Point(20, 49)
        Me.nudEinzelLokAdresse.Margin = New System.Windows.Forms.Padding(4)
        Me.nudEinzelLokAdresse.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.nudEinzelLokAdresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEinzelLokAdresse.Name = "nudEinzelLokAdresse"
        Me.nudEinzelLokAdresse.Size = New System.Drawing.Size(79, 23)
        Me.nudEinzelLokAdresse.TabIndex = 48
        Me.nudEinzelLokAdresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudEinzelLokAdresse.ThousandsSeparator = True
        Me.nudEinzelLokAdresse.Value = New Decimal(New Integer() {3, 0, 0, 0})
        ' 
        ' LabelEinzelLokName
        ' 
        Me.LabelEinzelLokName.AutoSize = True
        Me.LabelEinzelLokName.Location = New System.Drawing.Point(264, 26)
        Me.LabelEinzelLokName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelEinzelLokName.Name = "LabelEinzelLokName"
        Me.LabelEinzelLokName.Size = New System.Drawing.Size(45, 17)
        Me.LabelEinzelLokName.TabIndex = 4
        Me.LabelEinzelLokName.Text = "Name"
        ' 
        ' Label37
        ' 
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(185, 26)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 17)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Format"
        ' 
        ' Label36
        ' 
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(107, 26)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 17)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Fahrstufen"
        ' 
        ' Label35
        ' 
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 26)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(82, 17)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Lokadresse"
        ' 
        ' btnEinzellSchreiben
        ' 
        Me.btnEinzellSchreiben.Location = New System.Drawing.Point(19, 95)
        Me.btnEinzellSchreiben.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEinzellSchreiben.Name = "btnEinzellSchreiben"
        Me.btnEinzellSchreiben.Size = New System.Drawing.Size(349, 26)
        Me.btnEinzellSchreiben.TabIndex = 0
        Me.btnEinzellSchreiben.Text = "Datensatz in PrireNor schreiben"
        Me.btnEinzellSchreiben.UseVisualStyleBackColor = True
        ' 
        ' txtStatus
        ' 
        Me.txtStatus.Location = New System.Drawing.Point(765, 606)
        Me.txtStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(68, 23)
        Me.txtStatus.TabIndex = 19
        Me.txtStatus.Visible = False
        ' 
        ' txtSchreibindex
        ' 
        Me.txtSchreibindex.Location = New System.Drawing.Point(765, 574)
        Me.txtSchreibindex.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSchreibindex.Name = "txtSchreibindex"
        Me.txtSchreibindex.Size = New System.Drawing.Size(68, 23)
        Me.txtSchreibindex.TabIndex = 17
        Me.txtSchreibindex.Visible = False
        ' 
        ' txtLeseindex
        ' 
        Me.txtLeseindex.Location = New System.Drawing.Point(765, 543)
        Me.txtLeseindex.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLeseindex.Name = "txtLeseindex"
        Me.txtLeseindex.Size = New System.Drawing.Size(68, 23)
        Me.txtLeseindex.TabIndex = 15
        Me.txtLeseindex.Visible = False
        ' 
        ' Label9
        ' 
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(665, 609)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 17)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Status"
        Me.Label9.Visible = False
        ' 
        ' Label8
        ' 
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(665, 577)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Schreibindex"
        Me.Label8.Visible = False
        ' 
        ' Label3
        ' 
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(665, 546)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Leseindex"
        Me.Label3.Visible = False
        ' 
        ' lvwDaten
        ' 
        Me.lvwDaten.FullRowSelect = True
        Me.lvwDaten.HideSelection = False
        Me.lvwDaten.Location = New System.Drawing.Point(36, 30)
        Me.lvwDaten.Margin = New System.Windows.Forms.Padding(4)
        Me.lvwDaten.Name = "lvwDaten"
        Me.lvwDaten.Size = New System.Drawing.Size(544, 629)
        Me.lvwDaten.TabIndex = 9
        Me.lvwDaten.UseCompatibleStateImageBehavior = False
        Me.lvwDaten.View = System.Windows.Forms.View.Details
        ' 
        ' TabControl1
        ' 
        Me.TabControl1.Controls.Add(Me.tabSchnittstelle)
        Me.TabControl1.Controls.Add(Me.tabKonfiguration)
        Me.TabControl1.Controls.Add(Me.tabLokdatenbank)
        Me.TabControl1.Controls.Add(Me.tabProgrammieren)
        Me.TabControl1.Controls.Add(Me.tabGeschwindigkeit)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 117)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 713)
        Me.TabControl1.TabIndex = 1
        ' 
        ' tabKonfiguration
        ' 
        Me.tabKonfiguration.BackColor = System.Drawing.Color.Transparent
        Me.tabKonfiguration.Controls.Add(Me.btnNeuStarten)
        Me.tabKonfiguration.Controls.Add(Me.GroupBox16)
        Me.tabKonfiguration.Controls.Add(Me.GroupBox25)
        Me.tabKonfiguration.Controls.Add(Me.GroupBox23)
        Me.tabKonfiguration.Controls.Add(Me.TabControl2)
        Me.tabKonfiguration.Location = New System.Drawing.Point(4, 26)
        Me.tabKonfiguration.Name = "tabKonfiguration"
        Me.tabKonfiguration.Size = New System.Drawing.Size(1008, 683)
        Me.tabKonfiguration.TabIndex = 6
        Me.tabKonfiguration.Text = "Konfiguration Zentrale"
        Me.tabKonfiguration.UseVisualStyleBackColor = True
        ' 
        ' btnNeuStarten
        ' 
        Me.btnNeuStarten.Location = New System.Drawing.Point(807, 447)
        Me.btnNeuStarten.Name = "btnNeuStarten"
        Me.btnNeuStarten.Size = New System.Drawing.Size(118, 46)
        Me.btnNeuStarten.TabIndex = 120
        Me.btnNeuStarten.Text = "Zentrale" & ControlChars.CrLf & "neu starten"
        Me.ToolTip1.SetToolTip(Me.btnNeuStarten, "Diese Funktion ist nicht bei älteren " & ControlChars.CrLf & "Firmwareversionen verfügb" & _
                "ar." & ControlChars.CrLf)
        Me.btnNeuStarten.UseVisualStyleBackColor = True
        ' 
        ' GroupBox16
        ' 
        Me.GroupBox16.Controls.Add(Me.btnSOAllesLesen)
        Me.GroupBox16.Controls.Add(Me.btnSOAllesSchreiben)
        Me.GroupBox16.Location = New System.Drawing.Point(788, 287)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(163, 136)
        Me.GroupBox16.TabIndex = 119
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Zentrale"
        ' 
        ' btnSOAllesLesen
        ' 
        Me.btnSOAllesLesen.Location = New System.Drawing.Point(22, 35)
        Me.btnSOAllesLesen.Name = "btnSOAllesLesen"
        Me.btnSOAllesLesen.Size = New System.Drawing.Size(120, 33)
        Me.btnSOAllesLesen.TabIndex = 110
        Me.btnSOAllesLesen.Text = "lesen"
        Me.ToolTip1.SetToolTip(Me.btnSOAllesLesen, "Übertragen der Konfiguration von der " & ControlChars.CrLf & "Zentrale in den Arbeit" & _
                "sspeicher des PC.")
        Me.btnSOAllesLesen.UseVisualStyleBackColor = True
        ' 
        ' btnSOAllesSchreiben
        ' 
        Me.btnSOAllesSchreiben.Location = New System.Drawing.Point(22, 84)
        Me.btnSOAllesSchreiben.Name = "btnSOAllesSchreiben"
        Me.btnSOAllesSchreiben.Size = New System.Drawing.Size(120, 33)
        Me.btnSOAllesSchreiben.TabIndex = 111
        Me.btnSOAllesSchreiben.Text = "schreiben"
        Me.ToolTip1.SetToolTip(Me.btnSOAllesSchreiben, "Übertragen der Konfiguration aus dem " & ControlChars.CrLf & "Arbeitsspeicher des P" & _
                "C in die Zentrale." & ControlChars.CrLf & "Achtung!" & ControlChars.CrLf & "Die Register der SO Bef" & _
                "ehle werden erst " & ControlChars.CrLf & "beim Neustart der Zentrale übernommen." & ControlChars.CrLf & ControlChars.CrLf)
        Me.btnSOAllesSchreiben.UseVisualStyleBackColor = True
        ' 
        ' GroupBox25
        ' 
        Me.GroupBox25.Controls.Add(Me.btnTestSOBefehllesen)
        Me.GroupBox25.Controls.Add(Me.txtTestSO)
        Me.GroupBox25.Controls.Add(Me.numTestSO)
        Me.GroupBox25.Location = New System.Drawing.Point(788, 519)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(163, 127)
        Me.GroupBox25.TabIndex = 115
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "SO Befehl Array"
        Me.GroupBox25.Visible = False
        ' 
        ' btnTestSOBefehllesen
        ' 
        Me.btnTestSOBefehllesen.Location = New System.Drawing.Point(43, 73)
        Me.btnTestSOBefehllesen.Name = "btnTestSOBefehllesen"
        Me.btnTestSOBefehllesen.Size = New System.Drawing.Size(94, 26)
        Me.btnTestSOBefehllesen.TabIndex = 115
        Me.btnTestSOBefehllesen.Text = "Lesen"
        Me.btnTestSOBefehllesen.UseVisualStyleBackColor = True
        ' 
        ' txtTestSO
        ' 
        Me.txtTestSO.Location = New System.Drawing.Point(29, 31)
        Me.txtTestSO.Name = "txtTestSO"
        Me.txtTestSO.Size = New System.Drawing.Size(43, 23)
        Me.txtTestSO.TabIndex = 114
        ' 
        ' numTestSO
        ' 
        Me.numTestSO.Location = New System.Drawing.Point(82, 30)
        Me.numTestSO.Name = "numTestSO"
        Me.numTestSO.Size = New System.Drawing.Size(55, 23)
        Me.numTestSO.TabIndex = 113
        ' 
        ' GroupBox23
        ' 
        Me.GroupBox23.Controls.Add(Me.Label153)
        Me.GroupBox23.Controls.Add(Me.Label152)
        Me.GroupBox23.Controls.Add(Me.Label151)
        Me.GroupBox23.Controls.Add(Me.txtMusterSO)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit0)
        Me.GroupBox23.Controls.Add(Me.lblMusterSOName)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit6)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit7)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit1)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit3)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit4)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit5)
        Me.GroupBox23.Controls.Add(Me.txtMusterByte)
        Me.GroupBox23.Controls.Add(Me.chkMusterBit2)
        Me.GroupBox23.Location = New System.Drawing.Point(116, 519)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(647, 127)
        Me.GroupBox23.TabIndex = 109
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Bitmuster des ausgewählten Parameters"
        Me.ToolTip1.SetToolTip(Me.GroupBox23, "Eine Bewegung mit der Maus über eine Einstellung" & ControlChars.CrLf & "zeigt das Bit" & _
                "muster der zugeordneten SO-Befehls.")
        ' 
        ' Label153
        ' 
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(18, 82)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(68, 17)
        Me.Label153.TabIndex = 110
        Me.Label153.Text = "Einzelbits"
        ' 
        ' Label152
        ' 
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(503, 83)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(36, 17)
        Me.Label152.TabIndex = 109
        Me.Label152.Text = "Byte"
        ' 
        ' Label151
        ' 
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(22, 46)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(28, 17)
        Me.Label151.TabIndex = 96
        Me.Label151.Text = "SO"
        ' 
        ' txtMusterSO
        ' 
        Me.txtMusterSO.BackColor = System.Drawing.SystemColors.Control
        Me.txtMusterSO.Location = New System.Drawing.Point(66, 43)
        Me.txtMusterSO.Name = "txtMusterSO"
        Me.txtMusterSO.ReadOnly = True
        Me.txtMusterSO.Size = New System.Drawing.Size(35, 23)
        Me.txtMusterSO.TabIndex = 96
        Me.txtMusterSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' chkMusterBit0
        ' 
        Me.chkMusterBit0.AutoCheck = False
        Me.chkMusterBit0.AutoSize = True
        Me.chkMusterBit0.Location = New System.Drawing.Point(397, 82)
        Me.chkMusterBit0.Name = "chkMusterBit0"
        Me.chkMusterBit0.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit0.TabIndex = 108
        Me.chkMusterBit0.Text = "0"
        Me.chkMusterBit0.UseVisualStyleBackColor = True
        ' 
        ' lblMusterSOName
        ' 
        Me.lblMusterSOName.AutoEllipsis = True
        Me.lblMusterSOName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.lblMusterSOName.Location = New System.Drawing.Point(127, 33)
        Me.lblMusterSOName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMusterSOName.Name = "lblMusterSOName"
        Me.lblMusterSOName.Size = New System.Drawing.Size(469, 40)
        Me.lblMusterSOName.TabIndex = 99
        Me.lblMusterSOName.Text = "SO Name"
        Me.lblMusterSOName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' chkMusterBit6
        ' 
        Me.chkMusterBit6.AutoCheck = False
        Me.chkMusterBit6.AutoSize = True
        Me.chkMusterBit6.Location = New System.Drawing.Point(139, 82)
        Me.chkMusterBit6.Name = "chkMusterBit6"
        Me.chkMusterBit6.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit6.TabIndex = 102
        Me.chkMusterBit6.Text = "6"
        Me.chkMusterBit6.UseVisualStyleBackColor = True
        ' 
        ' chkMusterBit7
        ' 
        Me.chkMusterBit7.AutoCheck = False
        Me.chkMusterBit7.AutoSize = True
        Me.chkMusterBit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Me.chkMusterBit7.Location = New System.Drawing.Point(96, 82)
        Me.chkMusterBit7.Name = "chkMusterBit7"
        Me.chkMusterBit7.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit7.TabIndex = 101
        Me.chkMusterBit7.Text = "7"
        Me.chkMusterBit7.UseVisualStyleBackColor = True
        ' 
        ' chkMusterBit1
        ' 
        Me.chkMusterBit1.AutoCheck = False
        Me.chkMusterBit1.AutoSize = True
        Me.chkMusterBit1.Location = New System.Drawing.Point(354, 82)
        Me.chkMusterBit1.Name = "chkMusterBit1"
        Me.chkMusterBit1.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit1.TabIndex = 107
        Me.chkMusterBit1.Text = "1"
        Me.chkMusterBit1.UseVisualStyleBackColor = True
        ' 
        ' chkMusterBit3
        ' 
        Me.chkMusterBit3.AutoCheck = False
        Me.chkMusterBit3.AutoSize = True
        Me.chkMusterBit3.Location = New System.Drawing.Point(268, 81)
        Me.chkMusterBit3.Name = "chkMusterBit3"
        Me.chkMusterBit3.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit3.TabIndex = 105
        Me.chkMusterBit3.Text = "3"
        Me.chkMusterBit3.UseVisualStyleBackColor = True
        ' 
        ' chkMusterBit4
        ' 
        Me.chkMusterBit4.AutoCheck = False
        Me.chkMusterBit4.AutoSize = True
        Me.chkMusterBit4.Location = New System.Drawing.Point(225, 81)
        Me.chkMusterBit4.Name = "chkMusterBit4"
        Me.chkMusterBit4.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit4.TabIndex = 104
        Me.chkMusterBit4.Text = "4"
        Me.chkMusterBit4.UseVisualStyleBackColor = True
        ' 
        ' chkMusterBit5
        ' 
        Me.chkMusterBit5.AutoCheck = False
        Me.chkMusterBit5.AutoSize = True
        Me.chkMusterBit5.Location = New System.Drawing.Point(182, 81)
        Me.chkMusterBit5.Name = "chkMusterBit5"
        Me.chkMusterBit5.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit5.TabIndex = 103
        Me.chkMusterBit5.Text = "5"
        Me.chkMusterBit5.UseVisualStyleBackColor = True
        ' 
        ' txtMusterByte
        ' 
        Me.txtMusterByte.AcceptsReturn = True
        Me.txtMusterByte.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtMusterByte.Location = New System.Drawing.Point(547, 79)
        Me.txtMusterByte.Name = "txtMusterByte"
        Me.txtMusterByte.ReadOnly = True
        Me.txtMusterByte.Size = New System.Drawing.Size(49, 23)
        Me.txtMusterByte.TabIndex = 100
        Me.txtMusterByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' chkMusterBit2
        ' 
        Me.chkMusterBit2.AutoCheck = False
        Me.chkMusterBit2.AutoSize = True
        Me.chkMusterBit2.Location = New System.Drawing.Point(311, 82)
        Me.chkMusterBit2.Name = "chkMusterBit2"
        Me.chkMusterBit2.Size = New System.Drawing.Size(38, 21)
        Me.chkMusterBit2.TabIndex = 106
        Me.chkMusterBit2.Text = "2"
        Me.chkMusterBit2.UseVisualStyleBackColor = True
        ' 
        ' TabControl2
        ' 
        Me.TabControl2.Controls.Add(Me.tabAllgemein)
        Me.TabControl2.Controls.Add(Me.tabWeichen)
        Me.TabControl2.Controls.Add(Me.tabLokdecoder)
        Me.TabControl2.Controls.Add(Me.tabS88)
        Me.TabControl2.Controls.Add(Me.tabProgramm)
        Me.TabControl2.Controls.Add(Me.tabAbschalten)
        Me.TabControl2.Controls.Add(Me.tabBiDi)
        Me.TabControl2.Controls.Add(Me.tabDirekt)
        Me.TabControl2.Location = New System.Drawing.Point(112, 45)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(655, 452)
        Me.TabControl2.TabIndex = 62
        ' 
        ' tabAllgemein
        ' 
        Me.tabAllgemein.BackColor = System.Drawing.Color.Transparent
        Me.tabAllgemein.Controls.Add(Me.GroupBox26)
        Me.tabAllgemein.Controls.Add(Me.txtSOSerienNummer)
        Me.tabAllgemein.Controls.Add(Me.Label142)
        Me.tabAllgemein.Controls.Add(Me.GroupBox14)
        Me.tabAllgemein.Controls.Add(Me.GroupBox13)
        Me.tabAllgemein.Controls.Add(Me.txtSOVersionErweitert)
        Me.tabAllgemein.Controls.Add(Me.txtSOVersion)
        Me.tabAllgemein.Controls.Add(Me.Label114)
        Me.tabAllgemein.Controls.Add(Me.grbSOBauderate)
        Me.tabAllgemein.Location = New System.Drawing.Point(4, 26)
        Me.tabAllgemein.Name = "tabAllgemein"
        Me.tabAllgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAllgemein.Size = New System.Drawing.Size(647, 422)
        Me.tabAllgemein.TabIndex = 0
        Me.tabAllgemein.Text = "Allgemein"
        Me.tabAllgemein.UseVisualStyleBackColor = True
        ' 
        ' GroupBox26
        ' 
        Me.GroupBox26.Controls.Add(Me.numSOCTSUsage)
        Me.GroupBox26.Controls.Add(Me.panSOCTSUsage)
        Me.GroupBox26.Location = New System.Drawing.Point(217, 321)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(378, 56)
        Me.GroupBox26.TabIndex = 121
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "CTS "
        ' 
        ' numSOCTSUsage
        ' 
        Me.numSOCTSUsage.Location = New System.Drawing.Point(273, 19)
        Me.numSOCTSUsage.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOCTSUsage.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOCTSUsage.Name = "numSOCTSUsage"
        Me.numSOCTSUsage.Size = New System.Drawing.Size(60, 23)
        Me.numSOCTSUsage.TabIndex = 127
        Me.numSOCTSUsage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' panSOCTSUsage
        ' 
        Me.panSOCTSUsage.BackColor = System.Drawing.Color.Transparent
        Me.panSOCTSUsage.Controls.Add(Me.Label154)
        Me.panSOCTSUsage.Location = New System.Drawing.Point(11, 15)
        Me.panSOCTSUsage.Name = "panSOCTSUsage"
        Me.panSOCTSUsage.Size = New System.Drawing.Size(347, 31)
        Me.panSOCTSUsage.TabIndex = 126
        ' 
        ' Label154
        ' 
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(9, 7)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(80, 17)
        Me.Label154.TabIndex = 125
        Me.Label154.Text = "CTS Usage"
        ' 
        ' txtSOSerienNummer
        ' 
        Me.txtSOSerienNummer.Location = New System.Drawing.Point(155, 67)
        Me.txtSOSerienNummer.Name = "txtSOSerienNummer"
        Me.txtSOSerienNummer.Size = New System.Drawing.Size(65, 23)
        Me.txtSOSerienNummer.TabIndex = 120
        Me.txtSOSerienNummer.Text = "1"
        Me.txtSOSerienNummer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label142
        ' 
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(22, 70)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(100, 17)
        Me.Label142.TabIndex = 119
        Me.Label142.Text = "Seriennummer"
        ' 
        ' GroupBox14
        ' 
        Me.GroupBox14.Controls.Add(Me.numSOFastClock)
        Me.GroupBox14.Controls.Add(Me.Label128)
        Me.GroupBox14.Controls.Add(Me.chkSODCCFastClock)
        Me.GroupBox14.Controls.Add(Me.panSOFastClock)
        Me.GroupBox14.Location = New System.Drawing.Point(217, 125)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(379, 91)
        Me.GroupBox14.TabIndex = 82
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "DCC Fast Clock"
        ' 
        ' numSOFastClock
        ' 
        Me.numSOFastClock.Location = New System.Drawing.Point(22, 55)
        Me.numSOFastClock.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSOFastClock.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.numSOFastClock.Name = "numSOFastClock"
        Me.numSOFastClock.Size = New System.Drawing.Size(49, 23)
        Me.numSOFastClock.TabIndex = 103
        Me.numSOFastClock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label128
        ' 
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(77, 57)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 17)
        Me.Label128.TabIndex = 102
        Me.Label128.Text = "Faktor"
        ' 
        ' chkSODCCFastClock
        ' 
        Me.chkSODCCFastClock.AutoSize = True
        Me.chkSODCCFastClock.Location = New System.Drawing.Point(27, 22)
        Me.chkSODCCFastClock.Name = "chkSODCCFastClock"
        Me.chkSODCCFastClock.Size = New System.Drawing.Size(203, 21)
        Me.chkSODCCFastClock.TabIndex = 80
        Me.chkSODCCFastClock.Text = "DCC Fast Clock einschalten"
        Me.chkSODCCFastClock.UseVisualStyleBackColor = True
        ' 
        ' panSOFastClock
        ' 
        Me.panSOFastClock.BackColor = System.Drawing.Color.Transparent
        Me.panSOFastClock.Location = New System.Drawing.Point(16, 52)
        Me.panSOFastClock.Name = "panSOFastClock"
        Me.panSOFastClock.Size = New System.Drawing.Size(159, 28)
        Me.panSOFastClock.TabIndex = 121
        ' 
        ' GroupBox13
        ' 
        Me.GroupBox13.Controls.Add(Me.rtoSOP50Xmode)
        Me.GroupBox13.Controls.Add(Me.rtoSONormalmode)
        Me.GroupBox13.Location = New System.Drawing.Point(217, 225)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(379, 90)
        Me.GroupBox13.TabIndex = 81
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Einschaltzustand"
        ' 
        ' rtoSOP50Xmode
        ' 
        Me.rtoSOP50Xmode.AutoSize = True
        Me.rtoSOP50Xmode.Location = New System.Drawing.Point(23, 49)
        Me.rtoSOP50Xmode.Name = "rtoSOP50Xmode"
        Me.rtoSOP50Xmode.Size = New System.Drawing.Size(136, 21)
        Me.rtoSOP50Xmode.TabIndex = 8
        Me.rtoSOP50Xmode.TabStop = True
        Me.rtoSOP50Xmode.Text = "P50X-Only Mode"
        Me.rtoSOP50Xmode.UseVisualStyleBackColor = True
        ' 
        ' rtoSONormalmode
        ' 
        Me.rtoSONormalmode.AutoSize = True
        Me.rtoSONormalmode.Location = New System.Drawing.Point(23, 22)
        Me.rtoSONormalmode.Name = "rtoSONormalmode"
        Me.rtoSONormalmode.Size = New System.Drawing.Size(226, 21)
        Me.rtoSONormalmode.TabIndex = 7
        Me.rtoSONormalmode.TabStop = True
        Me.rtoSONormalmode.Text = "Normalmode (P50/P50X mixed)"
        Me.rtoSONormalmode.UseVisualStyleBackColor = True
        ' 
        ' txtSOVersionErweitert
        ' 
        Me.txtSOVersionErweitert.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtSOVersionErweitert.Location = New System.Drawing.Point(228, 29)
        Me.txtSOVersionErweitert.Name = "txtSOVersionErweitert"
        Me.txtSOVersionErweitert.ReadOnly = True
        Me.txtSOVersionErweitert.Size = New System.Drawing.Size(368, 23)
        Me.txtSOVersionErweitert.TabIndex = 79
        ' 
        ' txtSOVersion
        ' 
        Me.txtSOVersion.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtSOVersion.Location = New System.Drawing.Point(155, 29)
        Me.txtSOVersion.Name = "txtSOVersion"
        Me.txtSOVersion.ReadOnly = True
        Me.txtSOVersion.Size = New System.Drawing.Size(67, 23)
        Me.txtSOVersion.TabIndex = 78
        ' 
        ' Label114
        ' 
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(22, 29)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(56, 17)
        Me.Label114.TabIndex = 77
        Me.Label114.Text = "Version"
        ' 
        ' grbSOBauderate
        ' 
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud4800)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud2400)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud115200)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud57600)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud38400)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud9600)
        Me.grbSOBauderate.Controls.Add(Me.rtoBaud19200)
        Me.grbSOBauderate.Location = New System.Drawing.Point(25, 125)
        Me.grbSOBauderate.Name = "grbSOBauderate"
        Me.grbSOBauderate.Size = New System.Drawing.Size(168, 252)
        Me.grbSOBauderate.TabIndex = 3
        Me.grbSOBauderate.TabStop = False
        Me.grbSOBauderate.Text = "Baudrate"
        ' 
        ' rtoBaud4800
        ' 
        Me.rtoBaud4800.AutoSize = True
        Me.rtoBaud4800.Location = New System.Drawing.Point(15, 59)
        Me.rtoBaud4800.Name = "rtoBaud4800"
        Me.rtoBaud4800.Size = New System.Drawing.Size(61, 21)
        Me.rtoBaud4800.TabIndex = 6
        Me.rtoBaud4800.TabStop = True
        Me.rtoBaud4800.Text = "4800"
        Me.rtoBaud4800.UseVisualStyleBackColor = True
        ' 
        ' rtoBaud2400
        ' 
        Me.rtoBaud2400.AutoSize = True
        Me.rtoBaud2400.Location = New System.Drawing.Point(15, 28)
        Me.rtoBaud2400.Name = "rtoBaud2400"
        Me.rtoBaud2400.Size = New System.Drawing.Size(61, 21)
        Me.rtoBaud2400.TabIndex = 5
        Me.rtoBaud2400.TabStop = True
        Me.rtoBaud2400.Text = "2400"
        Me.rtoBaud2400.UseVisualStyleBackColor = True
        ' 
        ' rtoBaud115200
        ' 
        Me.rtoBaud115200.AutoSize = True
        Me.rtoBaud115200.Location = New System.Drawing.Point(15, 214)
        Me.rtoBaud115200.Name = "rtoBaud115200"
        Me.rtoBaud115200.Size = New System.Drawing.Size(77, 21)
        Me.rtoBaud115200.TabIndex = 4
        Me.rtoBaud115200.TabStop = True
        Me.rtoBaud115200.Text = "115200"
        ' 
    End Sub

End Class
