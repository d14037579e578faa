''' <summary>
''' Drives the main form through button clicks and direct calls against the serial station program,
''' and checks the decoder values the form then shows. Most tests begin with Programmiergleis, which
''' connects, selects the programming track and runs the factory reset. When CV 8 is written with 8,
''' the station restores its factory CV table: CV1 3, CV2 5, CV3 10, CV4 8, CV5 200, CV6 100, CV7
''' 42, CV8 13, CV17 192, CV29 6, CV52 16, and CV67 to CV94 holding 9, 18 and so on up to 252. The
''' expected numbers come from that table.
''' </summary>
Public Class DecoderTests

    Private Function Programmiergleis() As frmHaupt
        ' False selects the programming track; with True the form shows Hauptgleis, as
        ' HauptgleisSchreibtMitLokadresse checks.
        galvoMex.My.MySettings.Default.Gleistyp = False
        Dim f As frmHaupt = Verbunden()
        f.AktualisierungSettingsGleis()
        f.TabControl1.SelectedTab = f.tabProgrammieren
        f.nudDecoderAdresse.Value = 3
        f.btnWerksreset.PerformClick()
        Assert.Equal("Reset ausgeführt", f.LabelErgebnisDecoderReset.Text)
        Return f
    End Function

    <Fact>
    Public Sub LesenAllesZeigtDieWerteDesDecoders()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       f.btnDecoderAllesLesen.PerformClick()
                       ' Each field mirrors one factory CV: 3 is CV1, 5 CV2, 10 CV3, 8 CV4, 200
                       ' CV5, 100 CV6, 6 CV29, 16 CV52, 42 CV7 and 13 CV8.
                       Assert.Equal("3", f.txtBasisadresse.Text)
                       Assert.Equal("5", f.txtStartspannung.Text)
                       Assert.Equal("10", f.txtBeschleunigung.Text)
                       Assert.Equal("8", f.txtBremsen.Text)
                       Assert.Equal("200", f.txtMaximalspannung.Text)
                       Assert.Equal("100", f.txtMittlereSpannung.Text)
                       Assert.Equal("6", f.txtConfigDaten.Text)
                       Assert.Equal("16", f.txtKDLast.Text)
                       Assert.Equal("42", f.txtVersionLok.Text)
                       Assert.Equal("13", f.txtHerstellerLok.Text)
                       Assert.False(f.lblProgrammierungLäuft.Visible)
                       ' A hidden busy label and index 0 show that the read run finished
                       ' completely.
                       Assert.Equal(0, f.Programmierindex)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LangeUndKurzeAdresse()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       ' 38 = 32 + 4 + 2, so bit 5 of CV29 is set and the decoder uses the long
                       ' address.
                       f.nudConfigDaten.Value = 38
                       f.btnConfigDatenSchreiben.PerformClick()
                       f.nudBasisadresse.Value = 1000
                       f.btnBasisadresseSchreiben.PerformClick()
                       Assert.Equal("1000", f.txtBasisadresse.Text)
                       ' For long address 1000, CV17 = 192 + 1000 \ 256 = 192 + 3 = 195.
                       f.nudDecoderAdresse.Value = 17
                       f.btnDecoderWertLesen.PerformClick()
                       Assert.Equal("195", f.txtDecoderWert.Text)

                       ' 6 clears bit 5 again, so the address goes back to a short one.
                       f.nudConfigDaten.Value = 6
                       f.btnConfigDatenSchreiben.PerformClick()
                       f.nudBasisadresse.Value = 3
                       f.btnBasisadresseSchreiben.PerformClick()
                       Assert.Equal("3", f.txtBasisadresse.Text)
                       ' With bit 5 clear, 200 is refused as a short address and the field shows
                       ' Error!.
                       f.nudBasisadresse.Value = 200
                       f.btnBasisadresseSchreiben.PerformClick()
                       Assert.Equal("Error!", f.txtBasisadresse.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AdresseOhneGelesenenCV29WirdNichtGeschrieben()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       ' With the CV29 field empty, the address write has to read CV29 first.
                       f.txtConfigDaten.Clear()
                       f.nudBasisadresse.Value = 1000
                       ' A garbled line makes the station answer the CV29 read with an error; Weiter goes on.
                       DialogBeantworten("btnWeiter")
                       f.LokProgrammBegin()
                       Leerlauf()
                       ' XZ is sent without a CR. The station appends every byte up to the next CR
                       ' to that line, so the following command arrives fused into one unknown
                       ' word and gets an error answer.
                       f.Port.Write("XZ")
                       f.CmdFormBasisadresseSchreiben()
                       f.LokProgrammEnd()
                       f.nudDecoderAdresse.Value = 17
                       f.btnDecoderWertLesen.PerformClick()
                       ' CV17 still holds its factory 192, so the long address was never written.
                       Assert.Equal("192", f.txtDecoderWert.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EinzelnerCVMitBits()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       f.nudDecoderAdresse.Value = 50
                       Assert.Equal("KP Lastregelparameter", f.LabelConfigDecoder.Text)
                       f.nudDecoderWert.Value = 77
                       f.btnDecoderWertSchreiben.PerformClick()
                       Assert.Equal("77", f.txtDecoderWert.Text)
                       ' 77 = 64 + 8 + 4 + 1, shown as eight binary digits.
                       Assert.Equal("0b01001101", f.txtDecoderWertBinaer.Text)
                       ' Check box 1 stands for bit 1 (value 2): 77 + 2 = 79.
                       f.cbDecoderWert1.Checked = True
                       Assert.Equal(79D, f.nudDecoderWert.Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FehlenderCVZeigtFehlerUndAbbrechenBeendetDenLauf()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       Dim Meldung As String = Nothing
                       ' The handler is registered before the click because the error dialog opens
                       ' during the read.
                       DialogBedienen(Sub(d)
                                          Meldung = CType(d, frmProgrammierfehler).lblErrordiscription.Text
                                          Klicken(d, "btnAbbrechen")
                                      End Sub)
                       ' CV 200 is not in the station's decoder table, so the station answers with
                       ' an error.
                       f.nudDecoderAdresse.Value = 200
                       f.btnDecoderWertLesen.PerformClick()
                       Assert.Equal("Error: CV 200 nicht vorhanden", Meldung)
                       Assert.StartsWith("Error", f.txtDecoderWert.Text)
                       Assert.False(f.lblProgrammierungLäuft.Visible)
                       ' Abbrechen ends the run, so the index is back at 0 and the busy label is
                       ' hidden.
                       Assert.Equal(0, f.Programmierindex)
                   End Sub)
    End Sub

    <Fact>
    Public Sub KennlinieSchreibenUndLesen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       For i As Integer = 1 To 28
                           ' Step i gets 255 - 7i: 248 for step 1, down to 59 for step 28.
                           CType(f.gbFahrstufen.Controls("nudFS" & i), NumericUpDown).Value = 255 - i * 7
                       Next
                       f.TabControl1.SelectedTab = f.tabGeschwindigkeit
                       f.btnFSAlleSchreiben.PerformClick()
                       For i As Integer = 1 To 28
                           Assert.Equal((255 - i * 7).ToString, f.gbFahrstufen.Controls("txtFS" & i).Text)
                       Next

                       ' While another read waits for its answer, both buttons do nothing.
                       f.Programmierindex = 8
                       Try
                           f.btnFSAlleLesen.PerformClick()
                           f.btnFSAlleSchreiben.PerformClick()
                           Assert.Equal(8, f.Programmierindex)
                           ' txtFS1 still shows 248 from the write above, so no read ran.
                           Assert.Equal((255 - 7).ToString, f.txtFS1.Text)
                       Finally
                           f.Programmierindex = 0
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub DecoderlisteAblegenSpeichernOeffnenUndWaehlen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Programmiergleis()
                       ' These reads fill the form fields that Ablegen copies into the list.
                       f.btnDecoderAllesLesen.PerformClick()
                       f.TabControl1.SelectedTab = f.tabGeschwindigkeit
                       f.btnFSAlleLesen.PerformClick()
                       f.TabControl1.SelectedTab = f.tabProgrammieren
                       f.txtDecoderName.Text = "BR 216"
                       f.btnDecoderListeAblegen.PerformClick()
                       ' The new record is the last list item; SubItems(1) is its name column.
                       Assert.Equal("BR 216", f.lvwLokdaten.Items(f.lvwLokdaten.Items.Count - 1).SubItems(1).Text)

                       Dim Liste As New clsLokDaten
                       ' 12 leading values come first, then the 28 speed steps 10 to 253, so the
                       ' 40th argument becomes Fahrstufe28.
                       Liste.Add(New clsDecoderXML_Daten("7", "V 100", "4", "11", "12", "180", "6", "20", "21", "22", "1", "13", _
                           "10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "110", "120", "130", "140", _
                           "150", "160", "170", "180", "190", "200", "210", "220", "230", "240", "250", "251", "252", "253", "90"))
                       Dim Datei As String = IO.Path.GetTempFileName()
                       Liste.XMLLokSerialize(Datei)
                       Dim Geladen As clsLokDaten = clsLokDaten.XmlLokDeserialize(Datei)
                       Assert.Equal("V 100", Geladen(0).Lokname)
                       Assert.Equal("253", Geladen(0).Fahrstufe28)

                       ' Records without an address in the file sort first.
                       Liste.Clear()
                       For i As Integer = 0 To 19
                           ' i = 0 and i = 19 get no address; the others get 11 to 28.
                           Liste.Add(New clsDecoderXML_Daten With {.Basisadresse = If(i = 0 Or i = 19, Nothing, (i + 10).ToString)})
                       Next
                       Liste.XMLLokSerialize(Datei)
                       Geladen = clsLokDaten.XmlLokDeserialize(Datei)
                       Geladen.LokSortieren(LokDatenSortierenNach.Basisadresse)
                       ' The two records without an address take indexes 0 and 1, so the first
                       ' numbered one, 11, sits at index 2.
                       Assert.Null(Geladen(1).Basisadresse)
                       Assert.Equal("11", Geladen(2).Basisadresse)

                       ' Selecting a list row loads its record back into the form's controls.
                       f.lvwLokdaten.Items(0).Selected = True
                       Assert.Equal("BR 216", f.txtDecoderName.Text)
                       Assert.Equal(3D, f.nudBasisadresse.Value)
                       Assert.Equal(5D, f.nudStartspannung.Value)
                       ' FS1 comes from CV67's factory 9; the scroll bar runs inverted, so it
                       ' holds 255 - 9 = 246.
                       Assert.Equal(9D, f.nudFS1.Value)
                       Assert.Equal(255 - 9, f.vsbFS1.Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HauptgleisSchreibtMitLokadresse()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       ' True selects programming on the main track, which needs the loco address
                       ' shown next.
                       galvoMex.My.MySettings.Default.Gleistyp = True
                       Try
                           f.TabControl1.SelectedTab = f.tabProgrammieren
                           f.AktualisierungSettingsGleis()
                           Assert.True(f.numLokAdressePoM.Visible)
                           Assert.Equal("Hauptgleis", f.LabelPOM.Text)
                           f.numLokAdressePoM.Value = 5
                           f.nudDecoderAdresse.Value = 3
                           f.nudDecoderWert.Value = 9
                           ' Writes CV3 = 9 to loco 5 through the station's XPD command.
                           f.btnDecoderWertSchreiben.PerformClick()
                           Leerlauf()
                           ' The station logs each command with its answer in the form "command ->
                           ' answer"; the test reads that log from stubs/station.log, three levels
                           ' above the output directory.
                           Dim Log As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs", "station.log"))
                           Assert.Contains("XPD 5, 3, 9 -> Ok", Log)
                       Finally
                           ' Switching back to the programming track keeps later tests in their
                           ' usual mode.
                           galvoMex.My.MySettings.Default.Gleistyp = False
                           f.AktualisierungSettingsGleis()
                       End Try
                   End Sub)
    End Sub
End Class
