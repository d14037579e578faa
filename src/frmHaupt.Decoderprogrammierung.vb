' Enables, disables and drives decoder programming from the main form: two mirror methods switch
' the programming, test and settings controls on or off together, and a set of CV read and write
' routines send single CV commands through myBefehle. Every CV step follows the same handshake.
' Programmierindex is set to a nonzero marker, the command is sent, and a DoEvents loop spins
' until other code resets the index to 0; ProgrammierAbbruch is then checked before the next step.
' LokProgrammBegin and LokProgrammEnd bracket a run by setting and clearing ProgrammierungLäuft,
' the busy indicators and the programming mode. The My.Settings.Gleistyp flag decides whether
' reads are sent at all and which path the base-address write takes.
Partial Public Class frmHaupt
    Inherits Form

#Region "Allgemeine Funktionene/Befehle für die Decoderprogrammierung"
    ''' <summary>
    ''' Sets Enabled to True on the same controls that CmdFormButtonsDisabled sets to False, so a
    ''' control added to one list needs the matching line in the other. Unlike the disable method,
    ''' it also refreshes PTGleis, calls AktualisierungSettingsGleis and enables
    ''' btnBasisadresseSchreiben by name.
    ''' </summary>
    Private Function CmdFormButtonsEnabled() As Integer

        ' PTGleis is refreshed from the saved Gleistyp setting before any control changes, so code
        ' that reads PTGleis afterwards sees the current setting.
        PTGleis = My.Settings.Gleistyp

        Me.btn_S88_Lesen.Enabled = True
        Me.btnDatenLesen.Enabled = True
        Me.btnDatenLöschen.Enabled = True
        Me.btnDatenSchreiben.Enabled = True
        Me.btnEinzellSchreiben.Enabled = True
        Me.btnMultiMouse.Enabled = True
        Me.btnSenden.Enabled = True
        Me.btnSendenXb.Enabled = True
        Me.btnTestGO.Enabled = True
        Me.btnTestHalt.Enabled = True
        Me.btnReglerHalt.Enabled = True
        Me.btnTestStop.Enabled = True
        Me.btnTestWeichenrichtung.Enabled = True
        Me.btnZyklS88_Lesen.Enabled = True
        Me.btnReglerLicht.Enabled = True
        Me.btnReglerVorwärts.Enabled = True
        Me.btnReglerRückwärts.Enabled = True

        Me.btnReglerF1.Enabled = True
        Me.btnReglerF2.Enabled = True
        Me.btnReglerF3.Enabled = True
        Me.btnReglerF4.Enabled = True
        Me.tkbTestSpeed.Enabled = True
        Me.nudTestLok.Enabled = True
        Me.nudTestSpeed.Enabled = True
        Me.nudTestWeichenadresse.Enabled = True
        Me.nudTestWeichenStatus.Enabled = True
        Me.btnBasisadresseSchreiben.Enabled = True
        ' Buttons in gbLokProgrammierung are found by type rather than by name, so a button added
        ' to that group box is covered without editing this method.
        For Each c As Control In gbLokProgrammierung.Controls
            If TypeOf c Is Button Then
                c.Enabled = True
            End If
        Next
        ' AktualisierungSettingsGleis runs after the group's buttons are enabled but before its
        ' NumericUpDowns are. Whatever it does to those buttons stays in place, while the loop
        ' below turns every NumericUpDown in the group on regardless.
        AktualisierungSettingsGleis()
        For Each c As Control In gbLokProgrammierung.Controls
            If TypeOf c Is NumericUpDown Then
                c.Enabled = True
            End If
        Next
        Me.txtDecoderName.Enabled = True
        Me.nudDecoderAdresse.Enabled = True

        Me.nudDecoderWert.Enabled = True

        Me.btnDecoderWertLesen.Enabled = True

        Me.btnDecoderWertSchreiben.Enabled = True


        Me.cbDecoderWert0.Enabled = True

        Me.cbDecoderWert1.Enabled = True

        Me.cbDecoderWert2.Enabled = True

        Me.cbDecoderWert3.Enabled = True

        Me.cbDecoderWert4.Enabled = True

        Me.cbDecoderWert5.Enabled = True

        Me.cbDecoderWert6.Enabled = True

        Me.cbDecoderWert7.Enabled = True

        ' Speed-step controls are also handled by type: every VScrollBar and then every
        ' NumericUpDown inside gbFahrstufen.
        For Each c As Control In gbFahrstufen.Controls
            If TypeOf c Is VScrollBar Then
                c.Enabled = True
            End If
        Next

        For Each c As Control In gbFahrstufen.Controls
            If TypeOf c Is NumericUpDown Then
                c.Enabled = True
            End If
        Next

        ' txtDecoderNameGeschwindigkeit is set to False here just as in CmdFormButtonsDisabled, so
        ' neither method ever makes it editable.
        Me.txtDecoderNameGeschwindigkeit.Enabled = False

        Me.btnFSAlleLesen.Enabled = True

        Me.btnFSAlleSchreiben.Enabled = True
        Me.btnSOAllesLesen.Enabled = True
        Me.btnSOAllesSchreiben.Enabled = True
        Me.txtSOSerienNummer.Enabled = True
        Me.rtoBaud2400.Enabled = True
        Me.rtoBaud4800.Enabled = True

        Me.rtoBaud9600.Enabled = True

        Me.rtoBaud19200.Enabled = True

        Me.rtoBaud38400.Enabled = True

        Me.rtoBaud57600.Enabled = True

        Me.rtoBaud115200.Enabled = True

        Me.numSOFastClock.Enabled = True

        Me.rtoSONormalmode.Enabled = True

        Me.rtoSOP50Xmode.Enabled = True

        Me.numSOCTSUsage.Enabled = True

        Me.chkSOInvertiereWeichenbefehl.Enabled = True

        Me.numSOWeichenwiederhohlung.Enabled = True

        Me.numSOWeichenschaltzeit.Enabled = True

        Me.numSOXpressnetFeedbackMapping.Enabled = True

        Me.numSOWeichenrückmeldungMode.Enabled = True

        Me.rtoSODCCFormat14.Enabled = True

        Me.rtoSODCCFormat28.Enabled = True

        Me.rtoSODCCFormat128.Enabled = True

        Me.numSOGeschwindigkeitsbefehleWiederholung.Enabled = True

        Me.numSOFunktionsbefehleWiederholung.Enabled = True

        Me.numSOS88Timing.Enabled = True

        Me.chkSOS88EinlesenDerModule.Enabled = True

        Me.chkSOWeichenRückmeldung.Enabled = True

        Me.numSOOffsetWeichenrückmeldung.Enabled = True

        Me.numAnzahlWeichenrückmelder.Enabled = True

        Me.numSOS88AnzahlStrang1.Enabled = True

        Me.numSOS88AnzahlStrang2.Enabled = True

        Me.numSOS88AnzahlStrang3.Enabled = True

        Me.numSummenAnzahlDerMeldebits.Enabled = True

        Me.numSOExtendetResets.Enabled = True

        Me.numExtendetProgramCommands.Enabled = True

        Me.numPoMWiederholung.Enabled = True

        Me.numAbschaltzeitHauptgleis.Enabled = True

        Me.numAbschaltzeitProgrammiergleis.Enabled = True

        Me.numSOTotzeitAbschaltung.Enabled = True

        Me.chkSOExerneAbschaltungErlaubt.Enabled = True

        Me.chkSOBiDiCutout.Enabled = True

        Me.chkSOBiDiIdNotify.Enabled = True

        Me.chkSOBiDiAccQuery.Enabled = True

        Me.numSOBefehl.Enabled = True
        Me.numEinzelSOSchreiben.Enabled = True
        Me.btnEinzelSOLesen.Enabled = True

        Me.btnEinzelSOSchreiben.Enabled = True
        Me.btnNeuStarten.Enabled = True

    End Function

    ''' <summary>
    ''' Mirror of CmdFormButtonsEnabled that turns the controls off. It does not touch PTGleis or
    ''' call AktualisierungSettingsGleis, and it does not name btnBasisadresseSchreiben, so that
    ''' button changes here only if it sits inside gbLokProgrammierung.
    ''' </summary>
    Private Function CmdFormButtonsDisabled() As Integer
        Me.btn_S88_Lesen.Enabled = False
        Me.btnDatenLesen.Enabled = False
        Me.btnDatenLöschen.Enabled = False
        Me.btnDatenSchreiben.Enabled = False
        Me.btnEinzellSchreiben.Enabled = False
        Me.btnMultiMouse.Enabled = False
        Me.btnSenden.Enabled = False
        Me.btnSendenXb.Enabled = False
        Me.btnTestGO.Enabled = False
        Me.btnTestHalt.Enabled = False
        Me.btnReglerHalt.Enabled = False
        Me.btnTestStop.Enabled = False
        Me.btnTestWeichenrichtung.Enabled = False
        Me.btnZyklS88_Lesen.Enabled = False

        Me.btnReglerLicht.Enabled = False
        Me.btnReglerVorwärts.Enabled = False
        Me.btnReglerRückwärts.Enabled = False

        Me.btnReglerF1.Enabled = False
        Me.btnReglerF2.Enabled = False
        Me.btnReglerF3.Enabled = False
        Me.btnReglerF4.Enabled = False
        Me.tkbTestSpeed.Enabled = False
        Me.nudTestLok.Enabled = False
        Me.nudTestSpeed.Enabled = False
        Me.nudTestWeichenadresse.Enabled = False
        Me.nudTestWeichenStatus.Enabled = False

        ' Two separate type-filtered passes turn off all Buttons and then all NumericUpDowns
        ' inside gbLokProgrammierung.
        For Each c As Control In gbLokProgrammierung.Controls
            If TypeOf c Is Button Then
                c.Enabled = False
            End If
        Next
        For Each c As Control In gbLokProgrammierung.Controls
            If TypeOf c Is NumericUpDown Then
                c.Enabled = False
            End If
        Next


        Me.txtDecoderName.Enabled = False
        Me.nudDecoderAdresse.Enabled = False

        Me.nudDecoderWert.Enabled = False

        Me.btnDecoderWertLesen.Enabled = False

        Me.btnDecoderWertSchreiben.Enabled = False


        Me.cbDecoderWert0.Enabled = False

        Me.cbDecoderWert1.Enabled = False

        Me.cbDecoderWert2.Enabled = False

        Me.cbDecoderWert3.Enabled = False

        Me.cbDecoderWert4.Enabled = False

        Me.cbDecoderWert5.Enabled = False

        Me.cbDecoderWert6.Enabled = False

        Me.cbDecoderWert7.Enabled = False


        For Each c As Control In gbFahrstufen.Controls
            If TypeOf c Is VScrollBar Then
                c.Enabled = False
            End If
        Next

        For Each c As Control In gbFahrstufen.Controls
            If TypeOf c Is NumericUpDown Then
                c.Enabled = False
            End If
        Next


        Me.txtDecoderNameGeschwindigkeit.Enabled = False

        Me.btnFSAlleLesen.Enabled = False

        Me.btnFSAlleSchreiben.Enabled = False


        Me.btnSOAllesLesen.Enabled = False
        Me.btnSOAllesSchreiben.Enabled = False
        Me.txtSOSerienNummer.Enabled = False
        Me.rtoBaud2400.Enabled = False
        Me.rtoBaud4800.Enabled = False

        Me.rtoBaud9600.Enabled = False
        Me.rtoBaud19200.Enabled = False
        Me.rtoBaud38400.Enabled = False
        Me.rtoBaud57600.Enabled = False
        Me.rtoBaud115200.Enabled = False

        Me.numSOFastClock.Enabled = False

        Me.rtoSONormalmode.Enabled = False

        Me.rtoSOP50Xmode.Enabled = False

        Me.numSOCTSUsage.Enabled = False

        Me.chkSOInvertiereWeichenbefehl.Enabled = False

        Me.numSOWeichenwiederhohlung.Enabled = False

        Me.numSOWeichenschaltzeit.Enabled = False

        Me.numSOXpressnetFeedbackMapping.Enabled = False

        Me.numSOWeichenrückmeldungMode.Enabled = False

        Me.rtoSODCCFormat14.Enabled = False

        Me.rtoSODCCFormat28.Enabled = False

        Me.rtoSODCCFormat128.Enabled = False

        Me.numSOGeschwindigkeitsbefehleWiederholung.Enabled = False

        Me.numSOFunktionsbefehleWiederholung.Enabled = False

        Me.numSOS88Timing.Enabled = False

        Me.chkSOS88EinlesenDerModule.Enabled = False

        Me.chkSOWeichenRückmeldung.Enabled = False

        Me.numSOOffsetWeichenrückmeldung.Enabled = False

        Me.numAnzahlWeichenrückmelder.Enabled = False

        Me.numSOS88AnzahlStrang1.Enabled = False

        Me.numSOS88AnzahlStrang2.Enabled = False

        Me.numSOS88AnzahlStrang3.Enabled = False

        Me.numSummenAnzahlDerMeldebits.Enabled = False

        Me.numSOExtendetResets.Enabled = False

        Me.numExtendetProgramCommands.Enabled = False

        Me.numPoMWiederholung.Enabled = False

        Me.numAbschaltzeitHauptgleis.Enabled = False

        Me.numAbschaltzeitProgrammiergleis.Enabled = False

        Me.numSOTotzeitAbschaltung.Enabled = False

        Me.chkSOExerneAbschaltungErlaubt.Enabled = False

        Me.chkSOBiDiCutout.Enabled = False

        Me.chkSOBiDiIdNotify.Enabled = False

        Me.chkSOBiDiAccQuery.Enabled = False

        Me.numSOBefehl.Enabled = False
        Me.numEinzelSOSchreiben.Enabled = False
        Me.btnEinzelSOLesen.Enabled = False

        Me.btnEinzelSOSchreiben.Enabled = False
        Me.btnNeuStarten.Enabled = False


    End Function

#End Region

#Region "Allgemeine Befehle für die Lok Programmierung"
    ''' <summary>
    ''' Opens a programming run. It marks the run as active, shows the busy labels and pictures,
    ''' and, unless Gleistyp is True, switches the command station into programming mode and waits
    ''' for confirmation.
    ''' </summary>
    Sub LokProgrammBegin()

        ' ProgrammierungLäuft is set before any command goes out; LokProgrammEnd clears it as its
        ' last step.
        ProgrammierungLäuft = True
        Me.lblProgrammierungLäuft.Visible = True
        Me.lblProgrammierungKlennkinieLäuft.Visible = True
        Me.pcbDecoder.Visible = True
        Me.pcbKennlinie.Visible = True
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' With Gleistyp True, no programming-mode command is sent. The flag, indicators and wait
        ' cursor still stay set, so LokProgrammEnd is still needed to undo them.
        If My.Settings.Gleistyp = True Then Exit Sub
        ' Protokoll is switched to "P50Xa" before the mode command; LokProgrammEnd does the same
        ' before switching the mode off.
        Protokoll = "P50Xa"
        myBefehle.CmdProgrammiermodusEin()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Nothing inside this loop changes Programmiermodus, so it ends only when code run during
        ' DoEvents sets it to True. If no such update arrives, the loop keeps spinning. DoEvents
        ' also lets other form events, including clicks, run while waiting.
        Do While Programmiermodus = False
            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Closes a run begun by LokProgrammBegin. The mode-off command and its wait happen only when
    ''' Gleistyp is False; a status query is sent on both paths.
    ''' </summary>
    Sub LokProgrammEnd()
        If My.Settings.Gleistyp = True Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            myBefehle.CmdStatusabfrage()
        Else
            Protokoll = "P50Xa"
            myBefehle.CmdProgrammiermodusAus()
            ' The wait uses the same condition as in LokProgrammBegin and exits once
            ' Programmiermodus is True.
            Do While Programmiermodus = False
                Application.DoEvents()
            Loop
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            myBefehle.CmdStatusabfrage()
        End If

        ' ProgrammierAbbruch is reset so the next run does not stop at its first abort check, and
        ' the busy indicators are hidden before ProgrammierungLäuft is cleared.
        ProgrammierAbbruch = False
        Me.lblProgrammierungLäuft.Visible = False
        Me.lblProgrammierungKlennkinieLäuft.Visible = False
        Me.pcbDecoder.Visible = False
        Me.pcbKennlinie.Visible = False
        ProgrammierungLäuft = False

    End Sub

    ''' <summary>
    ''' Checks the last reply in txtEmpfangen after a write and shows a message box when it does not
    ''' start with "Ok".
    ''' </summary>
    Sub LokProgrammSchreibenErgebnis()
        ' LSet pads or cuts the text to exactly 2 characters. "Ok" and "Ok 5" pass, "O" becomes "O
        ' " and fails, and empty text becomes two spaces and fails.
        If LSet(Me.txtEmpfangen.Text, 2) <> "Ok" Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MessageBox.Show("Fehler Lok- Programmierung", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The wait cursor is restored after the message box because the caller is usually
            ' still in the middle of a programming sequence.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Reads the decoder address. CV29 decides whether it is assembled from CV17 and CV18 (long
    ''' form) or read from CV1 (short form). Nothing is sent when Gleistyp is True.
    ''' </summary>
    Sub CmdFormBasisadresseLesen()
        'Decoderadresse lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        ' With On Error Resume Next, a runtime error in any step moves on to the next statement
        ' instead of leaving the method.
        On Error Resume Next
        Dim Basisadresse As Long
        Me.txtBasisadresse.Clear()

        ' txtConfigDaten is cleared first, so the IsNumeric test below sees only what this CV29
        ' read delivers, not a value left over from before.
        Me.txtConfigDaten.Clear()
        ' Programmierindex carries the CV number before the read. The loop waits until other code
        ' resets it to 0.
        Programmierindex = 29
        myBefehle.CmdCVLesen("29")
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop
        ' The abort flag is checked after every wait, so a cancelled run stops before the next CV
        ' is requested.
        If ProgrammierAbbruch = True Then Exit Sub


        ' The CV29 value is taken from txtConfigDaten, so the read above must have filled that
        ' box. A failed read leaves it empty, and then no further CV is requested.
        If Not IsNumeric(Me.txtConfigDaten.Text) Then Exit Sub
        ' Bit 5 (value 32) of CV29 selects the long address. For example, CV29 = 38 gives 38 And
        ' 32 = 32 and takes this branch, while CV29 = 6 gives 0 and falls to the CV1 read.
        If (CInt(Me.txtConfigDaten.Text) And 32) <> 0 Then
            Programmierindex = 17
            myBefehle.CmdCVLesen("17")
            Do While Programmierindex <> 0
                Application.DoEvents()
            Loop
            If ProgrammierAbbruch = True Then Exit Sub

            ' The CV17 value comes from CV17Daten, which this method does not set. Only 192 to 231
            ' are accepted; anything else shows "ErrCV17" and CV18 is never requested.
            If CV17Daten < 192 Or CV17Daten >= 232 Then
                Me.txtBasisadresse.Text = "ErrCV17"
                Exit Sub
            Else
                ' Removes the 192 offset and scales by 256, e.g. CV17 = 196 gives (196 − 192) ×
                ' 256 = 1024.
                Basisadresse = (CV17Daten - 192) * 256
            End If


            Programmierindex = 18
            myBefehle.CmdCVLesen("18")
            Do While Programmierindex <> 0

                Application.DoEvents()
            Loop
            If ProgrammierAbbruch = True Then Exit Sub

            ' Adds the low byte from CV18Daten: with CV18 = 210, 1024 + 210 = 1234. The largest
            ' accepted value is 39 × 256 + 255 = 10239.
            Basisadresse = Basisadresse + CV18Daten

            Me.txtBasisadresse.Text = Basisadresse.ToString


        Else

            ' In the short-address branch, this method writes nothing into txtBasisadresse itself,
            ' so the box stays cleared here.
            Programmierindex = 1
            myBefehle.CmdCVLesen("1")
            Do While Programmierindex <> 0
                Application.DoEvents()
            Loop
            If ProgrammierAbbruch = True Then Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' Writes nudBasisadresse to the decoder. It does nothing unless Port is open. With Gleistyp
    ''' False, it reads CV29 to choose the short or long form and then reads the address back; with
    ''' Gleistyp True, it writes without reading first.
    ''' </summary>
    Sub CmdFormBasisadresseSchreiben()
        On Error Resume Next


        If Port.IsOpen = True Then

            Dim WertHB As String
            Dim WertLB As String


            ' Only this branch consults CV29; the address form written depends on the decoder's
            ' current bit 5.
            If My.Settings.Gleistyp = False Then
                Me.txtConfigDaten.Clear()
                Programmierindex = 29
                myBefehle.CmdCVLesen("29")
                Do While Programmierindex <> 0
                    Application.DoEvents()
                Loop
                If ProgrammierAbbruch = True Then Exit Sub
                ' Without a CV29 value the address form is unknown, so nothing is written.
                If Not IsNumeric(Me.txtConfigDaten.Text) Then Exit Sub

                If (CInt(Me.txtConfigDaten.Text) And 32) <> 0 Then

                    'High Byte 
                    Programmierindex = 502
                    ' 502 is only a nonzero marker so the wait loop blocks until the write
                    ' finishes. The high byte is floor(address / 256) + 192, e.g. 1234 gives 4 +
                    ' 192 = 196.
                    WertHB = (Math.Floor(Me.nudBasisadresse.Value / 256) + 192).ToString

                    myBefehle.CmdCVSchreiben("17", WertHB)
                    Do While Programmierindex <> 0
                        Application.DoEvents()
                    Loop
                    If ProgrammierAbbruch = True Then Exit Sub

                    'Low Byte 
                    Programmierindex = 502
                    ' The low byte is the remainder: 1234 Mod 256 = 210. The numeric result is
                    ' converted implicitly to String for WertLB.
                    WertLB = Me.nudBasisadresse.Value Mod 256
                    myBefehle.CmdCVSchreiben("18", WertLB)
                    Do While Programmierindex <> 0
                        Application.DoEvents()
                    Loop
                    If ProgrammierAbbruch = True Then Exit Sub

                Else
                    ' A short address is limited to 127. Larger values show "Error!" and nothing
                    ' is written.
                    If Me.nudBasisadresse.Value > 127 Then
                        Me.txtBasisadresse.Text = "Error!"
                        Exit Sub
                    End If

                    Programmierindex = 1
                    myBefehle.CmdCVSchreiben("1", Me.nudBasisadresse.Value)
                    Do While Programmierindex <> 0
                        Application.DoEvents()
                    Loop
                    If ProgrammierAbbruch = True Then Exit Sub

                End If

                If ProgrammierAbbruch = True Then Exit Sub

                ' Reads back through CmdFormBasisadresseLesen, which clears and refills
                ' txtBasisadresse and reads CV29 again.
                CmdFormBasisadresseLesen()
            Else

                ' CV1 is written only for values up to 127, but CV17 and CV18 are written for
                ' every value. For example, 100 writes CV1 = 100, CV17 = 192 and CV18 = 100. No
                ' read-back follows on this path.
                If Me.nudBasisadresse.Value <= 127 Then
                    Programmierindex = 1
                    myBefehle.CmdCVSchreiben("1", Me.nudBasisadresse.Value)
                    Do While Programmierindex <> 0
                        Application.DoEvents()
                    Loop


                End If
                ' This abort check follows the CV1 step, so a cancel there also skips the CV17 and
                ' CV18 writes.
                If ProgrammierAbbruch = True Then Exit Sub

                'High Byte 
                Programmierindex = 502
                WertHB = (Math.Floor(Me.nudBasisadresse.Value / 256) + 192).ToString

                myBefehle.CmdCVSchreiben("17", WertHB)
                Do While Programmierindex <> 0

                    Application.DoEvents()
                Loop
                If ProgrammierAbbruch = True Then Exit Sub

                'Low Byte 
                Programmierindex = 502
                WertLB = Me.nudBasisadresse.Value Mod 256
                myBefehle.CmdCVSchreiben("18", WertLB)
                Do While Programmierindex <> 0

                    Application.DoEvents()
                Loop


            End If

        End If


    End Sub


    ''' <summary>
    ''' Reads follow one pattern: skip when Gleistyp is True, clear the target box, set
    ''' Programmierindex to the CV number, send CmdCVLesen and wait until the index returns to 0.
    ''' </summary>
    Sub CmdFormStartspannungLesen()
        'Startspannung (CV2) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtStartspannung.Clear()

        Programmierindex = 2
        myBefehle.CmdCVLesen("2")
        Do While Programmierindex <> 0

            Application.DoEvents()

        Loop
    End Sub

    ''' <summary>
    ''' Writes follow one pattern and are not gated by Gleistyp. They clear the box, send
    ''' CmdCVSchreiben with the NumericUpDown value, wait, and then read the CV back unless aborted.
    ''' </summary>
    Sub CmdFormStartspannungSchreiben()
        'CV 2 Startspannung
        On Error Resume Next

        Me.txtStartspannung.Clear()

        Programmierindex = 2
        myBefehle.CmdCVSchreiben("2", Me.nudStartspannung.Value)

        Do While Programmierindex <> 0
            Application.DoEvents()

        Loop

        ' An abort skips the read-back. With Gleistyp True, the read-back itself returns at once,
        ' leaving txtStartspannung empty.
        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormStartspannungLesen()

    End Sub

    ''' <summary>
    ''' CV3 read with the same clear, send and wait sequence; skipped entirely when Gleistyp is
    ''' True.
    ''' </summary>
    Sub CmdFormBeschleunigungLesen()
        'Beschleunigungsrate (CV3) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next

        Me.txtBeschleunigung.Clear()


        Programmierindex = 3
        myBefehle.CmdCVLesen("3")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudBeschleunigung to CV3 and, unless aborted, reloads it through
    ''' CmdFormBeschleunigungLesen.
    ''' </summary>
    Sub CmdFormBeschleunigungSchreiben()
        'Beschleunigungsrate (CV3) schreiben
        On Error Resume Next

        Me.txtBeschleunigung.Clear()

        Programmierindex = 3
        myBefehle.CmdCVSchreiben("3", Me.nudBeschleunigung.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormBeschleunigungLesen()

    End Sub

    ''' <summary>
    ''' CV4 read; txtBremsen is emptied even if the reply never fills it.
    ''' </summary>
    Sub CmdFormBremsenLesen()
        'Bremsrate (CV4) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next

        Me.txtBremsen.Clear()
        Programmierindex = 4
        myBefehle.CmdCVLesen("4")
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudBremsen to CV4, then reloads it through CmdFormBremsenLesen when the run was not
    ''' aborted.
    ''' </summary>
    Sub CmdFormBremsenSchreiben()
        'Bremsrate (CV4) schreiben
        On Error Resume Next

        Me.txtBremsen.Clear()

        Programmierindex = 4
        myBefehle.CmdCVSchreiben("4", Me.nudBremsen.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormBremsenLesen()

    End Sub

    ''' <summary>
    ''' CV5 read, used as the read-back of CmdFormMaximalspannungSchreiben.
    ''' </summary>
    Sub CmdFormMaximalSpannungLesen()
        'Maximal Spannung (CV 5) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtMaximalspannung.Clear()
        Programmierindex = 5
        myBefehle.CmdCVLesen("5")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudMittlereSpannung to CV6 and reloads it through CmdFormMittelSpannungLesen, defined
    ''' just below.
    ''' </summary>
    Sub CmdFormMittelspannungSchreiben()
        'Mittelspannung (CV 6) schreiben
        On Error Resume Next

        Me.txtMittlereSpannung.Clear()

        Programmierindex = 6
        myBefehle.CmdCVSchreiben("6", Me.nudMittlereSpannung.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormMittelSpannungLesen()

    End Sub

    ''' <summary>
    ''' CV6 read, clearing txtMittlereSpannung first so only the new reply is shown.
    ''' </summary>
    Sub CmdFormMittelSpannungLesen()
        'Mittelspannung (CV 6) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtMittlereSpannung.Clear()
        Programmierindex = 6
        myBefehle.CmdCVLesen("6")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudMaximalspannung to CV5, then reads it back unless ProgrammierAbbruch is set.
    ''' </summary>
    Sub CmdFormMaximalspannungSchreiben()
        'Max Spannung (CV5) schreiben
        On Error Resume Next

        Me.txtMaximalspannung.Clear()

        Programmierindex = 5
        myBefehle.CmdCVSchreiben("5", Me.nudMaximalspannung.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormMaximalSpannungLesen()

    End Sub

    ''' <summary>
    ''' CV29 read into the same txtConfigDaten box that the base-address methods clear and test with
    ''' IsNumeric.
    ''' </summary>
    Sub CmdFormConfigDatenLesen()
        'ConfigDaten (CV 29) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtConfigDaten.Clear()
        Programmierindex = 29
        myBefehle.CmdCVLesen("29")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Writing CV29 also changes bit 5, which decides whether the base-address methods use CV1 or
    ''' CV17/CV18. For example, writing 38 selects the long form and writing 6 the short form.
    ''' </summary>
    Sub CmdFormConfigDatenSchreiben()
        'Configdaten (CV29) schreiben
        On Error Resume Next

        Me.txtConfigDaten.Clear()

        Programmierindex = 29
        myBefehle.CmdCVSchreiben("29", Me.nudConfigDaten.Value)
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub

        CmdFormConfigDatenLesen()


    End Sub

    ''' <summary>
    ''' CV50 read; this and the CV51 and CV52 methods share the same sequence.
    ''' </summary>
    Sub CmdFormKPLastLesen()
        'Reglerparameter P Last(CV 50) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtKPLast.Clear()
        Programmierindex = 50
        myBefehle.CmdCVLesen("50")
        Do While Programmierindex <> 0

            Application.DoEvents()

        Loop

    End Sub

    ''' <summary>
    ''' Writes nudKPLast to CV50 and reads it back unless aborted.
    ''' </summary>
    Sub CmdFormKPLastSchreiben()
        'KPLast (CV50) schreiben
        On Error Resume Next
        Me.txtKPLast.Clear()
        Programmierindex = 50
        myBefehle.CmdCVSchreiben("50", Me.nudKPLast.Value)
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        CmdFormKPLastLesen()

    End Sub

    ''' <summary>
    ''' CV51 read into txtKILast.
    ''' </summary>
    Sub CmdFormKILastLesen()
        'Reglerparameter I Last(CV 51) lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtKILast.Clear()
        Programmierindex = 51
        myBefehle.CmdCVLesen("51")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudKILast to CV51, then reloads it through CmdFormKILastLesen.
    ''' </summary>
    Sub CmdFormKILastSchreiben()
        'KILast (CV51) schreiben
        On Error Resume Next

        Me.txtKILast.Clear()
        Programmierindex = 51
        myBefehle.CmdCVSchreiben("51", Me.nudKILast.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop
        If ProgrammierAbbruch = True Then Exit Sub
        CmdFormKILastLesen()

    End Sub

    ''' <summary>
    ''' CV52 read into txtKDLast.
    ''' </summary>
    Sub CmdFormKDLastLesen()
        'KDLast (CV52)lesen
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtKDLast.Clear()
        Programmierindex = 52
        myBefehle.CmdCVLesen("52")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudKDLast to CV52 and reloads it unless the run was aborted.
    ''' </summary>
    Sub CmdFormKDLastSchreiben()
        'KDLast (CV52) schreiben
        On Error Resume Next

        Me.txtKDLast.Clear()
        Programmierindex = 52
        myBefehle.CmdCVSchreiben("52", Me.nudKDLast.Value)
        Do While Programmierindex <> 0
            Application.DoEvents()
        Loop
        If ProgrammierAbbruch = True Then Exit Sub
        CmdFormKDLastLesen()

    End Sub

    ''' <summary>
    ''' CV7 read into txtVersionLok with the same wait-on-Programmierindex sequence; nothing is sent
    ''' when Gleistyp is True.
    ''' </summary>
    Sub CmdFormVersionLokdecoderLesen()
        'Versionsnummer des Lokdecoders (CV7).
        If My.Settings.Gleistyp = True Then Exit Sub
        On Error Resume Next
        Me.txtVersionLok.Clear()

        Programmierindex = 7
        myBefehle.CmdCVLesen("7")
        Do While Programmierindex <> 0

            Application.DoEvents()
        Loop

    End Sub


End Class
