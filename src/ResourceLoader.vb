' Stand-in: the program hides its own captions, names, page markers and addresses behind numbers.
' They are not decoded here; each number resolves to its own digits as text.
Module ResourceLoader
    Public Function ResolveString(ByVal id As Integer) As String
        Return id.ToString()
    End Function
End Module
