' Event handlers of the main form that keep the SOBefehl array in step with the controls for the
' numbered SO parameters, and call BitMusterSchreiben with the parameter number as text on most
' value changes and whenever the mouse moves over a parameter's control. Most numeric controls
' store their value as text in the array entry with the same index (a fifth of it for SO 34, 35
' and 37), then mark out-of-range input red and warn once. Check boxes either store 1 or 0, or set
' and clear single bits inside the shared entries 25 and 7. Because several boxes edit one entry,
' each reads the current entry before writing it back. The second argument to BitMusterSchreiben
' is True for entries 2, 7, 12 and 25 and False for all others; the file ends with empty logging
' functions and three delegate types.
Option Strict Off
Option Explicit On
Imports System.IO.Ports

Partial Public Class frmHaupt
	Inherits System.Windows.Forms.Form
	
	'########################################################################################################################
	'## Ereignisbearbeiter Fenster                                                                                         ##
	'########################################################################################################################
	
    Private Sub numPoMWiederholung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPoMWiederholung.ValueChanged
        ' With On Error Resume Next a failing statement is skipped and the handler carries on, so
        ' BitMusterSchreiben is still called even if the assignment or the message box fails.
        On Error Resume Next
        ' The value is stored before the range check, so an out-of-range number still lands in
        ' SOBefehl(20); the check below only marks it.
        SOBefehl(20) = numPoMWiederholung.Value.ToString
        ' NumericUpDown clamps Value to its Minimum and Maximum, so this branch is reached only
        ' when those limits allow values outside 0..255.
        If numPoMWiederholung.Value < 0 Or numPoMWiederholung.Value > 255 Then
            ' The message appears only on the change into red; further invalid steps while the box
            ' is already red stay silent, and returning into range resets the colour so the next
            ' violation warns again.
            If numPoMWiederholung.BackColor <> Color.Red Then MsgBox("Parameter SO 20 ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 255", , "Fehler")
            numPoMWiederholung.BackColor = Color.Red
        Else
            numPoMWiederholung.BackColor = SystemColors.Window
        End If
        Call BitMusterSchreiben("20", False)
    End Sub
	
    Private Sub numAbschaltzeitHauptgleis_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAbschaltzeitHauptgleis.ValueChanged
        On Error Resume Next
        ' The stored value is the shown value divided by five: 1000 becomes "200", while a value
        ' that is not a multiple of five, such as 7, gives a fractional string (1.4 written with
        ' the current culture's decimal separator).
        SOBefehl(34) = Convert.ToString(CDbl(numAbschaltzeitHauptgleis.Value.ToString) / 5)
        ' The bound 12750 is checked on the shown value, before the division.
        If numAbschaltzeitHauptgleis.Value < 0 Or numAbschaltzeitHauptgleis.Value > 12750 Then
            If numAbschaltzeitHauptgleis.BackColor <> Color.Red Then MsgBox("Parameter SO 34 ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 1275", , "Fehler")
            numAbschaltzeitHauptgleis.BackColor = Color.Red
        Else
            numAbschaltzeitHauptgleis.BackColor = SystemColors.Window
        End If
        Call BitMusterSchreiben("34", False)
    End Sub
	
    Private Sub numAbschaltzeitProgrammiergleis_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAbschaltzeitProgrammiergleis.ValueChanged
        On Error Resume Next
        ' Same division by five as SO 34, e.g. 25 is stored as "5".
        SOBefehl(35) = Convert.ToString(CDbl(numAbschaltzeitProgrammiergleis.Value.ToString) / 5)
        If numAbschaltzeitProgrammiergleis.Value < 0 Or numAbschaltzeitProgrammiergleis.Value > 12750 Then
            If numAbschaltzeitProgrammiergleis.BackColor <> Color.Red Then MsgBox("Parameter SO 35 ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 1275", , "Fehler")
            numAbschaltzeitProgrammiergleis.BackColor = Color.Red
        Else
            numAbschaltzeitProgrammiergleis.BackColor = SystemColors.Window
        End If
        Call BitMusterSchreiben("35", False)
    End Sub
    Private Sub numSOTotzeitAbschaltung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOTotzeitAbschaltung.ValueChanged
        On Error Resume Next
        ' Same division by five as SO 34 and 35.
        SOBefehl(37) = Convert.ToString(CDbl(numSOTotzeitAbschaltung.Value.ToString) / 5)
        If numSOTotzeitAbschaltung.Value < 0 Or numSOTotzeitAbschaltung.Value > 12750 Then
            If numSOTotzeitAbschaltung.BackColor <> Color.Red Then MsgBox("Parameter SO 37 ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 1275", , "Fehler")
            numSOTotzeitAbschaltung.BackColor = Color.Red
        Else
            numSOTotzeitAbschaltung.BackColor = SystemColors.Window
        End If
        Call BitMusterSchreiben("37", False)
    End Sub
	
    Private Sub chkSOExerneAbschaltungErlaubt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOExerneAbschaltungErlaubt.CheckedChanged
        On Error Resume Next
        ' Stores the numbers 1 or 0 rather than text; Option Strict Off lets this convert
        ' implicitly to the array's element type.
        If chkSOExerneAbschaltungErlaubt.Checked Then SOBefehl(36) = 1 Else SOBefehl(36) = 0
        Call BitMusterSchreiben("36", False)
    End Sub
	
    Private Sub chkSOBiDiCutout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOBiDiCutout.CheckedChanged
        On Error Resume Next
        ' Bit 0 of SOBefehl(25) belongs to this box, while bits 1 and 2 belong to the two boxes
        ' below, so the entry is read, combined and written back rather than overwritten: with
        ' "4", checking gives 4 Or 1 = 5 and unchecking gives 5 And 254 = 4. If the entry is not a
        ' number from 0 to 255, Convert.ToByte throws and the whole assignment is skipped, leaving
        ' the entry unchanged.
        If chkSOBiDiCutout.Checked Then SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) Or 1) Else SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) And 254)
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub chkSOBiDiIdNotify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOBiDiIdNotify.CheckedChanged
        On Error Resume Next
        ' Bit 1 (mask 2, cleared with 253 = 255 - 2); e.g. 5 checked gives 7.
        If chkSOBiDiIdNotify.Checked Then SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) Or 2) Else SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) And 253)
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub chkSOBiDiAccQuery_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOBiDiAccQuery.CheckedChanged
        On Error Resume Next
        ' Bit 2 (mask 4, cleared with 251 = 255 - 4); e.g. 7 unchecked gives 3.
        If chkSOBiDiAccQuery.Checked Then SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) Or 4) Else SOBefehl(25) = Convert.ToString(Convert.ToByte(SOBefehl(25)) And 251)
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub chkSOWeichenRückmeldung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSOWeichenRückmeldung.CheckedChanged
        On Error Resume Next
        ' Only bit 1 of SOBefehl(7) is touched, so other bits of entry 7 are kept: 1 checked gives
        ' 3, 3 unchecked gives 1.
        If chkSOWeichenRückmeldung.Checked Then SOBefehl(7) = Convert.ToString(Convert.ToByte(SOBefehl(7)) Or 2) Else SOBefehl(7) = Convert.ToString(Convert.ToByte(SOBefehl(7)) And 253)
        Call BitMusterSchreiben("7", True)
    End Sub
	
    ''' <summary>
    ''' Hover handlers change no stored value and only call BitMusterSchreiben; MouseMove fires for
    ''' every pointer movement, so the call repeats many times during one hover.
    ''' </summary>
    Private Sub txtSOVersion_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSOVersion.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("5", False)
    End Sub
	
    Private Sub txtSOSerienNummer_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSOSerienNummer.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("3", False)
    End Sub
	
    Private Sub txtSOVersionErweitert_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSOVersionErweitert.MouseMove
        On Error Resume Next
        ' Shares entry 2 with panSOFormatLokdatenbank further down.
        Call BitMusterSchreiben("2", True)
    End Sub
	
    Private Sub grbSOBauderate_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grbSOBauderate.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("1", False)
    End Sub
	
    Private Sub chkSODCCFastClock_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSODCCFastClock.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("26", False)
    End Sub
	
    Private Sub rtoSONormalmode_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtoSONormalmode.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("15", False)
    End Sub
	
    ''' <summary>
    ''' Both mode radio buttons map to the same entry 15.
    ''' </summary>
    Private Sub rtoSOP50Xmode_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtoSOP50Xmode.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("15", False)
    End Sub
	
    ''' <summary>
    ''' Same entry 26 as the check box chkSODCCFastClock.
    ''' </summary>
    Private Sub panSOFastClock_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOFastClock.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("26", False)
    End Sub
	
    Private Sub chkSOInvertiereWeichenbefehl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOInvertiereWeichenbefehl.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("12", True)
    End Sub
	
    Private Sub panSOWeichenwiederhohlung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOWeichenwiederhohlung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("13", False)
    End Sub
	
    Private Sub panSOWeichenschaltzeit_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOWeichenschaltzeit.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("14", False)
    End Sub
	
    Private Sub panSOXpressnetFeedbackMapping_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOXpressnetFeedbackMapping.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("29", False)
    End Sub
	
    Private Sub panSOWeichenrückmeldungMode_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOWeichenrückmeldungMode.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("17", False)
    End Sub
	
    Private Sub grbVoreinstellungDCC_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grbVoreinstellungDCC.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("24", False)
    End Sub
	
    Private Sub panSOGeschwindigkeitsbefehleWiederholung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOGeschwindigkeitsbefehleWiederholung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("21", False)
    End Sub
	
    Private Sub panSOFunktionsbefehleWiederholung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOFunktionsbefehleWiederholung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("22", False)
    End Sub
	
    Private Sub panSOFormatLokdatenbank_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOFormatLokdatenbank.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("2", True)
    End Sub
	
    Private Sub panSOS88Timing_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOS88Timing.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("30", False)
    End Sub
	
    Private Sub chkSOS88EinlesenDerModule_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOS88EinlesenDerModule.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("7", True)
    End Sub
	
    ''' <summary>
    ''' This box and chkSOS88EinlesenDerModule both point at entry 7, the entry whose bit 1
    ''' chkSOWeichenRückmeldung_CheckedChanged edits.
    ''' </summary>
    Private Sub chkSOWeichenRückmeldung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOWeichenRückmeldung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("7", True)
    End Sub
	
    Private Sub panSOOffsetWeichenrückmeldung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOOffsetWeichenrückmeldung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("16", False)
    End Sub
	
    Private Sub panAnzahlWeichenrückmelder_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panAnzahlWeichenrückmelder.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("31", False)
    End Sub
	
    ''' <summary>
    ''' The three S88 strand panels map to the consecutive entries 9, 10 and 11.
    ''' </summary>
    Private Sub panSOS88AnzahlStrang1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOS88AnzahlStrang1.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("9", False)
    End Sub
	
    Private Sub panSOS88AnzahlStrang2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOS88AnzahlStrang2.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("10", False)
    End Sub
	
    Private Sub panSOS88AnzahlStrang3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOS88AnzahlStrang3.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("11", False)
    End Sub
	
    Private Sub panSummenAnzahlDerMeldebits_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSummenAnzahlDerMeldebits.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("32", False)
    End Sub
	
    Private Sub panSOExtendetResets_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOExtendetResets.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("18", False)
    End Sub
	
    Private Sub panExtendetProgramCommands_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panExtendetProgramCommands.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("19", False)
    End Sub
	
    Private Sub panPoMWiederholung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panPoMWiederholung.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("20", False)
    End Sub
	
    Private Sub panAbschaltzeitHauptgleis_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panAbschaltzeitHauptgleis.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("34", False)
    End Sub
	
    Private Sub panAbschaltzeitProgrammiergleis_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panAbschaltzeitProgrammiergleis.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("35", False)
    End Sub
	
    Private Sub panSOTotzeitAbschaltung_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOTotzeitAbschaltung.MouseMove
        ' Without On Error Resume Next, an error raised in BitMusterSchreiben propagates to the
        ' event caller instead of being skipped; the next handler and panSOCTSUsage_MouseMove
        ' behave the same.
        Call BitMusterSchreiben("37", False)
    End Sub
	
    Private Sub chkSOExerneAbschaltungErlaubt_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOExerneAbschaltungErlaubt.MouseMove
        Call BitMusterSchreiben("36", False)
    End Sub
	
    Private Sub chkSOBiDiCutout_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOBiDiCutout.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub chkSOBiDiIdNotify_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOBiDiIdNotify.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub chkSOBiDiAccQuery_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkSOBiDiAccQuery.MouseMove
        On Error Resume Next
        Call BitMusterSchreiben("25", True)
    End Sub
	
    Private Sub numSOCTSUsage_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSOCTSUsage.ValueChanged
        ' Unlike the handlers above, the Decimal Value is assigned without text conversion and
        ' without On Error Resume Next, so an error here or in BitMusterSchreiben is not
        ' suppressed.
        SOBefehl(6) = numSOCTSUsage.Value
        If numSOCTSUsage.Value < 0 Or numSOCTSUsage.Value > 255 Then
            If numSOCTSUsage.BackColor <> Color.Red Then MsgBox("Parameter SO 6 ausserhalb des gültigen Bereichs" & vbCrLf & "Gültigkeit von 0 .. 255", , "Fehler")
            numSOCTSUsage.BackColor = Color.Red
        Else
            numSOCTSUsage.BackColor = SystemColors.Window
        End If
        Call BitMusterSchreiben("6", False)
    End Sub
	
    Private Sub panSOCTSUsage_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panSOCTSUsage.MouseMove
        Call BitMusterSchreiben("6", False)
    End Sub
	
    Private Sub chkSODCCFastClock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSODCCFastClock.CheckedChanged
        ' Only clearing the box has an effect, and no BitMusterSchreiben call follows. Setting
        ' Value to 0 raises numSOFastClock's ValueChanged only if it was not already 0, and throws
        ' if that control's Minimum is above 0, since no error handler is active here.
        If Not chkSODCCFastClock.Checked Then numSOFastClock.Value = 0
    End Sub
	
    Private Sub btnLogfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
	
    ''' <summary>
    ''' The body sets no return value, so each call returns 0, the default Integer, and writes
    ''' nothing; the same holds for the two functions below.
    ''' </summary>
    Function LogFile(ByVal String1 As String, ByVal String2 As String, ByVal String3 As String, ByVal String4 As String) As Integer
    End Function
	
    Function LogFileSendestring(ByVal String1 As String) As Integer
    End Function
	
    Function LogFileDatenstring(ByVal String1 As String, ByVal String2 As String) As Integer
    End Function
	
    ''' <summary>
    ''' Takes a byte buffer with a separate length, so a receiver can use just the first Länge bytes
    ''' of a larger array.
    ''' </summary>
    Public Delegate Sub ShowRDataCallback(ByVal Text As Byte(), ByVal Länge As Integer)
	
    ''' <summary>
    ''' Text-only variant of ShowRDataCallback.
    ''' </summary>
    Public Delegate Sub ShowRDataCallback1(ByVal Text As String)
	
    ''' <summary>
    ''' The parameter type is the one the SerialPort.PinChanged event passes.
    ''' </summary>
    Public Delegate Sub ShowStatusCallback(ByVal e As SerialPinChangedEventArgs)
	
End Class
