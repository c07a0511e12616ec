' Stand-in for DevExpress.LookAndFeel: skins are looks, kept as plain properties that nothing draws.
Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Inherits ComponentModel.Component
        Public Sub New(container As ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property [EnableBonusSkins] As Boolean
        ' The component's look and feel is the default one.
        Public ReadOnly Property [LookAndFeel] As UserLookAndFeel = UserLookAndFeel.Default
    End Class

    Public Enum LookAndFeelStyle
        [Flat]
    End Enum

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property [SkinName] As String
        Public Property [SkinMaskColor] As Color
        Public Property [Style] As LookAndFeelStyle
        Public Property [UseDefaultLookAndFeel] As Boolean
    End Class
End Namespace
