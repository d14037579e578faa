''' <summary>
''' Checks that connecting to the station on /dev/ttyUSB0 fills the version and status fields and
''' enables the controls, and that a port without a station stays closed. Both tests leave
''' /dev/ttyUSB0 as the chosen port, so the shared form suits the next test.
''' </summary>
Public Class VerbindungTests

    <Fact>
    Public Sub VerbindenZeigtVersionUndGibtBedienungFrei()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       Assert.Equal("PrireNor V2.1", f.SSVersionZentrale.Text)
                       Assert.Equal("Schnittstelle /dev/ttyUSB0 geöffnet", f.ssStatusSS.Text)
                       Assert.True(f.btnTestGO.Enabled)
                       Assert.True(f.tsmTrennen.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PortOhneZentraleBleibtGeschlossen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       f.tsmTrennen.PerformClick()
                       Assert.False(f.Port.IsOpen)
                       Assert.False(f.btnTestGO.Enabled)
                       ' A port with no station behind it must end closed, with the controls still
                       ' disabled.
                       f.cboPorts.Items.Add("/dev/ttyUSB1")
                       f.cboPorts.SelectedItem = "/dev/ttyUSB1"
                       f.tsmVerbinden.PerformClick()
                       Assert.False(f.Port.IsOpen)
                       Assert.Equal("Schnittstelle nicht geöffnet", f.ssStatusSS.Text)
                       Assert.False(f.btnTestGO.Enabled)
                       ' The whole set-up gives up when tmrTimeOutSS runs out, with no further try.
                       f.tmrTimeOutSS.Interval = 1000
                       ' With the timeout shortened to one second, the whole attempt must return
                       ' within five.
                       Dim Beginn As Integer = Environment.TickCount
                       f.tsmVerbinden.PerformClick()
                       Dim Dauer As Integer = Environment.TickCount - Beginn
                       ' The interval is restored before the asserts, so a failure does not leave
                       ' it short for later tests.
                       f.tmrTimeOutSS.Interval = 45000
                       Assert.InRange(Dauer, 0, 5000)
                       Assert.False(f.Port.IsOpen)
                       f.cboPorts.SelectedItem = "/dev/ttyUSB0"
                   End Sub)
    End Sub
End Class
