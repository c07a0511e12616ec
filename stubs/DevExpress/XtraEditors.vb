' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraEditors
    Public Class CheckEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [Checked] As Boolean
        Public Event [CheckedChanged](sender As Object, e As Global.System.EventArgs)
        Public Property [CheckState] As Object
        Public Property [EditValue] As Boolean
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [Caption] As String
            Public Sub [EndInit]()
            End Sub
            Public Property [GlyphAlignment] As Global.DevExpress.Utils.HorzAlignment
        End Class
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ColorPickEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [Color] As Global.System.Drawing.Color
        Public Property [EditValue] As Global.System.Drawing.Color
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AutomaticColor] As Global.System.Drawing.Color
            Public ReadOnly Property [Buttons] As New ButtonsPart
            Public Class ButtonsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
        End Class
        Public Property [ToolTip] As String
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ColorWheel
    Public Class ColorWheelForm
        Public Sub [ShowDialog](Optional a0 As Object = Nothing)
        End Sub
        Public Property [StartPosition] As Global.System.Windows.Forms.FormStartPosition
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ComboBoxEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Short
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AllowNullInput] As Global.DevExpress.Utils.DefaultBoolean
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDropDown] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Buttons] As New ButtonsPart
            Public Class ButtonsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
            Public Property [DropDownRows] As Integer
            Public Sub [EndInit]()
            End Sub
            Public ReadOnly Property [Items] As New ItemsPart
            Public Class ItemsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
                Public Sub [Clear]()
                End Sub
            End Class
            Public Property [MaxLength] As Integer
            Public Property [TextEditStyle] As Global.DevExpress.XtraEditors.Controls.TextEditStyles
            Public Property [UseReadOnlyAppearance] As Boolean
        End Class
        Public Shadows Property [SelectedIndex] As Object
        Public Event [SelectedIndexChanged](sender As Object, e As Global.System.EventArgs)
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        [NoBorder]
        [Simple]
        [UltraFlat]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        [Combo]
        [Default]
        [DropDown]
        [Glyph]
        [OrientationHorizontal]
        [Spin]
        [SpinLeft]
        [Up]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class CloseUpEventArgs
        Public Property [Value] As Object
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ColorText
        [None]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButtonImageOptions
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum PictureSizeMode
        [Squeeze]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum TextEditStyles
        [DisableTextEditor]
        [HideTextEditor]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    Public Class GroupControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceCaption] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [CaptionImageOptions] As New Global.DevExpress.Utils.AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Horizontal]
        [None]
        [Vertical]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    Public Class LabelControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows Property [Appearance] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceDisabled] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearanceHovered] As Global.DevExpress.Utils.AppearanceObject
        Public Property [AppearancePressed] As Global.DevExpress.Utils.AppearanceObject
        Public Shadows Property [AutoSizeMode] As Global.DevExpress.XtraEditors.LabelAutoSizeMode
        Public Property [LineVisible] As Boolean
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
        Public Property [UseMnemonic] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum AutoCompleteType
        [None]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        [Numeric]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    Public Class MemoEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As String
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AllowFocused] As Boolean
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [ReadOnly] As Boolean
            Public Property [ScrollBars] As Global.System.Windows.Forms.ScrollBars
            Public Property [UseReadOnlyAppearance] As Boolean
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public Shadows Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property [ContentImage] As Global.System.Drawing.Bitmap
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class PictureEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Global.System.Drawing.Bitmap
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AllowFocused] As Boolean
            Public Property [AllowHtmlDraw] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [AllowScrollOnMouseWheel] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [AllowZoomOnMouseWheel] As Global.DevExpress.Utils.DefaultBoolean
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Public Property [ReadOnly] As Boolean
            Public Property [ShowMenu] As Boolean
            Public Property [SizeMode] As Global.DevExpress.XtraEditors.Controls.PictureSizeMode
            Public Property [ZoomAccelerationFactor] As Double
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class PopupContainerControl
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public Shadows Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property [LookAndFeel] As New LookAndFeelPart
        Public Class LookAndFeelPart
            Public Property [Style] As Global.DevExpress.LookAndFeel.LookAndFeelStyle
            Public Property [UseDefaultLookAndFeel] As Boolean
        End Class
        Public Property [UseDisabledStatePainter] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ProgressBarControl
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Integer
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [Maximum] As Integer
            Public Property [Minimum] As Integer
            Public Property [Step] As Integer
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class RadioGroup
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Object
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [ColumnIndent] As Integer
            Public Property [Columns] As Integer
            Public ReadOnly Property [Items] As New ItemsPart
            Public Class ItemsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
            Public Property [ItemsLayout] As Global.DevExpress.XtraEditors.RadioGroupItemsLayout
        End Class
        Public Shadows Property [SelectedIndex] As Integer
        Public Event [SelectedIndexChanged](sender As Object, e As Global.System.EventArgs)
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum RadioGroupItemsLayout
        [Column]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ExportMode
        [DisplayText]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
        Public Property [AutoHeight] As Boolean
        Public Property [Caption] As String
        Public Property [GlyphAlignment] As Global.DevExpress.Utils.HorzAlignment
        Public Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCollection
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemColorPickEdit
        Public Property [AutoHeight] As Boolean
        Public Property [AutomaticColor] As Global.System.Drawing.Color
        Public ReadOnly Property [Buttons] As New ButtonsPart
        Public Class ButtonsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [ColorText] As Global.DevExpress.XtraEditors.Controls.ColorText
        Public ReadOnly Property [DisplayFormat] As New DisplayFormatPart
        Public Class DisplayFormatPart
            Public Property [FormatType] As Global.DevExpress.Utils.FormatType
        End Class
        Public ReadOnly Property [EditFormat] As New EditFormatPart
        Public Class EditFormatPart
            Public Property [FormatType] As Global.DevExpress.Utils.FormatType
        End Class
        Public Property [Name] As String
        Public Property [StoreColorAsInteger] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemComboBox
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDropDown] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [AutoHeight] As Boolean
        Public ReadOnly Property [Buttons] As New ButtonsPart
        Public Class ButtonsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [DropDownRows] As Integer
        Public ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Public Sub [Add](Optional a0 As Object = Nothing)
            End Sub
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Public Sub [Clear]()
            End Sub
        End Class
        Public Property [Name] As String
        Public Property [Sorted] As Boolean
        Public Property [TextEditStyle] As Global.DevExpress.XtraEditors.Controls.TextEditStyles
        Public Property [UseReadOnlyAppearance] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemImageComboBox
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDropDown] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [AutoHeight] As Boolean
        Public ReadOnly Property [Buttons] As New ButtonsPart
        Public Class ButtonsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [DropDownRows] As Integer
        Public Shadows ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Shadows Property [Name] As String
        Public Property [SmallImages] As Global.DevExpress.Utils.ImageCollection
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEdit
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDropDown] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDropDownHeader] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [AutoHeight] As Boolean
        Public ReadOnly Property [Buttons] As New ButtonsPart
        Public Class ButtonsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Event [CloseUp](sender As Object, e As Global.DevExpress.XtraEditors.Controls.CloseUpEventArgs)
        Public ReadOnly Property [Columns] As New ColumnsPart
        Public Class ColumnsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Private ReadOnly _items As New Global.System.Collections.Generic.Dictionary(Of Object, ColumnsItem)
            Default Public ReadOnly Property Item(i As Object) As ColumnsItem
                Get
                    If Not _items.ContainsKey(i) Then _items(i) = New ColumnsItem
                    Return _items(i)
                End Get
            End Property
            Public Class ColumnsItem
                Public Property [FormatString] As String
            End Class
        End Class
        Public Property [DataSource] As Global.System.Data.DataTable
        Public ReadOnly Property [DisplayFormat] As New DisplayFormatPart
        Public Class DisplayFormatPart
            Public Property [FormatString] As String
            Public Property [FormatType] As Global.DevExpress.Utils.FormatType
        End Class
        Public Property [DisplayMember] As String
        Public Property [DropDownRows] As Integer
        Public Property [Name] As String
        Public Property [NullText] As String
        Public Property [ValueMember] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPictureEdit
        Public Property [Name] As String
        Public Property [ZoomAccelerationFactor] As Double
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPopupContainerEdit
        Public Property [AutoHeight] As Boolean
        Public ReadOnly Property [Buttons] As New ButtonsPart
        Public Class ButtonsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Public Property [Maximum] As Integer
        Public Property [Minimum] As Integer
        Public Property [Name] As String
        Public Property [ShowTitle] As Boolean
        Public Property [Step] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRadioGroup
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property [AllowMouseWheel] As Boolean
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [Columns] As Integer
        Public Property [EnableFocusRect] As Boolean
        Public Shadows ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Public Function [Item](Optional a0 As Object = Nothing) As Object
                Return Nothing
            End Function
        End Class
        Public Shadows Property [Name] As String
        Public Event [SelectedIndexChanged](sender As Object, e As Global.System.EventArgs)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTextEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItem
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [AutoHeight] As Boolean
        Public Shadows Property [Name] As String
        Public Property [NullText] As String
        Public Property [ReadOnly] As Boolean
        Public Property [UseReadOnlyAppearance] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class SimpleButton
        Inherits Global.System.Windows.Forms.Control
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearanceHovered] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [AppearancePressed] As New Global.DevExpress.Utils.AppearanceObject
        Public Shadows Property [Image] As Global.System.Drawing.Image
        Public ReadOnly Property [ImageOptions] As New Global.DevExpress.Utils.AppearanceObject
        Public Sub [PerformClick]()
        End Sub
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class SpinEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Object
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AllowNullInput] As Global.DevExpress.Utils.DefaultBoolean
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Buttons] As New ButtonsPart
            Public Class ButtonsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
            Public Property [ButtonsStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Public ReadOnly Property [DisplayFormat] As New DisplayFormatPart
            Public Class DisplayFormatPart
                Public Property [FormatString] As String
                Public Property [FormatType] As Global.DevExpress.Utils.FormatType
            End Class
            Public ReadOnly Property [EditFormat] As New EditFormatPart
            Public Class EditFormatPart
                Public Property [FormatString] As String
                Public Property [FormatType] As Global.DevExpress.Utils.FormatType
            End Class
            Public Property [EditMask] As String
            Public Property [EditValueChangedFiringMode] As Global.DevExpress.XtraEditors.Controls.EditValueChangedFiringMode
            Public Sub [EndInit]()
            End Sub
            Public Property [ExportMode] As Global.DevExpress.XtraEditors.Repository.ExportMode
            Public Property [Increment] As Object
            Public Property [IsFloatValue] As Boolean
            Public ReadOnly Property [Mask] As New MaskPart
            Public Class MaskPart
                Public Property [AutoComplete] As Global.DevExpress.XtraEditors.Mask.AutoCompleteType
                Public Property [BeepOnError] As Boolean
                Public Property [EditMask] As String
            End Class
            Public Property [MaxLength] As Integer
            Public Property [MaxValue] As Object
            Public Property [MinValue] As Decimal
        End Class
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
        Public Property [Value] As Object
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Object
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public Property [AllowFocused] As Boolean
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceDisabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceFocused] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [AppearanceReadOnly] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [AutoHeight] As Boolean
            Public Property [BorderStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Public ReadOnly Property [DisplayFormat] As New DisplayFormatPart
            Public Class DisplayFormatPart
                Public Property [FormatString] As String
            End Class
            Public Sub [EndInit]()
            End Sub
            Public ReadOnly Property [Mask] As New MaskPart
            Public Class MaskPart
                Public Property [BeepOnError] As Boolean
                Public Property [EditMask] As String
                Public Property [MaskType] As Global.DevExpress.XtraEditors.Mask.MaskType
            End Class
            Public Property [MaxLength] As Integer
            Public Property [ReadOnly] As Boolean
            Public Property [UseReadOnlyAppearance] As Boolean
        End Class
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class TimeEdit
        Inherits Global.System.Windows.Forms.Control
        Public Property [EditValue] As Date
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Properties] As New PropertiesPart
        Public Class PropertiesPart
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Buttons] As New ButtonsPart
            Public Class ButtonsPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
            Public Property [ButtonsStyle] As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Public Sub [EndInit]()
            End Sub
            Public ReadOnly Property [Mask] As New MaskPart
            Public Class MaskPart
                Public Property [EditMask] As String
                Public Property [UseMaskAsDisplayFormat] As Boolean
            End Class
        End Class
        Public Property [Time] As Date
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As Global.DevExpress.Utils.ToolTipIconType
        Public Property [ToolTipTitle] As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Global.System.Windows.Forms.Form
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class XtraMessageBox
        Public Shared Function [Show](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing) As Global.System.Windows.Forms.DialogResult
            Return Nothing
        End Function
    End Class
End Namespace
