''' <summary>
''' Tests the locomotive database: the dialog for new and edited entries with its input checks, the
''' list's XML round trip, and transfer of the list to and from the station. Erfassen arms
''' DialogBedienen before clicking the menu item, because the modal dialog blocks the click until
''' the timer-driven handler has dealt with it. ListeLeeren and Zeilen clear the list view and
''' flatten it into one string, so results can be compared as text.
''' </summary>
Public Class LokdatenbankTests

    ''' <summary>
    ''' Fills in the address, 28 speed steps and the name, and presses OK. Pruefung then runs
    ''' against the same dialog, which stays open when OK is refused.
    ''' </summary>
    Private Sub Erfassen(ByVal f As frmHaupt, ByVal Adresse As Integer, ByVal Name As String, Optional ByVal Pruefung As Action(Of frmNeuerDatensatz) = Nothing)
        DialogBedienen(Sub(d)
                           Dim n As frmNeuerDatensatz = CType(d, frmNeuerDatensatz)
                           n.nudLokadresse.Value = Adresse
                           n.cbSpeedSteps.Text = "28"
                           n.txtDatensatzLokName.Text = Name
                           Klicken(n, "btnOK")
                           If Pruefung IsNot Nothing Then Pruefung(n)
                       End Sub)
        f.tsmLokdatenbankNeu.PerformClick()
    End Sub

    Private Sub ListeLeeren(ByVal f As frmHaupt)
        f.TabControl1.SelectedTab = f.tabLokdatenbank
        ' Each pass selects and deletes the first item, so the loop only ends because every delete
        ' shrinks the list.
        Do While f.lvwDaten.Items.Count > 0
            f.lvwDaten.Items(0).Selected = True
            f.tsmLokdatenbankLöschen.PerformClick()
        Loop
    End Sub

    Private Function Zeilen(ByVal f As frmHaupt) As String
        Dim t As New List(Of String)
        For Each i As ListViewItem In f.lvwDaten.Items
            ' Each row becomes address|steps|format|name, and rows are joined by semicolons. An
            ' empty list gives an empty string.
            t.Add(i.SubItems(0).Text & "|" & i.SubItems(1).Text & "|" & i.SubItems(2).Text & "|" & i.SubItems(3).Text)
        Next
        Return String.Join(";", t)
    End Function

    <Fact>
    Public Sub DialogErfasstBearbeitetUndPrueftEingaben()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       ListeLeeren(f)
                       Erfassen(f, 3, "V200")
                       Erfassen(f, 216, "BR216")
                       Dim Doppelt As String = Nothing
                       Dim OhneName As String = Nothing
                       ' A duplicate address 3 must keep the dialog open with an error on the
                       ' address field. The handler then clears the name, presses OK again to get
                       ' the missing-input error, and cancels, so no entry is added.
                       Erfassen(f, 3, "Doppel", Sub(n)
                                                     Doppelt = n.ErrProv.GetError(n.nudLokadresse)
                                                     n.nudLokadresse.Value = 50
                                                     n.txtDatensatzLokName.Text = ""
                                                     ' The second OK is pressed from a fresh timer tick,
                                                     ' after the handler that pressed the first one has
                                                     ' returned.
                                                     DialogBedienen(Sub(d)
                                                                        Klicken(n, "btnOK")
                                                                        OhneName = n.ErrProv.GetError(n.txtDatensatzLokName)
                                                                        DialogBeantworten("btnAbbrechen")
                                                                    End Sub)
                                                 End Sub)
                       Assert.Equal("Diese Lokadresse ist schon vorhanden!", Doppelt)
                       Assert.Equal("Fehlende Eingabe!", OhneName)
                       ' Only the two valid entries are listed, in the order they were entered.
                       Assert.Equal("3|28|DCC|V200;216|28|DCC|BR216", Zeilen(f))

                       ' Editing the selected second row must change only its name.
                       f.lvwDaten.Items(1).Selected = True
                       DialogBedienen(Sub(d)
                                          CType(d, frmNeuerDatensatz).txtDatensatzLokName.Text = "BR218"
                                          Klicken(d, "btnOK")
                                      End Sub)
                       f.tsmLokdatenbankBearbeiten.PerformClick()
                       Assert.Equal("3|28|DCC|V200;216|28|DCC|BR218", Zeilen(f))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DatenlisteSpeichernUndOeffnen()
        ' This runs without the UI thread: the list is written to a temporary XML file and read
        ' back.
        Dim Liste As New clsDaten
        Liste.Add(New clsDatensatz("3", "28", "DCC", "V200"))
        Liste.Add(New clsDatensatz("216", "126", "DCC", "BR216"))
        Dim Datei As String = IO.Path.GetTempFileName()
        Liste.XMLSerialize(Datei)
        Dim Geladen As clsDaten = clsDaten.XmlDeserialize(Datei)
        Assert.Equal(2, Geladen.Count)
        ' ToString shows address:steps, format, and leaves out the name.
        Assert.Equal("216:126, DCC", Geladen(1).ToString)
        Assert.Equal("BR216", Geladen(1).Name)
        Assert.True(Geladen.LokadresseChecken("3"))
    End Sub

    <Fact>
    Public Sub ZentraleSchreibenLesenUndLoeschen()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       ListeLeeren(f)
                       Erfassen(f, 3, "V200")
                       Erfassen(f, 216, "BR216")
                       ' The list is written first, then a single locomotive 44 with 126 steps.
                       ' Reading back must show all three ordered by address, not in the order
                       ' they were written.
                       f.btnDatenSchreiben.PerformClick()
                       Leerlauf()
                       f.nudEinzelLokAdresse.Value = 44
                       f.cbEinzelSpeedSteps.Text = "126"
                       f.txtEinzelLokName.Text = "E44"
                       f.btnEinzellSchreiben.PerformClick()
                       Leerlauf()
                       ' The local list is cleared before reading, so the rows must come from the
                       ' station.
                       ListeLeeren(f)
                       f.btnDatenLesen.PerformClick()
                       Leerlauf()
                       Assert.Equal("3|28|DCC|V200;44|126|DCC|E44;216|28|DCC|BR216", Zeilen(f))
                       ' The multi-mouse transfer shows a message box that is answered OK, and its
                       ' reply must be Ok.
                       DialogBeantworten("OK")
                       f.btnMultiMouse.PerformClick()
                       Leerlauf()
                       Assert.Equal("Ok", f.txtDatenEmpfang.Text)
                       ' Deleting asks for confirmation, which is answered Yes. Reading afterwards
                       ' must then give an empty list.
                       DialogBeantworten("Yes")
                       f.btnDatenLöschen.PerformClick()
                       Leerlauf()
                       f.btnDatenLesen.PerformClick()
                       Leerlauf()
                       Assert.Equal("", Zeilen(f))
                   End Sub)
    End Sub
End Class
