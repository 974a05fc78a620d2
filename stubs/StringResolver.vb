' Stand-in for the program's hidden string table: each key is given back as its own text, so the
' writer and the reader of a key always agree. It decodes nothing.
Public NotInheritable Class StringResolver
    Public Shared Function Lookup(ByVal key As Integer) As String
        Return key.ToString()
    End Function
End Class
