' Stand-in for DevExpress.Utils (appearance, tooltips, image collections, shared enums): called members only.
' Looks are plain properties that nothing draws; image collections hold blank placeholders for missing images.
Namespace DevExpress.Utils
    Public Class AppearanceObject
        Public Property [Image] As Image
        Public Property [Font] As Font
        Public Property [ForeColor] As Color
        Public Property [BackColor] As Color
        Public Property [BorderColor] As Color
        Public Property [BorderSize] As Decimal
        Public Property [FontStyleDelta] As FontStyle
        ''' <summary>
        ''' Setting Font, ForeColor, BackColor or another look here leaves its Use flag in Options
        ''' as it was, unlike DevExpress, which turns the matching flag on when the value changes.
        ''' </summary>
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptionsPart
        Public Class TextOptionsPart
            Public Property [WordWrap] As WordWrap
            Public Property [HAlignment] As HorzAlignment
            Public Property [VAlignment] As VertAlignment
            Public Property [Trimming] As Trimming
        End Class
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class AppearanceOptions
        Public Property [UseImage] As Boolean
        Public Property [UseFont] As Boolean
        Public Property [UseForeColor] As Boolean
        Public Property [UseBackColor] As Boolean
        Public Property [UseTextOptions] As Boolean
        Public Property [UseBorderColor] As Boolean
    End Class

    Public Enum DefaultBoolean
        [True]
        [False]
    End Enum

    Public Enum EditorShowMode
        [Default]
        [MouseUp]
    End Enum

    Public Enum FormatType
        [Numeric]
        [DateTime]
    End Enum

    Public Enum HorzAlignment
        [Default]
        [Near]
        [Center]
        [Far]
    End Enum

    Public Enum VertAlignment
        [Center]
    End Enum

    Public Enum WordWrap
        [Wrap]
        [NoWrap]
    End Enum

    Public Enum Trimming
        [None]
    End Enum

    Public Enum ToolTipIconType
        [Hand]
        [Information]
        [Warning]
    End Enum

    ''' <summary>Images kept by index and key; images the designer only names (no image stream) are blank.</summary>
    Public Class ImageCollection
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public ReadOnly Property [Images] As New ImagesPart(Me)
        Public Property [ImageSize] As Size = New Size(16, 16)
        Public Property [ImageStream] As ImageCollectionStreamer
        Public Sub [InsertGalleryImage](name As String, galleryName As String, image As Image, index As Integer)
            Images.Pad(index)
            Images.Insert(index, image)
            Images.Keys.Insert(index, name)
        End Sub

        Public Class ImagesPart
            Inherits List(Of Image)
            Private ReadOnly Owner As ImageCollection
            Public ReadOnly Keys As New List(Of String)
            Friend Sub New(owner As ImageCollection)
                Me.Owner = owner
            End Sub
            Friend Sub Pad(count As Integer)
                While Me.Count < count
                    Add(New Bitmap(Owner.ImageSize.Width, Owner.ImageSize.Height))
                    Keys.Add("")
                End While
            End Sub
            Public Sub [SetKeyName](index As Integer, name As String)
                Pad(index + 1)
                Keys(index) = name
            End Sub
        End Class
    End Class

    Public Class ImageCollectionStreamer
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Structure PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Class SuperToolTip
        Public ReadOnly Property [Items] As New List(Of Object)
    End Class

    Public Class ToolTipItem
        Public Property [LeftIndent] As Integer
        Public Property [Text] As String
    End Class

    Public Class ToolTipSeparatorItem
    End Class

    Public Class ToolTipTitleItem
        Public ReadOnly Property [Appearance] As New AppearanceObject
        Public Property [Image] As Image
        Public Property [LeftIndent] As Integer
        Public Property [Text] As String
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors
    Public Class BehaviorManager
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize
        Public Sub New(container As ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
