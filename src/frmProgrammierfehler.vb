''' <summary>
''' Dialog whose two buttons close it by setting DialogResult, which the caller reads once
''' ShowDialog returns.
''' </summary>
Public Class frmProgrammierfehler

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        ' btnAbbrechen reports Yes, not Cancel, so callers must test for Yes.
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub btnWeiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeiter.Click
        ' btnWeiter reports No.
        Me.DialogResult = DialogResult.No
    End Sub
End Class
