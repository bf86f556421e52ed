Public Class About
    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        VersionLabel.Text = "Verzió: " & My.Application.Info.Version.ToString
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
