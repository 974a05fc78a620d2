' Stand-in for the program's hidden images: each gives a blank placeholder bitmap. It decodes
' nothing.
Public NotInheritable Class ImageLookup
    Public Shared Function aa() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Shared Function ab() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Shared Function ac() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Shared Function aoi() As Image
        Return New Bitmap(16, 16)
    End Function
End Class
