Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Die SOs, die der Reiter Konfiguration Zentrale zeigt.
    ''' </summary>
    Private ReadOnly SOListe() As Integer = {1, 2, 3, 5, 6, 7, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 24, 25, 26, 29, 30, 31, 32, 34, 35, 36, 37}

#Region "Konfiguration Zentrale (SO)"
    ''' <summary>
    ''' Das Steuerelement, das SO n auf dem Reiter zeigt; Nothing für ein SO ohne eigenes Feld.
    ''' </summary>
    Private Function SOSteuerelement(ByVal SO As Integer) As Control
        ' Every number in SOListe has a case here. Any other number, such as 4, 8 or 23 or a value
        ' typed on the Direkt tab, falls through to Nothing. SOName, SOAnzeigen and the Case Else
        ' path of SOAnzeigen depend on this mapping, so a new SO needs an entry both here and in
        ' SOListe.
        Select Case SO
            Case 1 : Return grbSOBauderate
            Case 2 : Return txtSOFormatLokdatenbank
            Case 3 : Return txtSOSerienNummer
            Case 5 : Return txtSOVersion
            Case 6 : Return numSOCTSUsage
            Case 7 : Return chkSOS88EinlesenDerModule
            Case 9 : Return numSOS88AnzahlStrang1
            Case 10 : Return numSOS88AnzahlStrang2
            Case 11 : Return numSOS88AnzahlStrang3
            Case 12 : Return chkSOInvertiereWeichenbefehl
            Case 13 : Return numSOWeichenwiederhohlung
            Case 14 : Return numSOWeichenschaltzeit
            Case 15 : Return rtoSONormalmode
            Case 16 : Return numSOOffsetWeichenrückmeldung
            Case 17 : Return numSOWeichenrückmeldungMode
            Case 18 : Return numSOExtendetResets
            Case 19 : Return numExtendetProgramCommands
            Case 20 : Return numPoMWiederholung
            Case 21 : Return numSOGeschwindigkeitsbefehleWiederholung
            Case 22 : Return numSOFunktionsbefehleWiederholung
            Case 24 : Return grbVoreinstellungDCC
            Case 25 : Return chkSOBiDiCutout
            Case 26 : Return numSOFastClock
            Case 29 : Return numSOXpressnetFeedbackMapping
            Case 30 : Return numSOS88Timing
            Case 31 : Return numAnzahlWeichenrückmelder
            Case 32 : Return numSummenAnzahlDerMeldebits
            Case 34 : Return numAbschaltzeitHauptgleis
            Case 35 : Return numAbschaltzeitProgrammiergleis
            Case 36 : Return chkSOExerneAbschaltungErlaubt
            Case 37 : Return numSOTotzeitAbschaltung
        End Select
        ' Callers treat Nothing as "no own field". SOName turns it into the fallback text "SO n",
        ' e.g. "SO 4".
        Return Nothing
    End Function

    ''' <summary>
    ''' Der Name eines SO: der Text seines Feldes oder das Label links daneben auf dem Reiter.
    ''' </summary>
    Private Function SOName(ByVal SO As Integer) As String
        Dim c As Control = SOSteuerelement(SO)
        ' Check boxes and group boxes carry their own caption. A radio button uses the caption of
        ' its container instead, so SO 15 is named by the parent of rtoSONormalmode.
        If c Is Nothing Then Return "SO " & SO.ToString
        If TypeOf c Is CheckBox Or TypeOf c Is GroupBox Then Return c.Text
        If TypeOf c Is RadioButton Then Return c.Parent.Text
        Dim Name As Label = Nothing
        ' The field and its label may sit in different containers, so both positions are turned
        ' into screen coordinates before they are compared.
        Dim Ort As Point = c.Parent.PointToScreen(c.Location)
        ' The search covers two levels below the field's grandparent: each direct child and each
        ' child of those. This includes the field's own parent, so a label beside the field in the
        ' same panel is found, as well as one in a sibling panel.
        For Each Feld As Control In c.Parent.Parent.Controls
            For Each l As Control In Feld.Controls
                If TypeOf l Is Label Then
                    Dim LOrt As Point = l.Parent.PointToScreen(l.Location)
                    ' A label counts when its top edge is less than 12 pixels above or below the
                    ' field's and it lies to the left. Among the matches, the one furthest right
                    ' (the closest on the left) wins. Example: field at (300, 100) and labels at
                    ' (20, 104) and (150, 95): both match, and the one at x = 150 is kept.
                    If Math.Abs(LOrt.Y - Ort.Y) < 12 And LOrt.X < Ort.X Then
                        If Name Is Nothing OrElse LOrt.X > Name.Parent.PointToScreen(Name.Location).X Then Name = l
                    End If
                End If
            Next
            ' Labels placed directly in the grandparent are tested by the same rule, so they
            ' compete with the nested ones.
            If TypeOf Feld Is Label Then
                Dim LOrt As Point = Feld.Parent.PointToScreen(Feld.Location)
                If Math.Abs(LOrt.Y - Ort.Y) < 12 And LOrt.X < Ort.X Then
                    If Name Is Nothing OrElse LOrt.X > Name.Parent.PointToScreen(Name.Location).X Then Name = Feld
                End If
            End If
        Next
        ' If no label lines up with the field, the number is shown instead, as for unmapped SOs.
        If Name Is Nothing Then Return "SO " & SO.ToString
        Return Name.Text
    End Function

    ''' <summary>
    ''' Zeigt SO- Nummer, Name, Byte und Bits des SO im Bitmuster. Einzelbits: die Bits haben je
    ''' eine eigene Bedeutung.
    ''' </summary>
    Sub BitMusterSchreiben(ByVal SO As String, ByVal Einzelbits As Boolean)
        ' The array index equals the bit number, so Bits(i) shows bit i of the value.
        Dim Bits() As CheckBox = {chkMusterBit0, chkMusterBit1, chkMusterBit2, chkMusterBit3, chkMusterBit4, chkMusterBit5, chkMusterBit6, chkMusterBit7}
        ' Val reads the leading number of the stored text, so non-numeric text shows as 0. Only
        ' the low eight bits are displayed, e.g. "37" checks bits 0, 2 and 5.
        Dim Wert As Integer = CInt(Val(SOBefehl(CInt(SO))))
        txtMusterSO.Text = SO
        lblMusterSOName.Text = SOName(CInt(SO))
        txtMusterByte.Text = SOBefehl(CInt(SO))
        For i As Integer = 0 To 7
            Bits(i).Checked = (Wert And (1 << i)) <> 0
            ' Einzelbits only switches the boxes between enabled and disabled. Their Checked state
            ' is refreshed in both cases.
            Bits(i).Enabled = Einzelbits
        Next
    End Sub

    ''' <summary>
    ''' Stellt SOBefehl(SO) in sein Feld; die Ereignisbearbeiter der Felder speichern den Wert
    ''' dabei wieder in SOBefehl.
    ''' </summary>
    Private Sub SOAnzeigen(ByVal SO As Integer)
        ' Errors are skipped one statement at a time. A value outside a NumericUpDown's
        ' Minimum/Maximum, or an index beyond the Baud or DCC arrays, leaves that field unchanged
        ' while the method goes on.
        On Error Resume Next
        Dim Wert As Integer = CInt(Val(SOBefehl(SO)))
        ' The array order matches the values written by the Baud handlers below, 0 for 2400 up to
        ' 6 for 115200. For example, a stored "2" checks rtoBaud9600.
        Dim Baud() As RadioButton = {rtoBaud2400, rtoBaud4800, rtoBaud9600, rtoBaud19200, rtoBaud38400, rtoBaud57600, rtoBaud115200}
        Dim DCC() As RadioButton = {rtoSODCCFormat14, rtoSODCCFormat28, rtoSODCCFormat128}
        Select Case SO
            ' Checking a radio button raises its CheckedChanged, which writes the same number back
            ' into SOBefehl(1) through SOAuswahlSpeichern.
            Case 1 : Baud(Wert).Checked = True
            Case 2
                txtSOFormatLokdatenbank.Text = SOBefehl(SO)
                ' SO 2 fills two text fields with the same text.
                txtSOVersionErweitert.Text = SOBefehl(SO)
            Case 3, 5 : SOSteuerelement(SO).Text = SOBefehl(SO)
            Case 7
                ' SO 7 is split over two check boxes: bit 0 for the S88 module box and bit 1 for
                ' the switch-feedback box.
                chkSOS88EinlesenDerModule.Checked = (Wert And 1) <> 0
                chkSOWeichenRückmeldung.Checked = (Wert And 2) <> 0
            Case 12 : chkSOInvertiereWeichenbefehl.Checked = (Wert And 1) <> 0
            Case 15
                ' Only 0 selects normal mode. Any other value selects the P50X button.
                rtoSONormalmode.Checked = (Wert = 0)
                rtoSOP50Xmode.Checked = (Wert <> 0)
            Case 24 : DCC(Wert).Checked = True
            Case 25
                chkSOBiDiCutout.Checked = (Wert And 1) <> 0
                chkSOBiDiIdNotify.Checked = (Wert And 2) <> 0
                chkSOBiDiAccQuery.Checked = (Wert And 4) <> 0
            Case 26
                ' Both the check box and the number field show SO 26. The check box is set first,
                ' and a 0 leaves it cleared.
                chkSODCCFastClock.Checked = Wert <> 0
                numSOFastClock.Value = Wert
            ' These three SOs are stored divided by 5, so the field shows five times the stored
            ' value, e.g. "20" becomes 100. The field's handler divides it again and stores "20"
            ' back.
            Case 34, 35, 37 : CType(SOSteuerelement(SO), NumericUpDown).Value = Val(SOBefehl(SO)) * 5
            Case 36 : chkSOExerneAbschaltungErlaubt.Checked = Wert <> 0
            Case Else : CType(SOSteuerelement(SO), NumericUpDown).Value = Wert
        End Select
    End Sub

    ''' <summary>
    ''' Speichert den Wert eines Zahlenfeldes als SO, wie die Bearbeiter in frmHaupt.SOEreignisbearbeiter.vb.
    ''' </summary>
    Private Sub SOWertSpeichern(ByVal num As NumericUpDown, ByVal SO As Integer)
        ' With errors skipped, the range check and the bit-pattern display still run if storing
        ' the value fails.
        On Error Resume Next
        SOBefehl(SO) = num.Value.ToString
        ' The value is stored before the check, so an out-of-range number stays in SOBefehl. The
        ' message appears only when the field first turns red, not on every further out-of-range
        ' change.
        If num.Value < 0 Or num.Value > 255 Then
            If num.BackColor <> Color.Red Then MsgBox("Parameter SO " & SO.ToString & " ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 255", , "Fehler")
            num.BackColor = Color.Red
        Else
            num.BackColor = SystemColors.Window
        End If
        ' False disables the bit boxes, because a plain number has no meaning per bit.
        Call BitMusterSchreiben(SO.ToString, False)
    End Sub

    ''' <summary>
    ''' Sets or clears only the bits in Maske and keeps all other bits of the stored byte.
    ''' </summary>
    Private Sub SOBitSpeichern(ByVal chk As CheckBox, ByVal SO As Integer, ByVal Maske As Byte)
        On Error Resume Next
        ' 255 - Maske is the complement within one byte, e.g. Maske 2 gives 253, and "7" cleared
        ' becomes 7 And 253 = "5". Text that is not a whole number from 0 to 255 makes
        ' Convert.ToByte throw, and the error is skipped, so SOBefehl keeps its old text.
        If chk.Checked Then SOBefehl(SO) = Convert.ToString(Convert.ToByte(SOBefehl(SO)) Or Maske) Else SOBefehl(SO) = Convert.ToString(Convert.ToByte(SOBefehl(SO)) And (255 - Maske))
        Call BitMusterSchreiben(SO.ToString, True)
    End Sub

    ''' <summary>
    ''' Stores the number belonging to one choice of a radio group.
    ''' </summary>
    Private Sub SOAuswahlSpeichern(ByVal rto As RadioButton, ByVal SO As Integer, ByVal Wert As Integer)
        On Error Resume Next
        ' CheckedChanged fires for the button being cleared as well as the one being set. Only the
        ' newly selected button may write its value, otherwise the cleared one could overwrite it.
        If Not rto.Checked Then Exit Sub
        SOBefehl(SO) = Wert.ToString
        Call BitMusterSchreiben(SO.ToString, False)
    End Sub

    Private Sub btnSOAllesLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSOAllesLesen.Click
        ' Sends one read command per listed SO, in the order of SOListe.
        For Each SO As Integer In SOListe
            myBefehle.CmdSOLesen(SO.ToString)
        Next
    End Sub

    Private Sub btnSOAllesSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSOAllesSchreiben.Click
        ' SO 5 is the only listed number that is read but never written back.
        For Each SO As Integer In SOListe
            If SO <> 5 Then myBefehle.CmdSOSchreiben(SO.ToString, SOBefehl(SO))
        Next
    End Sub

    Private Sub tsmKonfigurationSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKonfigurationSpeichern.Click
        ' An empty file name is taken as no selection, and nothing is saved.
        Dim Dateiname As String = DateiWählen(New SaveFileDialog, "Konfiguration (*.txt)|*.txt")
        If Dateiname <> "" Then KonfigurationSpeichern(Dateiname)
    End Sub

    Private Sub tsmKonfigurationÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmKonfigurationÖffnen.Click
        Dim Dateiname As String = DateiWählen(New OpenFileDialog, "Konfiguration (*.txt)|*.txt")
        If Dateiname <> "" Then KonfigurationÖffnen(Dateiname)
    End Sub

    ''' <summary>
    ''' Schreibt die SO- Werte des Programms in eine Datei, eine Zeile "SO=Wert" je SO.
    ''' </summary>
    Sub KonfigurationSpeichern(ByVal Dateiname As String)
        ' Using closes the file even if a write fails. A file of the same name is overwritten.
        Using Datei As New IO.StreamWriter(Dateiname)
            For Each SO As Integer In SOListe
                ' The stored value is written, not the field's display, so SO 34 shown as 100 is
                ' saved as "34=20".
                Datei.WriteLine(SO.ToString & "=" & SOBefehl(SO))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Liest die SO- Werte aus der Datei in SOBefehl und die Felder (nicht in die Zentrale).
    ''' </summary>
    Sub KonfigurationÖffnen(ByVal Dateiname As String)
        ' Loading does not send anything to the central unit. It only fills SOBefehl and the
        ' fields.
        For Each Zeile As String In IO.File.ReadAllLines(Dateiname)
            Dim Teile() As String = Zeile.Split("="c)
            ' Lines without exactly one "=" and numbers outside SOListe are skipped. Val reads the
            ' leading number, so "34 =20" still gives SO 34.
            If Teile.Length = 2 AndAlso Array.IndexOf(SOListe, CInt(Val(Teile(0)))) >= 0 Then
                ' SOBefehl must be set before SOAnzeigen, which reads the value from there. The
                ' field handlers it triggers then write the value back.
                SOBefehl(CInt(Val(Teile(0)))) = Teile(1).Trim
                SOAnzeigen(CInt(Val(Teile(0))))
            End If
        Next
    End Sub

    Private Sub rtoBaud2400_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud2400.CheckedChanged
        ' The last argument is the index into the Baud array of SOAnzeigen. Both lists must keep
        ' the same order.
        SOAuswahlSpeichern(rtoBaud2400, 1, 0)
    End Sub
    Private Sub rtoBaud4800_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud4800.CheckedChanged
        SOAuswahlSpeichern(rtoBaud4800, 1, 1)
    End Sub
    Private Sub rtoBaud9600_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud9600.CheckedChanged
        SOAuswahlSpeichern(rtoBaud9600, 1, 2)
    End Sub
    Private Sub rtoBaud19200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud19200.CheckedChanged
        SOAuswahlSpeichern(rtoBaud19200, 1, 3)
    End Sub
    Private Sub rtoBaud38400_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud38400.CheckedChanged
        SOAuswahlSpeichern(rtoBaud38400, 1, 4)
    End Sub
    Private Sub rtoBaud57600_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud57600.CheckedChanged
        SOAuswahlSpeichern(rtoBaud57600, 1, 5)
    End Sub
    Private Sub rtoBaud115200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoBaud115200.CheckedChanged
        SOAuswahlSpeichern(rtoBaud115200, 1, 6)
    End Sub
    Private Sub rtoSODCCFormat14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoSODCCFormat14.CheckedChanged
        ' 0 to 2 follow the order of the DCC array in SOAnzeigen.
        SOAuswahlSpeichern(rtoSODCCFormat14, 24, 0)
    End Sub
    Private Sub rtoSODCCFormat28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoSODCCFormat28.CheckedChanged
        SOAuswahlSpeichern(rtoSODCCFormat28, 24, 1)
    End Sub
    Private Sub rtoSODCCFormat128_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoSODCCFormat128.CheckedChanged
        SOAuswahlSpeichern(rtoSODCCFormat128, 24, 2)
    End Sub
    Private Sub rtoSONormalmode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoSONormalmode.CheckedChanged
        ' Normal mode stores 0 and P50X stores 1. SOAnzeigen shows any non-zero value as P50X.
        SOAuswahlSpeichern(rtoSONormalmode, 15, 0)
    End Sub
    Private Sub rtoSOP50Xmode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtoSOP50Xmode.CheckedChanged
        SOAuswahlSpeichern(rtoSOP50Xmode, 15, 1)
    End Sub
    Private Sub chkSOInvertiereWeichenbefehl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOInvertiereWeichenbefehl.CheckedChanged
        ' SO 12 uses only bit 0.
        SOBitSpeichern(chkSOInvertiereWeichenbefehl, 12, 1)
    End Sub
    Private Sub chkSOS88EinlesenDerModule_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOS88EinlesenDerModule.CheckedChanged
        ' Bit 0 of SO 7 belongs here. Bit 1 belongs to the switch-feedback box, whose handler
        ' keeps this bit.
        SOBitSpeichern(chkSOS88EinlesenDerModule, 7, 1)
    End Sub
    Private Sub numSOS88AnzahlStrang1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOS88AnzahlStrang1.ValueChanged
        SOWertSpeichern(numSOS88AnzahlStrang1, 9)
    End Sub
    Private Sub numSOS88AnzahlStrang2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOS88AnzahlStrang2.ValueChanged
        SOWertSpeichern(numSOS88AnzahlStrang2, 10)
    End Sub
    Private Sub numSOS88AnzahlStrang3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOS88AnzahlStrang3.ValueChanged
        SOWertSpeichern(numSOS88AnzahlStrang3, 11)
    End Sub
    Private Sub numSOWeichenwiederhohlung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOWeichenwiederhohlung.ValueChanged
        SOWertSpeichern(numSOWeichenwiederhohlung, 13)
    End Sub
    Private Sub numSOWeichenschaltzeit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOWeichenschaltzeit.ValueChanged
        SOWertSpeichern(numSOWeichenschaltzeit, 14)
    End Sub
    Private Sub numSOOffsetWeichenrückmeldung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOOffsetWeichenrückmeldung.ValueChanged
        SOWertSpeichern(numSOOffsetWeichenrückmeldung, 16)
    End Sub
    Private Sub numSOWeichenrückmeldungMode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOWeichenrückmeldungMode.ValueChanged
        SOWertSpeichern(numSOWeichenrückmeldungMode, 17)
    End Sub
    Private Sub numSOExtendetResets_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOExtendetResets.ValueChanged
        SOWertSpeichern(numSOExtendetResets, 18)
    End Sub
    Private Sub numExtendetProgramCommands_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numExtendetProgramCommands.ValueChanged
        SOWertSpeichern(numExtendetProgramCommands, 19)
    End Sub
    Private Sub numSOGeschwindigkeitsbefehleWiederholung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOGeschwindigkeitsbefehleWiederholung.ValueChanged
        SOWertSpeichern(numSOGeschwindigkeitsbefehleWiederholung, 21)
    End Sub
    Private Sub numSOFunktionsbefehleWiederholung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOFunktionsbefehleWiederholung.ValueChanged
        SOWertSpeichern(numSOFunktionsbefehleWiederholung, 22)
    End Sub
    Private Sub numSOFastClock_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOFastClock.ValueChanged
        SOWertSpeichern(numSOFastClock, 26)
    End Sub
    Private Sub numSOXpressnetFeedbackMapping_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOXpressnetFeedbackMapping.ValueChanged
        SOWertSpeichern(numSOXpressnetFeedbackMapping, 29)
    End Sub
    Private Sub numSOS88Timing_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOS88Timing.ValueChanged
        SOWertSpeichern(numSOS88Timing, 30)
    End Sub
    Private Sub numAnzahlWeichenrückmelder_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnzahlWeichenrückmelder.ValueChanged
        SOWertSpeichern(numAnzahlWeichenrückmelder, 31)
    End Sub
    Private Sub numSummenAnzahlDerMeldebits_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSummenAnzahlDerMeldebits.ValueChanged
        SOWertSpeichern(numSummenAnzahlDerMeldebits, 32)
    End Sub
    Private Sub txtSOSerienNummer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSOSerienNummer.TextChanged
        On Error Resume Next
        ' The serial number is stored as plain text, without any range check.
        SOBefehl(3) = txtSOSerienNummer.Text
        Call BitMusterSchreiben("3", False)
    End Sub
