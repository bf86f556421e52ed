Imports VolumRTF

Public Class SerialFormTests
    <Fact>
    Public Sub WrongCodeClearsTheBoxAndKeepsTheDialogOpen()
        Using Form As New SerialForm
            Form.Show()
            Dim Box As MaskedTextBox = Form.Controls("SerialBox")
            Box.Text = "ABCD - EFGH - IJKL - MNOP - QRST"
            Using Boxes As New MessageBoxes
                CType(Form.Controls("ButtonOK"), Button).PerformClick()
                ' The rejected code must raise exactly one message box, with this text.
                Assert.Equal({"Hibás kód!"}, Boxes.Texts)
            End Using
            ' A cleared masked box can still report its literal dashes and spaces, so only what is
            ' left after removing them must be empty.
            Assert.Equal("", Box.Text.Replace("-", "").Trim)
            Assert.False(Form.LegalClose)
            Assert.True(Form.Visible)
        End Using
    End Sub
End Class
