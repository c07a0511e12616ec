' Stand-in for DevExpress.Images: the image library is not here, so every image it hands out is a blank
' placeholder of the size its name gives ("..._32x32.png"), 16x16 otherwise.
Namespace DevExpress.Images
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache
        Public Function [GetImage](name As String) As Image
            Dim size = Text.RegularExpressions.Regex.Match(name, "_(\d+)x(\d+)\.")
            If size.Success Then Return New Bitmap(CInt(size.Groups(1).Value), CInt(size.Groups(2).Value))
            Return New Bitmap(16, 16)
        End Function
    End Class
End Namespace
