' Stand-in for DevExpress.UserSkins: the bonus skins are looks; registering them has nothing to do here.
' Their names, a short fixed list, are what the skin gallery and the skin menu offer.
Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Friend Shared ReadOnly Names As String() = {"Black", "Blue", "Dark", "Green", "Light", "Silver"}

        Public Shared Sub [Register]()
        End Sub
    End Class
End Namespace
