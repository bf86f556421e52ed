''' <summary>
''' Form whose buttons either hand a label's text to the shell to open or close the form.
''' </summary>
Public Class Alert
    Private Sub OpenSiteButton_Click(sender As System.Object, e As System.EventArgs) Handles OpenSiteButton.Click
        ' Process.Start opens the label text with whatever program the shell associates with it;
        ' the form stays open.
        Process.Start(CheckedURLLabel.Text)
    End Sub

    Private Sub IgnoreButton_Click(sender As System.Object, e As System.EventArgs) Handles IgnoreButton.Click
        Me.Close()
    End Sub
End Class
