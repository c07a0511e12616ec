' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.Images
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New DefaultPart
        Public Class DefaultPart
            Public Function [GetImage](Optional a0 As Object = Nothing) As Global.System.Drawing.Image
                Return Nothing
            End Function
        End Class
    End Class
End Namespace
