' Handles the main form's events, turning clicks and value changes into calls to shared routines
' and to commands on myBefehle. Each Fahrstufen scroll bar is mirrored by its numeric box with the
' value inverted around 255, and the speed track bar is mirrored directly by its numeric box.
' Every decoder read or write button follows one pattern. It needs an open Port and a
' Programmierindex of 0, and it wraps its Cmd routine between LokProgrammBegin and LokProgrammEnd.
' The multi-step buttons also check ProgrammierAbbruch after each step. Menu items open and close
' the serial connection and the cyclic timer, while the test buttons send single commands and keep
' their toggle state in module-level strings and in button colours.
Option Strict Off
Option Explicit On
Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The value is inverted because a vertical scroll bar grows downward, so the top position
    ''' shows 255 in the numeric box. For example, vsbFS14 at 55 gives nudFS14 the value 200.
    ''' </summary>
    Private Sub vsbFS14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS14.ValueChanged
        ' Setting nudFS14 raises nudFS14_ValueChanged, which writes 255 - 200 = 55 back. The
        ' scroll bar already holds 55, so no further ValueChanged fires and the pair does not
        ' loop.
        nudFS14.Value = 255 - vsbFS14.Value
    End Sub
    ''' <summary>
    ''' The same inverted mirroring repeats for each following pair up to 28.
    ''' </summary>
    Private Sub vsbFS15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS15.ValueChanged
        nudFS15.Value = 255 - vsbFS15.Value
    End Sub
    Private Sub vsbFS16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS16.ValueChanged
        nudFS16.Value = 255 - vsbFS16.Value
    End Sub
    Private Sub vsbFS17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS17.ValueChanged
        nudFS17.Value = 255 - vsbFS17.Value
    End Sub
    Private Sub vsbFS18_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS18.ValueChanged
        nudFS18.Value = 255 - vsbFS18.Value
    End Sub
    Private Sub vsbFS19_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS19.ValueChanged
        nudFS19.Value = 255 - vsbFS19.Value
    End Sub
    Private Sub vsbFS20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS20.ValueChanged
        nudFS20.Value = 255 - vsbFS20.Value
    End Sub
    Private Sub vsbFS21_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS21.ValueChanged
        nudFS21.Value = 255 - vsbFS21.Value
    End Sub
    Private Sub vsbFS22_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS22.ValueChanged
        nudFS22.Value = 255 - vsbFS22.Value
    End Sub
    Private Sub vsbFS23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS23.ValueChanged
        nudFS23.Value = 255 - vsbFS23.Value
    End Sub
    Private Sub vsbFS24_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS24.ValueChanged
        nudFS24.Value = 255 - vsbFS24.Value
    End Sub
    Private Sub vsbFS25_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS25.ValueChanged
        nudFS25.Value = 255 - vsbFS25.Value
    End Sub
    Private Sub vsbFS26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS26.ValueChanged
        nudFS26.Value = 255 - vsbFS26.Value
    End Sub
    Private Sub vsbFS27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS27.ValueChanged
        nudFS27.Value = 255 - vsbFS27.Value
    End Sub
    Private Sub vsbFS28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbFS28.ValueChanged
        nudFS28.Value = 255 - vsbFS28.Value
    End Sub
    ''' <summary>
    ''' This is the reverse direction: a value typed or spun in nudFS1 moves vsbFS1 so that 255 sits
    ''' at the top. The numeric box range must keep 255 - value inside the scroll bar's Minimum to
    ''' Maximum, because ScrollBar.Value throws on a value outside that range.
    ''' </summary>
    Private Sub nudFS1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS1.ValueChanged
        ' 255 - nudFS1.Value is a Decimal. Option Strict Off lets it narrow implicitly to the
        ' scroll bar's Integer Value without a CInt.
        vsbFS1.Value = 255 - nudFS1.Value
    End Sub
    Private Sub nudFS2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS2.ValueChanged
        vsbFS2.Value = 255 - nudFS2.Value
    End Sub
    Private Sub nudFS3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS3.ValueChanged
        vsbFS3.Value = 255 - nudFS3.Value
    End Sub
    Private Sub nudFS4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS4.ValueChanged
        vsbFS4.Value = 255 - nudFS4.Value
    End Sub
    Private Sub nudFS5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS5.ValueChanged
        vsbFS5.Value = 255 - nudFS5.Value
    End Sub
    Private Sub nudFS6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS6.ValueChanged
        vsbFS6.Value = 255 - nudFS6.Value
    End Sub
    Private Sub nudFS7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS7.ValueChanged
        vsbFS7.Value = 255 - nudFS7.Value
    End Sub
    Private Sub nudFS8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS8.ValueChanged
        vsbFS8.Value = 255 - nudFS8.Value
    End Sub
    Private Sub nudFS9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS9.ValueChanged
        vsbFS9.Value = 255 - nudFS9.Value
    End Sub
    Private Sub nudFS10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS10.ValueChanged
        vsbFS10.Value = 255 - nudFS10.Value
    End Sub
    Private Sub nudFS11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS11.ValueChanged
        vsbFS11.Value = 255 - nudFS11.Value
    End Sub
    Private Sub nudFS12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS12.ValueChanged
        vsbFS12.Value = 255 - nudFS12.Value
    End Sub
    Private Sub nudFS13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS13.ValueChanged
        vsbFS13.Value = 255 - nudFS13.Value
    End Sub
    ''' <summary>
    ''' For 14 to 28 both directions exist, so a change bounces once to the partner control and
    ''' stops when the written-back value equals the one already there.
    ''' </summary>
    Private Sub nudFS14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS14.ValueChanged
        vsbFS14.Value = 255 - nudFS14.Value
    End Sub
    Private Sub nudFS15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS15.ValueChanged
        vsbFS15.Value = 255 - nudFS15.Value
    End Sub
    Private Sub nudFS16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS16.ValueChanged
        vsbFS16.Value = 255 - nudFS16.Value
    End Sub
    Private Sub nudFS17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS17.ValueChanged
        vsbFS17.Value = 255 - nudFS17.Value
    End Sub
    Private Sub nudFS18_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS18.ValueChanged
        vsbFS18.Value = 255 - nudFS18.Value
    End Sub
    Private Sub nudFS19_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS19.ValueChanged
        vsbFS19.Value = 255 - nudFS19.Value
    End Sub
    Private Sub nudFS20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS20.ValueChanged
        vsbFS20.Value = 255 - nudFS20.Value
    End Sub
    Private Sub nudFS21_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS21.ValueChanged
        vsbFS21.Value = 255 - nudFS21.Value
    End Sub
    Private Sub nudFS22_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS22.ValueChanged
        vsbFS22.Value = 255 - nudFS22.Value
    End Sub
    Private Sub nudFS23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS23.ValueChanged
        vsbFS23.Value = 255 - nudFS23.Value
    End Sub
    Private Sub nudFS24_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS24.ValueChanged
        vsbFS24.Value = 255 - nudFS24.Value
    End Sub
    Private Sub nudFS25_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS25.ValueChanged
        vsbFS25.Value = 255 - nudFS25.Value
    End Sub
    Private Sub nudFS26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS26.ValueChanged
        vsbFS26.Value = 255 - nudFS26.Value
    End Sub
    Private Sub nudFS27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS27.ValueChanged
        vsbFS27.Value = 255 - nudFS27.Value
    End Sub
    Private Sub nudFS28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudFS28.ValueChanged
        vsbFS28.Value = 255 - nudFS28.Value
    End Sub
    ''' <summary>
    ''' Reads all decoder settings in a fixed order inside one Begin/End bracket and stops at the
    ''' first step that sets ProgrammierAbbruch.
    ''' </summary>
    Private Sub btnDecoderAllesLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecoderAllesLesen.Click
        ' With On Error Resume Next, a runtime error skips to the next statement, so
        ' LokProgrammEnd is still reached after LokProgrammBegin even if a read throws.
        On Error Resume Next
        ' Without an open port there is nothing to talk to, so the click is ignored silently.
        If Port.IsOpen = False Then
            Exit Sub
        End If
        ' A nonzero Programmierindex means a programming run is already active, so a second click
        ' is dropped instead of mixing its commands into the running one.
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        ' LokProgrammBegin can itself set ProgrammierAbbruch, so the abort check comes before the
        ' first read is issued.
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' Every step is followed by the same check. Once ProgrammierAbbruch is True, the remaining
        ' reads are skipped and LokProgrammEnd runs exactly once before leaving.
        CmdFormBasisadresseLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormBeschleunigungLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormBremsenLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormStartspannungLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormMittelSpannungLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormMaximalSpannungLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormConfigDatenLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKPLastLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKILastLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKDLastLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' The version and manufacturer reads have no write counterpart in the write-all handler,
        ' so they appear only on the read side.
        CmdFormVersionLokdecoderLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormHerstellerLokdecoderLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' The single decoder value is read last, after the ten parameter groups and the two
        ' identification reads, giving thirteen reads in total.
        CmdDecoderWertLesen()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' This is the normal exit. Every earlier Exit Sub placed after LokProgrammBegin calls
        ' LokProgrammEnd first, so Begin and End stay paired on every path.
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Writes the ten parameter groups in the same order the read-all handler reads them, and stops
    ''' at the first step that sets ProgrammierAbbruch.
    ''' </summary>
    Private Sub btnDecoderAllesSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecoderAllesSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        ' The same busy guard as in reading keeps two programming runs from overlapping.
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormBasisadresseSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormBeschleunigungSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormBremsenSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormStartspannungSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormMittelspannungSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormMaximalspannungSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormConfigDatenSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKPLastSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKILastSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        CmdFormKDLastSchreiben()
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' LokProgrammEnd is reached here only when no step aborted; the abort paths end the
        ' bracket themselves.
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Single-step buttons use the same guards and bracket but need no abort check, because
    ''' LokProgrammEnd follows the only step whether or not it aborted.
    ''' </summary>
    Private Sub btnBasisadresseLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasisadresseLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBasisadresseLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnBasisadresseSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasisadresseSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBasisadresseSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnStartspannungLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartspannungLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormStartspannungLesen()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' This handler and the ones below repeat the single-step pattern, differing only in which Cmd
    ''' routine sits between Begin and End.
    ''' </summary>
    Private Sub btnMittlereSpannungSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMittlereSpannungSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormMittelspannungSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnMittlereSpannungLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMittlereSpannungLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormMittelSpannungLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnStartspannungSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartspannungSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormStartspannungSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnBeschleunigungLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBeschleunigungLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBeschleunigungLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnBeschleunigungSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBeschleunigungSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBeschleunigungSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnBremsenLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBremsenLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBremsenLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnBremsenSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBremsenSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormBremsenSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnMaximalspannungLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaximalspannungLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormMaximalSpannungLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnMaximalspannungSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaximalspannungSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormMaximalspannungSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnConfigDatenLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigDatenLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormConfigDatenLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnConfigDatenSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigDatenSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormConfigDatenSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnKPLastLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKPLastLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKPLastLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnKPLastSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKPLastSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKPLastSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnKILastLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKILastLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKILastLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnKILastSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKILastSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKILastSchreiben()
        LokProgrammEnd()
    End Sub
    Private Sub btnKDLastLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKDLastLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKDLastLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnKDLastSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKDLastSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormKDLastSchreiben()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Version and manufacturer have read buttons only, matching the read-all sequence.
    ''' </summary>
    Private Sub btnVersionLokdecoderLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersionLokdecoderLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormVersionLokdecoderLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnHerstellerLokdecoderLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHerstellerLokdecoderLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdFormHerstellerLokdecoderLesen()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' A factory reset goes through the same guarded bracket as any other programming step.
    ''' </summary>
    Private Sub btnWerksreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWerksreset.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        ' The result label is hidden before the reset runs, so an earlier outcome is not on screen
        ' while the new reset is in progress.
        LabelErgebnisDecoderReset.Visible = False
        LokProgrammBegin()
        CmdFormLokdecoderWerksreset()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Reading and writing the single decoder value use the same guarded Begin/End bracket as the
    ''' parameter buttons.
    ''' </summary>
    Private Sub btnDecoderWertLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecoderWertLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdDecoderWertLesen()
        LokProgrammEnd()
    End Sub
    Private Sub btnDecoderWertSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecoderWertSchreiben.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        CmdDecoderWertSchreiben()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' All eight checkbox handlers make the same call with no argument. LokProgrammBinaerToDezimal
    ''' therefore has to read the checkbox states itself rather than learn which box changed.
    ''' </summary>
    Private Sub cbDecoderWert0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert0.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert1.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert2.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert3.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert4.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert5.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert6.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    Private Sub cbDecoderWert7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDecoderWert7.CheckedChanged
        LokProgrammBinaerToDezimal()
    End Sub
    ''' <summary>
    ''' Reads all Fahrstufen values inside one Begin/End bracket after first blanking the group's
    ''' text boxes.
    ''' </summary>
    Private Sub btnFSAlleLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFSAlleLesen.Click
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        Dim c As Control

        ' Clears every TextBox that is a direct child of gbFahrstufen, so no text from an earlier
        ' run stays on screen. Controls nested inside inner containers are not visited.
        For Each c In gbFahrstufen.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
        CmdFormFSAlleLesen()
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Writes all Fahrstufen values, reads them back, and then resets the colour of the numeric
    ''' boxes.
    ''' </summary>
    Private Sub btnFSAlleSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFSAlleSchreiben.Click
        Dim c As Control
        On Error Resume Next
        If Port.IsOpen = False Then
            Exit Sub
        End If
        If Programmierindex <> 0 Then Exit Sub
        LokProgrammBegin()
        ' The text boxes are blanked before writing, in the same way as for reading, so only
        ' output from this run appears.
        For Each c In gbFahrstufen.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
        CmdFormFSAlleSchreiben()
        ' If the write aborts, the read-back and the colour reset are both skipped, so the numeric
        ' boxes keep whatever BackColor they had.
        If ProgrammierAbbruch = True Then
            LokProgrammEnd()
            Exit Sub
        End If
        ' Reading back right after writing makes the form show what the decoder returns. The
        ' read's own ProgrammierAbbruch is not checked, so the colour reset below runs either way.
        CmdFormFSAlleLesen()
        ' Each NumericUpDown in the group goes back to the standard window colour. Setting
        ' BackColor through the Control variable works because BackColor is declared on Control.
        For Each c In gbFahrstufen.Controls
            If TypeOf c Is NumericUpDown Then
                c.BackColor = SystemColors.Window
            End If
        Next
        LokProgrammEnd()
    End Sub
    ''' <summary>
    ''' Opens the serial connection and, on success, asks for version and status and starts the
    ''' cyclic timer.
    ''' </summary>
    Private Sub tsmVerbinden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVerbinden.Click
        Dim ReturnCode As Boolean

        ' The UI is first put into the disconnected state. The code below changes only flags and
        ' the timer, not these texts or menu items.
        ssStatusSS.Text = "Schnittstelle nicht geöffnet"
        ssStatusSS.BackColor = Color.Red
        SSVersionZentrale.Text = "Firmwareversion"
        tsmTrennen.Enabled = False
        tsmVerbinden.Enabled = True

        ' Busy and ProgrammStart are True only while InitRS232 runs and are cleared on both
        ' outcomes.
        Busy = True
        ProgrammStart = True
        ReturnCode = InitRS232(2)

        ' A failed open leaves VerbindungOK False and the timer off, so the form stays in the
        ' disconnected state set above.
        If ReturnCode = False Then
            Busy = False
            ProgrammStart = False
            VerbindungOK = False
        Else
            Busy = False
            ProgrammStart = False
            VerbindungOK = True

            ' Version and status are requested right after a successful open, and only then is
            ' tmrZyklus enabled.
            myBefehle.CmdVersion()
            myBefehle.CmdStatusabfrage()

            tmrZyklus.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Closes the serial port and puts the UI back into the disconnected state.
    ''' </summary>
    Private Sub tsmTrennen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTrennen.Click
        On Error Resume Next
        ' The timer is stopped first, so no further tick fires once the port is closed.
        tmrZyklus.Enabled = False

        If Port.IsOpen = True Then
            ' Handshake, RTS and DTR are switched off before Close, so the control lines are
            ' dropped before the port is released.
            Port.Handshake = IO.Ports.Handshake.None
            Port.RtsEnable = False
            Port.DtrEnable = False
            Port.Close()
            ssStatusSS.Text = "Schnittstelle nicht geöffnet"
            ssStatusSS.BackColor = Color.Red
            SSVersionZentrale.Text = "Firmwareversion"

            ' VerbindungOK is cleared together with the status texts, so anything that checks it
            ' treats the connection as gone.
            VerbindungOK = False

            CmdFormButtonsDisabled()

            tsmTrennen.Enabled = False
            tsmVerbinden.Enabled = True
            ' The Go, Stop and Halt buttons and picPT return to the neutral control colour,
            ' because their colours describe a connection that no longer exists.
            btnTestGO.BackColor = SystemColors.Control
            btnTestStop.BackColor = SystemColors.Control
            btnTestHalt.BackColor = SystemColors.Control
            picPT.BackColor = SystemColors.Control

        End If
        ' Port selection is enabled again whether or not the port was open.
        cboPorts.Enabled = True
    End Sub
    Private Sub tsmBeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBeenden.Click
        Close()
    End Sub
    ''' <summary>
    ''' Releases the serial port and opens frmBootlader.
    ''' </summary>
    Private Sub tsmUpdateFirmwarePrireNor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmUpdateFirmwarePrireNor.Click
        On Error Resume Next

        ' The port is closed with the same line resets as in tsmTrennen, because a serial port can
        ' be held by only one handle. tmrZyklus and VerbindungOK are not touched here.
        If Port.IsOpen = True Then
            Port.Handshake = IO.Ports.Handshake.None
            Port.RtsEnable = False
            Port.DtrEnable = False
            Port.Close()
            ssStatusSS.Text = "Schnittstelle nicht geöffnet"
            ssStatusSS.BackColor = Color.Red
            CmdFormButtonsDisabled()
            tsmTrennen.Enabled = False
            tsmVerbinden.Enabled = True
        End If
        ' Port selection is enabled again even when the port was already closed.
        cboPorts.Enabled = True

        frmBootlader.Show()
    End Sub
    Private Sub tsmReleaseNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmReleaseNotes.Click
        ' notepad.exe is given a relative file name, so ReleaseNotes.txt is looked up in the
        ' current working directory.
        Dim Info As New System.Diagnostics.ProcessStartInfo("notepad.exe", "ReleaseNotes.txt")

        ' RedirectStandardOutput requires UseShellExecute to be False, otherwise Process.Start
        ' throws.
        Info.RedirectStandardOutput = True
        Info.CreateNoWindow = False
        Info.UseShellExecute = False
        ' The started process is kept in ReleaseNotesProcess.
        ReleaseNotesProcess = Process.Start(Info)
    End Sub
    Private Sub tsmInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmInfo.Click
        frmInfo.Show()
    End Sub
    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        frmOptionen.Show()
    End Sub
    Private Sub tsmLizenz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLizenz.Click
        frmLizenzInfo.Show()
    End Sub
    ''' <summary>
    ''' Sends the locomotive database in one call, without the port and busy guards the decoder
    ''' buttons use.
    ''' </summary>
    Private Sub btnDatenSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatenSchreiben.Click
        DatenbankSenden()
    End Sub
    ''' <summary>
    ''' TextSenden is taken from txtSenden only in this handler. btnSendenXb sends whatever
    ''' TextSenden already holds, under the P50Xb protocol.
    ''' </summary>
    Private Sub btnSenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSenden.Click
        TextSenden = txtSenden.Text
        Protokoll = "P50Xa"
        Senden()
    End Sub
    ''' <summary>
    ''' Only the protocol changes here, so the last text sent through btnSenden is reused. If
    ''' btnSenden was never clicked, TextSenden keeps whatever value it had.
    ''' </summary>
    Private Sub btnSendenXb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendenXb.Click
        Protokoll = "P50Xb"
        Senden()
    End Sub
    ''' <summary>
    ''' The module number is passed as the string form of nudTestModulS88's value, so 3 is sent as
    ''' "3".
    ''' </summary>
    Private Sub btn_S88_Lesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_S88_Lesen.Click

        myBefehle.CmdS88ModulLesen(CStr(nudTestModulS88.Value))

    End Sub
    ''' <summary>
    ''' Toggles the BtnZyklLesen flag; a Khaki button marks the flag as set, and Transparent marks
    ''' it as cleared.
    ''' </summary>
    Private Sub btnZyklS88_Lesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZyklS88_Lesen.Click
        If BtnZyklLesen = False Then
            BtnZyklLesen = True
            btnZyklS88_Lesen.BackColor = Color.Khaki
        Else
            BtnZyklLesen = False
            btnZyklS88_Lesen.BackColor = Color.Transparent
        End If
    End Sub
    ''' <summary>
    ''' Each track command is followed by a status query, the same pair of calls made after a
    ''' successful connect.
    ''' </summary>
    Private Sub btnTestGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestGO.Click
        myBefehle.CmdGo()
        myBefehle.CmdStatusabfrage()
    End Sub
    Private Sub btnTestHalt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestHalt.Click
        myBefehle.CmdHalt()
        myBefehle.CmdStatusabfrage()
    End Sub
    Private Sub btnTestStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestStop.Click
        myBefehle.CmdStop()
        myBefehle.CmdStatusabfrage()
    End Sub
    ''' <summary>
    ''' MsgBox is modal and OkOnly, so the command is sent only after the user dismisses the box,
    ''' and there is no way to cancel it.
    ''' </summary>
    Private Sub btnMultiMouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiMouse.Click
        MsgBox("Bitte multiMAUS ® auf Empfangen stellen!", MsgBoxStyle.OkOnly, "Achtung")
        myBefehle.CmdMultimouse()
    End Sub
    ''' <summary>
    ''' Only an explicit Yes sends CmdLocClear. No, or closing the dialog, leaves the database as it
    ''' is.
    ''' </summary>
    Private Sub btnDatenLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatenLöschen.Click
        Dim ans As DialogResult

        ans = MessageBox.Show("Soll die Lokdatenbank in PrireNor wirklich gelöscht werden?", "Lokdatenbank löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ans = Windows.Forms.DialogResult.Yes Then
            myBefehle.CmdLocClear()
        End If
    End Sub
    Private Sub btnDatenLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatenLesen.Click
        myBefehle.CmdDBLesen()
    End Sub
    Private Sub btnEinzellSchreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEinzellSchreiben.Click
        myBefehle.CmdEinzellSchreiben()
    End Sub
    ''' <summary>
    ''' The speed track bar and its numeric box mirror each other directly. A change typed into
    ''' nudTestSpeed reaches this handler through the track bar, so TestSpeedGeändert is set for
    ''' changes from either control. For example, nud 40 sets tkb to 40, this handler writes 40 back
    ''' without a new event, and the flag is set.
    ''' </summary>
    Private Sub tkbTestSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tkbTestSpeed.ValueChanged
        nudTestSpeed.Value = tkbTestSpeed.Value
        TestSpeedGeändert = True
    End Sub
    Private Sub nudTestSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTestSpeed.ValueChanged
        ' CInt rounds the Decimal with banker's rounding, so 2.5 becomes 2. A value outside the
        ' track bar's range makes TrackBar.Value throw.
        tkbTestSpeed.Value = CInt(nudTestSpeed.Value)
    End Sub
    ''' <summary>
    ''' The direction is kept as a string toggled between "0" and "1". Any value other than "0"
    ''' switches to "0" and the weiche_re image.
    ''' </summary>
    Private Sub btnTestWeichenrichtung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestWeichenrichtung.Click
        If ReglerWeicheRichtung = "0" Then
            ReglerWeicheRichtung = "1"
            btnTestWeichenrichtung.Image = My.Resources.weiche_li
        Else
            ReglerWeicheRichtung = "0"
            btnTestWeichenrichtung.Image = My.Resources.weiche_re
        End If

        ' Address, new direction and status are all sent as strings. The toggle happens before
        ' sending, so each click sends the direction opposite to the previous click.
        myBefehle.CmdWeiche(nudTestWeichenadresse.Value.ToString, ReglerWeicheRichtung, nudTestWeichenStatus.Value.ToString)
    End Sub
    ''' <summary>
    ''' Both speed controls are set to 1 before ReglerSenden. Setting tkbTestSpeed also raises its
    ''' ValueChanged, which sets TestSpeedGeändert if the value actually changed.
    ''' </summary>
    Private Sub btnReglerHalt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerHalt.Click
        tkbTestSpeed.Value = 1
        nudTestSpeed.Value = 1
        ReglerSenden()
    End Sub
    ''' <summary>
    ''' The button colour is the on/off state: Transparent means off, and any other colour counts as
    ''' on. A button that starts with a non-transparent colour is therefore switched off by its
    ''' first click.
    ''' </summary>
    Private Sub btnReglerF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerF1.Click
        If btnReglerF1.BackColor = Color.Transparent Then
            btnReglerF1.BackColor = Color.PaleGreen
            LokFunktion1 = "1"
        Else
            btnReglerF1.BackColor = Color.Transparent
            LokFunktion1 = "0"
        End If

        ' All four function flags are sent together with four fixed "0" values, so each click
        ' resends the current state of F1 to F4, not just the one that changed.
        myBefehle.CmdFunktionen(nudTestLok.Value.ToString, LokFunktion1, LokFunktion2, LokFunktion3, LokFunktion4, "0", "0", "0", "0")

    End Sub
    ''' <summary>
    ''' This repeats the F1 toggle for F2, using the same colour-as-state rule and the same full
    ''' resend.
    ''' </summary>
    Private Sub btnReglerF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerF2.Click
        If btnReglerF2.BackColor = Color.Transparent Then
            btnReglerF2.BackColor = Color.PaleGreen
            LokFunktion2 = "1"
        Else
            btnReglerF2.BackColor = Color.Transparent
            LokFunktion2 = "0"
        End If

        ' LokFunktion1, LokFunktion3 and LokFunktion4 are sent unchanged from their last values,
        ' so the other buttons' states are preserved.
        myBefehle.CmdFunktionen(nudTestLok.Value.ToString, LokFunktion1, LokFunktion2, LokFunktion3, LokFunktion4, "0", "0", "0", "0")
    End Sub
    ''' <summary>
    ''' This repeats the toggle for F3. LokFunktion4 is only ever sent as it stands in these
    ''' handlers, never changed by them.
    ''' </summary>
    Private Sub btnReglerF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerF3.Click
        If btnReglerF3.BackColor = Color.Transparent Then
            btnReglerF3.BackColor = Color.PaleGreen
            LokFunktion3 = "1"
        Else
            btnReglerF3.BackColor = Color.Transparent
            LokFunktion3 = "0"
        End If

        myBefehle.CmdFunktionen(nudTestLok.Value.ToString, LokFunktion1, LokFunktion2, LokFunktion3, LokFunktion4, "0", "0", "0", "0")
    End Sub

End Class
