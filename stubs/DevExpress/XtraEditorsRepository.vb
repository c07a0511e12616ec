' Stand-in for DevExpress.XtraEditors.Repository and .Controls: the editors' settings objects (each editor's
' Properties, and the ribbon's editors), the items and buttons they hold, and their event arguments.
' Settings the editors act on are applied when EndInit runs, or at once outside the designer's BeginInit/EndInit;
' the rest are plain properties.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Implements ComponentModel.ISupportInitialize
        ''' <summary>Raised when a setting the editors act on changes (outside BeginInit/EndInit).</summary>
        Friend Event Changed()
        Private Initializing As Boolean
        Private _readOnly As Boolean
        Public Property [Name] As String
        Public Property [AutoHeight] As Boolean
        Public Property [AllowFocused] As Boolean
        Public Property [UseReadOnlyAppearance] As Boolean
        Public Property [NullText] As String
        Public Property [BorderStyle] As BorderStyles
        Public ReadOnly Property [Appearance] As New AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New AppearanceObject
        Public ReadOnly Property [AppearanceFocused] As New AppearanceObject
        Public ReadOnly Property [AppearanceReadOnly] As New AppearanceObject
        Public ReadOnly Property [Buttons] As New ItemCollection(Of EditorButton)
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
            Initializing = False
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            If Not Initializing Then RaiseEvent Changed()
        End Sub

        ''' <summary>True between the designer's BeginInit and EndInit, when the editors raise no value events.</summary>
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return Initializing
            End Get
        End Property
    End Class

    Public Class RepositoryItemCollection
    End Class

    Public Enum ExportMode
        [DisplayText]
    End Enum

    Public Class FormatInfo
        Public Property [FormatString] As String
        Public Property [FormatType] As FormatType

        ''' <summary>The value as text in this format ("N1", "##0.0", "{0:g}"...).</summary>
        Friend Function Format(value As Object, Optional otherFormat As String = Nothing) As String
            Dim formatText = If(String.IsNullOrEmpty(FormatString), otherFormat, FormatString)
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(formatText) OrElse Not TypeOf value Is IFormattable Then Return value.ToString()
            If formatText.Contains("{") Then Return String.Format(formatText, value)
            Return DirectCast(value, IFormattable).ToString(formatText, Nothing)
        End Function
    End Class

    Public Class MaskProperties
        Public Property [EditMask] As String
        Public Property [MaskType] As Mask.MaskType
        Public Property [AutoComplete] As Mask.AutoCompleteType
        Public Property [BeepOnError] As Boolean
        Public Property [UseMaskAsDisplayFormat] As Boolean
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Property [MaxLength] As Integer
        Public Property [AllowNullInput] As DefaultBoolean
        Public Property [ButtonsStyle] As BorderStyles
        Public Property [DropDownRows] As Integer
        Public ReadOnly Property [AppearanceDropDown] As New AppearanceObject
        Public ReadOnly Property [DisplayFormat] As New FormatInfo
        Public ReadOnly Property [EditFormat] As New FormatInfo
        Public ReadOnly Property [Mask] As New MaskProperties
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property [ScrollBars] As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemTextEdit
        Public Property [MinValue] As Decimal
        Public Property [MaxValue] As Decimal
        Public Property [Increment] As Decimal = 1D
        Public Property [IsFloatValue] As Boolean
        Public Property [EditMask] As String
        Public Property [EditValueChangedFiringMode] As EditValueChangedFiringMode
        Public Property [ExportMode] As ExportMode

        ''' <summary>The value kept within MinValue..MaxValue; equal limits (both 0 by default) set no limit.</summary>
        Friend Function Clamp(value As Decimal) As Decimal
            If MinValue = MaxValue Then Return value
            Return Math.Min(MaxValue, Math.Max(MinValue, value))
        End Function

        Friend Function FormatValue(value As Decimal) As String
            Return DisplayFormat.Format(value, If(String.IsNullOrEmpty(EditMask), Mask.EditMask, EditMask))
        End Function
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property [Items] As New ItemCollection(Of Object)
        Public Property [Sorted] As Boolean
        Public Property [TextEditStyle] As TextEditStyles
        ''' <summary>
        ''' Declared but never raised in this stub, which has no drop-down; DevExpress raises
        ''' CloseUp when the combo box's drop-down closes.
        ''' </summary>
        Public Event [CloseUp](sender As Object, e As CloseUpEventArgs)

        Public Sub New()
            AddHandler Items.Changed, AddressOf OnChanged
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property [SmallImages] As ImageCollection
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemTextEdit
        ''' <summary>
        ''' Only a DataTable can be assigned here, while the DevExpress property is typed Object and
        ''' also takes lists, data sets and binding sources.
        ''' </summary>
        Public Property [DataSource] As DataTable
        Public Property [DisplayMember] As String
        Public Property [ValueMember] As String
        Public ReadOnly Property [AppearanceDropDownHeader] As New AppearanceObject
        Public ReadOnly Property [Columns] As New ItemCollection(Of LookUpColumnInfo)
        ''' <summary>
        ''' Never raised in this stub; DevExpress raises CloseUp when the look-up's drop-down
        ''' closes.
        ''' </summary>
        Public Event [CloseUp](sender As Object, e As CloseUpEventArgs)
    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemTextEdit
        Public Property [AutomaticColor] As Color
        Public Property [ColorText] As ColorText
        Public Property [StoreColorAsInteger] As Boolean
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property [Caption] As String
        Public Property [GlyphAlignment] As HorzAlignment
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property [Items] As New ItemCollection(Of RadioGroupItem)
        Public Property [Columns] As Integer
        Public Property [ColumnIndent] As Integer
        Public Property [ItemsLayout] As RadioGroupItemsLayout
        Public Property [AllowMouseWheel] As Boolean
        Public Property [EnableFocusRect] As Boolean
        ''' <summary>
        ''' Never raised in this stub, so a handler here sees no selection change; DevExpress raises
        ''' it whenever the radio group's selected item changes.
        ''' </summary>
        Public Event [SelectedIndexChanged](sender As Object, e As EventArgs)

        Public Sub New()
            AddHandler Items.Changed, AddressOf OnChanged
        End Sub
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property [Minimum] As Integer
        Public Property [Maximum] As Integer = 100
        Public Property [Step] As Integer
        Public Property [ShowTitle] As Boolean
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property [SizeMode] As PictureSizeMode
        Public Property [ShowMenu] As Boolean
        Public Property [AllowHtmlDraw] As DefaultBoolean
        Public Property [AllowScrollOnMouseWheel] As DefaultBoolean
        Public Property [AllowZoomOnMouseWheel] As DefaultBoolean
        Public Property [ZoomAccelerationFactor] As Double
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItem
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    ''' <summary>A list that tells its owner when it changes (editor items, buttons, look-up columns).</summary>
    Public Class ItemCollection(Of T)
        Inherits ObjectModel.Collection(Of T)
        Friend Event Changed()
        Private Adding As Boolean

        Public Sub [AddRange](items As IEnumerable)
            Adding = True
            For Each element In items
                Add(CType(element, T))
            Next
            Adding = False
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If Not Adding Then RaiseEvent Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed()
        End Sub
    End Class

    Public Enum BorderStyles
        [Default]
        [NoBorder]
        [Simple]
        [UltraFlat]
    End Enum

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

    Public Enum ColorText
        [None]
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Enum PictureSizeMode
        [Squeeze]
    End Enum

    Public Enum TextEditStyles
        [DisableTextEditor]
        [HideTextEditor]
    End Enum

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property [Value] As Object
    End Class

    ''' <summary>A button drawn inside an editor; the arguments are kept as they are given.</summary>
    Public Class EditorButton
        ''' <summary>
        ''' Every argument is dropped, so the button keeps no kind, caption or other setting; the
        ''' DevExpress EditorButton constructors set these from their arguments.
        ''' </summary>
        Public Sub New(ParamArray args As Object())
        End Sub
    End Class

    Public Class EditorButtonImageOptions
    End Class

    Public Class ImageComboBoxItem
        ''' <summary>
        ''' The image index is ignored and no ImageIndex is kept, unlike the DevExpress item, which
        ''' stores it for the editor's image list.
        ''' </summary>
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
        End Sub
        Public Property Description As String
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class LookUpColumnInfo
        ''' <summary>
        ''' Only the field name, caption and format string are kept. The width, format type,
        ''' visibility, alignment, sort order and sort permission are ignored, while DevExpress
        ''' stores each of them on the column.
        ''' </summary>
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, Optional sortOrder As Data.ColumnSortOrder = Data.ColumnSortOrder.None, Optional allowSort As DefaultBoolean = DefaultBoolean.True)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.FormatString = formatString
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property [FormatString] As String
    End Class

    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property [Value] As Object
        Public Property Description As String
    End Class
End Namespace
