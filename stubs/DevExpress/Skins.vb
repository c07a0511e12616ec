' Stand-in for DevExpress.Skins: form skins are looks; nothing to switch on here.
Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared Sub [EnableFormSkins]()
        End Sub
    End Class
End Namespace
