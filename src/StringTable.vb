' Stand-in: the program's own string table is not part of this source. Each
' string is handed back as it was given; nothing is decoded.
Public NotInheritable Class StringTable

    Public Shared Function xy(ByVal text As String) As String
        Return GetString(text)
    End Function

    Public Shared Function GetString(ByVal text As String) As String
        Return text
    End Function

End Class
