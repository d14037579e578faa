' Reads and writes decoder configuration values through myBefehle.CmdCVLesen and CmdCVSchreiben,
' and keeps one value in step across a numeric box, a binary text box and eight bit checkboxes.
' Each programming method sets the shared Programmierindex to a non-zero job code, sends one
' command and then spins on DoEvents until Programmierindex is back to 0; nothing in this file
' sets it to 0. The multi-step sequences check ProgrammierAbbruch after each wait and stop there.
' LokProgrammDezimalToBinaer uses strDezToBin to turn a decimal string into checkbox states, and
' LokProgrammBinaerToDezimal sums the checkboxes back into nudDecoderWert. The scroll bars vsbFS1
' to vsbFS13 drive their nudFS boxes in inverted direction.
Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads CV 8 with job code 8 and blocks, while still pumping UI messages, until that job has
    ''' ended.
    ''' </summary>
    Sub CmdFormHerstellerLokdecoderLesen()

        ' When My.Settings.Gleistyp is True, the read is skipped entirely and the text box is left
        ' untouched.
        If My.Settings.Gleistyp Then Exit Sub
        ' From here on, any runtime error just continues with the next statement, so a failed
        ' command call still falls through to the wait loop.
        On Error Resume Next

        ' Cleared before the read so that an earlier value is not left on screen while the new
        ' read runs.
        txtHerstellerLok.Clear()

        ' Must be non-zero before the wait below, or the loop would end at once without waiting
        ' for the read.
        Programmierindex = 8
        ' CV 8 is the address that nudDecoderAdresse_ValueChanged labels as "Hersteller".
        myBefehle.CmdCVLesen(8)

        ' The wait ends only when Programmierindex is back to 0, and nothing in this method clears
        ' it. DoEvents keeps the form responsive during the wait; the programming buttons do
        ' nothing while Programmierindex is not 0.
        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub
    ''' <summary>
    ''' Writes value 8 into CV 8 with job code 503; the address label calls a write to CV 8 a
    ''' decoder reset. Unlike the read methods, this has no My.Settings.Gleistyp check.
    ''' </summary>
    Sub CmdFormLokdecoderWerksreset()

        On Error Resume Next

        Programmierindex = 503
        ' The first argument is the CV number, the second the value, matching how
        ' CmdDecoderWertSchreiben passes address then value.
        myBefehle.CmdCVSchreiben(8, 8)


        ' No ProgrammierAbbruch check follows, so the method ends the same way whether the job
        ' succeeded or was aborted.
        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Reads the CV whose number is in nudDecoderAdresse, using job code 500, and waits for the job
    ''' to end.
    ''' </summary>
    Sub CmdDecoderWertLesen()

        If My.Settings.Gleistyp Then Exit Sub
        On Error Resume Next

        ' Clearing the box raises txtDecoderWert_TextChanged, which sees empty text and sets all
        ' eight bit checkboxes to 0.
        txtDecoderWert.Clear()

        Programmierindex = 500
        ' The extra parentheses pass the Decimal Value by value rather than as a reference to the
        ' control property.
        myBefehle.CmdCVLesen((nudDecoderAdresse.Value))

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Writes nudDecoderWert into the CV numbered by nudDecoderAdresse with job code 501, then
    ''' reads the same CV back.
    ''' </summary>
    Sub CmdDecoderWertSchreiben()
        On Error Resume Next

        Programmierindex = 501
        myBefehle.CmdCVSchreiben((nudDecoderAdresse.Value), (nudDecoderWert.Value))

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' The read-back runs only when the write was not aborted. Because CmdDecoderWertLesen
        ' exits when My.Settings.Gleistyp is True, in that case the write is still sent but
        ' nothing is read back.
        If ProgrammierAbbruch = False Then

            CmdDecoderWertLesen()
        End If


    End Sub

    ''' <summary>
    ''' Shows a fixed caption for the CV numbers 1 to 5, 7, 8, 28, 29 and 50 to 52; any other
    ''' number, for example 6 or 30, blanks the label.
    ''' </summary>
    Private Sub nudDecoderAdresse_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudDecoderAdresse.ValueChanged

        If Me.nudDecoderAdresse.Value = 1 Then

            Me.LabelConfigDecoder.Text = "Basisadresse"

        ElseIf Me.nudDecoderAdresse.Value = 2 Then

            Me.LabelConfigDecoder.Text = "Startspannung"

        ElseIf Me.nudDecoderAdresse.Value = 3 Then

            Me.LabelConfigDecoder.Text = "Beschleunigungsrate"

        ElseIf Me.nudDecoderAdresse.Value = 4 Then

            Me.LabelConfigDecoder.Text = "Bremsrate"

        ElseIf Me.nudDecoderAdresse.Value = 5 Then

            Me.LabelConfigDecoder.Text = "Maximalspannung"

        ElseIf Me.nudDecoderAdresse.Value = 7 Then

            Me.LabelConfigDecoder.Text = "Decoderversion"

        ElseIf Me.nudDecoderAdresse.Value = 8 Then

            ' CV 8 gets a multi-line warning, the same CV that CmdFormLokdecoderWerksreset writes.
            Me.LabelConfigDecoder.Text = "Hersteller" & vbNewLine & "nicht beschreiben !!" & vbNewLine & "Decoderreset !!"

        ElseIf Me.nudDecoderAdresse.Value = 28 Then

            Me.LabelConfigDecoder.Text = "Config- Daten BiDi"

        ElseIf Me.nudDecoderAdresse.Value = 29 Then

            Me.LabelConfigDecoder.Text = "Config- Daten Decoder"

        ElseIf Me.nudDecoderAdresse.Value = 50 Then

            Me.LabelConfigDecoder.Text = "KP Lastregelparameter"

        ElseIf Me.nudDecoderAdresse.Value = 51 Then

            Me.LabelConfigDecoder.Text = "KI Lastregelparameter"

        ElseIf Me.nudDecoderAdresse.Value = 52 Then

            Me.LabelConfigDecoder.Text = "KD Lastregelparameter"

        Else

            Me.LabelConfigDecoder.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Keeps the bit checkboxes in step with the text box; empty text and text starting with
    ''' "Error" both show as all bits clear.
    ''' </summary>
    Private Sub txtDecoderWert_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDecoderWert.TextChanged

        If txtDecoderWert.Text = "" Then

            LokProgrammDezimalToBinaer("0")

        ElseIf LSet(txtDecoderWert.Text, 5) = "Error" Then

            LokProgrammDezimalToBinaer("0")

        Else

            ' Any other text goes on unchanged and is converted to Long inside
            ' LokProgrammDezimalToBinaer.
            LokProgrammDezimalToBinaer(txtDecoderWert.Text)

        End If

    End Sub

    ''' <summary>
    ''' When LokProgrammBinaerToDezimal sets nudDecoderWert, this handler runs and writes the same
    ''' bits back to the checkboxes, so the two stay consistent.
    ''' </summary>
    Private Sub nudDecoderWert_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudDecoderWert.ValueChanged

        LokProgrammDezimalToBinaer(nudDecoderWert.Value.ToString)

    End Sub

    ''' <summary>
    ''' Returns True exactly when bit 5 (value 32) of the given value is set. Example: 38 is
    ''' 00100110, index 2 is "1", so the result is True; 31 is 00011111, so the result is False.
    ''' </summary>
    Private Function ErweiterteLokAdresse(ByVal Wert As String) As Boolean

        Dim Bit7 As String = ""
        Dim Bit6 As String = ""
        Dim Bit5 As String = ""
        Dim Bit4 As String = ""
        Dim Bit3 As String = ""
        Dim Bit2 As String = ""
        Dim Bit1 As String = ""
        Dim Bit0 As String = ""


        Dim BinZahl As String
        Dim cmdDecoderWert As Long

        ' The string is converted implicitly to Long; text that is not a number raises a
        ' conversion error here.
        cmdDecoderWert = Wert

        BinZahl = strDezToBin(cmdDecoderWert, 8)

        Bit0 = BinZahl.Substring(7, 1)
        Bit1 = BinZahl.Substring(6, 1)
        Bit2 = BinZahl.Substring(5, 1)
        Bit3 = BinZahl.Substring(4, 1)
        Bit4 = BinZahl.Substring(3, 1)
        Bit5 = BinZahl.Substring(2, 1)
        Bit6 = BinZahl.Substring(1, 1)
        Bit7 = BinZahl.Substring(0, 1)

        ' Bit5 comes from index 2 of the highest-bit-first string, the position worth 32.
        If Bit5 = "1" Then

            Return True
        Else

            Return False
        End If

    End Function


    ''' <summary>
    ''' Writes the value as "0b" plus eight binary digits into txtDecoderWertBinaer and sets
    ''' cbDecoderWert0 to cbDecoderWert7 from those digits, lowest bit in cbDecoderWert0.
    ''' </summary>
    Private Function LokProgrammDezimalToBinaer(ByVal DecoderWert As String) As Integer

        Dim Bit7 As String = ""
        Dim Bit6 As String = ""
        Dim Bit5 As String = ""
        Dim Bit4 As String = ""
        Dim Bit3 As String = ""
        Dim Bit2 As String = ""
        Dim Bit1 As String = ""
        Dim Bit0 As String = ""

        Dim cmdDecoderWert As Long

        ' Implicit String to Long conversion; callers pass "0" for empty or error text so this
        ' step gets a number.
        cmdDecoderWert = DecoderWert

        ' Example: "5" shows as "0b00000101". A value above 255 shows only its lowest eight bits,
        ' as strDezToBin truncates.
        txtDecoderWertBinaer.Text = "0b" & strDezToBin(cmdDecoderWert, 8)

        Dim Bin As String = strDezToBin(cmdDecoderWert, 8)

        ' The string is highest bit first, so index 7 holds Bit0 (value 1) and index 0 holds Bit7
        ' (value 128).
        Bit0 = Bin.Substring(7, 1)
        Bit1 = Bin.Substring(6, 1)
        Bit2 = Bin.Substring(5, 1)
        Bit3 = Bin.Substring(4, 1)
        Bit4 = Bin.Substring(3, 1)
        Bit5 = Bin.Substring(2, 1)
        Bit6 = Bin.Substring(1, 1)
        Bit7 = Bin.Substring(0, 1)

        ' The Integer 1 or 0 is converted to True or False when assigned to Checked.
        If Bit0 = "1" Then cbDecoderWert0.Checked = 1 Else cbDecoderWert0.Checked = 0
        If Bit1 = "1" Then cbDecoderWert1.Checked = 1 Else cbDecoderWert1.Checked = 0
        If Bit2 = "1" Then cbDecoderWert2.Checked = 1 Else cbDecoderWert2.Checked = 0
        If Bit3 = "1" Then cbDecoderWert3.Checked = 1 Else cbDecoderWert3.Checked = 0
        If Bit4 = "1" Then cbDecoderWert4.Checked = 1 Else cbDecoderWert4.Checked = 0
        If Bit5 = "1" Then cbDecoderWert5.Checked = 1 Else cbDecoderWert5.Checked = 0
        If Bit6 = "1" Then cbDecoderWert6.Checked = 1 Else cbDecoderWert6.Checked = 0
        If Bit7 = "1" Then cbDecoderWert7.Checked = 1 Else cbDecoderWert7.Checked = 0


    End Function

    ''' <summary>
    ''' Builds the binary digits of lngZahl lowest first by repeated division by 2, pads, cuts to
    ''' NbBits characters and reverses. Example 6: remainders give "011", padding gives
    ''' "01100000000", LSet cuts to "01100000", reversing gives "00000110".
    ''' </summary>
    Function strDezToBin(ByVal lngZahl As Long, ByVal NbBits As Integer) As String

        Dim Divisor As Long
        Dim BinZahl As String = ""
        Dim Rest As Byte

        ' The loop body runs at least once, so 0 yields "0" and finally "00000000" rather than an
        ' empty string.
        Do
            Divisor = lngZahl \ 2
            ' For a negative lngZahl the remainder is negative, which the Byte Rest cannot hold.
            Rest = lngZahl Mod 2
            lngZahl = Divisor
            BinZahl = BinZahl & CStr(Rest)
        Loop While Divisor >= 1

        ' Eight zeros are enough padding for any NbBits up to 8; a larger NbBits could make LSet
        ' add spaces, which would end up in front after the reverse.
        BinZahl = BinZahl & "00000000"

        ' Cutting happens on the lowest-first string, so digits above NbBits are dropped: 300
        ' gives "001101001", cut to "00110100", reversed "00101100", which is 44, the lowest eight
        ' bits.
        BinZahl = LSet(BinZahl, NbBits)
        BinZahl = StrReverse(BinZahl)

        Return BinZahl

    End Function

    ''' <summary>
    ''' Inverse of LokProgrammDezimalToBinaer: weighs checkbox k with 2 to the power k and writes
    ''' the sum into nudDecoderWert. Example: boxes 0, 2 and 5 checked give 1 + 4 + 32 = 37.
    ''' </summary>
    Sub LokProgrammBinaerToDezimal()

        Dim Bit7 As Byte = 0
        Dim Bit6 As Byte = 0
        Dim Bit5 As Byte = 0
        Dim Bit4 As Byte = 0
        Dim Bit3 As Byte = 0
        Dim Bit2 As Byte = 0
        Dim Bit1 As Byte = 0
        Dim Bit0 As Byte = 0

        If cbDecoderWert0.Checked Then Bit0 = 1 Else Bit0 = 0
        If cbDecoderWert1.Checked Then Bit1 = 1 Else Bit1 = 0
        If cbDecoderWert2.Checked Then Bit2 = 1 Else Bit2 = 0
        If cbDecoderWert3.Checked Then Bit3 = 1 Else Bit3 = 0
        If cbDecoderWert4.Checked Then Bit4 = 1 Else Bit4 = 0
        If cbDecoderWert5.Checked Then Bit5 = 1 Else Bit5 = 0
        If cbDecoderWert6.Checked Then Bit6 = 1 Else Bit6 = 0
        If cbDecoderWert7.Checked Then Bit7 = 1 Else Bit7 = 0

        ' The sum is at most 255 when all eight boxes are checked; the assignment raises
        ' ValueChanged and refreshes the binary text.
        nudDecoderWert.Value = Int(Bit0 + Bit1 * 2 + Bit2 * 4 + Bit3 * 8 + Bit4 * 16 + Bit5 * 32 + Bit6 * 64 + Bit7 * 128)


    End Sub

#Region "FS1 bis FS28 Lesen Schreiben"


    ''' <summary>
    ''' Reads CVs 67 to 94 one after another, waiting for each job to end. For each read,
    ''' Programmierindex is set to the CV number itself.
    ''' </summary>
    Sub CmdFormFSAlleLesen()

        On Error Resume Next

        ' Without an open port, nothing is sent and no job code is set.
        If Port.IsOpen = False Then Exit Sub

        ' Refuses to start while another job is still pending, so two sequences cannot interleave
        ' their job codes.
        If Programmierindex <> 0 Then Exit Sub

        Programmierindex = 67
        myBefehle.CmdCVLesen(67)



        Do While Programmierindex <> 0

            System.Windows.Forms.Application.DoEvents()

        Loop


        ' After each read the sequence stops if ProgrammierAbbruch is set, so the CVs after the
        ' aborted one are not read at all.
        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 68
        myBefehle.CmdCVLesen(68)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 69
        myBefehle.CmdCVLesen(69)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 70
        myBefehle.CmdCVLesen(70)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 71
        myBefehle.CmdCVLesen(71)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 72
        myBefehle.CmdCVLesen(72)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 73
        myBefehle.CmdCVLesen(73)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 74
        myBefehle.CmdCVLesen(74)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 75
        myBefehle.CmdCVLesen(75)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 76
        myBefehle.CmdCVLesen(76)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 77
        myBefehle.CmdCVLesen(77)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 78
        myBefehle.CmdCVLesen(78)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 79
        myBefehle.CmdCVLesen(79)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 80
        myBefehle.CmdCVLesen(80)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 81
        myBefehle.CmdCVLesen(81)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 82
        myBefehle.CmdCVLesen(82)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 83
        myBefehle.CmdCVLesen(83)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 84
        myBefehle.CmdCVLesen(84)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 85
        myBefehle.CmdCVLesen(85)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 86
        myBefehle.CmdCVLesen(86)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 87
        myBefehle.CmdCVLesen(87)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 88
        myBefehle.CmdCVLesen(88)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 89
        myBefehle.CmdCVLesen(89)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 90
        myBefehle.CmdCVLesen(90)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 91
        myBefehle.CmdCVLesen(91)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 92
        myBefehle.CmdCVLesen(92)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 93
        myBefehle.CmdCVLesen(93)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 94
        myBefehle.CmdCVLesen(94)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' This last check has nothing after it, so an abort of the final read of CV 94 ends the
        ' method exactly as a success does.
        If ProgrammierAbbruch = True Then Exit Sub


    End Sub

    ''' <summary>
    ''' Writes nudFS1 to nudFS28 into CVs 67 to 94 in order, one job at a time, and stops after the
    ''' first aborted write.
    ''' </summary>
    Sub CmdFormFSAlleSchreiben()


        On Error Resume Next

        ' Same preconditions as CmdFormFSAlleLesen: the port must be open and no other job
        ' pending.
        If Port.IsOpen = False Then Exit Sub

        If Programmierindex <> 0 Then Exit Sub

        ' Every write in this sequence uses the same job code 502, unlike the reads, which use the
        ' CV number; the CV number is only passed to CmdCVSchreiben.
        Programmierindex = 502
        ' The value is passed as text from the NumericUpDown, for example "128".
        myBefehle.CmdCVSchreiben(67, nudFS1.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        ' An abort here leaves CV 67 written and CVs 68 to 94 unchanged, so the decoder can hold a
        ' partly updated table.
        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(68, nudFS2.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(69, nudFS3.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(70, nudFS4.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(71, nudFS5.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(72, nudFS6.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(73, nudFS7.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(74, nudFS8.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(75, nudFS9.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(76, nudFS10.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(77, nudFS11.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(78, nudFS12.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(79, nudFS13.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(80, nudFS14.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(81, nudFS15.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(82, nudFS16.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(83, nudFS17.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(84, nudFS18.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(85, nudFS19.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(86, nudFS20.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(87, nudFS21.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(88, nudFS22.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(89, nudFS23.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(90, nudFS24.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(91, nudFS25.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop


        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(92, nudFS26.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(93, nudFS27.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        If ProgrammierAbbruch = True Then Exit Sub
        Programmierindex = 502
        myBefehle.CmdCVSchreiben(94, nudFS28.Value.ToString)

        Do While Programmierindex <> 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' Both branches are empty, so the outcome has no effect after the last write.
        If ProgrammierAbbruch = True Then

        Else

        End If


    End Sub

    ''' <summary>
    ''' Inverts the scroll bar: a vertical scroll bar's Value grows downward, so the top position
    ''' gives the largest step value. Example: Value 55 sets nudFS1 to 200. The scroll bar range
    ''' must keep 255 minus Value within nudFS1's Minimum and Maximum, otherwise the NumericUpDown
    ''' raises an exception.
    ''' </summary>
    Private Sub vsbFS1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS1.ValueChanged

        nudFS1.Value = 255 - vsbFS1.Value

    End Sub
    ''' <summary>
    ''' Same inversion for step 2; each scroll bar from vsbFS1 to vsbFS13 has its own handler of
    ''' this form.
    ''' </summary>
    Private Sub vsbFS2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS2.ValueChanged

        nudFS2.Value = 255 - vsbFS2.Value

    End Sub
    Private Sub vsbFS3_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS3.ValueChanged

        nudFS3.Value = 255 - vsbFS3.Value

    End Sub
    Private Sub vsbFS4_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS4.ValueChanged

        nudFS4.Value = 255 - vsbFS4.Value

    End Sub
    Private Sub vsbFS5_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS5.ValueChanged

        nudFS5.Value = 255 - vsbFS5.Value

    End Sub
    Private Sub vsbFS6_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS6.ValueChanged

        nudFS6.Value = 255 - vsbFS6.Value

    End Sub
    Private Sub vsbFS7_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS7.ValueChanged

        nudFS7.Value = 255 - vsbFS7.Value

    End Sub
    Private Sub vsbFS8_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS8.ValueChanged

        nudFS8.Value = 255 - vsbFS8.Value

    End Sub
    Private Sub vsbFS9_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS9.ValueChanged

        nudFS9.Value = 255 - vsbFS9.Value

    End Sub
    Private Sub vsbFS10_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS10.ValueChanged

        nudFS10.Value = 255 - vsbFS10.Value

    End Sub
    Private Sub vsbFS11_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS11.ValueChanged

        nudFS11.Value = 255 - vsbFS11.Value

    End Sub
    Private Sub vsbFS12_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS12.ValueChanged

        nudFS12.Value = 255 - vsbFS12.Value

    End Sub
    Private Sub vsbFS13_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vsbFS13.ValueChanged

        ' Last handler of this form here; nudFS14 to nudFS28 have no scroll bar handler in this
        ' class part and are set only directly.
        nudFS13.Value = 255 - vsbFS13.Value

    End Sub

#End Region

End Class
