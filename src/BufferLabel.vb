Public Class BufferLabel
    Inherits System.Windows.Forms.Label

    Public Sub New()
        DoubleBuffered = True
    End Sub

End Class
