' Stand-in for the PrireNor command station (a device): a console program at the far end of the
' serial line. socat links a pty as /dev/ttyUSB0 and runs this program with the line on its
' standard input and output; each command it receives is logged to standard error.
'
' The station's dialect (galvoMex reads exactly this):
'   P50Xa: "X" + text + CR. Every answer is one or more lines, each ending in CR, and then the
'   prompt "]". A good answer begins with "Ok", a failed one with "Error".
'     XV                       -> "PrireNor V<version>"
'     XY                       -> "<GO|STOP|HALT> PT<0|1>"  (power state, programming track mode)
'     XGO, XSTOP, XHALT        -> "Ok"
'     XL a s l d f1 f2 f3 f4   -> "Ok"  (loco a: speed s, light l, direction d (1 = forward), F1-F4)
'     XF a f1 .. f8            -> "Ok"  (functions F1-F8 of loco a)
'     XL a                     -> "Lok a: Fahrstufe s, Licht l, Richtung d, F1-F8 ffffffff"
'     XT a r s                 -> "Ok"  (turnout a: direction r, status s)
'     XT a                     -> "Weiche a: Richtung r, Status s"
'     XLOCADD a st fmt name    -> "Ok"  (a record of the loco database; a used address is replaced)
'     XLOCCLEAR                -> "Ok"  (database emptied)
'     XLOCDUMP                 -> one line a record: "a, st, fmt, name"
'     XLOCXMT                  -> "Ok"  (database sent to a multiMAUS)
'     XPT 1|0                  -> "Ok"  (programming track mode on/off)
'     XPTRD cv                 -> "Ok <value>" | "Error: ..."   (programming track decoder)
'     XPTWD cv v               -> "Ok" | "Error: ..."   (CV 8 = 8 resets the decoder)
'     XPD a, cv, v             -> "Ok" | "Error: ..."   (programming on the main, loco a)
'     XSO n                    -> "<value>" | "Error: ..."
'     XSO n v                  -> "Ok" | "Error: ..."
'       (SO 3 is the station's serial number)
'     X@@                      -> "Ok"  (restart; the SO table is kept)
'     anything else            -> "Error: unbekannter Befehl"
'   P50Xb: 0x58, command byte (>= 0x80), data. 0x98 m (S88 module m) -> 0x00, contacts 1-8,
'   contacts 9-16 (contact 1 = bit 7); 0xFE (programming abort) -> 0x00; any other -> 0x01.
'   S88 contacts come from a text file, one line a module: "m: contact contact ...".
'
' With "bootloader m644p|m32" it answers avrdude's AVR109 protocol instead and keeps the flash
' and EEPROM that are written.
Imports System.IO
Imports System.Text

