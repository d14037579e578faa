' A small form lets the user pick a serial port and a flash (.hex) or EEPROM (.eep) file for one
' of two ATMega chips, then runs a matching batch script through cmd.exe and appends the script's
' console output to RichTextBox1. The port name flows from the combo box into ComWert, and every
' menu handler passes it, with the quoted file path, as the script's arguments. Each handler
' disables the port list and all four menu items, runs ExecuteCommand synchronously on the UI
' thread, and then re-enables the same controls on both the chosen-file and cancelled paths.
Imports System.IO.Ports
Public Class frmBootlader
    ''' <summary>
    ''' Port name chosen in cboPorts, used as the first script argument by all four menu handlers;
    ''' if no port was found, Load selects nothing, so it stays Nothing and the port argument comes
    ''' out empty.
    ''' </summary>
    Private ComWert As String


    Private Sub frmBootlader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '                    ' Get names of avaliable com port names and place into combobox'   
        cboPorts.Items.AddRange(SerialPort.GetPortNames())
        ' Setting SelectedIndex raises SelectedIndexChanged, which fills ComWert, so the first
        ' port is ready without a click; the Count guard avoids setting index 0 on an empty list,
        ' which would throw ArgumentOutOfRangeException.
        If cboPorts.Items.Count > 0 Then cboPorts.SelectedIndex = 0

    End Sub

    Private Sub cboPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPorts.SelectedIndexChanged

        '                    ' Store chosen name of com port
        ComWert = cboPorts.SelectedItem

    End Sub

    ''' <summary>
    ''' Runs Command through cmd.exe with no window and returns everything it wrote to standard
    ''' output as one string, blocking the caller until that output closes. Example: the command
    ''' text ends in COM3 "C:\Fw\a b.hex", so cmd.exe gets /C followed by that text unchanged.
    ''' Timeout is in milliseconds.
    ''' </summary>
    Function ExecuteCommand(Command As String, Timeout As Integer) As String

        Dim ExitCode As Integer, intRet As Integer
        Dim ProcessInfo As ProcessStartInfo
        Dim Process As Process

        ' /C makes cmd.exe exit once the command finishes, which closes its output stream and lets
        ' the read loop below end.
        ProcessInfo = New ProcessStartInfo("cmd.exe", "/C " & Command)

        ProcessInfo.RedirectStandardOutput = True

        ProcessInfo.CreateNoWindow = True


        ' Redirecting standard output requires UseShellExecute to be False; with it True,
        ' Process.Start throws InvalidOperationException.
        ProcessInfo.UseShellExecute = False

        Process = Process.Start(ProcessInfo)

        ' Only standard output is redirected, so text the script writes to standard error is not
        ' part of the returned string.
        Dim tr As IO.StreamReader = Process.StandardOutput

        Dim sb As New System.Text.StringBuilder("")

        ' Read returns one UTF-16 code unit as an Integer, or -1 at end of stream; ChrW turns each
        ' value back into a character.
        intRet = tr.Read()

        Do While intRet <> -1

            sb.Append(ChrW(intRet))

            intRet = tr.Read()

        Loop

        ' The output is read to its end first, so a full pipe never holds the script up. The read
        ' loop runs until the script closes its output; Timeout then limits the wait for its exit.
        Process.WaitForExit(Timeout)

        ' ExitCode can only be read after the process has exited; if WaitForExit ran past Timeout,
        ' this property throws.
        ExitCode = Process.ExitCode

        Process.Close()

        ExecuteCommand = sb.ToString()

    End Function

    ''' <summary>
    ''' Closes the form; no running script can be interrupted here, because ExecuteCommand blocks
    ''' the UI thread while it runs.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click

        '                    ' OK- Button
        Me.Close()
    End Sub

    ''' <summary>
    ''' Flash update for the ATMega644P: disables the port list and all four menu items, asks for a
    ''' .hex file, shows the restart instructions, runs the flash script with the port and file,
    ''' appends its output, and confirms. The other three handlers follow the same steps and differ
    ''' only in filter, titles, messages and script name.
    ''' </summary>
    Private Sub tsmFlashMega644P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmFlashMega644P.Click
        ' Load File Dialog for Selecting the firmware file

        Dim lFirmwareFile_Flash_Mega644P As String

        cboPorts.Enabled = False

        tsmFlashMega644P.Enabled = False
        tsmEEPromMega644P.Enabled = False

        tsmFlashMega32.Enabled = False
        tsmEEPromMega32.Enabled = False

        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1.InitialDirectory = System.Environment.CurrentDirectory


        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        OpenFileDialog1.DefaultExt = "*.hex"
        OpenFileDialog1.Title = "Flash- Datei des ATMega644P"
        OpenFileDialog1.Filter = "prireNor Flash- Datei (*.hex)|*.hex|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        ' RestoreDirectory puts the process's current directory back after the dialog, so the
        ' script name, given without a path, is still looked up from the same working directory by
        ' cmd.exe.
        OpenFileDialog1.RestoreDirectory = True


        ' Cancelling goes to the Else branch, which must re-enable the controls itself; otherwise
        ' the port list and menu stay disabled for the rest of the session.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            lFirmwareFile_Flash_Mega644P = OpenFileDialog1.FileName


            ' Warning message about update
            MessageBox.Show("Update mittels Flash- Datei für ATMega644P" & vbCrLf & vbCrLf & lFirmwareFile_Flash_Mega644P & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale neu starten und" & vbCrLf & vbCrLf & "dabei STOP- Taste gedrückt halten." & vbCrLf & vbCrLf & "CTRL- LED leuchtet dann." & vbCrLf & vbCrLf & vbCrLf & "Der Bildschirm wird nach Bestätigung" & vbCrLf & vbCrLf & "des Ok- Buttons für 60s einfrieren" & vbCrLf & vbCrLf & "Bitte haben Sie dann etwas Geduld ...", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The path is wrapped in quotes so a path with spaces reaches the script as one
            ' argument; the port name is not quoted. The call blocks the UI until the script's
            ' output ends, then waits up to 30000 ms, i.e. 30 s, for it to exit.
            RichTextBox1.Text = RichTextBox1.Text + vbCrLf + ExecuteCommand("UpdatePrireNor_Mega644P.bat " + ComWert + " """ + lFirmwareFile_Flash_Mega644P + """", 30000)

            MessageBox.Show("Update mittels Flash- Datei für ATMega644P" & vbCrLf & vbCrLf & lFirmwareFile_Flash_Mega644P & vbCrLf & vbCrLf & "wurde durchgeführt." & vbCrLf & vbCrLf & "Siehe Rückmeldungen im Textfeld !" & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale erneut starten" & vbCrLf & "(keine Taste dabei drücken)", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Re-enabled only after the second message box is dismissed, so no new run can start
            ' before the user has read the result.
            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True
        Else
            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' EEPROM update for the ATMega644P: same flow as the flash handler, but with the .eep filter
    ''' and the ATMega644P EEPROM script.
    ''' </summary>
    Private Sub tsmEEPromMega644P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmEEPromMega644P.Click
        ' Load File Dialog for Selecting the firmware file

        Dim lFirmwareFile_EEPROM_Mega644P As String

        cboPorts.Enabled = False

        tsmFlashMega644P.Enabled = False
        tsmEEPromMega644P.Enabled = False

        tsmFlashMega32.Enabled = False
        tsmEEPromMega32.Enabled = False

        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1.InitialDirectory = System.Environment.CurrentDirectory


        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        OpenFileDialog1.DefaultExt = "*.eep"
        OpenFileDialog1.Title = "EEPROM- Datei des ATMega644P"
        OpenFileDialog1.Filter = "prireNor EEPROM- Datei (*.eep)|*.eep|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True


        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            lFirmwareFile_EEPROM_Mega644P = OpenFileDialog1.FileName


            ' Warning message about update
            MessageBox.Show("Update des EEPROM für ATMega644P" & vbCrLf & vbCrLf & lFirmwareFile_EEPROM_Mega644P & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale neu starten und" & vbCrLf & vbCrLf & "dabei STOP- Taste gedrückt halten." & vbCrLf & vbCrLf & "CTRL- LED leuchtet dann." & vbCrLf & vbCrLf & vbCrLf & "Der Bildschirm wird nach Bestätigung" & vbCrLf & vbCrLf & "des Ok- Buttons für 20s einfrieren" & vbCrLf & vbCrLf & "Bitte haben Sie dann etwas Geduld ...", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Same argument layout and 30000 ms timeout as the flash handler; only the script name
            ' differs.
            RichTextBox1.Text = RichTextBox1.Text + vbCrLf + ExecuteCommand("UpdatePrireNor_Mega644P_EEPROM.bat " + ComWert + " """ + lFirmwareFile_EEPROM_Mega644P + """", 30000)

            MessageBox.Show("Update des EEPROM für ATMega644P" & vbCrLf & vbCrLf & lFirmwareFile_EEPROM_Mega644P & vbCrLf & vbCrLf & "wurde durchgeführt." & vbCrLf & vbCrLf & "Siehe Rückmeldungen im Textfeld !" & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale erneut starten" & vbCrLf & "(keine Taste dabei drücken)", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True
        Else
            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Flash update for the ATMega32: same flow as the ATMega644P flash handler, with the ATMega32
    ''' flash script.
    ''' </summary>
    Private Sub tsmFlashMega32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmFlashMega32.Click
        ' Load File Dialog for Selecting the firmware file

        Dim lFirmwareFile_Flash_Mega32 As String

        cboPorts.Enabled = False

        tsmFlashMega644P.Enabled = False
        tsmEEPromMega644P.Enabled = False

        tsmFlashMega32.Enabled = False
        tsmEEPromMega32.Enabled = False

        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1.InitialDirectory = System.Environment.CurrentDirectory


        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        OpenFileDialog1.DefaultExt = "*.hex"
        OpenFileDialog1.Title = "Flash- Datei des ATMega32"
        OpenFileDialog1.Filter = "prireNor Flash- Datei (*.hex)|*.hex|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True


        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            lFirmwareFile_Flash_Mega32 = OpenFileDialog1.FileName


            ' Warning message about update
            MessageBox.Show("Update mittels Flash- Datei für ATMega32" & vbCrLf & vbCrLf & lFirmwareFile_Flash_Mega32 & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale neu starten und" & vbCrLf & vbCrLf & "dabei STOP- Taste gedrückt halten." & vbCrLf & vbCrLf & "CTRL- LED leuchtet dann." & vbCrLf & vbCrLf & vbCrLf & "Der Bildschirm wird nach Bestätigung" & vbCrLf & vbCrLf & "des Ok- Buttons für 60s einfrieren" & vbCrLf & vbCrLf & "Bitte haben Sie dann etwas Geduld ...", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The script name selects the chip; the port from ComWert and the quoted .hex path
            ' follow it as arguments.
            RichTextBox1.Text = RichTextBox1.Text + vbCrLf + ExecuteCommand("UpdatePrireNor_Mega32.bat " + ComWert + " """ + lFirmwareFile_Flash_Mega32 + """", 30000)

            MessageBox.Show("Update mittels Flash- Datei für ATMega32" & vbCrLf & vbCrLf & lFirmwareFile_Flash_Mega32 & vbCrLf & vbCrLf & "wurde durchgeführt." & vbCrLf & vbCrLf & "Siehe Rückmeldungen im Textfeld !" & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale erneut starten" & vbCrLf & "(keine Taste dabei drücken)", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True
        Else
            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' EEPROM update for the ATMega32: same flow as the other handlers, with the .eep filter and
    ''' the ATMega32 EEPROM script.
    ''' </summary>
    Private Sub tsmEEPromMega32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmEEPromMega32.Click
        ' Load File Dialog for Selecting the firmware file

        Dim lFirmwareFile_EEPROM_Mega32 As String

        cboPorts.Enabled = False

        tsmFlashMega644P.Enabled = False
        tsmEEPromMega644P.Enabled = False

        tsmFlashMega32.Enabled = False
        tsmEEPromMega32.Enabled = False

        Dim OpenFileDialog1 As New OpenFileDialog

        OpenFileDialog1.InitialDirectory = System.Environment.CurrentDirectory


        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        OpenFileDialog1.DefaultExt = "*.eep"
        OpenFileDialog1.Title = "EEPROM- Datei des ATMega32"
        OpenFileDialog1.Filter = "prireNor EEPROM- Datei (*.eep)|*.eep|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True


        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            lFirmwareFile_EEPROM_Mega32 = OpenFileDialog1.FileName


            ' Warning message about update
            MessageBox.Show("Update des EEPROM für ATMega32" & vbCrLf & vbCrLf & lFirmwareFile_EEPROM_Mega32 & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale neu starten und" & vbCrLf & vbCrLf & "dabei STOP- Taste gedrückt halten." & vbCrLf & vbCrLf & "CTRL- LED leuchtet dann." & vbCrLf & vbCrLf & vbCrLf & "Der Bildschirm wird nach Bestätigung" & vbCrLf & vbCrLf & "des Ok- Buttons für 20s einfrieren" & vbCrLf & vbCrLf & "Bitte haben Sie dann etwas Geduld ...", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The output is appended after a line break, so earlier runs remain visible in
            ' RichTextBox1 above this one.
            RichTextBox1.Text = RichTextBox1.Text + vbCrLf + ExecuteCommand("UpdatePrireNor_Mega32_EEPROM.bat " + ComWert + " """ + lFirmwareFile_EEPROM_Mega32 + """", 30000)

            MessageBox.Show("Update des EEPROM für ATMega32" & vbCrLf & vbCrLf & lFirmwareFile_EEPROM_Mega32 & vbCrLf & vbCrLf & "wurde durchgeführt." & vbCrLf & vbCrLf & "Siehe Rückmeldungen im Textfeld !" & vbCrLf & vbCrLf & "Bitte PrireNor- Zentrale erneut starten" & vbCrLf & "(keine Taste dabei drücken)", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True
        Else
            ' Cancel path: restores the same five controls that were disabled at the start of this
            ' handler.
            cboPorts.Enabled = True

            tsmFlashMega644P.Enabled = True
            tsmEEPromMega644P.Enabled = True

            tsmFlashMega32.Enabled = True
            tsmEEPromMega32.Enabled = True

            Exit Sub
        End If

    End Sub

End Class
