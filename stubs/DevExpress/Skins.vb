' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared Sub [EnableFormSkins]()
        End Sub
    End Class
End Namespace
