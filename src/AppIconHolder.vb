Public Class AppIconHolder
    Inherits System.Windows.Forms.PictureBox

    Public Sub New()
        DoubleBuffered = True
    End Sub

End Class
