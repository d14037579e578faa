''' <summary>
''' A modal dialog that either collects a new locomotive record or edits an existing one, returning
''' a clsDatensatz or Nothing. Each public entry point prepares state, shows the dialog and then
''' reads myDatensatz. OnClosing fills that field: on OK it builds a record from the controls
''' through DatenAusMaske and keeps the dialog open if validation fails; on any other result it
''' stores Nothing. Load fills the combo boxes and starts a timer that adapts the name field to a
''' setting. Both entry points dispose the form through Using, so an instance serves one call.
''' </summary>
Public Class frmNeuerDatensatz

    Private MultiMausKompatibelMerker As Boolean
    Private myDatensatz As clsDatensatz
    Private myLokadrCheckenProc As clsDaten.LokadresseCheckenDelegate
    Private myBearbeitDatensatz As clsDatensatz

    'Als Dialog mit neuen Daten befüllen
    Public Function NeueDaten(ByVal LokadresseChecken As clsDaten.LokadresseCheckenDelegate) As clsDatensatz
        Using Me
            Me.Text = "Datensatz neu anlegen"
            ' Only this path sets the delegate, so duplicate-address checks apply to new records
            ' alone; in edit mode the address field is disabled instead.
            myLokadrCheckenProc = LokadresseChecken
            Me.ShowDialog()
            NeueDaten = myDatensatz
        End Using
    End Function

    'Als Dialog mit Daten befüllen zum Bearbeiten
    Public Function DatensatzBearbeiten(ByVal adr As clsDatensatz) As clsDatensatz
        Using Me
            Me.Text = "Datensatz bearbeiten"
            myBearbeitDatensatz = adr
            ' The fields are filled before ShowDialog, but Load later resets the combo boxes to
            ' index 0, which is why Load reapplies SpeedSteps and Format from myBearbeitDatensatz.
            DatenInMaske(adr)
            Me.nudLokadresse.ReadOnly = True
            Me.nudLokadresse.Enabled = False
            Me.ShowDialog()
            DatensatzBearbeiten = myDatensatz
        End Using
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult on a modal form starts closing it, and OnClosing then decides
        ' whether the close goes through.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            myDatensatz = DatenAusMaske()
            If myDatensatz Is Nothing Then
                ' Cancelling the close leaves the error marks visible so the user can correct the
                ' input.
                e.Cancel = True
            End If
        Else
            myDatensatz = Nothing
        End If
    End Sub

    Private Function DatenAusMaske() As clsDatensatz
        Dim Fehler As Boolean
        ' Old marks are cleared first, and every field is checked before returning so that all
        ' faults are flagged at once.
        Me.ErrProv.Clear()

        If String.IsNullOrEmpty(Me.nudLokadresse.Value.ToString) Then
            Me.ErrProv.SetError(Me.nudLokadresse, "Fehlende Eingabe!")
            Fehler = True
        ElseIf myLokadrCheckenProc IsNot Nothing Then
            ' A True result from the delegate means the address already exists, which rejects the
            ' record.
            If myLokadrCheckenProc(Me.nudLokadresse.Value.ToString) Then
                Me.ErrProv.SetError(Me.nudLokadresse, "Diese Lokadresse ist schon vorhanden!")
                Fehler = True
            End If
        End If

        If String.IsNullOrEmpty(Me.cbSpeedSteps.Text) Then
            Me.ErrProv.SetError(Me.cbSpeedSteps, "Fehlende Eingabe!")
            Fehler = True
        End If

        If String.IsNullOrEmpty(Me.cbFormatLok.Text) Then
            Me.ErrProv.SetError(Me.cbFormatLok, "Fehlende Eingabe!")
            Fehler = True
        End If

        If String.IsNullOrEmpty(Me.txtDatensatzLokName.Text) Then
            Me.ErrProv.SetError(Me.txtDatensatzLokName, "Fehlende Eingabe!")
            Fehler = True
        End If

        If Fehler Then
            Return Nothing
        Else
            Return New clsDatensatz(Me.nudLokadresse.Value.ToString, Me.cbSpeedSteps.Text, Me.cbFormatLok.Text, Me.txtDatensatzLokName.Text)
        End If
    End Function

    Private Sub DatenInMaske(ByVal adr As clsDatensatz)
        ' CShort throws if Lokadresse is not numeric or is out of Short range, and the control
        ' rejects values outside its Minimum and Maximum.
        Me.nudLokadresse.Value = CShort(adr.Lokadresse)
        Me.cbSpeedSteps.Text = adr.SpeedSteps
        Me.cbFormatLok.Text = adr.Format
        Me.txtDatensatzLokName.Text = adr.Name
    End Sub

    Private Sub frmNeuerDatensatz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' "DCC" is the only format offered, so index 0 preselects it.
        Me.cbFormatLok.Items.Add("DCC")
        If Me.cbFormatLok.Items.Count > 0 Then
            Me.cbFormatLok.SelectedIndex = 0
        End If

        Me.cbSpeedSteps.Items.Add("14")
        Me.cbSpeedSteps.Items.Add("28")
        Me.cbSpeedSteps.Items.Add("126")

        If Me.cbSpeedSteps.Items.Count > 0 Then
            Me.cbSpeedSteps.SelectedIndex = 0
        End If

        If myBearbeitDatensatz IsNot Nothing Then
            Me.cbSpeedSteps.Text = myBearbeitDatensatz.SpeedSteps
            Me.cbFormatLok.Text = myBearbeitDatensatz.Format
        End If

        ' The timer keeps rereading the setting, so a change made while the dialog is open still
        ' takes effect.
        Me.tmrDatensatzOptionen.Enabled = True
    End Sub

    Private Sub tmrDatensatzOptionen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDatensatzOptionen.Tick
        MultiMausKompatibelMerker = My.Settings.MultiMausKompatibel
        ' With the setting on, names are capped at 5 characters; otherwise they are capped at 10
        ' and a hint is shown. MaxLength does not shorten text that is already present.
        If MultiMausKompatibelMerker = True Then
            Me.txtDatensatzLokName.MaxLength = 5
            Me.LabelDatensatzLokName.Text = "kurzer Lokname:"
            Me.LabelDatensatzLokNameHinweis.Text = ""
        Else
            Me.txtDatensatzLokName.MaxLength = 10
            Me.LabelDatensatzLokName.Text = "langer Lokname:"
            Me.LabelDatensatzLokNameHinweis.Text = "nicht kompatibel mit MultiMaus ®"
        End If
    End Sub

End Class
