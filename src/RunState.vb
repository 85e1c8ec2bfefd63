Public Class RunState
End Class
