' Each method queues one command for a serial command station in a ring of send slots held by
' frmHaupt, then calls frmHaupt.Sendefach. A call fills the slot at SchreibIndexZähler, sets its
' status to 1 and moves the index on, wrapping after slot 300. Most commands are "P50Xa" slots,
' which carry a text line ending in a carriage return. CmdS88ModulLesen and CmdProgrammierAbbruch
' queue "P50Xb" slots instead, which carry a byte count and bytes in SendefachDatenarray. No
' method assigns its Integer result, so callers always get 0.
Option Explicit On
Option Strict Off

''' <summary>
''' Holds no state of its own, so every instance writes into the same frmHaupt arrays and shares one
''' write index.
''' </summary>
Public Class clsBefehle
    ''' <summary>
    ''' Only CmdDBLesen and CmdEinzellSchreiben check whether the port is open; this method and the
    ''' others queue their slot either way.
    ''' </summary>
    Function CmdLok(ByVal Lokadresse As String, ByVal Speed As String, ByVal Licht As String, ByVal Dir As String, ByVal F1 As String, ByVal F2 As String, ByVal F3 As String, ByVal F4 As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        ' Parameters are inserted unchanged and the string ends with a carriage return (vbCr).
        ' For example, CmdLok("3", "10", "1", "1", "0", "0", "0", "0") gives "XL 3 10 1 1 0 0
        ' 0 0".
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XL " & Lokadresse & " " & Speed & " " & Licht & " " & Dir & " " & F1 & " " & F2 & " " & F3 & " " & F4 & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        ' Slots 0 through 300 are used, so there are 301 in all. Index 299 moves to 300, and 300
        ' wraps back to 0. All slot fields are written before the index moves on. The same wrap
        ' block recurs in every method below.
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        ' Sendefach runs only after the slot is complete and the index has moved on, so the new
        ' slot is already marked with status 1 when it is called.
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' Builds the text "XF", then the address and eight function values, with single spaces between
    ''' them. For address 5 and all values "0", the result is "XF 5 0 0 0 0 0 0 0 0" plus a carriage
    ''' return.
    ''' </summary>
    Function CmdFunktionen(ByVal Lokadresse As String, ByVal F1 As String, ByVal F2 As String, ByVal F3 As String, ByVal F4 As String, ByVal F5 As String, ByVal F6 As String, ByVal F7 As String, ByVal F8 As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XF " & Lokadresse & " " & F1 & " " & F2 & " " & F3 & " " & F4 & " " & F5 & " " & F6 & " " & F7 & " " & F8 & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' For example, Adresse "12", Richtung "1" and Status "1" give "XT 12 1 1" followed by a
    ''' carriage return.
    ''' </summary>
    Function CmdWeiche(ByVal Adresse As String, ByVal Richtung As String, ByVal Status As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XT " & Adresse & " " & Richtung & " " & Status & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' CmdStop, CmdGo and CmdHalt differ only in their fixed text: "XSTOP", "XGO" and "XHALT".
    ''' </summary>
    Function CmdStop() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XSTOP" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdGo() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XGO" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdHalt() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XHALT" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' The name is inserted as it is, so a name that contains spaces adds extra space-separated
    ''' fields to the line.
    ''' </summary>
    Function CmdDBSchreiben(ByVal Lokadresse As String, ByVal SpeedSteps As String, ByVal Format As String, ByVal Name As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XLOCADD " & Lokadresse & " " & SpeedSteps & " " & Format & " " & Name & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdLocClear() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XLOCCLEAR" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdMultimouse() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XLOCXMT" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' Exits before touching any slot when the port is closed, so DatenLesen stays unchanged in
    ''' that case.
    ''' </summary>
    Function CmdDBLesen() As Integer
        If frmHaupt.Port.IsOpen = False Then Exit Function
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        ' DatenLesen is set to True before the dump command is queued and sent, so the flag is
        ' already set by the time Sendefach runs.
        frmHaupt.DatenLesen = True
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XLOCDUMP" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdEinzellSchreiben() As Integer
        If frmHaupt.Port.IsOpen = False Then Exit Function
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        ' Takes its values from the single-loco controls on frmHaupt rather than from parameters.
        ' Unlike CmdDBSchreiben, it puts a space after the name before the carriage return.
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XLOCADD " & frmHaupt.nudEinzelLokAdresse.Value.ToString & " " & frmHaupt.cbEinzelSpeedSteps.Text & " " & frmHaupt.cbEinzelFormatLok.Text & " " & frmHaupt.txtEinzelLokName.Text & " " & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdS88ModulLesen(ByVal ModulNummer As String) As Integer
        ' Any run-time error, such as a non-numeric ModulNummer, jumps to L0 and returns without
        ' queueing anything.
        On Error GoTo L0
        ' With Option Strict Off, the string is compared as a number. "0" and "129" leave without
        ' queueing, while "abc" fails to convert and reaches L0 through the error handler.
        If ModulNummer < 1 Or ModulNummer > 128 Then Exit Function
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xb"
        ' The byte count of 3 matches the three entries written to columns 0 to 2 of
        ' SendefachDatenarray.
        frmHaupt.SendefachP50XbLänge(frmHaupt.SchreibIndexZähler) = 3
        frmHaupt.SendefachDatenarray(frmHaupt.SchreibIndexZähler, 0) = 88
        frmHaupt.SendefachDatenarray(frmHaupt.SchreibIndexZähler, 1) = 152
        ' CByte converts the module number. With the range check above, only values from 1 to 128
        ' get here; a fraction such as "2.5" is rounded by CByte.
        frmHaupt.SendefachDatenarray(frmHaupt.SchreibIndexZähler, 2) = CByte(ModulNummer)
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        ' Slots are reused after the wrap, so this fixed text replaces whatever text an earlier
        ' command left in the slot.
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "gelöscht"
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
L0:
    End Function

    ''' <summary>
    ''' Any error here also jumps to L0 and is dropped without a message.
    ''' </summary>
    Function CmdProgrammierAbbruch() As Integer
        On Error GoTo L0
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xb"
        ' Two bytes are written, columns 0 and 1. This method does not set SendefachDatenstring,
        ' so the slot keeps any text left from its earlier use.
        frmHaupt.SendefachP50XbLänge(frmHaupt.SchreibIndexZähler) = 2
        frmHaupt.SendefachDatenarray(frmHaupt.SchreibIndexZähler, 0) = 88
        frmHaupt.SendefachDatenarray(frmHaupt.SchreibIndexZähler, 1) = 254
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
L0:
    End Function

    ''' <summary>
    ''' CmdProgrammiermodusEin and CmdProgrammiermodusAus send the same "XPT" command, with the
    ''' argument 1 or 0.
    ''' </summary>
    Function CmdProgrammiermodusEin() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XPT 1" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdProgrammiermodusAus() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XPT 0" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' The CV number is passed on without any check, so an empty CV gives "XPTRD " followed by a
    ''' carriage return.
    ''' </summary>
    Function CmdCVLesen(ByVal CV As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XPTRD " & CV & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdCVSchreiben(ByVal CV As String, ByVal Wert As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        ' The Gleistyp setting chooses between two command formats. True gives "XPD", which also
        ' carries the loco address from numLokAdressePoM. False gives "XPTWD", which carries only
        ' the CV and its value.
        If My.Settings.Gleistyp = True Then
            ' Fields here are separated by a comma and a space. For address 3, CV "29" and Wert
            ' "6", the line is "XPD 3, 29, 6".
            frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XPD " & frmHaupt.numLokAdressePoM.Value.ToString & ", " & CV & ", " & Wert & vbCr
        Else
            ' Fields here are separated only by spaces. CV "29" and Wert "6" give "XPTWD 29 6".
            frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XPTWD " & CV & " " & Wert & vbCr
        End If
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' CmdStatusabfrage and CmdVersion send the fixed texts "XY" and "XV"; any reply is handled
    ''' outside this class.
    ''' </summary>
    Function CmdStatusabfrage() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XY" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdVersion() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XV" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' The read form of XSO takes one argument. CmdSOSchreiben uses the same command word with a
    ''' second argument, so SO "1" gives "XSO 1" here and "XSO 1 5" there for Wert "5".
    ''' </summary>
    Function CmdSOLesen(ByVal SO As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XSO " & SO & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    Function CmdSOSchreiben(ByVal SO As String, ByVal Wert As String) As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "XSO " & SO & " " & Wert & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function

    ''' <summary>
    ''' Queues the fixed text "X@@" through the same slot and wrap path as the other text commands.
    ''' </summary>
    Function CmdNeuStart() As Integer
        frmHaupt.SendefachBefehl(frmHaupt.SchreibIndexZähler) = "P50Xa"
        frmHaupt.SendefachDatenstring(frmHaupt.SchreibIndexZähler) = "X@@" & vbCr
        frmHaupt.SendefachStatus(frmHaupt.SchreibIndexZähler) = 1
        If frmHaupt.SchreibIndexZähler >= 300 Then
            frmHaupt.SchreibIndexZähler = 0
        Else
            frmHaupt.SchreibIndexZähler = frmHaupt.SchreibIndexZähler + 1
        End If
        frmHaupt.Sendefach()
    End Function
End Class
