''' <summary>
''' Shows the application's title and version from its assembly info when loaded, and closes when OK
''' is pressed.
''' </summary>
Public Class frmAboutOware
    Private Sub frmAboutOware_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
