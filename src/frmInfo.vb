''' <summary>
''' Shows the product name, version and description from the application's assembly info on three
''' lines in one label, and OK just closes the form.
''' </summary>
Public Class frmInfo

    Private Sub frmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblProgramm.Text = My.Application.Info.ProductName & vbNewLine & "Version " & My.Application.Info.Version.ToString & vbNewLine & My.Application.Info.Description
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
