' Stand-in for DevExpress.XtraEditors: the forms, message box, labels, panels, buttons and editors the program calls,
' each built on the nearest WinForms control. Editors keep their values and raise their events with the editor as
' sender; appearance, tooltips and button styles are plain properties that nothing draws.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
        Public Shadows ReadOnly Property [Appearance] As New AppearanceObject
        Private ending As Boolean

        ' Hiding a dialog ends it, as on Windows; Mono's Hide alone leaves the other windows disabled.
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            If Not value AndAlso Modal AndAlso Not ending Then
                ending = True
                DialogResult = DialogResult.Cancel
                ending = False
            End If
            MyBase.SetVisibleCore(value)
        End Sub

        ' Disposing a dialog ends it too. Mono would leave ShowDialog waiting forever when that happens
        ' before its loop has started (replies are handled while the dialog is being shown), so the
        ' dialog ends first and is disposed once it has let go.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Modal Then
                DialogResult = DialogResult.Cancel
                Dim later As New Timer With {.Interval = 1, .Enabled = True}
                AddHandler later.Tick, Sub()
                                           later.Dispose()
                                           Dispose()
                                       End Sub
                Return
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class XtraMessageBox
        ''' <summary>
        ''' Unlike the DevExpress message box, which opens its own skinned dialog, this stub hands
        ''' every argument straight to the WinForms MessageBox, so no skin or form appearance is
        ''' applied.
        ''' </summary>
        Public Shared Function [Show](text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>
    ''' The DevExpress enum also has a Default member, which this stub leaves out.
    ''' </summary>
    Public Enum LabelAutoSizeMode
        [Horizontal]
        [None]
        [Vertical]
    End Enum

    Public Enum RadioGroupItemsLayout
        [Column]
    End Enum

    Public Class LabelControl
        Inherits Label
        Public Shadows ReadOnly Property [Appearance] As New AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New AppearanceObject
        Public ReadOnly Property [AppearanceHovered] As New AppearanceObject
        Public ReadOnly Property [AppearancePressed] As New AppearanceObject
        Public Property [LineVisible] As Boolean
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String

        Public Sub New()
            AutoSize = True
        End Sub

        ''' <summary>Horizontal (the default) sizes the label to its text; None and Vertical keep the size given.</summary>
        Public Property [AutoSizeMode] As LabelAutoSizeMode
            Get
                Return If(AutoSize, LabelAutoSizeMode.Horizontal, LabelAutoSizeMode.None)
            End Get
            Set(value As LabelAutoSizeMode)
                AutoSize = (value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button
        Public Shadows ReadOnly Property [Appearance] As New AppearanceObject
        Public ReadOnly Property [AppearanceDisabled] As New AppearanceObject
        Public ReadOnly Property [AppearanceHovered] As New AppearanceObject
        Public ReadOnly Property [AppearancePressed] As New AppearanceObject
        Public ReadOnly Property [ImageOptions] As New AppearanceObject
        Public Property [SuperTip] As SuperToolTip
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String

        ''' <summary>Clicks an enabled button, shown or not.</summary>
        Public Shadows Sub [PerformClick]()
            If Enabled Then OnClick(EventArgs.Empty)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ComponentModel.ISupportInitialize
        Public ReadOnly Property [Appearance] As New AppearanceObject
        Public Shadows Property [BorderStyle] As BorderStyles
        Public Property [ContentImage] As Bitmap
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupContainerControl
        Inherits PanelControl
        Public ReadOnly Property [LookAndFeel] As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property [UseDisabledStatePainter] As Boolean
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ComponentModel.ISupportInitialize
        Public ReadOnly Property [Appearance] As New AppearanceObject
        Public ReadOnly Property [AppearanceCaption] As New AppearanceObject
        Public ReadOnly Property [CaptionImageOptions] As New AppearanceObject
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A text box whose EditValue keeps the value set (shown through DisplayFormat) or the text typed.</summary>
    Public Class TextEdit
        Inherits TextBox
        Private ReadOnly _properties As RepositoryItemTextEdit
        Private _editValue As Object
        Private Setting As Boolean
        Public Event [EditValueChanged] As EventHandler
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Protected Sub New(properties As RepositoryItemTextEdit)
            _properties = properties
            AddHandler properties.Changed, AddressOf ApplyProperties
            ApplyProperties()
        End Sub

        Public ReadOnly Property [Properties] As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Protected Overridable Sub ApplyProperties()
            MyBase.ReadOnly = Properties.ReadOnly
            If Properties.MaxLength > 0 Then MaxLength = Properties.MaxLength
        End Sub

        Public Property [EditValue] As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                Setting = True
                Text = Properties.DisplayFormat.Format(value)
                Setting = False
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not Setting Then
                _editValue = Text
                If Properties IsNot Nothing AndAlso Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Multiline = True
        End Sub

        Public Shadows ReadOnly Property [Properties] As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    ''' <summary>A numeric up-down whose Value stays within Properties.MinValue..MaxValue and shows in the edit mask.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown
        Public ReadOnly Property [Properties] As New RepositoryItemSpinEdit
        Public Event [EditValueChanged] As EventHandler
        Public Property [SuperTip] As SuperToolTip
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            For Each part As Control In Controls
                AddHandler part.MouseEnter, Sub(sender, e) OnMouseEnter(e)
            Next
        End Sub

        Public Shadows Property [Value] As Decimal
            Get
                Return MyBase.Value
            End Get
            Set(value As Decimal)
                MyBase.Value = Properties.Clamp(value)
            End Set
        End Property

        Public Property [EditValue] As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(IsNumeric(value), CDec(value), 0D)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If Properties Is Nothing Then Return
            If Properties.Clamp(MyBase.Value) <> MyBase.Value Then
                MyBase.Value = Properties.Clamp(MyBase.Value)
                Return
            End If
            If Properties.IsLoading Then Return
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Public Overrides Sub UpButton()
            Increment = Properties.Increment
            MyBase.UpButton()
        End Sub

        Public Overrides Sub DownButton()
            Increment = Properties.Increment
            MyBase.DownButton()
        End Sub

        Protected Overrides Sub UpdateEditText()
            If Properties Is Nothing Then Return
            ChangingText = True
            Text = Properties.FormatValue(MyBase.Value)
        End Sub
    End Class

    ''' <summary>A time picker (HH:mm up-down); Time keeps the date given, even one before the picker's first date.</summary>
    Public Class TimeEdit
        Inherits DateTimePicker
        Private _time As Date
        Private Setting As Boolean
        Public ReadOnly Property [Properties] As New RepositoryItemTimeEdit
        Public Event [EditValueChanged] As EventHandler
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "HH:mm"
            ShowUpDown = True
            AddHandler Properties.Changed, Sub() CustomFormat = If(String.IsNullOrEmpty(Properties.Mask.EditMask), "HH:mm", Properties.Mask.EditMask)
        End Sub

        Public Property [Time] As Date
            Get
                Return _time
            End Get
            Set(value As Date)
                If value = _time Then Return
                _time = value
                Setting = True
                MyBase.Value = If(value < MinDate, MinDate.Date.Add(value.TimeOfDay), If(value > MaxDate, MaxDate, value))
                Setting = False
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property [EditValue] As Object
            Get
                Return Time
            End Get
            Set(value As Object)
                Time = If(value Is Nothing OrElse IsDBNull(value), Date.MinValue, CDate(value))
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If Setting Then Return
            _time = MyBase.Value
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A combo box filled from Properties.Items; EditValue is the chosen item (an image item's Value) or the text typed.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Private _editValue As Object
        Private Setting As Boolean
        Public Event [EditValueChanged] As EventHandler
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String
        Public ReadOnly Property [Properties] As New RepositoryItemComboBox

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            Setting = True
            DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.DisableTextEditor OrElse Properties.TextEditStyle = TextEditStyles.HideTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            If Properties.DropDownRows > 0 Then MaxDropDownItems = Properties.DropDownRows
            If Properties.MaxLength > 0 Then MaxLength = Properties.MaxLength
            Sorted = Properties.Sorted
            Items.Clear()
            For Each item In Properties.Items
                Items.Add(item)
            Next
            MyBase.SelectedIndex = IndexOfValue(_editValue)
            Setting = False
        End Sub

        Private Shared Function ItemValue(item As Object) As Object
            Return If(TypeOf item Is ImageComboBoxItem, DirectCast(item, ImageComboBoxItem).Value, item)
        End Function

        Private Function IndexOfValue(value As Object) As Integer
            If value Is Nothing Then Return -1
            For i = 0 To Items.Count - 1
                If Object.Equals(ItemValue(Items(i)), value) OrElse Convert.ToString(ItemValue(Items(i))) = Convert.ToString(value) Then Return i
            Next
            Return -1
        End Function

        Public Shadows Property [SelectedIndex] As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                MyBase.SelectedIndex = If(value < Items.Count, Math.Max(value, -1), -1)
            End Set
        End Property

        Public Property [EditValue] As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                Setting = True
                MyBase.SelectedIndex = IndexOfValue(value)
                If MyBase.SelectedIndex < 0 AndAlso DropDownStyle = ComboBoxStyle.DropDown Then Text = Convert.ToString(value)
                Setting = False
                If Properties.IsLoading Then Return
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                OnSelectedIndexChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Setting OrElse Properties Is Nothing OrElse Properties.IsLoading Then Return
            If MyBase.SelectedIndex >= 0 AndAlso Not Object.Equals(ItemValue(SelectedItem), _editValue) Then
                _editValue = ItemValue(SelectedItem)
                RaiseEvent EditValueChanged(Me, e)
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not Setting AndAlso Properties IsNot Nothing AndAlso Not Properties.IsLoading AndAlso MyBase.SelectedIndex < 0 AndAlso DropDownStyle = ComboBoxStyle.DropDown AndAlso Convert.ToString(_editValue) <> Text Then
                _editValue = Text
                RaiseEvent EditValueChanged(Me, e)
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Public Property [ToolTip] As String
        Public Property [ToolTipIconType] As ToolTipIconType
        Public Property [ToolTipTitle] As String
        Public ReadOnly Property [Properties] As New RepositoryItemCheckEdit

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            If Properties.Caption IsNot Nothing Then Text = Properties.Caption
            AutoCheck = Not Properties.ReadOnly
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Properties IsNot Nothing AndAlso Not Properties.IsLoading Then MyBase.OnCheckedChanged(e)
        End Sub

        Public Property [EditValue] As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>Radio buttons, one per item, laid out in Properties.Columns; EditValue is the chosen item's Value.</summary>
    Public Class RadioGroup
        Inherits Panel
        Private _editValue As Object
        Public Event [SelectedIndexChanged] As EventHandler
        Public ReadOnly Property [Properties] As New RepositoryItemRadioGroup

        Public Sub New()
            AddHandler Properties.Changed, AddressOf MakeButtons
            MakeButtons()
        End Sub

        Private Sub MakeButtons()
            Controls.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim button As New RadioButton With {.Text = Properties.Items(i).Description, .Tag = i, .Checked = (i = SelectedIndex)}
                AddHandler button.CheckedChanged, Sub(sender, e) If sender.Checked Then SelectedIndex = sender.Tag
                Controls.Add(button)
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Controls.Count = 0 Then Return
            Dim columns = If(Properties.Columns > 0, Properties.Columns, Controls.Count)
            Dim rows = (Controls.Count + columns - 1) \ columns
            For i = 0 To Controls.Count - 1
                Controls(i).SetBounds((i Mod columns) * Width \ columns, (i \ columns) * Height \ rows, Width \ columns, Height \ rows)
            Next
        End Sub

        Public Property [SelectedIndex] As Integer
            Get
                For i = 0 To Properties.Items.Count - 1
                    If _editValue IsNot Nothing AndAlso Properties.Items(i).Value = _editValue Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property

        Public Property [EditValue] As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                Dim index = SelectedIndex
                For Each button As RadioButton In Controls
                    button.Checked = (button.Tag = index)
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property [Properties] As New RepositoryItemProgressBar

        ''' <summary>The position, kept within Properties.Minimum..Maximum as they stand when it is set.</summary>
        Public Property [EditValue] As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Minimum = Properties.Minimum
                Maximum = Properties.Maximum
                If Properties.Step > 0 Then [Step] = Properties.Step
                Me.Value = Math.Max(Minimum, Math.Min(Maximum, CInt(value)))
            End Set
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox
        Public ReadOnly Property [Properties] As New RepositoryItemPictureEdit

        Public Sub New()
            AddHandler Properties.Changed, Sub() SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public Property [EditValue] As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class

    ''' <summary>A button showing the colour; a click picks another in the WinForms colour dialog.</summary>
    Public Class ColorPickEdit
        Inherits Button
        Public Event [EditValueChanged] As EventHandler
        Public Property [ToolTip] As String
        Public Property [ToolTipTitle] As String
        Public ReadOnly Property [Properties] As New RepositoryItemColorPickEdit
        ' The colour as given, Color.Empty included (the button's BackColor reads Empty back as its default).
        Private _color As Color

        Public Property [Color] As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                BackColor = value
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property [EditValue] As Object
            Get
                Return Color
            End Get
            Set(value As Object)
                Color = If(TypeOf value Is Color, value, Color.FromArgb(CInt(value)))
            End Set
        End Property

        ''' <summary>The colour as text ("191, 191, 191" or a colour name); text set is read back into Color.</summary>
        Public Overrides Property Text As String
            Get
                Return New ColorConverter().ConvertToString(Color)
            End Get
            Set(value As String)
                If Properties Is Nothing OrElse String.IsNullOrEmpty(value) Then Return
                Color = CType(New ColorConverter().ConvertFromString(value), Color)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dialog As New ColorDialog With {.Color = Color}
                If dialog.ShowDialog(Me) = DialogResult.OK Then Color = dialog.Color
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ColorWheel
    ''' <summary>Picks the skin mask colour (UserLookAndFeel.Default.SkinMaskColor) in the WinForms colour dialog.</summary>
    Public Class ColorWheelForm
        ''' <summary>
        ''' Here StartPosition is only stored; ShowDialog opens the WinForms colour dialog, which
        ''' does not read it, unlike the DevExpress form, which places itself by this setting.
        ''' </summary>
        Public Property [StartPosition] As FormStartPosition

        Public Function [ShowDialog](owner As IWin32Window) As DialogResult
            Using dialog As New ColorDialog With {.Color = Global.DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinMaskColor}
                ShowDialog = dialog.ShowDialog(owner)
                If ShowDialog = DialogResult.OK Then Global.DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinMaskColor = dialog.Color
            End Using
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    ''' <summary>
    ''' Only None is declared here, while the DevExpress enum has further auto-complete modes.
    ''' </summary>
    Public Enum AutoCompleteType
        [None]
    End Enum

    ''' <summary>
    ''' Only Numeric is declared here, while the DevExpress enum also has other mask kinds such as
    ''' DateTime and RegEx.
    ''' </summary>
    Public Enum MaskType
        [Numeric]
    End Enum
End Namespace
