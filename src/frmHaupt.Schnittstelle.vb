Imports System.IO.Ports

Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every P50Xa reply is complete once its last received byte equals this value.
    ''' AntwortVollständig compares against it, and tmrSendeFach_Tick leaves that last byte out of
    ''' the reply text.
    ''' </summary>
    Private Const P50XaEnde As Byte = 93     ' "]" schliesst jede P50Xa- Antwort ab

    Public Sub New()
        InitializeComponent()

        'Sendefach mit 301 Fächern (Index 0 .. 300)
        ReDim SendefachIndex(300)
        ' Each send slot has a command tag, a P50Xa string, up to 10 P50Xb bytes (second index
        ' 0..9), a byte count and a status. Status 1 marks a slot queued for Sendefach, and 0
        ' means it was taken.
        ReDim SendefachBefehl(300)
        ReDim SendefachDatenstring(300)
        ReDim SendefachDatenarray(300, 9)
        ReDim SendefachP50XbLänge(300)
        ReDim SendefachStatus(300)
        ' The receive buffer holds 4096 bytes. EmpfangLesen never reads past its end.
        ReDim Empfang(4095)
        ReDim Sendedaten(9)
        ' Holds one stored answer per index 0..255, so a "XSO n" reply can be kept under n. Each
        ' entry starts as "0".
        ReDim SOBefehl(255)
        For i As Integer = 0 To 255
            SOBefehl(i) = "0"
        Next

        Port = New SerialPort
        myBefehle = New clsBefehle
        myDatensätze = New clsDaten
        myLokDatensätze = New clsLokDaten

        ' The regulator starts with light and F1–F4 off and direction "1". The Vorwärts button
        ' sets that same value.
        LokFunktion1 = "0"
        LokFunktion2 = "0"
        LokFunktion3 = "0"
        LokFunktion4 = "0"
        ReglerLichtEin = "0"
        ReglerRichtung = "1"
        ReglerWeicheRichtung = "0"
        btnReglerF1.BackColor = Color.Transparent
        btnReglerF2.BackColor = Color.Transparent
        btnReglerF3.BackColor = Color.Transparent
        btnReglerF4.BackColor = Color.Transparent
        btnReglerLicht.Image = My.Resources.licht_aus

        lvwDaten.Columns.Add("Lokadresse", 100)
        lvwDaten.Columns.Add("Fahrstufen", 100)
        lvwDaten.Columns.Add("Format", 100)
        lvwDaten.Columns.Add("Name", 200)
        lvwLokdaten.Columns.Add("Basisadresse", 90)
        lvwLokdaten.Columns.Add("Lokname", 150)

        cbEinzelFormatLok.Items.Add("DCC")
        cbEinzelFormatLok.SelectedIndex = 0
        cbEinzelSpeedSteps.Items.AddRange(New String() {"14", "28", "126"})
        cbEinzelSpeedSteps.SelectedIndex = 0

        ' Called directly, without an event, to fill the port list before the form is shown.
        cboPorts_Click(Nothing, Nothing)
        tsmTrennen.Enabled = False
        ssStatusSS.Text = "Schnittstelle nicht geöffnet"
        ssStatusSS.BackColor = Color.Red
        CmdFormButtonsDisabled()
        AktualisierungSettingsGleis()
        ' tmrSendeFach is not enabled here. The first call to Sendefach switches it on.
        tmrS88Lesen.Enabled = True
        ' Der Takt holt die Antworten der Zentrale ab.
        tmrSendeFach.Interval = 20
    End Sub

#Region "Schnittstelle"
    Private Sub cboPorts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPorts.Click
        ' The list is not refreshed while the port is open, so the selected name cannot change
        ' under an open connection.
        If Port.IsOpen Then Exit Sub
        Dim Auswahl As Object = cboPorts.SelectedItem
        cboPorts.Items.Clear()
        cboPorts.Items.AddRange(SerialPort.GetPortNames())
        ' Keeps the earlier choice if that port still exists, otherwise picks the first port.
        ' Changing the selection raises SelectedIndexChanged, which copies the name to Port.
        If Auswahl IsNot Nothing AndAlso cboPorts.Items.Contains(Auswahl) Then
            cboPorts.SelectedItem = Auswahl
        ElseIf cboPorts.Items.Count > 0 Then
            cboPorts.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPorts.SelectedIndexChanged
        ' PortName can only be changed on a closed port, so the name is taken over only while
        ' closed.
        If Not Port.IsOpen AndAlso cboPorts.SelectedItem IsNot Nothing Then Port.PortName = cboPorts.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Öffnet den gewählten Port mit 19200 Baud, 8N2 und RTS/CTS und wartet, bis die Zentrale auf
    ''' "XV" antwortet (höchstens tmrTimeOutZentrale). Versuche: so oft wie angegeben, alle zusammen
    ''' höchstens tmrTimeOutSS.
    ''' </summary>
    Function InitRS232(ByVal Versuche As Integer) As Boolean
        ' Errors from the port calls do not leave the function. Err.Number is checked after Open
        ' instead.
        On Error Resume Next
        If cboPorts.SelectedItem Is Nothing Then Return False
        SSInitAbbruch = False
        ' This overall timer can end every attempt: its Tick sets SSInitAbbruch.
        tmrTimeOutSS.Enabled = True
        If Port.IsOpen Then Port.Close()
        Port.PortName = cboPorts.SelectedItem.ToString
        Port.BaudRate = 19200
        Port.DataBits = 8
        Port.Parity = Parity.None
        Port.StopBits = StopBits.Two
        Port.Handshake = Handshake.RequestToSend
        Port.WriteTimeout = 2000
        ' Clears any earlier error so the check after Open only sees a failure of Open itself.
        Err.Clear()
        Port.Open()
        If Err.Number <> 0 Or Not Port.IsOpen Then tmrTimeOutSS.Enabled = False : Return False
        ' Drops bytes already waiting, so they are not mistaken for the reply to "XV".
        Port.DiscardInBuffer()

        For Versuch As Integer = 1 To Versuche
            ZentraleAbbruch = False
            ' Each attempt starts with an empty receive buffer. tmrTimeOutZentrale limits how long
            ' a single attempt can wait.
            EmpfangZaehler = 0
            Port.Write("XV" & vbCr)
            tmrTimeOutZentrale.Enabled = True
            ' With this flag set, AntwortVollständig waits for the closing "]" byte.
            P50Xa_Protokoll = True
            ' The loop polls the port itself. Application.DoEvents is what lets the two timeout
            ' timers tick and set their abort flags, so without it the loop could spin forever
            ' when no reply arrives.
            Do While Not ZentraleAbbruch And Not SSInitAbbruch And Not AntwortVollständig()
                EmpfangLesen()
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            Loop
            tmrTimeOutZentrale.Enabled = False
            ' The overall timeout ends all remaining attempts. A timeout of a single attempt only
            ' moves on to the next one.
            If SSInitAbbruch Then Exit For
            If Not ZentraleAbbruch Then
                tmrTimeOutSS.Enabled = False
                ssStatusSS.Text = "Schnittstelle " & Port.PortName & " geöffnet"
                ssStatusSS.BackColor = Color.LightGreen
                tsmTrennen.Enabled = True
                tsmVerbinden.Enabled = False
                cboPorts.Enabled = False
                ' The read index jumps to the write index, so slots queued before the connection
                ' are not sent.
                LeseIndexZähler = SchreibIndexZähler
                CmdFormButtonsEnabled()
                Return True
            End If
        Next
        tmrTimeOutSS.Enabled = False
        ' After the last failed attempt or the overall timeout, the port is closed again and the
        ' controls stay disabled.
        Port.Close()
        Return False
    End Function

    ''' <summary>
    ''' Die Einrichtung der Schnittstelle dauert zu lange: InitRS232 gibt auf.
    ''' </summary>
    Private Sub tmrTimeOutSS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimeOutSS.Tick
        tmrTimeOutSS.Enabled = False
        SSInitAbbruch = True
    End Sub

    Private Sub tmrTimeOutZentrale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimeOutZentrale.Tick
        tmrTimeOutZentrale.Enabled = False
        ZentraleAbbruch = True
    End Sub

    ''' <summary>
    ''' Die Zentrale hat nicht rechtzeitig geantwortet: das Fach gilt als mit einem Fehler beantwortet.
    ''' </summary>
    Private Sub tmrTimeOut_RS232_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimeOut_RS232.Tick
        tmrTimeOut_RS232.Enabled = False
        ' If the reply was completed in the meantime, tmrSendeFach_Tick has already cleared
        ' EmpfangAktiv and nothing is left to time out.
        If Not EmpfangAktiv Then Exit Sub
        EmpfangAktiv = False
        ' Busy is released first, so the Sendefach call below can send the next queued slot.
        Busy = False
        If P50Xa_Protokoll Then
            AntwortP50Xa("Error: keine Antwort der Zentrale")
        Else
            ' With length 0 the hex dump is empty. For an S88 read this shows "Error", because
            ' fewer than 3 bytes count as a failure.
            AntwortP50Xb(Empfang, 0)
            txtEmpfangenXb.Text = "Error: keine Antwort der Zentrale"
        End If
        Sendefach()
    End Sub

    ''' <summary>
    ''' Liest die Antwort auf das gesendete Fach; ist sie vollständig, wird sie ausgewertet und das
    ''' nächste Fach gesendet.
    ''' </summary>
    Private Sub tmrSendeFach_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSendeFach.Tick
        ' With no reply awaited, each tick tries to send the next queued slot, so the timer drives
        ' the queue.
        If Not EmpfangAktiv Then
            Sendefach()
            Exit Sub
        End If
        EmpfangLesen()
        If Not AntwortVollständig() Then Exit Sub
        ' The reply arrived in time, so the no-answer timeout is stopped before it can report a
        ' failure.
        tmrTimeOut_RS232.Enabled = False
        EmpfangAktiv = False
        Busy = False
        If P50Xa_Protokoll Then
            ' The length EmpfangZaehler - 1 leaves out the closing "]". For example, received
            ' "XY\r]" becomes the text "XY\r".
            AntwortP50Xa(System.Text.Encoding.Default.GetString(Empfang, 0, EmpfangZaehler - 1))
        Else
            AntwortP50Xb(Empfang, EmpfangZaehler)
        End If
        Sendefach()
    End Sub

    ''' <summary>
    ''' Sendet das nächste belegte Fach ab LeseIndexZähler. Die Antwort holt tmrSendeFach ab; bis
    ''' dahin bleibt Busy gesetzt und weitere Fächer warten.
    ''' </summary>
    Public Sub Sendefach()
        On Error GoTo Fehler
        ' Sendefach switches the timer on at every call, so replies get polled once anything has
        ' been sent.
        tmrSendeFach.Enabled = True
        ' Only one slot is in flight at a time. Later slots wait until the reply or the timeout
        ' clears Busy.
        If Busy Then Exit Sub
        ' Only a slot marked 1 at the read index is sent. An empty slot ends the attempt without
        ' moving the index.
        If SendefachStatus(LeseIndexZähler) <> 1 Then Exit Sub
        Dim Fach As Integer = LeseIndexZähler
        SendefachStatus(Fach) = 0
        ' The index wraps around the 301 slots: from 300 it goes back to 0.
        If LeseIndexZähler >= 300 Then LeseIndexZähler = 0 Else LeseIndexZähler = LeseIndexZähler + 1
        txtLeseindex.Text = LeseIndexZähler.ToString
        txtSchreibindex.Text = SchreibIndexZähler.ToString
        If Not Port.IsOpen Then
            ' Ohne Verbindung werden die Fächer verworfen.
            Sendefach()
            Exit Sub
        End If

        EmpfangZaehler = 0
        ' The protocol is chosen per slot from its command tag, so P50Xa and P50Xb slots can be
        ' queued mixed.
        P50Xa_Protokoll = (SendefachBefehl(Fach) = "P50Xa")
        If P50Xa_Protokoll Then
            ' Sendung keeps the last P50Xa command. AntwortP50Xa reads its first word to decide
            ' how to handle the reply.
            Sendung = SendefachDatenstring(Fach)
            ' Programmiermodus is reset when an "XPT " command is sent and set again when its
            ' reply is handled.
            If Sendung.StartsWith("XPT ") Then Programmiermodus = False
            Port.Write(Sendung)
        Else
            Dim Länge As Integer = SendefachP50XbLänge(Fach)
            For i As Integer = 0 To Länge - 1
                Sendedaten(i) = SendefachDatenarray(Fach, i)
            Next
            ' The byte at index 1 is kept. AntwortVollständig and AntwortP50Xb compare it with 152
            ' to recognise an S88 read.
            LetzterP50XbBefehl = Sendedaten(1)
            Port.Write(Sendedaten, 0, Länge)
        End If
        ' These three steps are skipped when Write fails. The slot is then already consumed and
        ' the queue waits for the next call.
        Busy = True
        EmpfangAktiv = True
        tmrTimeOut_RS232.Enabled = True
        Exit Sub
