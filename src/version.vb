''' <summary>
''' Fills the title label and the "Version "-prefixed version label from the application's assembly
''' info on load, and closes the form when OK is clicked.
''' </summary>
Public Class version

    Private Sub version_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnVersionOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersionOK.Click
        Me.Close()
    End Sub
End Class
