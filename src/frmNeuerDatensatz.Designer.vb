<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeuerDatensatz
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeuerDatensatz))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAbbrechen = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDatensatzLokName = New System.Windows.Forms.TextBox
        Me.LabelDatensatzLokName = New System.Windows.Forms.Label
        Me.ErrProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.nudLokadresse = New System.Windows.Forms.NumericUpDown
        Me.cbFormatLok = New System.Windows.Forms.ComboBox
        Me.cbSpeedSteps = New System.Windows.Forms.ComboBox
        Me.tmrDatensatzOptionen = New System.Windows.Forms.Timer(Me.components)
        Me.LabelDatensatzLokNameHinweis = New System.Windows.Forms.Label
        CType(Me.ErrProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLokadresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(234, 26)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 29)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbrechen.Location = New System.Drawing.Point(234, 61)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(90, 29)
        Me.btnAbbrechen.TabIndex = 16
        Me.btnAbbrechen.Text = "Abbrechen"
        Me.btnAbbrechen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Lokadresse:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "&Fahrstufen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "&Format:"
        '
        'txtDatensatzLokName
        '
        Me.txtDatensatzLokName.Location = New System.Drawing.Point(115, 104)
        Me.txtDatensatzLokName.MaxLength = 10
        Me.txtDatensatzLokName.Name = "txtDatensatzLokName"
        Me.txtDatensatzLokName.Size = New System.Drawing.Size(90, 20)
        Me.txtDatensatzLokName.TabIndex = 7
        '
        'LabelDatensatzLokName
        '
        Me.LabelDatensatzLokName.AutoSize = True
        Me.LabelDatensatzLokName.Location = New System.Drawing.Point(12, 107)
        Me.LabelDatensatzLokName.Name = "LabelDatensatzLokName"
        Me.LabelDatensatzLokName.Size = New System.Drawing.Size(38, 13)
        Me.LabelDatensatzLokName.TabIndex = 6
        Me.LabelDatensatzLokName.Text = "&Name:"
        '
        'ErrProv
        '
        Me.ErrProv.ContainerControl = Me
        '
        'nudLokadresse
        '
        Me.nudLokadresse.Location = New System.Drawing.Point(115, 27)
        Me.nudLokadresse.Maximum = New Decimal(New Integer() {10239, 0, 0, 0})
        Me.nudLokadresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLokadresse.Name = "nudLokadresse"
        Me.nudLokadresse.Size = New System.Drawing.Size(90, 20)
        Me.nudLokadresse.TabIndex = 21
        Me.nudLokadresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudLokadresse.ThousandsSeparator = True
        Me.nudLokadresse.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cbFormatLok
        '
        Me.cbFormatLok.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatLok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatLok.FormattingEnabled = True
        Me.cbFormatLok.Location = New System.Drawing.Point(115, 78)
        Me.cbFormatLok.Margin = New System.Windows.Forms.Padding(4)
        Me.cbFormatLok.Name = "cbFormatLok"
        Me.cbFormatLok.Size = New System.Drawing.Size(90, 21)
        Me.cbFormatLok.TabIndex = 43
        '
        'cbSpeedSteps
        '
        Me.cbSpeedSteps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSpeedSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpeedSteps.FormattingEnabled = True
        Me.cbSpeedSteps.Location = New System.Drawing.Point(115, 52)
        Me.cbSpeedSteps.Margin = New System.Windows.Forms.Padding(4)
        Me.cbSpeedSteps.MaxDropDownItems = 3
        Me.cbSpeedSteps.Name = "cbSpeedSteps"
        Me.cbSpeedSteps.Size = New System.Drawing.Size(90, 21)
        Me.cbSpeedSteps.TabIndex = 44
        '
        'tmrDatensatzOptionen
        '
        '
        'LabelDatensatzLokNameHinweis
        '
        Me.LabelDatensatzLokNameHinweis.AutoSize = True
        Me.LabelDatensatzLokNameHinweis.Location = New System.Drawing.Point(112, 127)
        Me.LabelDatensatzLokNameHinweis.Name = "LabelDatensatzLokNameHinweis"
        Me.LabelDatensatzLokNameHinweis.Size = New System.Drawing.Size(162, 13)
        Me.LabelDatensatzLokNameHinweis.TabIndex = 45
        Me.LabelDatensatzLokNameHinweis.Text = "nicht kompatibel mit MultiMaus ®"
        '
        'frmNeuerDatensatz
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAbbrechen
        Me.ClientSize = New System.Drawing.Size(337, 147)
        Me.Controls.Add(Me.LabelDatensatzLokNameHinweis)
        Me.Controls.Add(Me.cbSpeedSteps)
        Me.Controls.Add(Me.cbFormatLok)
        Me.Controls.Add(Me.nudLokadresse)
        Me.Controls.Add(Me.txtDatensatzLokName)
        Me.Controls.Add(Me.LabelDatensatzLokName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAbbrechen)
        Me.Controls.Add(Me.btnOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNeuerDatensatz"
        Me.Text = "Neuen Datensatz anlegen"
        CType(Me.ErrProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLokadresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDatensatzLokName As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatensatzLokName As System.Windows.Forms.Label
    Friend WithEvents ErrProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents nudLokadresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbFormatLok As System.Windows.Forms.ComboBox
    Friend WithEvents cbSpeedSteps As System.Windows.Forms.ComboBox
    Friend WithEvents tmrDatensatzOptionen As System.Windows.Forms.Timer
    Friend WithEvents LabelDatensatzLokNameHinweis As System.Windows.Forms.Label
End Class
