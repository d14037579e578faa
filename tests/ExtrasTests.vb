''' <summary>
''' Exercises the secondary windows against the connected station: the options dialog, whose
''' settings must survive a reload and steer a control on the main form; the help menu, which opens
''' two info forms; and the bootloader form, which runs a flashing batch script on a generated hex
''' file. Each test body runs through Ausfuehren on the shared UI thread that owns the main form.
''' </summary>
Public Class ExtrasTests

    <Fact>
    Public Sub OptionenBleibenNachNeuemStartUndHauptfensterFolgt()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Verbunden()
                       ' The programming tab is selected first because a control on a hidden tab
                       ' page never reports Visible as True, whatever the settings say.
                       f.TabControl1.SelectedTab = f.tabProgrammieren
                       Try
                           Dim o As New frmOptionen
                           o.Show()
                           o.chkGleistyp.Checked = True
                           o.chkMultiMausKompatibel.Checked = True
                           o.btnOK.PerformClick()
                           Assert.True(f.numLokAdressePoM.Visible)
                           ' Reload discards the values held in memory, so the asserts below prove
                           ' that btnOK stored the settings and did not merely set them.
                           galvoMex.My.MySettings.Default.Reload()
                           Assert.True(galvoMex.My.MySettings.Default.Gleistyp)
                           Assert.True(galvoMex.My.MySettings.Default.MultiMausKompatibel)
                           ' A fresh dialog has to read the stored values, so its checkbox must
                           ' start out ticked.
                           Dim n As New frmOptionen
                           n.Show()
                           Assert.True(n.chkGleistyp.Checked)
                           n.chkGleistyp.Checked = False
                           n.chkMultiMausKompatibel.Checked = False
                           n.btnOK.PerformClick()
                           Assert.False(f.numLokAdressePoM.Visible)
                       Finally
                           ' Both settings are reset and saved even when an assert fails, so later
                           ' tests and runs start with them off.
                           galvoMex.My.MySettings.Default.Gleistyp = False
                           galvoMex.My.MySettings.Default.MultiMausKompatibel = False
                           galvoMex.My.MySettings.Default.Save()
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub HilfeZeigtInfoUndHinweise()
        Ausfuehren(Sub()
                       Dim f As frmHaupt = Haupt()
                       f.tsmInfo.PerformClick()
                       f.tsmLizenz.PerformClick()
                       Dim Info As frmInfo = Application.OpenForms("frmInfo")
                       Dim Hinweise As frmLizenzInfo = Application.OpenForms("frmLizenzInfo")
                       Assert.StartsWith("galvoMex" & vbNewLine & "Version 1.0.0.0", Info.lblProgramm.Text)
                       Assert.Contains("CV 8", Hinweise.txtHinweise.Text)
                       Info.Close()
                       Hinweise.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareUpdateZeigtDenBerichtVonAvrdude()
        Dim Datei As String = IO.Path.GetTempFileName()
        ' This is an Intel HEX data record: byte count &H10, address 0, record type 0, then the 16
        ' data bytes that the flash asserts below count.
        Dim Daten() As Byte = {&H10, 0, 0, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16}
        Dim Summe As Integer = 0
        For Each b As Byte In Daten
            Summe += b
        Next
        ' The checksum is the two's complement of the byte sum: 16 plus 1 to 16 (136) gives 152,
        ' and (256 - 152) Mod 256 = 104, written 68. The outer Mod turns a sum that divides by 256
        ' into 00 instead of 100. The second line is the end-of-file record.
        IO.File.WriteAllText(Datei, ":" & BitConverter.ToString(Daten).Replace("-", "") & ((256 - Summe Mod 256) Mod 256).ToString("X2") & vbLf & ":00000001FF" & vbLf)
        Ausfuehren(Sub()
                       ' The batch script is named without a path, so the working directory is set
                       ' to the test output folder before ExecuteCommand runs it.
                       Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
                       Dim b As New frmBootlader
                       Dim Bericht As String = b.ExecuteCommand("UpdatePrireNor_Mega644P.bat /dev/ttyUSB2 """ & Datei & """", 30000)
                       Assert.Contains("device signature = 0x1e960a", Bericht)
                       Assert.Contains("16 bytes of flash written", Bericht)
                       Assert.Contains("16 bytes of flash verified", Bericht)
                   End Sub)
    End Sub
End Class