#End Region

#Region "Einzelnes SO (Reiter Direkt)"
    Private Sub numSOBefehl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOBefehl.ValueChanged
        ' Any number can be chosen here. Numbers without a field on the configuration tab are
        ' named "SO n".
        lblSOName.Text = SOName(CInt(numSOBefehl.Value))
    End Sub

    Private Sub btnEinzelSOLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEinzelSOLesen.Click
        ' The box is cleared first so that an old value does not stay on display. Its TextChanged
        ' handler also refreshes the bit boxes.
        txtEinzelSOLesen.Clear()
        ' The flag is set before the request goes out, so it is already in place when the answer
        ' is handled.
        SOBefehlDireckt = True
        myBefehle.CmdSOLesen(numSOBefehl.Value.ToString)
    End Sub

    Private Sub btnEinzelSOSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEinzelSOSchreiben.Click
        ' The number and the value are sent as they stand in the two fields. SOBefehl is not
        ' changed.
        myBefehle.CmdSOSchreiben(numSOBefehl.Value.ToString, numEinzelSOSchreiben.Value.ToString)
    End Sub

    Private Sub txtEinzelSOLesen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEinzelSOLesen.TextChanged
        Dim Bits() As CheckBox = {chkEinzelSOLesenBit0, chkEinzelSOLesenBit1, chkEinzelSOLesenBit2, chkEinzelSOLesenBit3, chkEinzelSOLesenBit4, chkEinzelSOLesenBit5, chkEinzelSOLesenBit6, chkEinzelSOLesenBit7}
        ' For example, "37" checks bits 0, 2 and 5. Text without a leading number gives 0 and
        ' clears all boxes.
        Dim Wert As Integer = CInt(Val(txtEinzelSOLesen.Text))
        For i As Integer = 0 To 7
            Bits(i).Checked = (Wert And (1 << i)) <> 0
        Next
    End Sub

    ''' <summary>
    ''' A new array is built on each call, in bit order, so the index of a box is its bit number.
    ''' </summary>
    Private Function EinzelSOSchreibenBits() As CheckBox()
        Return New CheckBox() {chkEinzelSOSchreibenBit0, chkEinzelSOSchreibenBit1, chkEinzelSOSchreibenBit2, chkEinzelSOSchreibenBit3, chkEinzelSOSchreibenBit4, chkEinzelSOSchreibenBit5, chkEinzelSOSchreibenBit6, chkEinzelSOSchreibenBit7}
    End Function

    ''' <summary>
    ''' This handler and the bit-box handler update each other. The loop stops because assigning a
    ''' Checked or Value that is already current raises no further event.
    ''' </summary>
    Private Sub numEinzelSOSchreiben_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numEinzelSOSchreiben.ValueChanged
        Dim Bits() As CheckBox = EinzelSOSchreibenBits()
        For i As Integer = 0 To 7
            Bits(i).Checked = (CInt(numEinzelSOSchreiben.Value) And (1 << i)) <> 0
        Next
    End Sub

    ''' <summary>
    ''' Jedes Bitfeld ändert nur sein eigenes Bit von numEinzelSOSchreiben.
    ''' </summary>
    Private Sub chkEinzelSOSchreibenBit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEinzelSOSchreibenBit0.CheckedChanged, chkEinzelSOSchreibenBit1.CheckedChanged, chkEinzelSOSchreibenBit2.CheckedChanged, chkEinzelSOSchreibenBit3.CheckedChanged, chkEinzelSOSchreibenBit4.CheckedChanged, chkEinzelSOSchreibenBit5.CheckedChanged, chkEinzelSOSchreibenBit6.CheckedChanged, chkEinzelSOSchreibenBit7.CheckedChanged
        ' The sender's position in the array is its bit number, e.g. box 3 gives mask 8.
        Dim Maske As Integer = 1 << Array.IndexOf(EinzelSOSchreibenBits(), sender)
        If CType(sender, CheckBox).Checked Then
            ' Example: value 5 with bit 1 checked gives 5 Or 2 = 7. The resulting ValueChanged
            ' finds bit 1 already checked and stops there.
            numEinzelSOSchreiben.Value = CInt(numEinzelSOSchreiben.Value) Or Maske
        Else
            ' 255 - Maske clears only this bit within the byte, e.g. 7 And (255 - 2) = 5.
            numEinzelSOSchreiben.Value = CInt(numEinzelSOSchreiben.Value) And (255 - Maske)
        End If
    End Sub
#End Region

End Class
