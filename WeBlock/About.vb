''' <summary>
''' On load, shows the version from My.Application.Info after a Hungarian prefix; the close button
''' closes the form.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VersionLabel.Text = "Verzió: " & My.Application.Info.Version.ToString
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
