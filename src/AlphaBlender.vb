' Shows each splash frame on its form. With Windows Forms alone (no Windows DLL
' here), a copy of the frame becomes the form's background, at the frame's size
' and at the given opacity.
Public Class AlphaBlender

    Public Sub SetBitmap(ByVal bitmap As Bitmap, ByVal opacity As Byte, ByVal form As Form)
        Dim previous As Image = form.BackgroundImage
        form.BackgroundImage = New Bitmap(bitmap)
        form.ClientSize = bitmap.Size
        form.Opacity = opacity / 255
        If previous IsNot Nothing Then previous.Dispose()
    End Sub

End Class
