Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnEinzelSOLesen As System.Windows.Forms.Button
    Friend WithEvents chkEinzelSOSchreibenBit5 As System.Windows.Forms.CheckBox
    Friend WithEvents btnEinzelSOSchreiben As System.Windows.Forms.Button
    Friend WithEvents chkEinzelSOSchreibenBit6 As System.Windows.Forms.CheckBox
    Friend WithEvents numEinzelSOSchreiben As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkEinzelSOSchreibenBit7 As System.Windows.Forms.CheckBox

    Friend WithEvents chkEinzelSOLesenBit7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEinzelSOLesenBit3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMusterSO As System.Windows.Forms.TextBox
    Friend WithEvents lblMusterSOName As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents chkMusterBit3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtMusterByte As System.Windows.Forms.TextBox
    Friend WithEvents chkMusterBit4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusterBit0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSOFormatLokdatenbank As System.Windows.Forms.TextBox
    Friend WithEvents numSummenAnzahlDerMeldebits As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSOAllesLesen As System.Windows.Forms.Button
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents numSOWeichenschaltzeit As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSOFastClock As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSOAllesSchreiben As System.Windows.Forms.Button
    Friend WithEvents numTestSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTestSO As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTestSOBefehllesen As System.Windows.Forms.Button
    Friend WithEvents numSOWeichenrückmeldungMode As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSOXpressnetFeedbackMapping As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSOWeichenwiederhohlung As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSOFunktionsbefehleWiederholung As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSOGeschwindigkeitsbefehleWiederholung As System.Windows.Forms.NumericUpDown
    Friend WithEvents panSOFastClock As System.Windows.Forms.Panel
    Friend WithEvents panSOWeichenrückmeldungMode As System.Windows.Forms.Panel
    Friend WithEvents panSOWeichenschaltzeit As System.Windows.Forms.Panel
    Friend WithEvents panSOXpressnetFeedbackMapping As System.Windows.Forms.Panel
    Friend WithEvents panSOWeichenwiederhohlung As System.Windows.Forms.Panel
    Friend WithEvents panSOFormatLokdatenbank As System.Windows.Forms.Panel
End Class
