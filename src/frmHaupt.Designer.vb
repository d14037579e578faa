Partial Class frmHaupt
    Inherits System.Windows.Forms.Form


    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmVerbinden = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTrennen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmBeenden = New System.Windows.Forms.ToolStripMenuItem
        Me.Konfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKonfigurationÖffnen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKonfigurationSpeichern = New System.Windows.Forms.ToolStripMenuItem
        Me.LokdatenbankToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDatenlisteLaden = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDatenlisteSpeichern = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmLokdatenbankNeu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLokdatenbankBearbeiten = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLokdatenbankLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.LokdecoderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDecoderlisteLaden = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDecoderlisteSpeichern = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmLokdecoderNeu = New System.Windows.Forms.ToolStripMenuItem
        Me.LokdecoderBearbeiten = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLokdecoderLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmUpdateFirmwarePrireNor = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHilfe = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLizenz = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmReleaseNotes = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrSendeFach = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTimeOut_RS232 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.tmrTimeOutSS = New System.Windows.Forms.Timer(Me.components)
        Me.tmrS88Lesen = New System.Windows.Forms.Timer(Me.components)
        Me.tabSchnittstelle = New System.Windows.Forms.TabPage
        Me.txtSchreibindex2 = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.txtLeseindex2 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnReglerF4 = New System.Windows.Forms.Button
        Me.btnReglerF3 = New System.Windows.Forms.Button
        Me.btnReglerF2 = New System.Windows.Forms.Button
        Me.btnReglerF1 = New System.Windows.Forms.Button
        Me.btnReglerLicht = New System.Windows.Forms.Button
        Me.btnReglerVorwärts = New System.Windows.Forms.Button
        Me.btnReglerRückwärts = New System.Windows.Forms.Button
        Me.tkbTestSpeed = New System.Windows.Forms.TrackBar
        Me.btnReglerHalt = New System.Windows.Forms.Button
        Me.nudTestSpeed = New System.Windows.Forms.NumericUpDown
        Me.nudTestLok = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtTestByte9 = New System.Windows.Forms.TextBox
        Me.txtTestByte8 = New System.Windows.Forms.TextBox
        Me.txtTestByte7 = New System.Windows.Forms.TextBox
        Me.txtTestByte6 = New System.Windows.Forms.TextBox
        Me.txtTestByte5 = New System.Windows.Forms.TextBox
        Me.txtTestByte4 = New System.Windows.Forms.TextBox
        Me.txtTestByte3 = New System.Windows.Forms.TextBox
        Me.txtTestByte2 = New System.Windows.Forms.TextBox
        Me.txtTestByte1 = New System.Windows.Forms.TextBox
        Me.btnSendenXb = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtEmpfangenXb = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.nudTestWeichenStatus = New System.Windows.Forms.NumericUpDown
        Me.nudTestWeichenadresse = New System.Windows.Forms.NumericUpDown
        Me.btnTestWeichenrichtung = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtSenden = New System.Windows.Forms.TextBox
        Me.btnSenden = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtEmpfangen = New System.Windows.Forms.TextBox
        Me.gbS88_Bus = New System.Windows.Forms.GroupBox
        Me.LabelErgebnisS88Auslesen = New System.Windows.Forms.Label
        Me.nudTestModulS88 = New System.Windows.Forms.NumericUpDown
        Me.btnZyklS88_Lesen = New System.Windows.Forms.Button
        Me.btn_S88_Lesen = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.picS88_1_16 = New System.Windows.Forms.PictureBox
        Me.picS88_1_15 = New System.Windows.Forms.PictureBox
        Me.picS88_1_14 = New System.Windows.Forms.PictureBox
        Me.picS88_1_13 = New System.Windows.Forms.PictureBox
        Me.picS88_1_12 = New System.Windows.Forms.PictureBox
        Me.picS88_1_11 = New System.Windows.Forms.PictureBox
        Me.picS88_1_10 = New System.Windows.Forms.PictureBox
        Me.picS88_1_9 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.picS88_1_8 = New System.Windows.Forms.PictureBox
        Me.picS88_1_7 = New System.Windows.Forms.PictureBox
        Me.picS88_1_6 = New System.Windows.Forms.PictureBox
        Me.picS88_1_5 = New System.Windows.Forms.PictureBox
        Me.picS88_1_4 = New System.Windows.Forms.PictureBox
        Me.picS88_1_3 = New System.Windows.Forms.PictureBox
        Me.picS88_1_2 = New System.Windows.Forms.PictureBox
        Me.picS88_1_1 = New System.Windows.Forms.PictureBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.cboPorts = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.picPT = New System.Windows.Forms.PictureBox
        Me.btnTestStop = New System.Windows.Forms.Button
        Me.btnTestHalt = New System.Windows.Forms.Button
        Me.btnTestGO = New System.Windows.Forms.Button
        Me.tabLokdatenbank = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtDatenEmpfang = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.btnMultiMouse = New System.Windows.Forms.Button
        Me.btnDatenLöschen = New System.Windows.Forms.Button
        Me.btnDatenLesen = New System.Windows.Forms.Button
        Me.btnDatenSchreiben = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cbEinzelSpeedSteps = New System.Windows.Forms.ComboBox
        Me.cbEinzelFormatLok = New System.Windows.Forms.ComboBox
        Me.txtEinzelLokName = New System.Windows.Forms.TextBox
        Me.nudEinzelLokAdresse = New System.Windows.Forms.NumericUpDown
        Me.LabelEinzelLokName = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnEinzellSchreiben = New System.Windows.Forms.Button
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.txtSchreibindex = New System.Windows.Forms.TextBox
        Me.txtLeseindex = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lvwDaten = New System.Windows.Forms.ListView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabKonfiguration = New System.Windows.Forms.TabPage
        Me.btnNeuStarten = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.btnSOAllesLesen = New System.Windows.Forms.Button
        Me.btnSOAllesSchreiben = New System.Windows.Forms.Button
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.btnTestSOBefehllesen = New System.Windows.Forms.Button
        Me.txtTestSO = New System.Windows.Forms.TextBox
        Me.numTestSO = New System.Windows.Forms.NumericUpDown
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.txtMusterSO = New System.Windows.Forms.TextBox
        Me.chkMusterBit0 = New System.Windows.Forms.CheckBox
        Me.lblMusterSOName = New System.Windows.Forms.Label
        Me.chkMusterBit6 = New System.Windows.Forms.CheckBox
        Me.chkMusterBit7 = New System.Windows.Forms.CheckBox
        Me.chkMusterBit1 = New System.Windows.Forms.CheckBox
        Me.chkMusterBit3 = New System.Windows.Forms.CheckBox
        Me.chkMusterBit4 = New System.Windows.Forms.CheckBox
        Me.chkMusterBit5 = New System.Windows.Forms.CheckBox
        Me.txtMusterByte = New System.Windows.Forms.TextBox
        Me.chkMusterBit2 = New System.Windows.Forms.CheckBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.tabAllgemein = New System.Windows.Forms.TabPage
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.numSOCTSUsage = New System.Windows.Forms.NumericUpDown
        Me.panSOCTSUsage = New System.Windows.Forms.Panel
        Me.Label154 = New System.Windows.Forms.Label
        Me.txtSOSerienNummer = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.numSOFastClock = New System.Windows.Forms.NumericUpDown
        Me.Label128 = New System.Windows.Forms.Label
        Me.chkSODCCFastClock = New System.Windows.Forms.CheckBox
        Me.panSOFastClock = New System.Windows.Forms.Panel
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.rtoSOP50Xmode = New System.Windows.Forms.RadioButton
        Me.rtoSONormalmode = New System.Windows.Forms.RadioButton
        Me.txtSOVersionErweitert = New System.Windows.Forms.TextBox
        Me.txtSOVersion = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.grbSOBauderate = New System.Windows.Forms.GroupBox
        Me.rtoBaud4800 = New System.Windows.Forms.RadioButton
        Me.rtoBaud2400 = New System.Windows.Forms.RadioButton
        Me.rtoBaud115200 = New System.Windows.Forms.RadioButton
        Me.rtoBaud57600 = New System.Windows.Forms.RadioButton
        Me.rtoBaud38400 = New System.Windows.Forms.RadioButton
        Me.rtoBaud9600 = New System.Windows.Forms.RadioButton
        Me.rtoBaud19200 = New System.Windows.Forms.RadioButton
        Me.tabWeichen = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.numSOWeichenrückmeldungMode = New System.Windows.Forms.NumericUpDown
        Me.numSOXpressnetFeedbackMapping = New System.Windows.Forms.NumericUpDown
        Me.numSOWeichenwiederhohlung = New System.Windows.Forms.NumericUpDown
        Me.numSOWeichenschaltzeit = New System.Windows.Forms.NumericUpDown
        Me.Label143 = New System.Windows.Forms.Label
        Me.chkSOInvertiereWeichenbefehl = New System.Windows.Forms.CheckBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.panSOWeichenrückmeldungMode = New System.Windows.Forms.Panel
        Me.panSOWeichenschaltzeit = New System.Windows.Forms.Panel
        Me.Label130 = New System.Windows.Forms.Label
        Me.panSOXpressnetFeedbackMapping = New System.Windows.Forms.Panel
        Me.panSOWeichenwiederhohlung = New System.Windows.Forms.Panel
        Me.tabLokdecoder = New System.Windows.Forms.TabPage
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.grbVoreinstellungDCC = New System.Windows.Forms.GroupBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.rtoSODCCFormat128 = New System.Windows.Forms.RadioButton
        Me.rtoSODCCFormat28 = New System.Windows.Forms.RadioButton
        Me.rtoSODCCFormat14 = New System.Windows.Forms.RadioButton
        Me.panSOFormatLokdatenbank = New System.Windows.Forms.Panel
        Me.txtSOFormatLokdatenbank = New System.Windows.Forms.TextBox
        Me.panSOFunktionsbefehleWiederholung = New System.Windows.Forms.Panel
        Me.numSOFunktionsbefehleWiederholung = New System.Windows.Forms.NumericUpDown
        Me.panSOGeschwindigkeitsbefehleWiederholung = New System.Windows.Forms.Panel
        Me.numSOGeschwindigkeitsbefehleWiederholung = New System.Windows.Forms.NumericUpDown
        Me.tabS88 = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.numSummenAnzahlDerMeldebits = New System.Windows.Forms.NumericUpDown
        Me.Label144 = New System.Windows.Forms.Label
        Me.panSummenAnzahlDerMeldebits = New System.Windows.Forms.Panel
        Me.numSOS88Timing = New System.Windows.Forms.NumericUpDown
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.numSOS88AnzahlStrang3 = New System.Windows.Forms.NumericUpDown
        Me.numSOS88AnzahlStrang2 = New System.Windows.Forms.NumericUpDown
        Me.numSOS88AnzahlStrang1 = New System.Windows.Forms.NumericUpDown
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.panSOS88AnzahlStrang3 = New System.Windows.Forms.Panel
        Me.panSOS88AnzahlStrang2 = New System.Windows.Forms.Panel
        Me.panSOS88AnzahlStrang1 = New System.Windows.Forms.Panel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.numAnzahlWeichenrückmelder = New System.Windows.Forms.NumericUpDown
        Me.numSOOffsetWeichenrückmeldung = New System.Windows.Forms.NumericUpDown
        Me.chkSOWeichenRückmeldung = New System.Windows.Forms.CheckBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.panAnzahlWeichenrückmelder = New System.Windows.Forms.Panel
        Me.panSOOffsetWeichenrückmeldung = New System.Windows.Forms.Panel
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.chkSOS88EinlesenDerModule = New System.Windows.Forms.CheckBox
        Me.panSOS88Timing = New System.Windows.Forms.Panel
        Me.tabProgramm = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.numPoMWiederholung = New System.Windows.Forms.NumericUpDown
        Me.panPoMWiederholung = New System.Windows.Forms.Panel
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.numSOExtendetResets = New System.Windows.Forms.NumericUpDown
        Me.numExtendetProgramCommands = New System.Windows.Forms.NumericUpDown
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.panExtendetProgramCommands = New System.Windows.Forms.Panel
        Me.panSOExtendetResets = New System.Windows.Forms.Panel
        Me.tabAbschalten = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.chkSOExerneAbschaltungErlaubt = New System.Windows.Forms.CheckBox
        Me.numSOTotzeitAbschaltung = New System.Windows.Forms.NumericUpDown
        Me.numAbschaltzeitProgrammiergleis = New System.Windows.Forms.NumericUpDown
        Me.numAbschaltzeitHauptgleis = New System.Windows.Forms.NumericUpDown
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.panSOTotzeitAbschaltung = New System.Windows.Forms.Panel
        Me.panAbschaltzeitProgrammiergleis = New System.Windows.Forms.Panel
        Me.panAbschaltzeitHauptgleis = New System.Windows.Forms.Panel
        Me.tabBiDi = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.chkSOBiDiAccQuery = New System.Windows.Forms.CheckBox
        Me.chkSOBiDiCutout = New System.Windows.Forms.CheckBox
        Me.chkSOBiDiIdNotify = New System.Windows.Forms.CheckBox
        Me.tabDirekt = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblSOName = New System.Windows.Forms.Label
        Me.chkEinzelSOSchreibenBit0 = New System.Windows.Forms.CheckBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.chkEinzelSOSchreibenBit1 = New System.Windows.Forms.CheckBox
        Me.numSOBefehl = New System.Windows.Forms.NumericUpDown
        Me.chkEinzelSOSchreibenBit2 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit5 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOSchreibenBit3 = New System.Windows.Forms.CheckBox
        Me.txtEinzelSOLesen = New System.Windows.Forms.TextBox
        Me.chkEinzelSOSchreibenBit4 = New System.Windows.Forms.CheckBox
        Me.btnEinzelSOLesen = New System.Windows.Forms.Button
        Me.chkEinzelSOSchreibenBit5 = New System.Windows.Forms.CheckBox
        Me.btnEinzelSOSchreiben = New System.Windows.Forms.Button
        Me.chkEinzelSOSchreibenBit6 = New System.Windows.Forms.CheckBox
        Me.numEinzelSOSchreiben = New System.Windows.Forms.NumericUpDown
        Me.chkEinzelSOSchreibenBit7 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit7 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit0 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit6 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit1 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit4 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit2 = New System.Windows.Forms.CheckBox
        Me.chkEinzelSOLesenBit3 = New System.Windows.Forms.CheckBox
        Me.tabProgrammieren = New System.Windows.Forms.TabPage
        Me.gbLokProgrammierung = New System.Windows.Forms.GroupBox
        Me.lblProgrammierungLäuft = New System.Windows.Forms.Label
        Me.pcbDecoder = New System.Windows.Forms.ProgressBar
        Me.lblLokadressePoM = New System.Windows.Forms.Label
        Me.numLokAdressePoM = New System.Windows.Forms.NumericUpDown
        Me.btnMittlereSpannungSchreiben = New System.Windows.Forms.Button
        Me.nudMittlereSpannung = New System.Windows.Forms.NumericUpDown
        Me.btnMittlereSpannungLesen = New System.Windows.Forms.Button
        Me.txtMittlereSpannung = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lvwLokdaten = New System.Windows.Forms.ListView
        Me.txtDecoderName = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtConfigDaten = New System.Windows.Forms.TextBox
        Me.btnConfigDatenSchreiben = New System.Windows.Forms.Button
        Me.btnConfigDatenLesen = New System.Windows.Forms.Button
        Me.nudConfigDaten = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.LabelHerstellerkennung = New System.Windows.Forms.Label
        Me.LabelErgebnisDecoderReset = New System.Windows.Forms.Label
        Me.LabelPOM = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txtDecoderWertBinaer = New System.Windows.Forms.TextBox
        Me.LabelConfigDecoder = New System.Windows.Forms.Label
        Me.txtDecoderWert = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.cbDecoderWert0 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert1 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert2 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert3 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert4 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert5 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert6 = New System.Windows.Forms.CheckBox
        Me.cbDecoderWert7 = New System.Windows.Forms.CheckBox
        Me.nudDecoderWert = New System.Windows.Forms.NumericUpDown
        Me.btnDecoderWertSchreiben = New System.Windows.Forms.Button
        Me.btnDecoderWertLesen = New System.Windows.Forms.Button
        Me.nudDecoderAdresse = New System.Windows.Forms.NumericUpDown
        Me.btnDecoderListeAblegen = New System.Windows.Forms.Button
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtBasisadresse = New System.Windows.Forms.TextBox
        Me.txtStartspannung = New System.Windows.Forms.TextBox
        Me.txtBeschleunigung = New System.Windows.Forms.TextBox
        Me.txtBremsen = New System.Windows.Forms.TextBox
        Me.txtMaximalspannung = New System.Windows.Forms.TextBox
        Me.txtKPLast = New System.Windows.Forms.TextBox
        Me.txtKILast = New System.Windows.Forms.TextBox
        Me.txtKDLast = New System.Windows.Forms.TextBox
        Me.btnHerstellerLokdecoderLesen = New System.Windows.Forms.Button
        Me.btnVersionLokdecoderLesen = New System.Windows.Forms.Button
        Me.btnKDLastSchreiben = New System.Windows.Forms.Button
        Me.btnKDLastLesen = New System.Windows.Forms.Button
        Me.btnKILastSchreiben = New System.Windows.Forms.Button
        Me.btnKILastLesen = New System.Windows.Forms.Button
        Me.btnKPLastSchreiben = New System.Windows.Forms.Button
        Me.btnKPLastLesen = New System.Windows.Forms.Button
        Me.btnMaximalspannungSchreiben = New System.Windows.Forms.Button
        Me.btnMaximalspannungLesen = New System.Windows.Forms.Button
        Me.btnBremsenSchreiben = New System.Windows.Forms.Button
        Me.btnBremsenLesen = New System.Windows.Forms.Button
        Me.btnBeschleunigungSchreiben = New System.Windows.Forms.Button
        Me.btnBeschleunigungLesen = New System.Windows.Forms.Button
        Me.btnStartspannungSchreiben = New System.Windows.Forms.Button
        Me.btnStartspannungLesen = New System.Windows.Forms.Button
        Me.btnBasisadresseSchreiben = New System.Windows.Forms.Button
        Me.btnBasisadresseLesen = New System.Windows.Forms.Button
        Me.nudKDLast = New System.Windows.Forms.NumericUpDown
        Me.nudKILast = New System.Windows.Forms.NumericUpDown
        Me.nudKPLast = New System.Windows.Forms.NumericUpDown
        Me.nudMaximalspannung = New System.Windows.Forms.NumericUpDown
        Me.nudBremsen = New System.Windows.Forms.NumericUpDown
        Me.nudBeschleunigung = New System.Windows.Forms.NumericUpDown
        Me.nudStartspannung = New System.Windows.Forms.NumericUpDown
        Me.nudBasisadresse = New System.Windows.Forms.NumericUpDown
        Me.btnDecoderAllesSchreiben = New System.Windows.Forms.Button
        Me.txtHerstellerLok = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtVersionLok = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.btnWerksreset = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.btnDecoderAllesLesen = New System.Windows.Forms.Button
        Me.LabelBasisadresse = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.tabGeschwindigkeit = New System.Windows.Forms.TabPage
        Me.gbFahrstufen = New System.Windows.Forms.GroupBox
        Me.pcbKennlinie = New System.Windows.Forms.ProgressBar
        Me.lblProgrammierungKlennkinieLäuft = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.txtDecoderNameGeschwindigkeit = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.LabelPOM1 = New System.Windows.Forms.Label
        Me.btnFSAlleSchreiben = New System.Windows.Forms.Button
        Me.btnFSAlleLesen = New System.Windows.Forms.Button
        Me.txtFS25 = New System.Windows.Forms.TextBox
        Me.txtFS27 = New System.Windows.Forms.TextBox
        Me.txtFS28 = New System.Windows.Forms.TextBox
        Me.txtFS26 = New System.Windows.Forms.TextBox
        Me.txtFS24 = New System.Windows.Forms.TextBox
        Me.txtFS22 = New System.Windows.Forms.TextBox
        Me.txtFS20 = New System.Windows.Forms.TextBox
        Me.txtFS18 = New System.Windows.Forms.TextBox
        Me.txtFS16 = New System.Windows.Forms.TextBox
        Me.txtFS14 = New System.Windows.Forms.TextBox
        Me.txtFS12 = New System.Windows.Forms.TextBox
        Me.txtFS10 = New System.Windows.Forms.TextBox
        Me.txtFS8 = New System.Windows.Forms.TextBox
        Me.txtFS6 = New System.Windows.Forms.TextBox
        Me.txtFS4 = New System.Windows.Forms.TextBox
        Me.txtFS23 = New System.Windows.Forms.TextBox
        Me.txtFS21 = New System.Windows.Forms.TextBox
        Me.txtFS19 = New System.Windows.Forms.TextBox
        Me.txtFS17 = New System.Windows.Forms.TextBox
        Me.txtFS15 = New System.Windows.Forms.TextBox
        Me.txtFS13 = New System.Windows.Forms.TextBox
        Me.txtFS11 = New System.Windows.Forms.TextBox
        Me.txtFS9 = New System.Windows.Forms.TextBox
        Me.txtFS7 = New System.Windows.Forms.TextBox
        Me.txtFS5 = New System.Windows.Forms.TextBox
        Me.nudFS28 = New System.Windows.Forms.NumericUpDown
        Me.nudFS27 = New System.Windows.Forms.NumericUpDown
        Me.nudFS26 = New System.Windows.Forms.NumericUpDown
        Me.nudFS25 = New System.Windows.Forms.NumericUpDown
        Me.nudFS24 = New System.Windows.Forms.NumericUpDown
        Me.nudFS23 = New System.Windows.Forms.NumericUpDown
        Me.nudFS22 = New System.Windows.Forms.NumericUpDown
        Me.nudFS21 = New System.Windows.Forms.NumericUpDown
        Me.nudFS20 = New System.Windows.Forms.NumericUpDown
        Me.nudFS19 = New System.Windows.Forms.NumericUpDown
        Me.nudFS18 = New System.Windows.Forms.NumericUpDown
        Me.nudFS17 = New System.Windows.Forms.NumericUpDown
        Me.nudFS16 = New System.Windows.Forms.NumericUpDown
        Me.nudFS15 = New System.Windows.Forms.NumericUpDown
        Me.nudFS14 = New System.Windows.Forms.NumericUpDown
        Me.nudFS13 = New System.Windows.Forms.NumericUpDown
        Me.nudFS12 = New System.Windows.Forms.NumericUpDown
        Me.nudFS11 = New System.Windows.Forms.NumericUpDown
        Me.nudFS10 = New System.Windows.Forms.NumericUpDown
        Me.nudFS9 = New System.Windows.Forms.NumericUpDown
        Me.nudFS8 = New System.Windows.Forms.NumericUpDown
        Me.nudFS7 = New System.Windows.Forms.NumericUpDown
        Me.nudFS6 = New System.Windows.Forms.NumericUpDown
        Me.nudFS5 = New System.Windows.Forms.NumericUpDown
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.nudFS4 = New System.Windows.Forms.NumericUpDown
        Me.nudFS3 = New System.Windows.Forms.NumericUpDown
        Me.nudFS2 = New System.Windows.Forms.NumericUpDown
        Me.txtFS3 = New System.Windows.Forms.TextBox
        Me.txtFS2 = New System.Windows.Forms.TextBox
        Me.nudFS1 = New System.Windows.Forms.NumericUpDown
        Me.txtFS1 = New System.Windows.Forms.TextBox
        Me.vsbFS28 = New System.Windows.Forms.VScrollBar
        Me.vsbFS27 = New System.Windows.Forms.VScrollBar
        Me.vsbFS26 = New System.Windows.Forms.VScrollBar
        Me.vsbFS25 = New System.Windows.Forms.VScrollBar
        Me.vsbFS24 = New System.Windows.Forms.VScrollBar
        Me.vsbFS23 = New System.Windows.Forms.VScrollBar
        Me.vsbFS22 = New System.Windows.Forms.VScrollBar
        Me.vsbFS21 = New System.Windows.Forms.VScrollBar
        Me.vsbFS20 = New System.Windows.Forms.VScrollBar
        Me.vsbFS19 = New System.Windows.Forms.VScrollBar
        Me.vsbFS18 = New System.Windows.Forms.VScrollBar
        Me.vsbFS17 = New System.Windows.Forms.VScrollBar
        Me.vsbFS16 = New System.Windows.Forms.VScrollBar
        Me.vsbFS15 = New System.Windows.Forms.VScrollBar
        Me.vsbFS14 = New System.Windows.Forms.VScrollBar
        Me.vsbFS13 = New System.Windows.Forms.VScrollBar
        Me.vsbFS12 = New System.Windows.Forms.VScrollBar
        Me.vsbFS11 = New System.Windows.Forms.VScrollBar
        Me.vsbFS10 = New System.Windows.Forms.VScrollBar
        Me.vsbFS9 = New System.Windows.Forms.VScrollBar
        Me.vsbFS8 = New System.Windows.Forms.VScrollBar
        Me.vsbFS7 = New System.Windows.Forms.VScrollBar
        Me.vsbFS6 = New System.Windows.Forms.VScrollBar
        Me.vsbFS5 = New System.Windows.Forms.VScrollBar
        Me.vsbFS4 = New System.Windows.Forms.VScrollBar
        Me.vsbFS3 = New System.Windows.Forms.VScrollBar
        Me.vsbFS2 = New System.Windows.Forms.VScrollBar
        Me.vsbFS1 = New System.Windows.Forms.VScrollBar
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label56 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.ssStatusSchnittstelle = New System.Windows.Forms.StatusStrip
        Me.ssStatusSS = New System.Windows.Forms.ToolStripStatusLabel
        Me.SSVersionZentrale = New System.Windows.Forms.ToolStripStatusLabel
        Me.tmrTimeOutZentrale = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label138 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.tmrTakt1s = New System.Windows.Forms.Timer(Me.components)
        Me.tmrZyklus = New System.Windows.Forms.Timer(Me.components)
        Me.btnLogfile = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.tabSchnittstelle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tkbTestSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTestSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTestLok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nudTestWeichenStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTestWeichenadresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.gbS88_Bus.SuspendLayout()
        CType(Me.nudTestModulS88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS88_1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.picPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLokdatenbank.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.nudEinzelLokAdresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabKonfiguration.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.numTestSO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.tabAllgemein.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.numSOCTSUsage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSOCTSUsage.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.numSOFastClock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.grbSOBauderate.SuspendLayout()
        Me.tabWeichen.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.numSOWeichenrückmeldungMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOXpressnetFeedbackMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOWeichenwiederhohlung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOWeichenschaltzeit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSOWeichenschaltzeit.SuspendLayout()
        Me.tabLokdecoder.SuspendLayout()
        Me.grbVoreinstellungDCC.SuspendLayout()
        Me.panSOFormatLokdatenbank.SuspendLayout()
        Me.panSOFunktionsbefehleWiederholung.SuspendLayout()
        CType(Me.numSOFunktionsbefehleWiederholung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSOGeschwindigkeitsbefehleWiederholung.SuspendLayout()
        CType(Me.numSOGeschwindigkeitsbefehleWiederholung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabS88.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.numSummenAnzahlDerMeldebits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOS88Timing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.numSOS88AnzahlStrang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOS88AnzahlStrang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOS88AnzahlStrang1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.numAnzahlWeichenrückmelder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSOOffsetWeichenrückmeldung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProgramm.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.numPoMWiederholung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.numSOExtendetResets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExtendetProgramCommands, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAbschalten.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.numSOTotzeitAbschaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAbschaltzeitProgrammiergleis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAbschaltzeitHauptgleis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBiDi.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.tabDirekt.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.numSOBefehl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEinzelSOSchreiben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProgrammieren.SuspendLayout()
        Me.gbLokProgrammierung.SuspendLayout()
        CType(Me.numLokAdressePoM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMittlereSpannung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConfigDaten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.nudDecoderWert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDecoderAdresse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKDLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKILast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKPLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaximalspannung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBremsen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBeschleunigung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStartspannung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBasisadresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeschwindigkeit.SuspendLayout()
        Me.gbFahrstufen.SuspendLayout()
        CType(Me.nudFS28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ssStatusSchnittstelle.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.Konfiguration, Me.LokdatenbankToolStripMenuItem2, Me.LokdecoderToolStripMenuItem, Me.tsmTools, Me.tsmHilfe})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerbinden, Me.tsmTrennen, Me.ToolStripSeparator3, Me.OptionenToolStripMenuItem, Me.ToolStripSeparator4, Me.tsmBeenden})
        Me.DateiToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.DateiToolStripMenuItem.Text = "GalvoMex"
        '
        'tsmVerbinden
        '
        Me.tsmVerbinden.Name = "tsmVerbinden"
        Me.tsmVerbinden.Size = New System.Drawing.Size(152, 24)
        Me.tsmVerbinden.Text = "Verbinden"
        '
        'tsmTrennen
        '
        Me.tsmTrennen.Enabled = False
        Me.tsmTrennen.Name = "tsmTrennen"
        Me.tsmTrennen.Size = New System.Drawing.Size(152, 24)
        Me.tsmTrennen.Text = "Trennen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.OptionenToolStripMenuItem.Text = "Optionen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(149, 6)
        '
        'tsmBeenden
        '
        Me.tsmBeenden.Name = "tsmBeenden"
        Me.tsmBeenden.Size = New System.Drawing.Size(152, 24)
        Me.tsmBeenden.Text = "&Beenden"
        '
        'Konfiguration
        '
        Me.Konfiguration.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmKonfigurationÖffnen, Me.tsmKonfigurationSpeichern})
        Me.Konfiguration.Name = "Konfiguration"
        Me.Konfiguration.Size = New System.Drawing.Size(112, 24)
        Me.Konfiguration.Text = "Konfiguration"
        '
        'tsmKonfigurationÖffnen
        '
        Me.tsmKonfigurationÖffnen.Name = "tsmKonfigurationÖffnen"
        Me.tsmKonfigurationÖffnen.Size = New System.Drawing.Size(236, 24)
        Me.tsmKonfigurationÖffnen.Text = "Konfiguration öffnen"
        Me.tsmKonfigurationÖffnen.ToolTipText = "Eine gespeicherte Konfiguration wird von von der Festplatte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in OpenD" & _
            "CC_Config geladen (nicht in direkt in die Zentrale). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tsmKonfigurationSpeichern
        '
        Me.tsmKonfigurationSpeichern.Name = "tsmKonfigurationSpeichern"
        Me.tsmKonfigurationSpeichern.Size = New System.Drawing.Size(236, 24)
        Me.tsmKonfigurationSpeichern.Text = "Konfiguration speichern"
        Me.tsmKonfigurationSpeichern.ToolTipText = "Die aktuelle Konfiguration in GalvoMex wird auf die Festplatte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g" & _
            "espeichert (nicht die Konfiguration direkt aus der Zentrale)."
        '
        'LokdatenbankToolStripMenuItem2
        '
        Me.LokdatenbankToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDatenlisteLaden, Me.tsmDatenlisteSpeichern, Me.ToolStripSeparator2, Me.tsmLokdatenbankNeu, Me.tsmLokdatenbankBearbeiten, Me.tsmLokdatenbankLöschen})
        Me.LokdatenbankToolStripMenuItem2.Name = "LokdatenbankToolStripMenuItem2"
        Me.LokdatenbankToolStripMenuItem2.Size = New System.Drawing.Size(114, 24)
        Me.LokdatenbankToolStripMenuItem2.Text = "Lokdatenbank"
        '
        'tsmDatenlisteLaden
        '
        Me.tsmDatenlisteLaden.Name = "tsmDatenlisteLaden"
        Me.tsmDatenlisteLaden.Size = New System.Drawing.Size(295, 24)
        Me.tsmDatenlisteLaden.Text = "Datenliste öffnen"
        '
        'tsmDatenlisteSpeichern
        '
        Me.tsmDatenlisteSpeichern.Name = "tsmDatenlisteSpeichern"
        Me.tsmDatenlisteSpeichern.Size = New System.Drawing.Size(295, 24)
        Me.tsmDatenlisteSpeichern.Text = "Datenliste speichern"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(292, 6)
        '
        'tsmLokdatenbankNeu
        '
        Me.tsmLokdatenbankNeu.Name = "tsmLokdatenbankNeu"
        Me.tsmLokdatenbankNeu.Size = New System.Drawing.Size(295, 24)
        Me.tsmLokdatenbankNeu.Text = "Neuen Datensatz erfassen"
        '
        'tsmLokdatenbankBearbeiten
        '
        Me.tsmLokdatenbankBearbeiten.Name = "tsmLokdatenbankBearbeiten"
        Me.tsmLokdatenbankBearbeiten.Size = New System.Drawing.Size(295, 24)
        Me.tsmLokdatenbankBearbeiten.Text = "Datensatz bearbeiten"
        '
        'tsmLokdatenbankLöschen
        '
        Me.tsmLokdatenbankLöschen.Name = "tsmLokdatenbankLöschen"
        Me.tsmLokdatenbankLöschen.Size = New System.Drawing.Size(295, 24)
        Me.tsmLokdatenbankLöschen.Text = "Ausgewählten Datensatz löschen"
        '
        'LokdecoderToolStripMenuItem
        '
        Me.LokdecoderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDecoderlisteLaden, Me.tsmDecoderlisteSpeichern, Me.ToolStripSeparator1, Me.tsmLokdecoderNeu, Me.LokdecoderBearbeiten, Me.tsmLokdecoderLöschen})
        Me.LokdecoderToolStripMenuItem.Name = "LokdecoderToolStripMenuItem"
        Me.LokdecoderToolStripMenuItem.Size = New System.Drawing.Size(99, 24)
        Me.LokdecoderToolStripMenuItem.Text = "Lokdecoder"
        '
        'tsmDecoderlisteLaden
        '
        Me.tsmDecoderlisteLaden.Name = "tsmDecoderlisteLaden"
        Me.tsmDecoderlisteLaden.Size = New System.Drawing.Size(289, 24)
        Me.tsmDecoderlisteLaden.Text = "Decoderliste öffnen"
        '
        'tsmDecoderlisteSpeichern
        '
        Me.tsmDecoderlisteSpeichern.Name = "tsmDecoderlisteSpeichern"
        Me.tsmDecoderlisteSpeichern.Size = New System.Drawing.Size(289, 24)
        Me.tsmDecoderlisteSpeichern.Text = "Decoderliste speichern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(286, 6)
        '
        'tsmLokdecoderNeu
        '
        Me.tsmLokdecoderNeu.Name = "tsmLokdecoderNeu"
        Me.tsmLokdecoderNeu.Size = New System.Drawing.Size(289, 24)
        Me.tsmLokdecoderNeu.Text = "Neuen Datensatz erfassen"
        '
        'LokdecoderBearbeiten
        '
        Me.LokdecoderBearbeiten.Name = "LokdecoderBearbeiten"
        Me.LokdecoderBearbeiten.Size = New System.Drawing.Size(289, 24)
        Me.LokdecoderBearbeiten.Text = "Datensatz bearbeiten"
        '
        'tsmLokdecoderLöschen
        '
        Me.tsmLokdecoderLöschen.Name = "tsmLokdecoderLöschen"
        Me.tsmLokdecoderLöschen.Size = New System.Drawing.Size(289, 24)
        Me.tsmLokdecoderLöschen.Text = "Angewählten Datensatz löschen"
        '
        'tsmTools
        '
        Me.tsmTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmUpdateFirmwarePrireNor})
        Me.tsmTools.Name = "tsmTools"
        Me.tsmTools.Size = New System.Drawing.Size(57, 24)
        Me.tsmTools.Text = "Tools"
        '
        'tsmUpdateFirmwarePrireNor
        '
        Me.tsmUpdateFirmwarePrireNor.Name = "tsmUpdateFirmwarePrireNor"
        Me.tsmUpdateFirmwarePrireNor.Size = New System.Drawing.Size(259, 24)
        Me.tsmUpdateFirmwarePrireNor.Text = "Update Firmware prireNor"
        '
        'tsmHilfe
        '
        Me.tsmHilfe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmLizenz, Me.tsmReleaseNotes, Me.tsmInfo})
        Me.tsmHilfe.Name = "tsmHilfe"
        Me.tsmHilfe.Size = New System.Drawing.Size(53, 24)
        Me.tsmHilfe.Text = "Hilfe"
        '
        'tsmLizenz
        '
        Me.tsmLizenz.Name = "tsmLizenz"
        Me.tsmLizenz.Size = New System.Drawing.Size(201, 24)
        Me.tsmLizenz.Text = "Wichtige Hinweise"
        Me.tsmLizenz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tsmReleaseNotes
        '
        Me.tsmReleaseNotes.Name = "tsmReleaseNotes"
        Me.tsmReleaseNotes.Size = New System.Drawing.Size(201, 24)
        Me.tsmReleaseNotes.Text = "Release Notes"
        '
        'tsmInfo
        '
        Me.tsmInfo.Name = "tsmInfo"
        Me.tsmInfo.Size = New System.Drawing.Size(201, 24)
        Me.tsmInfo.Text = "Info"
        '
        'tmrSendeFach
        '
        Me.tmrSendeFach.Interval = 500
        '
        'tmrTimeOut_RS232
        '
        Me.tmrTimeOut_RS232.Interval = 5000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(94, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 25)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Senden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(93, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(103, 22)
        Me.TextBox1.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(19, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "Richtung"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(19, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(68, 13)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Lockadresse"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(93, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(103, 22)
        Me.TextBox2.TabIndex = 14
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
