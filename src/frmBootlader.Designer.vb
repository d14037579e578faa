<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBootlader
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBootlader))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmFlashMega644P = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEEPromMega644P = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateATMegaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmFlashMega32 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEEPromMega32 = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OKButton = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.cboPorts = New System.Windows.Forms.ComboBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem, Me.UpdateATMegaToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(551, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFlashMega644P, Me.tsmEEPromMega644P})
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(120, 20)
        Me.UpdateToolStripMenuItem.Text = "Update ATMega644P"
        '
        'tsmFlashMega644P
        '
        Me.tsmFlashMega644P.Name = "tsmFlashMega644P"
        Me.tsmFlashMega644P.Size = New System.Drawing.Size(126, 22)
        Me.tsmFlashMega644P.Text = "Flash"
        '
        'tsmEEPromMega644P
        '
        Me.tsmEEPromMega644P.Name = "tsmEEPromMega644P"
        Me.tsmEEPromMega644P.Size = New System.Drawing.Size(126, 22)
        Me.tsmEEPromMega644P.Text = "EEPROM"
        '
        'UpdateATMegaToolStripMenuItem
        '
        Me.UpdateATMegaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFlashMega32, Me.tsmEEPromMega32})
        Me.UpdateATMegaToolStripMenuItem.Name = "UpdateATMegaToolStripMenuItem"
        Me.UpdateATMegaToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.UpdateATMegaToolStripMenuItem.Text = "Update ATMega32"
        '
        'tsmFlashMega32
        '
        Me.tsmFlashMega32.Name = "tsmFlashMega32"
        Me.tsmFlashMega32.Size = New System.Drawing.Size(126, 22)
        Me.tsmFlashMega32.Text = "Flash"
        '
        'tsmEEPromMega32
        '
        Me.tsmEEPromMega32.Name = "tsmEEPromMega32"
        Me.tsmEEPromMega32.Size = New System.Drawing.Size(126, 22)
        Me.tsmEEPromMega32.Text = "EEPROM"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(464, 487)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 5
        Me.OKButton.Text = "&OK"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(9, 121)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(529, 350)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.cboPorts)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 41)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(218, 62)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "COM Port"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(19, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 13)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Port"
        '
        'cboPorts
        '
        Me.cboPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPorts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPorts.FormattingEnabled = True
        Me.cboPorts.Location = New System.Drawing.Point(97, 23)
        Me.cboPorts.Margin = New System.Windows.Forms.Padding(4)
        Me.cboPorts.Name = "cboPorts"
        Me.cboPorts.Size = New System.Drawing.Size(87, 21)
        Me.cboPorts.Sorted = True
        Me.cboPorts.TabIndex = 24
        '
        'frmBootlader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 522)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmBootlader"
        Me.Text = "Update PrireNor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmFlashMega644P As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEEPromMega644P As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateATMegaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmFlashMega32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEEPromMega32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cboPorts As System.Windows.Forms.ComboBox

End Class
