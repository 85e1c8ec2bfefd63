Public Class CommandButton2
    Inherits System.Windows.Forms.Panel

    Public Sub New()
        DoubleBuffered = True
    End Sub

End Class
