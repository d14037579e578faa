<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkGleistyp = New System.Windows.Forms.CheckBox
        Me.chkMultiMausKompatibel = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAbbrechen = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'chkGleistyp
        '
        Me.chkGleistyp.AutoSize = True
        Me.chkGleistyp.Location = New System.Drawing.Point(16, 16)
        Me.chkGleistyp.Name = "chkGleistyp"
        Me.chkGleistyp.TabIndex = 0
        Me.chkGleistyp.Text = "Programmieren auf dem Hauptgleis (PoM)"
        '
        'chkMultiMausKompatibel
        '
        Me.chkMultiMausKompatibel.AutoSize = True
        Me.chkMultiMausKompatibel.Location = New System.Drawing.Point(16, 44)
        Me.chkMultiMausKompatibel.Name = "chkMultiMausKompatibel"
        Me.chkMultiMausKompatibel.TabIndex = 1
        Me.chkMultiMausKompatibel.Text = "MultiMaus ® kompatibel (kurze Loknamen)"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(16, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 29)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbrechen.Location = New System.Drawing.Point(116, 80)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(90, 29)
        Me.btnAbbrechen.TabIndex = 3
        Me.btnAbbrechen.Text = "Abbrechen"
        '
        'frmOptionen
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnAbbrechen
        Me.ClientSize = New System.Drawing.Size(330, 125)
        Me.Controls.Add(Me.chkGleistyp)
        Me.Controls.Add(Me.chkMultiMausKompatibel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAbbrechen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Optionen"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents chkGleistyp As System.Windows.Forms.CheckBox
    Friend WithEvents chkMultiMausKompatibel As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
End Class
