' Stand-in for DevExpress.UserSkins: the bonus skins are looks; registering them has nothing to do here.
Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Sub [Register]()
        End Sub
    End Class
End Namespace
