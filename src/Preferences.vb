Public NotInheritable Class Preferences

    Public Shared CommandLineMode As Boolean
    Public Shared NormalMode As Boolean = True

    Public Shared ReadOnly Property SplashEnabled() As Boolean
        Get
            Return NormalMode
        End Get
    End Property

End Class
