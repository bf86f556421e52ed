''' <summary>
''' Holds six embedded bitmaps as shared fields, each read from My.Resources once when the class's
''' shared fields are initialized, so every reader gets the same Bitmap instance.
''' </summary>
Public Class Main
    ''' <summary>
    ''' The fields are not ReadOnly, so assigning one replaces that image for every later reader.
    ''' </summary>
    Public Shared FirstRunBGIMG As System.Drawing.Bitmap = My.Resources.FirstRunBG
    Public Shared GlassWindowIMG As System.Drawing.Bitmap = My.Resources.GlassWindow
    Public Shared NotifyErrorIMG As System.Drawing.Bitmap = My.Resources.Notify_error
    Public Shared NotifyInfoIMG As System.Drawing.Bitmap = My.Resources.Notify_info
    Public Shared NotifyWarningIMG As System.Drawing.Bitmap = My.Resources.Notify_warning
    Public Shared WarningCloseIMG As System.Drawing.Bitmap = My.Resources.Warning_Close
End Class
