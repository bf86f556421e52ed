Imports VolumRTFRes

Public Class VolumRTFResTests
    <Fact>
    Public Sub MainHoldsItsSixBitmaps()
        For Each Image As System.Drawing.Bitmap In {Main.FirstRunBGIMG, Main.GlassWindowIMG, Main.NotifyErrorIMG, Main.NotifyInfoIMG, Main.NotifyWarningIMG, Main.WarningCloseIMG}
            ' Reading Width fails the test on a missing bitmap, and the check rejects a zero-width
            ' one.
            Assert.True(Image.Width > 0)
        Next
    End Sub
End Class
