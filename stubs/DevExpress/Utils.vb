' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.Utils
    Public Class AppearanceObject
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [Font] As Global.System.Drawing.Font
        Public Property [ForeColor] As Global.System.Drawing.Color
        Public Property [BackColor] As Global.System.Drawing.Color
        Public Property [BorderColor] As Global.System.Drawing.Color
        Public Property [BorderSize] As Decimal
        Public Property [FontStyleDelta] As Global.System.Drawing.FontStyle
        Public ReadOnly Property Options As New Global.DevExpress.Utils.AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptionsPart
        Public Class TextOptionsPart
            Public Property [WordWrap] As Global.DevExpress.Utils.WordWrap
            Public Property [HAlignment] As Global.DevExpress.Utils.HorzAlignment
            Public Property [VAlignment] As Global.DevExpress.Utils.VertAlignment
            Public Property [Trimming] As Global.DevExpress.Utils.Trimming
        End Class
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class AppearanceOptions
        Public Property [UseImage] As Boolean
        Public Property [UseFont] As Boolean
        Public Property [UseForeColor] As Boolean
        Public Property [UseBackColor] As Boolean
        Public Property [UseTextOptions] As Boolean
        Public Property [UseBorderColor] As Boolean
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors
    Public Class BehaviorManager
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [False]
        [True]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum EditorShowMode
        [Default]
        [MouseUp]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum FormatType
        [DateTime]
        [Numeric]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Center]
        [Default]
        [Far]
        [Near]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Class ImageCollection
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public ReadOnly Property [Images] As New ImagesPart
        Public Class ImagesPart
            Public Sub [SetKeyName](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
            End Sub
        End Class
        Public Property [ImageSize] As Global.System.Drawing.Size
        Public Property [ImageStream] As Global.DevExpress.Utils.ImageCollectionStreamer
        Public Sub [InsertGalleryImage](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class ImageCollectionStreamer
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class PointFloat
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class SerializableAppearanceObject
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class SuperToolTip
        Public ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Public Sub [Add](Optional a0 As Object = Nothing)
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum ToolTipIconType
        [Hand]
        [Information]
        [Warning]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Class ToolTipItem
        Public Property [LeftIndent] As Integer
        Public Property [Text] As String
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class ToolTipSeparatorItem
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class ToolTipTitleItem
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [LeftIndent] As Integer
        Public Property [Text] As String
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum Trimming
        [None]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum VertAlignment
        [Center]
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum WordWrap
        [NoWrap]
        [Wrap]
    End Enum
End Namespace
