Public Class CommandButton
    Inherits System.Windows.Forms.LinkLabel

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Public Sub SetImage(ByVal image As Image)
        Me.Image = image
    End Sub

End Class
