Partial Class frmHaupt
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDecoderWert As System.Windows.Forms.TextBox
    Friend WithEvents LabelPOM As System.Windows.Forms.Label
    Friend WithEvents tmrTimeOutZentrale As System.Windows.Forms.Timer
    Friend WithEvents LabelConfigDecoder As System.Windows.Forms.Label
    Friend WithEvents LabelErgebnisDecoderReset As System.Windows.Forms.Label
    Friend WithEvents LabelHerstellerkennung As System.Windows.Forms.Label

    Friend WithEvents txtConfigDaten As System.Windows.Forms.TextBox
    Friend WithEvents btnConfigDatenSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnConfigDatenLesen As System.Windows.Forms.Button
    Friend WithEvents nudConfigDaten As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtDecoderWertBinaer As System.Windows.Forms.TextBox
    Friend WithEvents tabGeschwindigkeit As System.Windows.Forms.TabPage
    Friend WithEvents gbFahrstufen As System.Windows.Forms.GroupBox
    Friend WithEvents nudFS4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFS3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFS2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFS3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFS2 As System.Windows.Forms.TextBox
    Friend WithEvents nudFS1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFS1 As System.Windows.Forms.TextBox
    Friend WithEvents vsbFS28 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS27 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS26 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS25 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS24 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS23 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS22 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS21 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS20 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS19 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS18 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS17 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS16 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS15 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS14 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS13 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS12 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS11 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS10 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS9 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS8 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS7 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS6 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS5 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS4 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS3 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS2 As System.Windows.Forms.VScrollBar
    Friend WithEvents vsbFS1 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
End Class
