''' <summary>
''' Tests the configuration tab, which reads and writes the station's special options (SO). The
''' cases cover reading all values into controls, writing them back, range colouring and bit boxes,
''' single-SO access, saving to and loading from a file, and restarting the station. Konfiguration
''' connects, shows the tab and reads everything first, so each test starts from the station's
''' current values.
''' </summary>
Public Class KonfigurationTests

    ''' <summary>
    ''' Reads all options before returning, so every control holds a station value before a test
    ''' changes anything.
    ''' </summary>
    Private Function Konfiguration() As frmHaupt
        Dim f As frmHaupt = Verbunden()
        f.TabControl1.SelectedTab = f.tabKonfiguration
        f.btnSOAllesLesen.PerformClick()
        Leerlauf()
        Return f
    End Function

    <Fact>
    Public Sub LesenAendernSchreibenUndWiederLesen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Konfiguration()
                       ' Known values are set directly on the station, past the form, so that the
                       ' read which follows can be checked against them.
                       Direkt(f, "SO 1 3")
                       Direkt(f, "SO 13 2")
                       Direkt(f, "SO 25 0")
                       Direkt(f, "SO 3 17")
                       f.btnSOAllesLesen.PerformClick()
                       Leerlauf()
                       ' SO 1 set to 3 must show as the 19200 baud choice.
                       Assert.True(f.rtoBaud19200.Checked)
                       Assert.Equal(2D, f.numSOWeichenwiederhohlung.Value)
                       Assert.Equal("102", f.txtSOVersion.Text)
                       Assert.Equal("17", f.txtSOSerienNummer.Text)
                       ' The shutdown time is compared with five times SO 34 rather than with a
                       ' constant, so whatever the station holds, the control must show five times
                       ' that value.
                       Assert.Equal(CDec(Val(Direkt(f, "SO 34")) * 5), f.numAbschaltzeitHauptgleis.Value)

                       f.rtoBaud9600.Checked = True
                       f.numSOWeichenwiederhohlung.Value = 5
                       f.chkSOBiDiCutout.Checked = True
                       f.txtSOSerienNummer.Text = "7"
                       ' Typing in the serial number field must also switch the pattern label to
                       ' that option's name.
                       Assert.Equal("Seriennummer", f.lblMusterSOName.Text)
                       f.btnSOAllesSchreiben.PerformClick()
                       Leerlauf()
                       ' Each option is read back through Direkt. The 9600 baud choice must arrive
                       ' as 2 in SO 1, and the ticked BiDi cutout as 1 in SO 25.
                       Assert.Equal("2", Direkt(f, "SO 1"))
                       Assert.Equal("7", Direkt(f, "SO 3"))
                       Assert.Equal("5", Direkt(f, "SO 13"))
                       Assert.Equal("1", Direkt(f, "SO 25"))

                       ' The controls are scrambled before reading, so the asserts prove the
                       ' values came back from the station.
                       f.rtoBaud19200.Checked = True
                       f.numSOWeichenwiederhohlung.Value = 0
                       f.chkSOBiDiCutout.Checked = False
                       f.btnSOAllesLesen.PerformClick()
                       Leerlauf()
                       Assert.True(f.rtoBaud9600.Checked)
                       Assert.Equal(5D, f.numSOWeichenwiederhohlung.Value)
                       Assert.True(f.chkSOBiDiCutout.Checked)
                       ' Puts SO 1 back to 3, the value set at the start of this test.
                       Direkt(f, "SO 1 3")
                   End Sub)
    End Sub

    <Fact>
    Public Sub WertAusserhalbFaerbtFeldRotUndBitsAendernNurIhrBit()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Konfiguration()
                       ' The out-of-range value is expected to open a blocking message box, so the
                       ' answer is armed before the assignment and its timer clicks OK once the
                       ' box is shown.
                       DialogBeantworten("OK")
                       f.numSOS88AnzahlStrang1.Value = 300
                       Assert.Equal(Color.Red, f.numSOS88AnzahlStrang1.BackColor)
                       f.numSOS88AnzahlStrang1.Value = 2
                       Assert.Equal(SystemColors.Window, f.numSOS88AnzahlStrang1.BackColor)
                       ' A count of 2 for strand 1 must fill the pattern fields with byte 2 for SO
                       ' 9.
                       Assert.Equal("2", f.txtMusterByte.Text)
                       Assert.Equal("9", f.txtMusterSO.Text)

                       ' This order leaves module reading (bit 0) and turnout feedback (bit 1)
                       ' both ticked, giving byte 3. Clearing the feedback must then drop only bit
                       ' 1, which leaves 1.
                       f.chkSOS88EinlesenDerModule.Checked = False
                       f.chkSOWeichenRückmeldung.Checked = True
                       f.chkSOS88EinlesenDerModule.Checked = True
                       Assert.Equal("3", f.txtMusterByte.Text)
                       f.chkSOWeichenRückmeldung.Checked = False
                       Assert.Equal("1", f.txtMusterByte.Text)
                       Assert.True(f.chkMusterBit0.Checked)
                       Assert.False(f.chkMusterBit1.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EinzelnesSOLesenUndSchreiben()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Konfiguration()
                       f.TabControl2.SelectedTab = f.tabDirekt
                       ' The value changes twice so that a change reaches 14 even if the control
                       ' already held it. After that, the label must no longer show its
                       ' placeholder.
                       f.numSOBefehl.Value = 13
                       f.numSOBefehl.Value = 14
                       Assert.NotEqual("SO Name", f.lblSOName.Text)
                       f.numEinzelSOSchreiben.Value = 0
                       f.chkEinzelSOSchreibenBit0.Checked = True
                       f.chkEinzelSOSchreibenBit3.Checked = True
                       ' Starting from 0, ticking bits 0 and 3 must give 1 + 8 = 9 in the numeric
                       ' box.
                       Assert.Equal(9D, f.numEinzelSOSchreiben.Value)
                       f.btnEinzelSOSchreiben.PerformClick()
                       Leerlauf()
                       ' After the write, reading the option back must give 9 with bit 3 set and
                       ' bit 1 clear.
                       f.btnEinzelSOLesen.PerformClick()
                       Leerlauf()
                       Assert.Equal("9", f.txtEinzelSOLesen.Text)
                       Assert.True(f.chkEinzelSOLesenBit3.Checked)
                       Assert.False(f.chkEinzelSOLesenBit1.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub KonfigurationSpeichernUndOeffnen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Konfiguration()
                       f.numSOWeichenwiederhohlung.Value = 7
                       f.rtoSODCCFormat128.Checked = True
                       f.txtSOSerienNummer.Text = "7"
                       Dim Datei As String = IO.Path.GetTempFileName()
                       f.KonfigurationSpeichern(Datei)
                       ' The saved values are overwritten before loading, so the asserts show that
                       ' KonfigurationÖffnen restored them from the file.
                       f.numSOWeichenwiederhohlung.Value = 1
                       f.rtoSODCCFormat14.Checked = True
                       f.txtSOSerienNummer.Text = "1"
                       f.KonfigurationÖffnen(Datei)
                       Assert.Equal("7", f.txtSOSerienNummer.Text)
                       Assert.Equal(7D, f.numSOWeichenwiederhohlung.Value)
                       Assert.True(f.rtoSODCCFormat128.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ZentraleNeuStartenUndWeiterBedienbar()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Konfiguration()
                       f.btnNeuStarten.PerformClick()
                       Leerlauf()
                       ' The restart's reply must be Ok, and the V query right after it shows that
                       ' the station still answers.
                       Assert.Equal("Ok", f.txtEmpfangen.Text)
                       Assert.Equal("PrireNor V2.1", Direkt(f, "V"))
                   End Sub)
    End Sub
End Class
