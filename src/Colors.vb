Public Module Colors

    Public Function GoodColor() As Color
        Return Color.Gray
    End Function

    Public Function BadColor() As Color
        Return Color.Red
    End Function

End Module
