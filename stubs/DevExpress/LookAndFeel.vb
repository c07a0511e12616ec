' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public Property [EnableBonusSkins] As Boolean
        Public ReadOnly Property [LookAndFeel] As New LookAndFeelPart
        Public Class LookAndFeelPart
            Public Property [SkinName] As String
        End Class
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        [Flat]
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New DefaultPart
        Public Class DefaultPart
            Public Property [SkinMaskColor] As Global.System.Drawing.Color
        End Class
    End Class
End Namespace