Module Station
    Private Eingang As Stream
    Private Ausgang As Stream
    Private S88Datei As String = "s88.txt"

    Private Zustand As String = "STOP"
    Private PT As Integer = 0
    Private Loks As New Dictionary(Of Integer, String())
    Private Weichen As New Dictionary(Of Integer, String)
    Private Datenbank As New SortedDictionary(Of Integer, String)
    Private SO As New Dictionary(Of Integer, Integer)
    Private Decoder As Dictionary(Of Integer, Integer) = NeuerDecoder()
    Private Hauptgleis As New Dictionary(Of Integer, Dictionary(Of Integer, Integer))

    Function Main(ByVal Args() As String) As Integer
        Eingang = Console.OpenStandardInput()
        Ausgang = Console.OpenStandardOutput()
        If Args.Length >= 2 AndAlso Args(0) = "bootloader" Then
            Bootloader(Args(1))
            Return 0
        End If
        If Args.Length >= 1 Then S88Datei = Args(0)
        Dim Werte() As Integer = {1, 3, 2, 3, 3, 17, 5, 102, 6, 0, 7, 1, 9, 2, 10, 0, 11, 0, 12, 0, 13, 2, 14, 20, 15, 0, 16, 0, 17, 0, _
                                  18, 15, 19, 5, 20, 2, 21, 2, 22, 2, 24, 1, 25, 0, 26, 0, 29, 0, 30, 4, 31, 0, 32, 16, 34, 20, 35, 40, 36, 0, 37, 10}
        For i As Integer = 0 To Werte.Length - 1 Step 2
            SO(Werte(i)) = Werte(i + 1)
        Next
        Log("Zentrale bereit, S88 aus " & Path.GetFullPath(S88Datei))
        Do
            Dim b As Integer = Eingang.ReadByte()
            If b < 0 Then Exit Do
            If b <> 88 Then Continue Do
            Dim c As Integer = Eingang.ReadByte()
            If c < 0 Then Exit Do
            If c >= 128 Then
                P50Xb(c)
            Else
                Dim Zeile As New StringBuilder("X")
                Do While c >= 0 And c <> 13
                    Zeile.Append(Chr(c))
                    c = Eingang.ReadByte()
                Loop
                Dim Antwort As String = P50Xa(Zeile.ToString)
                Log(Zeile.ToString & " -> " & Antwort.Replace(vbCr, " | "))
                Senden(Encoding.Default.GetBytes(Antwort & vbCr & "]"))
            End If
        Loop
        Return 0
    End Function

    Private Sub Log(ByVal Text As String)
        Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & Text)
        Console.Error.Flush()
    End Sub

    Private Sub Senden(ByVal Daten() As Byte)
        Ausgang.Write(Daten, 0, Daten.Length)
        Ausgang.Flush()
    End Sub

    Private Function NeuerDecoder() As Dictionary(Of Integer, Integer)
        Dim cv As New Dictionary(Of Integer, Integer)
        Dim Werte() As Integer = {1, 3, 2, 5, 3, 10, 4, 8, 5, 200, 6, 100, 7, 42, 8, 13, 17, 192, 18, 3, 29, 6, 50, 32, 51, 24, 52, 16}
        For i As Integer = 0 To Werte.Length - 1 Step 2
            cv(Werte(i)) = Werte(i + 1)
        Next
        For i As Integer = 67 To 94
            cv(i) = (i - 66) * 9
        Next
        Return cv
    End Function

    Private Function P50Xa(ByVal Befehl As String) As String
        Dim t() As String = Befehl.Split(New Char() {" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
        Dim Zahl As Func(Of Integer, Integer) = Function(i) CInt(t(i))
        Try
            Select Case t(0).ToUpper
                Case "XV" : Return "PrireNor V2.1"
                Case "XY" : Return Zustand & " PT" & PT.ToString
                Case "XGO", "XSTOP", "XHALT"
                    Zustand = t(0).Substring(1).ToUpper
                    Return "Ok"
                Case "XL", "XF"
                    If Not Loks.ContainsKey(Zahl(1)) Then Loks(Zahl(1)) = New String() {"0", "0", "1", "0", "0", "0", "0", "0", "0", "0", "0"}
                    Dim Lok() As String = Loks(Zahl(1))
                    If t(0).ToUpper = "XL" And t.Length >= 9 Then Array.Copy(t, 2, Lok, 0, 7)
                    If t(0).ToUpper = "XF" And t.Length >= 10 Then Array.Copy(t, 2, Lok, 3, 8)
                    Dim LokZustand As String = "Lok " & t(1) & ": Fahrstufe " & Lok(0) & ", Licht " & Lok(1) & ", Richtung " & Lok(2) & ", F1-F8 " & String.Join("", Lok, 3, 8)
                    If t.Length = 2 Then Return LokZustand
                    Log(LokZustand)
                    Return "Ok"
                Case "XT"
                    If t.Length = 2 Then Return "Weiche " & t(1) & ": " & If(Weichen.ContainsKey(Zahl(1)), Weichen(Zahl(1)), "unbekannt")
                    Weichen(Zahl(1)) = "Richtung " & t(2) & ", Status " & t(3)
                    Log("Weiche " & t(1) & ": " & Weichen(Zahl(1)))
                    Return "Ok"
                Case "XLOCADD"
                    Datenbank(Zahl(1)) = t(1) & ", " & t(2) & ", " & t(3) & ", " & String.Join(" ", t, 4, t.Length - 4)
                    Return "Ok"
                Case "XLOCCLEAR"
                    Datenbank.Clear()
                    Return "Ok"
                Case "XLOCDUMP"
                    If Datenbank.Count = 0 Then Return "Ok, keine Loks"
                    Return String.Join(vbCr, Datenbank.Values)
                Case "XLOCXMT"
                    Log("Lokdatenbank an multiMAUS: " & String.Join(" / ", Datenbank.Values))
                    Return "Ok"
                Case "XPT"
                    PT = Zahl(1)
                    Return "Ok"
                Case "XPTRD"
                    If PT = 0 Then Return "Error: Programmiergleis aus"
                    If Not Decoder.ContainsKey(Zahl(1)) Then Return "Error: CV " & t(1) & " nicht vorhanden"
                    Return "Ok " & Decoder(Zahl(1)).ToString
                Case "XPTWD"
                    If PT = 0 Then Return "Error: Programmiergleis aus"
                    Return CVSchreiben(Decoder, Zahl(1), Zahl(2))
                Case "XPD"
                    If Not Hauptgleis.ContainsKey(Zahl(1)) Then Hauptgleis(Zahl(1)) = NeuerDecoder()
                    Return CVSchreiben(Hauptgleis(Zahl(1)), Zahl(2), Zahl(3))
                Case "XSO"
                    If Not SO.ContainsKey(Zahl(1)) Then Return "Error: SO " & t(1) & " nicht vorhanden"
                    If t.Length = 2 Then Return SO(Zahl(1)).ToString
                    If Zahl(2) < 0 Or Zahl(2) > 255 Then Return "Error: Wert ausserhalb 0 .. 255"
                    SO(Zahl(1)) = Zahl(2)
                    Return "Ok"
                Case "X@@"
                    Zustand = "STOP"
                    PT = 0
                    Return "Ok"
            End Select
        Catch ex As Exception
            Return "Error: " & ex.Message
        End Try
        Return "Error: unbekannter Befehl"
    End Function

    Private Function CVSchreiben(ByVal cv As Dictionary(Of Integer, Integer), ByVal Nummer As Integer, ByVal Wert As Integer) As String
        If Not cv.ContainsKey(Nummer) Then Return "Error: CV " & Nummer.ToString & " nicht vorhanden"
        If Wert < 0 Or Wert > 255 Then Return "Error: Wert ausserhalb 0 .. 255"
        If Nummer = 8 Then
            If Wert <> 8 Then Return "Error: CV 8 nur lesbar"
            Dim Werk As Dictionary(Of Integer, Integer) = NeuerDecoder()
            cv.Clear()
            For Each k As KeyValuePair(Of Integer, Integer) In Werk
                cv(k.Key) = k.Value
            Next
            Return "Ok"
        End If
        cv(Nummer) = Wert
        Return "Ok"
    End Function

    Private Sub P50Xb(ByVal Befehl As Integer)
        If Befehl = &H98 Then
            Dim Modul As Integer = Eingang.ReadByte()
            Dim Kontakte As Integer = 0
            If File.Exists(S88Datei) Then
                For Each Zeile As String In File.ReadAllLines(S88Datei)
                    Dim Teile() As String = Zeile.Split(":"c)
                    If Teile.Length = 2 AndAlso Val(Teile(0)) = Modul Then
                        For Each k As String In Teile(1).Split(New Char() {" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
                            If Val(k) >= 1 And Val(k) <= 16 Then Kontakte = Kontakte Or (&H8000 >> CInt(Val(k) - 1))
                        Next
                    End If
                Next
            End If
            Log("P50Xb S88 Modul " & Modul.ToString & " -> " & Convert.ToString(Kontakte, 2).PadLeft(16, "0"c))
            Senden(New Byte() {0, CByte(Kontakte >> 8), CByte(Kontakte And 255)})
        ElseIf Befehl = &HFE Then
            Log("P50Xb Programmierabbruch")
            PT = 0
            Senden(New Byte() {0})
        Else
            Log("P50Xb unbekannter Befehl " & Befehl.ToString("X2"))
            Senden(New Byte() {1})
        End If
    End Sub

    ''' <summary>
    ''' AVR109 bootloader: the commands avrdude's avr109 programmer sends, answered from a flash and
    ''' an EEPROM image kept in memory.
    ''' </summary>
    Private Sub Bootloader(ByVal Teil As String)
        Dim Signatur() As Byte
        Dim Flash(), Eeprom() As Byte
        If Teil = "m32" Then
            Signatur = New Byte() {&H2, &H95, &H1E}
            ReDim Flash(32767) : ReDim Eeprom(1023)
        Else
            Signatur = New Byte() {&HA, &H96, &H1E}
            ReDim Flash(65535) : ReDim Eeprom(2047)
        End If
        For i As Integer = 0 To Flash.Length - 1 : Flash(i) = 255 : Next
        For i As Integer = 0 To Eeprom.Length - 1 : Eeprom(i) = 255 : Next
        Dim Adresse As Integer = 0
        Dim Lesen As Func(Of Integer) = Function() Eingang.ReadByte()
        Log("Bootloader " & Teil & " bereit")
        Do
            Dim c As Integer = Lesen()
            If c < 0 Then Exit Do
            Select Case Chr(c)
                Case "S"c : Senden(Encoding.ASCII.GetBytes("AVRBOOT"))
                Case "V"c : Senden(Encoding.ASCII.GetBytes("10"))
                Case "v"c : Senden(Encoding.ASCII.GetBytes("?"))
                Case "p"c : Senden(Encoding.ASCII.GetBytes("S"))
                Case "a"c : Senden(Encoding.ASCII.GetBytes("Y"))
                Case "b"c : Senden(New Byte() {89, 1, 0})
                Case "t"c : Senden(New Byte() {&H74, 0})
                Case "s"c : Senden(Signatur)
                Case "F"c, "N"c, "Q"c, "r"c : Senden(New Byte() {&HFF})
                Case "T"c
                    Lesen()
                    Senden(New Byte() {13})
                Case "P"c, "L"c, "E"c
                    Log("Bootloader " & Chr(c))
                    Senden(New Byte() {13})
                Case "e"c
                    For i As Integer = 0 To Flash.Length - 1 : Flash(i) = 255 : Next
                    Log("Flash gelöscht")
                    Senden(New Byte() {13})
                Case "A"c
                    Adresse = Lesen() * 256 + Lesen()
                    Senden(New Byte() {13})
                Case "B"c, "g"c
                    Dim Länge As Integer = Lesen() * 256 + Lesen()
                    Dim Speicher As Byte() = If(Chr(Lesen()) = "F"c, Flash, Eeprom)
                    Dim Start As Integer = If(Speicher Is Flash, Adresse * 2, Adresse)
                    If c = Asc("B"c) Then
                        For i As Integer = 0 To Länge - 1
                            Speicher(Start + i) = CByte(Lesen())
                        Next
                        Log(If(Speicher Is Flash, "Flash", "EEPROM") & " geschrieben: " & Länge.ToString & " Bytes ab " & Start.ToString)
                        Senden(New Byte() {13})
                    Else
                        Dim Daten(Länge - 1) As Byte
                        Array.Copy(Speicher, Start, Daten, 0, Länge)
                        Senden(Daten)
                    End If
                    Adresse = Adresse + If(Speicher Is Flash, Länge \ 2, Länge)
                Case Else : Senden(Encoding.ASCII.GetBytes("?"))
            End Select
        Loop
    End Sub
End Module
