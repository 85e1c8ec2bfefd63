Public Class ColorScheme
End Class
