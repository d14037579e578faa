Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' Modal dialog that edits one loco decoder record in a property grid and returns it, or Nothing if
''' the user cancels. Each entry function fills the grid, shows the dialog and returns
''' myLokDatensatz, which OnClosing sets. On OK, DatenAusMaske checks the base address, the
''' address's uniqueness through the caller's delegate, and the loco name, and the dialog stays open
''' at the first failure. Any other close sets the result to Nothing. Editing works on a separate
''' object, so a cancelled edit leaves the caller's record as it was.
''' </summary>
Public Class frmNeuerLokDatensatz

    Private myLokDatensatz As clsDecoderXML_Daten
    ''' <summary>
    ''' Only NeueLokDaten sets this, so in edit mode it stays Nothing and DatenAusMaske skips the
    ''' duplicate-address check.
    ''' </summary>
    Private myLokadrCheckenProc As clsLokDaten.LokDecoderAdresseCheckenDelegate

    'Als Dialog mit neuen Daten befüllen
    Public Function NeueLokDaten(ByVal LokadresseChecken As clsLokDaten.LokDecoderAdresseCheckenDelegate) As clsDecoderXML_Daten
        ' The form is disposed when the dialog returns, so each instance serves one call only.
        Using Me
            Me.Text = "Lokdatensatz neu anlegen"
            myLokadrCheckenProc = LokadresseChecken
            Me.pgLokDaten.SelectedObject = New clsDecoderXML_Daten
            Me.ShowDialog()
            NeueLokDaten = myLokDatensatz
        End Using
    End Function

    'Als Dialog mit einer Kopie des Datensatzes befüllen zum Bearbeiten
    Public Function LokDatensatzBearbeiten(ByVal adr As clsDecoderXML_Daten) As clsDecoderXML_Daten
        Using Me
            Me.Text = "Lokdatensatz bearbeiten"
            ' Serializing and deserializing through XML gives the grid its own copy; only members
            ' the XmlSerializer writes are carried into it.
            Dim mySerializer As New XmlSerializer(GetType(clsDecoderXML_Daten))
            Dim Kopie As New StringWriter
            mySerializer.Serialize(Kopie, adr)
            Me.pgLokDaten.SelectedObject = mySerializer.Deserialize(New StringReader(Kopie.ToString))
            Me.ShowDialog()
            LokDatensatzBearbeiten = myLokDatensatz
        End Using
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult on a modal form closes it, which runs OnClosing and its validation.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Validation runs only for OK; a missing or used address or a missing name keeps the dialog open.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            myLokDatensatz = DatenAusMaske()
            If myLokDatensatz Is Nothing Then
                e.Cancel = True
            End If
        Else
            myLokDatensatz = Nothing
        End If
    End Sub

    Private Function DatenAusMaske() As clsDecoderXML_Daten
        ' Both entry functions put a clsDecoderXML_Daten into the grid, so the cast back holds.
        Dim Daten As clsDecoderXML_Daten = Me.pgLokDaten.SelectedObject
        Me.ErrProv.Clear()

        If String.IsNullOrEmpty(Daten.Basisadresse) Then
            Me.ErrProv.SetError(Me.pgLokDaten, "Fehlende Eingabe: Basisadresse!")
            Return Nothing
        ElseIf myLokadrCheckenProc IsNot Nothing AndAlso myLokadrCheckenProc(Daten.Basisadresse) Then
            Me.ErrProv.SetError(Me.pgLokDaten, "Diese Basisadresse ist schon vorhanden!")
            Return Nothing
        ElseIf String.IsNullOrEmpty(Daten.Lokname) Then
            Me.ErrProv.SetError(Me.pgLokDaten, "Fehlende Eingabe: Lokname!")
            Return Nothing
        End If
        Return Daten
    End Function

End Class
