' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Sub [Register]()
        End Sub
    End Class
End Namespace
