''' <summary>
''' Drives the main form's basic test controls and checks each effect both on the form and through
''' direct P50Xa queries: stop and go, raw P50Xb bytes, locomotive speed and functions, turnouts and
''' s88 modules. Leerlauf after a click waits until the send queue has drained, so that a following
''' Direkt query sees the result. Warten is used where the effect only arrives later through a
''' timer.
''' </summary>
Public Class GrundfunktionenTests

    <Fact>
    Public Sub StopUndGoSetzenZustandUndFarben()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       f.btnTestStop.PerformClick()
                       Leerlauf()
                       Assert.Equal(Color.Red, f.btnTestStop.BackColor)
                       ' Direkt sends Y and returns the station's answer, which confirms that the
                       ' stop reached the station and did not only change the button colour.
                       Assert.Equal("STOP PT0", Direkt(f, "Y"))
                       f.btnTestGO.PerformClick()
                       Leerlauf()
                       Assert.Equal(Color.LightGreen, f.btnTestGO.BackColor)
                       Assert.Equal(SystemColors.Control, f.btnTestStop.BackColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DirekteBefehleP50XaUndP50Xb()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       Assert.Equal("PrireNor V2.1", Direkt(f, "V"))
                       Dim Boxen() As TextBox = {f.txtTestByte1, f.txtTestByte2, f.txtTestByte3, f.txtTestByte4}
                       ' The fourth box stays empty. The reply is checked only against a pattern,
                       ' 00 followed by any two hex bytes.
                       f.txtTestByte1.Text = "58" : f.txtTestByte2.Text = "98" : f.txtTestByte3.Text = "01" : f.txtTestByte4.Text = ""
                       f.btnSendenXb.PerformClick()
                       Leerlauf()
                       Assert.Matches("^00 [0-9A-F]{2} [0-9A-F]{2}$", f.txtEmpfangenXb.Text)
                       ' The assert follows this click with no Leerlauf, so the Error text has to
                       ' be set within the click itself.
                       f.txtTestByte3.Text = "zz"
                       f.btnSendenXb.PerformClick()
                       Assert.StartsWith("Error", f.txtEmpfangenXb.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LokFahrstufeLichtFunktionUndRichtungErreichenDieZentrale()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       f.nudTestLok.Value = 3
                       f.tkbTestSpeed.Value = 40
                       f.btnReglerLicht.PerformClick()
                       f.btnReglerF2.PerformClick()
                       ' The whole state is compared as one prefix, so speed, light, direction and
                       ' the function byte must all have reached the station. Warten keeps polling
                       ' until they have, or until 15 seconds pass.
                       Assert.True(Warten(Function() Direkt(f, "L 3").StartsWith("Lok 3: Fahrstufe 40, Licht 1, Richtung 1, F1-F8 01")))
                       f.btnReglerRückwärts.PerformClick()
                       Assert.Contains("Richtung 0", Direkt(f, "L 3"))
                       ' Direction, light and F2 are switched back so that later tests find
                       ' locomotive 3 in its starting state.
                       f.btnReglerVorwärts.PerformClick()
                       f.btnReglerLicht.PerformClick()
                       f.btnReglerF2.PerformClick()
                       ' tmrZyklus (500 ms) may still send the speed; let it, before the next test reads answers.
                       Warten(Function() False, 1100)
                       ' Once the cycle has had its chance to send, the queue must be empty before
                       ' the next test reads answers.
                       Leerlauf()
                   End Sub)
    End Sub

    <Fact>
    Public Sub WeicheWechseltRichtung()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       f.nudTestWeichenadresse.Value = 12
                       f.btnTestWeichenrichtung.PerformClick()
                       Dim Erste As String = Direkt(f, "T 12")
                       f.btnTestWeichenrichtung.PerformClick()
                       Dim Zweite As String = Direkt(f, "T 12")
                       ' The button toggles, so two clicks must give two different answers. The
                       ' pattern only pins down the format, because the starting direction is not
                       ' known.
                       Assert.NotEqual(Erste, Zweite)
                       Assert.Matches("Weiche 12: Richtung [01]", Zweite)
                   End Sub)
    End Sub

    <Fact>
    Public Sub S88ModulEinmalUndZyklischLesen()
        ' The test expects the station to report contacts from this file: "1: 1 10" marks contacts
        ' 1 and 10 of module 1, shown red, while contact 2 stays Khaki.
        Dim Datei As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs", "s88.txt")
        IO.File.WriteAllText(Datei, "1: 1 10" & vbLf)
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       f.nudTestModulS88.Value = 1
                       f.btn_S88_Lesen.PerformClick()
                       Leerlauf()
                       Assert.Equal(Color.Red, f.picS88_1_1.BackColor)
                       Assert.Equal(Color.Red, f.picS88_1_10.BackColor)
                       Assert.Equal(Color.Khaki, f.picS88_1_2.BackColor)
                       ' Cyclic reading starts here and the file changes afterwards, so only the
                       ' repeated polling can turn contact 2 red and contact 1 back to Khaki.
                       f.btnZyklS88_Lesen.PerformClick()
                       IO.File.WriteAllText(Datei, "1: 2" & vbLf)
                       Dim Folgt As Boolean = Warten(Function() f.picS88_1_2.BackColor = Color.Red AndAlso f.picS88_1_1.BackColor = Color.Khaki)
                       ' The second click stops the cycle before the assert, so a failed wait does
                       ' not leave polling running into the next test.
                       f.btnZyklS88_Lesen.PerformClick()
                       Leerlauf()
                       Assert.True(Folgt)
                   End Sub)
    End Sub

    <Fact>
    Public Sub S88ModulAusserhalbWirdNichtGesendet()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       ' An unchanged SchreibIndexZähler shows that no command was queued, so both
                       ' module 129 and the non-number x must be turned away before sending.
                       Dim Vorher As Integer = f.SchreibIndexZähler
                       Dim Befehle As New clsBefehle
                       Befehle.CmdS88ModulLesen("129")
                       Befehle.CmdS88ModulLesen("x")
                       Assert.Equal(Vorher, f.SchreibIndexZähler)
                   End Sub)
    End Sub
End Class
