''' <summary>
''' Loads two boolean user settings into check boxes. OK writes them back, saves the settings and
''' has the main form apply the track setting; Abbrechen closes without saving.
''' </summary>
Public Class frmOptionen

    Private Sub frmOptionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.chkGleistyp.Checked = My.Settings.Gleistyp
        Me.chkMultiMausKompatibel.Checked = My.Settings.MultiMausKompatibel
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.Gleistyp = Me.chkGleistyp.Checked
        My.Settings.MultiMausKompatibel = Me.chkMultiMausKompatibel.Checked
        My.Settings.Save()
        ' Runs after Save, so the main form reads the new Gleistyp value.
        frmHaupt.AktualisierungSettingsGleis()
        Me.Close()
    End Sub

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        Me.Close()
    End Sub
End Class
