Public Class ImageCollection
End Class
