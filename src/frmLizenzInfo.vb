''' <summary>
''' Fills the notice box with usage warnings when the form loads: read and save existing values
''' before writing configuration, loco database or decoder values; never write CV 8; never switch
''' off or disconnect during a firmware update. OK closes the form.
''' </summary>
Public Class frmLizenzInfo

    Private Sub frmLizenzInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtHinweise.Text = "Die Benutzung von galvoMex erfolgt auf eigene Gefahr." & vbNewLine & _
            "Vor dem Schreiben der Konfiguration, der Lokdatenbank oder der Decoderwerte die bestehenden Werte lesen und speichern." & vbNewLine & _
            "CV 8 nicht beschreiben: der Wert 8 setzt den Decoder auf die Werkseinstellungen zurück." & vbNewLine & _
            "Während eines Firmware- Updates die Zentrale nicht ausschalten und die Verbindung nicht trennen."
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