Fehler:
        txtEmpfangen.Text = "Error: " & Err.Description
    End Sub

    Private Sub EmpfangLesen()
        Dim Anzahl As Integer = Port.BytesToRead
        If Anzahl <= 0 Then Exit Sub
        ' Caps the read so Empfang never overflows. Surplus bytes stay in the port buffer.
        If EmpfangZaehler + Anzahl > Empfang.Length Then Anzahl = Empfang.Length - EmpfangZaehler
        EmpfangZaehler = EmpfangZaehler + Port.Read(Empfang, EmpfangZaehler, Anzahl)
    End Sub

    ''' <summary>
    ''' P50Xa: die Antwort endet mit "]". P50Xb: 0x98 (S88) antwortet mit drei Bytes, jeder andere
    ''' Befehl mit einem Statusbyte.
    ''' </summary>
    Private Function AntwortVollständig() As Boolean
        If EmpfangZaehler = 0 Then Return False
        If P50Xa_Protokoll Then Return Empfang(EmpfangZaehler - 1) = P50XaEnde
        ' An S88 read whose first byte is 0 needs three bytes in total. A nonzero first byte means
        ' the status byte alone is the whole reply.
        If LetzterP50XbBefehl = 152 And Empfang(0) = 0 Then Return EmpfangZaehler >= 3
        Return True
    End Function

    ''' <summary>
    ''' Direkter Befehl: P50Xa aus TextSenden, P50Xb aus den Bytes txtTestByte1..9 (ein leeres Feld
    ''' beendet den Befehl). Er geht wie jeder andere Befehl über das Sendefach.
    ''' </summary>
    Sub Senden()
        Dim Bytes() As TextBox = {txtTestByte1, txtTestByte2, txtTestByte3, txtTestByte4, txtTestByte5, txtTestByte6, txtTestByte7, txtTestByte8, txtTestByte9}
        Dim Länge As Integer = 0
        If Protokoll = "P50Xb" Then
            For Each t As TextBox In Bytes
                ' The first empty field ends the command. For example, "60" "98" "" "0A" sends
                ' only two bytes.
                If t.Text.Trim = "" Then Exit For
                Dim Wert As Integer
                ' Hex parsing reads "1F" as 31. A value above 255, such as "100" = 256, rejects
                ' the whole command, and nothing is queued.
                If Not Integer.TryParse(t.Text.Trim, Globalization.NumberStyles.HexNumber, Nothing, Wert) Or Wert > 255 Then
                    txtEmpfangenXb.Text = "Error: " & t.Text & " ist kein Hex- Byte"
                    Exit Sub
                End If
                ' Bytes are written straight into the current write slot. The slot only counts as
                ' queued once its status becomes 1 below.
                SendefachDatenarray(SchreibIndexZähler, Länge) = Wert
                Länge = Länge + 1
            Next
            If Länge = 0 Then Exit Sub
            SendefachP50XbLänge(SchreibIndexZähler) = Länge
            SendefachDatenstring(SchreibIndexZähler) = "gelöscht"
        Else
            ' The text is prefixed with "X" and closed with a carriage return. For example, "V"
            ' becomes "XV" plus CR, the same command InitRS232 sends.
            SendefachDatenstring(SchreibIndexZähler) = "X" & TextSenden & vbCr
        End If
        SendefachBefehl(SchreibIndexZähler) = Protokoll
        SendefachStatus(SchreibIndexZähler) = 1
        ' The write index wraps at 300 like the read index in Sendefach, so both walk the same
        ' ring of 301 slots.
        If SchreibIndexZähler >= 300 Then SchreibIndexZähler = 0 Else SchreibIndexZähler = SchreibIndexZähler + 1
        Sendefach()
    End Sub
#End Region

#Region "Antworten der Zentrale"
    Private Sub AntwortP50Xb(ByVal Daten() As Byte, ByVal Länge As Integer)
        Dim Text As String = ""
        For i As Integer = 0 To Länge - 1
            ' Every byte becomes two hex digits. For example, bytes 0, 128, 1 show as "00 80 01".
            Text = Text & Daten(i).ToString("X2") & " "
        Next
        txtEmpfangenXb.Text = Text.Trim
        If LetzterP50XbBefehl <> 152 Then Exit Sub
        Dim Lampen() As PictureBox = {picS88_1_1, picS88_1_2, picS88_1_3, picS88_1_4, picS88_1_5, picS88_1_6, picS88_1_7, picS88_1_8, picS88_1_9, picS88_1_10, picS88_1_11, picS88_1_12, picS88_1_13, picS88_1_14, picS88_1_15, picS88_1_16}
        ' For S88 reads, a short reply or a nonzero status byte shows "Error" and leaves the lamps
        ' unchanged.
        If Länge < 3 OrElse Daten(0) <> 0 Then
            LabelErgebnisS88Auslesen.Text = "Error"
            LabelErgebnisS88Auslesen.Visible = True
            Exit Sub
        End If
        ' Kontakt 1 ist Bit 7 des ersten Bytes, Kontakt 16 Bit 0 des zweiten.
        For i As Integer = 0 To 15
            ' With bytes 00 80 01, i = 0 tests Daten(1) And 128, which lights contact 1 red. i =
            ' 15 tests Daten(2) And 1, which lights contact 16 red. All other contacts show khaki.
            If (Daten(1 + i \ 8) And (128 >> (i Mod 8))) <> 0 Then Lampen(i).BackColor = Color.Red Else Lampen(i).BackColor = Color.Khaki
        Next
        LabelErgebnisS88Auslesen.Text = "Ok"
        LabelErgebnisS88Auslesen.Visible = True
    End Sub

    Private Sub AntwortP50Xa(ByVal Antwort As String)
        ' CR and LF both split lines and empty lines are dropped, so CRLF and the leading line
        ' breaks of a reply leave no blank entries.
        Dim Zeilen() As String = Antwort.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Dim Text As String = String.Join(vbCrLf, Zeilen)
        Dim ErsteZeile As String = ""
        If Zeilen.Length > 0 Then ErsteZeile = Zeilen(0).Trim
        ' LSet pads or cuts the first line to exactly five characters. So "Error: ..." and a bare
        ' "Error" both count as failures.
        Dim Fehler As Boolean = LSet(ErsteZeile, 5) = "Error"
        ' The reply is matched to the command in Sendung, not to anything in the reply. For
        ' example, "XSO 5" gives the parts "XSO" and "5".
        Dim Teile() As String = Sendung.Trim.Split(New Char() {" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
        txtEmpfangen.Text = Text

        ' Commands not listed here only get their text shown in txtEmpfangen.
        Select Case Teile(0).ToUpper
            Case "XV"
                SSVersionZentrale.Text = ErsteZeile
            Case "XY"
                If Not Fehler Then StatusAnzeigen(ErsteZeile)
            Case "XPT"
                Programmiermodus = True
                If Fehler Then ProgrammierFehler(ErsteZeile)
            Case "XPTRD"
                If Fehler Then
                    If Programmierindex = 500 Then txtDecoderWert.Text = ErsteZeile
                    ProgrammierFehler(ErsteZeile)
                Else
                    ' The first two characters of the first line are removed. The trimmed rest is
                    ' the value handed to CVAnzeigen.
                    CVAnzeigen(ErsteZeile.Substring(2).Trim)
                End If
                ' Programmierindex is reset after every read reply, so a late reply cannot land in
                ' the wrong field.
                Programmierindex = 0
            Case "XPTWD", "XPD"
                If Programmierindex = 503 Then
                    If Fehler Then LabelErgebnisDecoderReset.Text = ErsteZeile Else LabelErgebnisDecoderReset.Text = "Reset ausgeführt"
                    LabelErgebnisDecoderReset.Visible = True
                End If
                ' For indices 501 and 502, LokProgrammSchreibenErgebnis handles the reply,
                ' including errors. For any other index, only an error is reported, through the
                ' dialog.
                If Programmierindex = 501 Or Programmierindex = 502 Then
                    LokProgrammSchreibenErgebnis()
                ElseIf Fehler Then
                    ProgrammierFehler(ErsteZeile)
                End If
                Programmierindex = 0
            Case "XSO"
                If SOBefehlDireckt And Fehler Then txtEinzelSOLesen.Text = ErsteZeile
                ' Only a "XSO n" command with exactly one number stores the answer, under index n.
                ' The index is limited by SOBefehl's range 0..255.
                If Teile.Length = 2 And Not Fehler Then
                    SOBefehl(CInt(Teile(1))) = ErsteZeile
                    If SOBefehlDireckt Then
                        txtEinzelSOLesen.Text = ErsteZeile
                    Else
                        SOAnzeigen(CInt(Teile(1)))
                    End If
                End If
                ' The direct flag holds for one reply only. It is cleared whether or not the reply
                ' was stored.
                SOBefehlDireckt = False
            Case "XLOCDUMP"
                txtDatenEmpfang.Text = Text
                ' The list is rebuilt only when DatenLesen was set before the dump was requested.
                ' Otherwise the dump is just shown as text.
                If DatenLesen Then
                    myDatensätze.Clear()
                    For Each Zeile As String In Zeilen
                        Dim Felder() As String = Zeile.Split(","c)
                        ' Lines with fewer than four comma-separated fields are skipped. Each
                        ' valid line fills the Empf… variables just before NeuerDatensatz is
                        ' called.
                        If Felder.Length >= 4 Then
                            EmpfLokadresse = Felder(0).Trim
                            EmpfSpeedSteps = Felder(1).Trim
                            EmpfFormat = Felder(2).Trim
                            EmpfName = Felder(3).Trim
                            myDatensätze.NeuerDatensatz()
                        End If
                    Next
                    ' The flag is cleared, so a later dump does not replace the list unless it is
                    ' requested again.
                    DatenLesen = False
                    DatenAnzeigen()
                End If
            Case "XLOCADD", "XLOCCLEAR", "XLOCXMT"
                txtDatenEmpfang.Text = Text
        End Select
    End Sub

    Private Sub StatusAnzeigen(ByVal Status As String)
        ' All three buttons are reset first, so only the state named in the reply stays
        ' highlighted.
        btnTestGO.BackColor = SystemColors.Control
        btnTestStop.BackColor = SystemColors.Control
        btnTestHalt.BackColor = SystemColors.Control
        If Status.StartsWith("GO") Then btnTestGO.BackColor = Color.LightGreen
        If Status.StartsWith("STOP") Then btnTestStop.BackColor = Color.Red
        If Status.StartsWith("HALT") Then btnTestHalt.BackColor = Color.Orange
        ' A reply ending in "PT1" turns the indicator red. Any other ending resets it.
        If Status.EndsWith("PT1") Then picPT.BackColor = Color.Red Else picPT.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Legt einen gelesenen CV- Wert dort ab, wohin Programmierindex zeigt.
    ''' </summary>
    Private Sub CVAnzeigen(ByVal Wert As String)
        Select Case Programmierindex
            Case 1 : txtBasisadresse.Text = Wert
            Case 2 : txtStartspannung.Text = Wert
            Case 3 : txtBeschleunigung.Text = Wert
            Case 4 : txtBremsen.Text = Wert
            Case 5 : txtMaximalspannung.Text = Wert
            Case 6 : txtMittlereSpannung.Text = Wert
            Case 7 : txtVersionLok.Text = Wert
            Case 8 : txtHerstellerLok.Text = Wert
            ' CV 17 and CV 18 are kept as integers, not shown in a field. CInt needs the reply to
            ' be numeric.
            Case 17 : CV17Daten = CInt(Wert)
            Case 18 : CV18Daten = CInt(Wert)
            Case 29 : txtConfigDaten.Text = Wert
            Case 50 : txtKPLast.Text = Wert
            Case 51 : txtKILast.Text = Wert
            Case 52 : txtKDLast.Text = Wert
            ' Indices 67 to 94 map onto the fields txtFS1..txtFS28. For example, 67 - 66 = 1
            ' selects txtFS1 and 94 selects txtFS28.
            Case 67 To 94 : gbFahrstufen.Controls("txtFS" & (Programmierindex - 66).ToString).Text = Wert
            Case 500 : txtDecoderWert.Text = Wert
        End Select
    End Sub

    ''' <summary>
    ''' Yes (Abbrechen) bricht den Programmierlauf ab, No (Weiter) macht mit dem nächsten Wert weiter.
    ''' </summary>
    Private Sub ProgrammierFehler(ByVal Meldung As String)
        Dim Fehlerdialog As New frmProgrammierfehler
        Fehlerdialog.lblErrordiscription.Text = Meldung
        ' ShowDialog blocks until the user chooses. Yes sets the abort flag and queues the abort
        ' command, while No leaves the run going.
        If Fehlerdialog.ShowDialog(Me) = Windows.Forms.DialogResult.Yes Then
            ProgrammierAbbruch = True
            myBefehle.CmdProgrammierAbbruch()
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        Fehlerdialog.Dispose()
    End Sub
#End Region

#Region "Zentrale, Regler, Weiche, S88"
    Sub ReglerSenden()
        ' Every call sends the full state: address, speed, light, direction and F1–F4, taken from
        ' the shared regulator fields.
        myBefehle.CmdLok(nudTestLok.Value.ToString, nudTestSpeed.Value.ToString, ReglerLichtEin, ReglerRichtung, LokFunktion1, LokFunktion2, LokFunktion3, LokFunktion4)
    End Sub

    Private Sub tmrZyklus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrZyklus.Tick
        ' Speed changes are gathered into at most one command per tick, however often the value
        ' changed in between.
        If TestSpeedGeändert Then
            TestSpeedGeändert = False
            ReglerSenden()
        End If
    End Sub

    Private Sub tmrS88Lesen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrS88Lesen.Tick
        ' The poll is only queued when cyclic reading is on, the port is open and no reply is
        ' pending, so reads do not pile up in the send slots.
        If BtnZyklLesen And Port.IsOpen And Not Busy Then myBefehle.CmdS88ModulLesen(CStr(nudTestModulS88.Value))
    End Sub

    Private Sub btnReglerLicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerLicht.Click
        ' The light state toggles between "0" and "1" and the image follows it. The new state is
        ' sent right away.
        If ReglerLichtEin = "0" Then
            ReglerLichtEin = "1"
            btnReglerLicht.Image = My.Resources.licht_an
        Else
            ReglerLichtEin = "0"
            btnReglerLicht.Image = My.Resources.licht_aus
        End If
        ReglerSenden()
    End Sub

    Private Sub btnReglerVorwärts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerVorwärts.Click
        ReglerRichtung = "1"
        btnReglerVorwärts.BackColor = Color.PaleGreen
        btnReglerRückwärts.BackColor = SystemColors.Control
        ReglerSenden()
    End Sub

    Private Sub btnReglerRückwärts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerRückwärts.Click
        ReglerRichtung = "0"
        btnReglerRückwärts.BackColor = Color.PaleGreen
        btnReglerVorwärts.BackColor = SystemColors.Control
        ReglerSenden()
    End Sub

    Private Sub btnReglerF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReglerF4.Click
        ' The button colour doubles as the F4 state: transparent means off.
        If btnReglerF4.BackColor = Color.Transparent Then
            btnReglerF4.BackColor = Color.PaleGreen
            LokFunktion4 = "1"
        Else
            btnReglerF4.BackColor = Color.Transparent
            LokFunktion4 = "0"
        End If
        ' F1–F4 are sent from the shared fields, with the four further values fixed at "0".
        myBefehle.CmdFunktionen(nudTestLok.Value.ToString, LokFunktion1, LokFunktion2, LokFunktion3, LokFunktion4, "0", "0", "0", "0")
    End Sub

    Private Sub btnNeuStarten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeuStarten.Click
        myBefehle.CmdNeuStart()
    End Sub
#End Region

#Region "Lokdatenbank"
    Private Sub DatenAnzeigen()
        lvwDaten.Items.Clear()
        ' The list is rebuilt in the order of myDatensätze. List view indices therefore match the
        ' collection indices used by Bearbeiten and Löschen.
        For Each dato As clsDatensatz In myDatensätze
            lvwDaten.Items.Add(New ListViewItem(New String() {dato.Lokadresse, dato.SpeedSteps, dato.Format, dato.Name}))
        Next
    End Sub

    Sub DatenbankSenden()
        For Each dato As clsDatensatz In myDatensätze
            ' Each record becomes its own command, so a large list fills that many send slots.
            myBefehle.CmdDBSchreiben(dato.Lokadresse, dato.SpeedSteps, dato.Format, dato.Name)
        Next
    End Sub

    Private Sub tsmLokdatenbankNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLokdatenbankNeu.Click
        If myDatensätze.NeuerDatensatz() Then DatenAnzeigen()
    End Sub

    Private Sub tsmLokdatenbankBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLokdatenbankBearbeiten.Click
        If lvwDaten.SelectedIndices.Count = 0 Then Exit Sub
        ' The list is refreshed only when DatenBearbeiten returns True.
        If myDatensätze.DatenBearbeiten(myDatensätze(lvwDaten.SelectedIndices(0))) Then DatenAnzeigen()
    End Sub

    Private Sub tsmLokdatenbankLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLokdatenbankLöschen.Click
        If lvwDaten.SelectedIndices.Count = 0 Then Exit Sub
        myDatensätze.RemoveAt(lvwDaten.SelectedIndices(0))
        DatenAnzeigen()
    End Sub

    Private Sub tsmDatenlisteLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDatenlisteLaden.Click
        Dim Dateiname As String = DateiWählen(New OpenFileDialog, "Datenliste (*.xml)|*.xml")
        If Dateiname = "" Then Exit Sub
        ' The loaded list replaces the current one as a whole.
        myDatensätze = clsDaten.XmlDeserialize(Dateiname)
        DatenAnzeigen()
    End Sub

    Private Sub tsmDatenlisteSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDatenlisteSpeichern.Click
        Dim Dateiname As String = DateiWählen(New SaveFileDialog, "Datenliste (*.xml)|*.xml")
        If Dateiname <> "" Then myDatensätze.XMLSerialize(Dateiname)
    End Sub

    Private Function DateiWählen(ByVal Dialog As FileDialog, ByVal Filter As String) As String
        ' Using disposes the dialog on both paths. An empty string tells the callers the dialog
        ' was cancelled.
        Using Dialog
            Dialog.Filter = Filter
            If Dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then Return Dialog.FileName
        End Using
        Return ""
    End Function
#End Region

#Region "Lokdecoderdaten"
    Private Sub LokDatenAnzeigen()
        lvwLokdaten.Items.Clear()
        For Each ldato As clsDecoderXML_Daten In myLokDatensätze
            lvwLokdaten.Items.Add(New ListViewItem(New String() {ldato.Basisadresse, ldato.Lokname}))
        Next
    End Sub

    Private Sub btnDecoderListeAblegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecoderListeAblegen.Click
        EmpfBasisadresse = txtBasisadresse.Text
        EmpfLokname = txtDecoderName.Text
        EmpfStartspannung = txtStartspannung.Text
        EmpfBeschleunigungsrate = txtBeschleunigung.Text
        EmpfBremsrate = txtBremsen.Text
        EmpfMaximalspannung = txtMaximalspannung.Text
        EmpfMittlerespannung = txtMittlereSpannung.Text
        EmpfConfigDaten = txtConfigDaten.Text
        EmpfKPLastregelparameter = txtKPLast.Text
        EmpfKILastregelparameter = txtKILast.Text
        EmpfKDLastregelparameter = txtKDLast.Text
        EmpfVersionLokdecoder = txtVersionLok.Text
        EmpfLokdecoderHersteller = txtHerstellerLok.Text
        For i As Integer = 1 To 28
            ' CallByName sets the properties EmpfFahrstufe1..28 on this form by name. Each value
            ' comes from the matching txtFS field.
            CallByName(Me, "EmpfFahrstufe" & i.ToString, CallType.Let, gbFahrstufen.Controls("txtFS" & i.ToString).Text)
        Next
        ' LokDatenLesen is True only for the duration of this NeuerLokDatensatz call.
        LokDatenLesen = True
        myLokDatensätze.NeuerLokDatensatz()
        LokDatenLesen = False
        LokDatenAnzeigen()
    End Sub

    ''' <summary>
    ''' Übernimmt den gewählten Datensatz in die Schreibfelder beider Reiter.
    ''' </summary>
    Private Sub lvwLokdaten_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwLokdaten.SelectedIndexChanged
        ' A value that cannot be converted, or that lies outside a NumericUpDown's range, only
        ' skips its own line. The remaining fields are still filled.
        On Error Resume Next
        If lvwLokdaten.SelectedIndices.Count = 0 Then Exit Sub
        Dim ldato As clsDecoderXML_Daten = myLokDatensätze(lvwLokdaten.SelectedIndices(0))
        txtDecoderName.Text = ldato.Lokname
        txtDecoderNameGeschwindigkeit.Text = ldato.Lokname
        nudBasisadresse.Value = CDec(ldato.Basisadresse)
        nudStartspannung.Value = CDec(ldato.Startspannung)
        nudBeschleunigung.Value = CDec(ldato.Beschleunigungsrate)
        nudBremsen.Value = CDec(ldato.Bremsrate)
        nudMaximalspannung.Value = CDec(ldato.Maximalspannung)
        nudMittlereSpannung.Value = CDec(ldato.MittlereSpannung)
        nudConfigDaten.Value = CDec(ldato.ConfigDaten)
        nudKPLast.Value = CDec(ldato.KPLastregelparameter)
        nudKILast.Value = CDec(ldato.KILastregelparameter)
        nudKDLast.Value = CDec(ldato.KDLastregelparameter)
        For i As Integer = 1 To 28
            ' Each speed step value is read by name from the record's Fahrstufe1..28 and written
            ' to the matching nudFS control.
            CType(gbFahrstufen.Controls("nudFS" & i.ToString), NumericUpDown).Value = CDec(CallByName(ldato, "Fahrstufe" & i.ToString, CallType.Get))
        Next
    End Sub

    Private Sub tsmLokdecoderNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLokdecoderNeu.Click
        If myLokDatensätze.NeuerLokDatensatz() Then LokDatenAnzeigen()
    End Sub

    Private Sub LokdecoderBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LokdecoderBearbeiten.Click
        If lvwLokdaten.SelectedIndices.Count = 0 Then Exit Sub
        If myLokDatensätze.LokDatenBearbeiten(myLokDatensätze(lvwLokdaten.SelectedIndices(0))) Then LokDatenAnzeigen()
    End Sub

    Private Sub tsmLokdecoderLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLokdecoderLöschen.Click
        If lvwLokdaten.SelectedIndices.Count = 0 Then Exit Sub
        ' The index is taken from the list view, which LokDatenAnzeigen fills in collection order,
        ' so it removes the shown record.
        myLokDatensätze.RemoveAt(lvwLokdaten.SelectedIndices(0))
        LokDatenAnzeigen()
    End Sub

    Private Sub tsmDecoderlisteLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDecoderlisteLaden.Click
        Dim Dateiname As String = DateiWählen(New OpenFileDialog, "Decoderliste (*.xml)|*.xml")
        If Dateiname = "" Then Exit Sub
        myLokDatensätze = clsLokDaten.XmlLokDeserialize(Dateiname)
        LokDatenAnzeigen()
    End Sub

    Private Sub tsmDecoderlisteSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDecoderlisteSpeichern.Click
        Dim Dateiname As String = DateiWählen(New SaveFileDialog, "Decoderliste (*.xml)|*.xml")
        If Dateiname <> "" Then myLokDatensätze.XMLLokSerialize(Dateiname)
    End Sub

    ''' <summary>
    ''' Zeigt an, ob auf dem Hauptgleis (PoM, mit Lokadresse) oder dem Programmiergleis programmiert wird.
    ''' </summary>
    Sub AktualisierungSettingsGleis()
        ' A True setting means main track (Hauptgleis). Only then are the PoM address controls
        ' shown and enabled.
        PTGleis = My.Settings.Gleistyp
        If PTGleis Then LabelPOM.Text = "Hauptgleis" Else LabelPOM.Text = "Programmiergleis"
        LabelPOM1.Text = LabelPOM.Text
        numLokAdressePoM.Visible = PTGleis
        lblLokadressePoM.Visible = PTGleis
        numLokAdressePoM.Enabled = PTGleis
        ' Die Länge des Loknamens folgt der Option wie in frmNeuerDatensatz.
        If My.Settings.MultiMausKompatibel Then txtEinzelLokName.MaxLength = 5 Else txtEinzelLokName.MaxLength = 10
    End Sub
#End Region

End Class
