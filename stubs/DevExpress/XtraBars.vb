' DevExpress stand-in: DevExpress.XtraBars, the bar items that the ribbon shows (called members only).
' Each item keeps its values and draws one WinForms control per ribbon link: a button, a check box,
' a label, or a caption with the editor that its repository item (Edit) describes. A click on a
' link raises ItemClick; check items toggle Checked first. Skins are looks and stay plain values.
Imports System.ComponentModel
Imports System.Reflection

Namespace DevExpress.XtraBars
    Public Class BarItem
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        ''' <summary>
        ''' The super tip is only stored, and no link shows it on hover as a DevExpress ribbon
        ''' would.
        ''' </summary>
        Public Property SuperTip As Global.DevExpress.Utils.SuperToolTip
        ''' <summary>
        ''' The item's images are kept, but no link control draws them, so every link shows its
        ''' caption as text only, where DevExpress shows Image or LargeImage beside or above the
        ''' caption.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New StateAppearances
        Public ReadOnly Property ItemInMenuAppearance As New StateAppearances
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
        ' The controls that show this item, one for each ribbon link.
        Friend ReadOnly Links As New List(Of Control)

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                UpdateLinks()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateLinks()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateLinks()
            End Set
        End Property

        Public Sub PerformClick()
            OnClick()
        End Sub

        Friend Overridable Sub OnClick()
            If Enabled Then RaiseItemClick()
        End Sub

        Protected Sub RaiseItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ' Makes the control of a new link; UpdateLink then sets it from the item's values.
        Friend Overridable Function CreateLink() As Control
            Return New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        End Function

        Friend Overridable Sub UpdateLink(c As Control)
            c.Text = Caption
            c.Enabled = Enabled
            c.Visible = Visibility <> BarItemVisibility.Never
        End Sub

        Friend Function AddLink() As Control
            Dim c As Control = CreateLink()
            c.Tag = Me
            Links.Add(c)
            UpdateLink(c)
            Return c
        End Function

        Friend Sub UpdateLinks()
            For Each c As Control In Links
                UpdateLink(c)
                Dim g = TryCast(c.Parent, Ribbon.RibbonGroupPanel)
                If g IsNot Nothing Then g.Arrange()
            Next
        End Sub
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer
    End Class

    Public Class StateAppearances
        Public ReadOnly Property Disabled As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Hovered As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Normal As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Pressed As New Global.DevExpress.Utils.AppearanceObject
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ActAsDropDown As Boolean
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As Object
        Public Property LargeWidth As Integer

        Friend Overrides Function CreateLink() As Control
            Dim b As New Button With {.AutoSize = True}
            AddHandler b.Click, Sub() OnClick()
            Return b
        End Function

        ''' <summary>
        ''' Only ActAsDropDown opens the menu, and only a PopupMenu. With ButtonStyle DropDown alone
        ''' there is no arrow part to open it, unlike DevExpress, and any other kind of
        ''' DropDownControl is never shown.
        ''' </summary>
        Friend Overrides Sub OnClick()
            ' A drop-down button opens its popup menu instead of reporting a click.
            If ActAsDropDown AndAlso TypeOf DropDownControl Is PopupMenu Then
                CType(DropDownControl, PopupMenu).ShowPopup(Cursor.Position)
            Else
                MyBase.OnClick()
            End If
        End Sub
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Property AllowRightClickInMenu As Boolean
        Public Property BindableChecked As Boolean
        Public Property CheckBoxVisibility As CheckBoxVisibility
        Public Property CheckStyle As BarCheckStyles
        Public Event CheckedChanged(sender As Object, e As ItemClickEventArgs)

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                UpdateLinks()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        ' The check box leaves its state to the item: a click toggles Checked, which redraws it.
        Friend Overrides Function CreateLink() As Control
            Dim c As New CheckBox With {.AutoSize = True, .AutoCheck = False}
            AddHandler c.Click, Sub() OnClick()
            Return c
        End Function

        Friend Overrides Sub UpdateLink(c As Control)
            MyBase.UpdateLink(c)
            CType(c, CheckBox).Checked = Checked
        End Sub

        ' A check item is toggled before ItemClick, so the handler reads the new state.
        Friend Overrides Sub OnClick()
            If Not Enabled Then Return
            Checked = Not Checked
            RaiseItemClick()
        End Sub
    End Class

    Public Class BarToggleSwitchItem
        Inherits BarCheckItem

        ' A toggle switch reports the click first and turns afterwards: the program's handlers
        ' (the chart toggles A17, A18, A057, A058) read the state the switch had when clicked.
        Friend Overrides Sub OnClick()
            If Not Enabled Then Return
            RaiseItemClick()
            Checked = Not Checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property AutoSize As BarStaticItemSize
        Public Property PaintStyle As BarItemPaintStyle
        Public Property TextAlignment As StringAlignment
        Public Property Width As Integer
    End Class

    Public Class BarHeaderItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' A button group holds no links of its own here and shows only its caption as a label, where
    ''' DevExpress shows the buttons it groups.
    ''' </summary>
    Public Class BarButtonGroup
        Inherits BarItem
    End Class

    ''' <summary>
    ''' A link container likewise shows its caption as a plain label and opens no list of links,
    ''' unlike DevExpress.
    ''' </summary>
    Public Class BarLinkContainerItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' A gallery bar item likewise draws only its caption as a label, with no gallery of items as
    ''' in DevExpress.
    ''' </summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class

    ' The skin gallery: a list of the skin names. A pick sets the default look and feel's skin and
    ' raises GalleryItemClick; skins are looks here and draw nothing.
    Public Class SkinRibbonGalleryBarItem
        Inherits BarItem
        Public Event GalleryItemClick(sender As Object, e As Global.DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)

        Friend Overrides Function CreateLink() As Control
            Dim list As New ListBox With {.Size = New Size(120, 78), .IntegralHeight = False}
            list.Items.AddRange(Global.DevExpress.UserSkins.BonusSkins.Names)
            AddHandler list.SelectedIndexChanged,
                Sub()
                    If list.SelectedIndex < 0 Then Return
                    Global.DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = CStr(list.SelectedItem)
                    RaiseEvent GalleryItemClick(Me, New Global.DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)
                End Sub
            Return list
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Private _edit As Object
        Private _value As Object
        ' True while a value is written into the editors, so they do not report it back.
        Private _pushing As Boolean
        Public Property Alignment As BarItemLinkAlignment
        Public Property CanOpenEdit As Boolean = True
        Public Property CaptionAlignment As Global.DevExpress.Utils.HorzAlignment
        Public ReadOnly Property DataBindings As New DataBindingsPart
        Public Class DataBindingsPart
            ''' <summary>
            ''' Clear does nothing here because this stub keeps no bindings at all, while a
            ''' DevExpress bar item's bindings collection removes each binding it holds.
            ''' </summary>
            Public Sub Clear()
            End Sub
        End Class
        Public Property EditHeight As Integer
        Public Property EditWidth As Integer
        Public Event EditValueChanged(sender As Object, e As EventArgs)
        Public Event HiddenEditor(sender As Object, e As ItemClickEventArgs)

        ' The repository item (RepositoryItemComboBox, ...LookUpEdit, ...RadioGroup, ...) that describes the editor.
        Public Property Edit As Object
            Get
                Return _edit
            End Get
            Set(value As Object)
                _edit = value
                For Each c As Control In Links
                    c.Controls.RemoveAt(1)
                    c.Controls.Add(CreateEditor())
                Next
                UpdateLinks()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(value, _value) Then Return
                _value = value
                UpdateLinks()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' A link is a panel with the caption on the left and the editor on the right.
        Friend Overrides Function CreateLink() As Control
            Dim p As New Panel With {.Height = 24}
            p.Controls.Add(New Label With {.AutoSize = True, .Top = 4})
            p.Controls.Add(CreateEditor())
            Return p
        End Function

        Friend Overrides Sub UpdateLink(c As Control)
            MyBase.UpdateLink(c)
            Dim cap As Control = c.Controls(0), ed As Control = c.Controls(1)
            cap.Text = Caption
            ed.Left = If(Caption = "", 0, cap.PreferredSize.Width + 4)
            ed.Width = If(EditWidth > 0, EditWidth, 100)
            ed.Enabled = CanOpenEdit
            c.Width = ed.Right + 2
            Push(ed, False)
        End Sub

        ' Writes EditValue into an editor (after reading its list again if asked) without reporting it back.
        Private Sub Push(ed As Control, refill As Boolean)
            _pushing = True
            Try
                If refill Then FillCombo(CType(ed, ComboBox))
                ShowValue(ed)
            Catch ex As Exception
            Finally
                _pushing = False
            End Try
        End Sub

        ' The user changed the value in an editor: keep it and report it as DevExpress does.
        Private Sub Commit(value As Object)
            If _pushing Then Return
            EditValue = value
            RaiseEvent HiddenEditor(Me, New ItemClickEventArgs(Me))
        End Sub

        Private Function Kind() As String
            Return If(_edit Is Nothing, "", _edit.GetType.Name)
        End Function

        Private Function CreateEditor() As Control
            Select Case Kind()
                Case "RepositoryItemComboBox", "RepositoryItemImageComboBox", "RepositoryItemLookUpEdit"
                    Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
                    If Kind() = "RepositoryItemComboBox" AndAlso Convert.ToString(Setting(_edit, "TextEditStyle", "")) = "Standard" Then cb.DropDownStyle = ComboBoxStyle.DropDown
                    ' The lists are read again on each drop-down, since the program fills them as it runs.
                    AddHandler cb.DropDown, Sub() Push(cb, True)
                    AddHandler cb.SelectionChangeCommitted, Sub() ComboCommitted(cb)
                    AddHandler cb.Validated, Sub() If cb.DropDownStyle = ComboBoxStyle.DropDown AndAlso cb.Text <> Convert.ToString(EditValue) Then Commit(cb.Text)
                    Return cb
                Case "RepositoryItemRadioGroup"
                    Dim rg As New Global.DevExpress.XtraEditors.RadioGroup
                    rg.Properties.Items.AddRange(ItemsOf(_edit).OfType(Of Global.DevExpress.XtraEditors.Controls.RadioGroupItem).ToArray)
                    rg.Height = 22
                    AddHandler rg.SelectedIndexChanged, Sub(s, e)
                                                            If _pushing Then Return
                                                            RaiseOf(_edit, "SelectedIndexChanged", rg, e)
                                                            Commit(rg.EditValue)
                                                        End Sub
                    Return rg
                Case "RepositoryItemCheckEdit"
                    Dim ch As New CheckBox With {.Text = Convert.ToString(Setting(_edit, "Caption", ""))}
                    AddHandler ch.CheckedChanged, Sub() Commit(ch.Checked)
                    Return ch
                Case "RepositoryItemProgressBar"
                    Dim pb As New ProgressBar With {.Height = 18}
                    Dim max As Integer = Convert.ToInt32(Setting(_edit, "Maximum", 100))
                    If max > pb.Minimum Then pb.Maximum = max
                    Return pb
                Case "RepositoryItemColorPickEdit"
                    ' A color item opens the standard WinForms ColorDialog from a flat button, in
                    ' place of the color popup of a DevExpress color pick editor.
                    Dim b As New Button With {.FlatStyle = FlatStyle.Flat}
                    AddHandler b.Click, Sub()
                                            Using d As New ColorDialog With {.Color = b.BackColor}
                                                If d.ShowDialog() <> DialogResult.OK Then Return
                                                Commit(If(CBool(Setting(_edit, "StoreColorAsInteger", False)), CObj(d.Color.ToArgb), d.Color))
                                            End Using
                                        End Sub
                    Return b
                Case "RepositoryItemPictureEdit"
                    Return New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom, .Height = 22}
                Case Else
                    ' Any repository item not matched above gets a plain text box whose text is
                    ' committed as a string, so a numeric or date editor stores text here where
                    ' DevExpress stores a typed value. A popup-container item gets a read-only box
                    ' that opens no popup.
                    Dim t As New TextBox With {.ReadOnly = CBool(Setting(_edit, "ReadOnly", False)) OrElse Kind() = "RepositoryItemPopupContainerEdit"}
                    AddHandler t.Validated, Sub() If t.Text <> Convert.ToString(EditValue) Then Commit(t.Text)
                    Return t
            End Select
        End Function

        ' Fills a combo from its repository item: plain items, image-combo items (Description and
        ' Value) or, for a look-up, the rows of its DataSource.
        Private Sub FillCombo(cb As ComboBox)
            If Kind() = "RepositoryItemLookUpEdit" Then
                Dim dt = TryCast(Setting(_edit, "DataSource", Nothing), DataTable)
                If dt Is Nothing OrElse cb.DataSource Is dt Then Return
                cb.DisplayMember = Convert.ToString(Setting(_edit, "DisplayMember", ""))
                cb.ValueMember = Convert.ToString(Setting(_edit, "ValueMember", ""))
                ' A binding context of its own, so look-ups on one table (From and To) move apart.
                cb.BindingContext = New BindingContext()
                cb.DataSource = dt
            Else
                cb.Items.Clear()
                For Each it In ItemsOf(_edit)
                    cb.Items.Add(New ComboEntry With {.Text = Convert.ToString(Setting(it, "Description", it)), .Value = Setting(it, "Value", it)})
                Next
            End If
        End Sub

        Private Sub ComboCommitted(cb As ComboBox)
            Dim v As Object
            If Kind() = "RepositoryItemLookUpEdit" Then
                v = If(cb.ValueMember = "", cb.Text, cb.SelectedValue)
            ElseIf cb.SelectedItem IsNot Nothing Then
                v = CType(cb.SelectedItem, ComboEntry).Value
            Else
                Return
            End If
            Dim e As Object = Activator.CreateInstance(GetType(Global.DevExpress.XtraEditors.Controls.CloseUpEventArgs), v)
            RaiseOf(_edit, "CloseUp", cb, e)
            Commit(e.Value)
        End Sub

        ' Shows EditValue in an editor made by CreateEditor.
        Private Sub ShowValue(ed As Control)
            Select Case True
                Case TypeOf ed Is ComboBox
                    Dim cb = CType(ed, ComboBox)
                    If cb.Items.Count = 0 Then FillCombo(cb)
                    If cb.DataSource IsNot Nothing Then
                        cb.SelectedValue = _value
                    Else
                        cb.SelectedIndex = -1
                        For i As Integer = 0 To cb.Items.Count - 1
                            If Convert.ToString(CType(cb.Items(i), ComboEntry).Value) = Convert.ToString(_value) Then cb.SelectedIndex = i
                        Next
                        If cb.SelectedIndex < 0 AndAlso cb.DropDownStyle = ComboBoxStyle.DropDown Then cb.Text = Convert.ToString(_value)
                    End If
                Case TypeOf ed Is Global.DevExpress.XtraEditors.RadioGroup
                    CType(ed, Global.DevExpress.XtraEditors.RadioGroup).EditValue = _value
                Case TypeOf ed Is CheckBox
                    CType(ed, CheckBox).Checked = Convert.ToBoolean(_value)
                Case TypeOf ed Is ProgressBar
                    Dim pb = CType(ed, ProgressBar)
                    pb.Value = Math.Max(pb.Minimum, Math.Min(pb.Maximum, Convert.ToInt32(_value)))
                Case TypeOf ed Is PictureBox
                    CType(ed, PictureBox).Image = TryCast(_value, Image)
                Case TypeOf ed Is Button
                    ed.BackColor = If(TypeOf _value Is Color, CType(_value, Color), Color.FromArgb(Convert.ToInt32(_value)))
                Case Else
                    ed.Text = Convert.ToString(_value)
            End Select
        End Sub

        Private Class ComboEntry
            Public Text As String
            Public Value As Object
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        ' Reads a setting of a repository item (or of one of its list items) by name.
        Private Shared Function Setting(o As Object, name As String, fallback As Object) As Object
            Try
                Return CallByName(o, name, CallType.Get)
            Catch ex As Exception
                Return fallback
            End Try
        End Function

        Private Shared Function ItemsOf(o As Object) As List(Of Object)
            Dim l As New List(Of Object)
            Dim items = TryCast(Setting(o, "Items", Nothing), IEnumerable)
            If items IsNot Nothing Then
                For Each it In items
                    l.Add(it)
                Next
            End If
            Return l
        End Function

        ' Raises an event that a repository item declares, as its in-place editor would.
        Private Shared Sub RaiseOf(target As Object, name As String, sender As Object, e As Object)
            Dim t As Type = target.GetType
            Do While t IsNot Nothing
                Dim f = t.GetField(name & "Event", BindingFlags.Instance Or BindingFlags.NonPublic)
                If f IsNot Nothing Then
                    Dim d = TryCast(f.GetValue(target), [Delegate])
                    If d IsNot Nothing Then d.DynamicInvoke(sender, e)
                    Return
                End If
                t = t.BaseType
            Loop
        End Sub
    End Class

    ' A menu of item links, shown where the program asks.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Friend ReadOnly ItemLinks As New List(Of BarItem)
        Public Property Name As String
        Public Property Ribbon As Global.DevExpress.XtraBars.Ribbon.RibbonControl

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Each call builds a new context menu holding only each link's caption and enabled state,
        ''' with no images, check marks or sub-menus, unlike a DevExpress popup menu.
        ''' </summary>
        Public Sub ShowPopup(p As Point)
            Dim m As New ContextMenuStrip
            For Each it In ItemLinks
                Dim item = it
                m.Items.Add(item.Caption, Nothing, Sub() item.OnClick()).Enabled = item.Enabled
            Next
            m.Show(p)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum BarButtonStyle
        [Default]
        [DropDown]
    End Enum

    Public Enum BarCheckStyles
        [Standard]
        [Radio]
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        [Left]
    End Enum

    Public Enum BarItemPaintStyle
        [Standard]
        [Caption]
    End Enum

    Public Enum BarItemVisibility
        [Always]
        [Never]
    End Enum

    Public Enum BarStaticItemSize
        [None]
    End Enum

    Public Enum CheckBoxVisibility
        [None]
        [AfterText]
        [BeforeText]
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public Class SkinHelper
        ' Lists the skin names in the menu; a pick sets the default look and feel's skin.
        Public Shared Sub InitSkinPopupMenu(menu As PopupMenu)
            For Each name In Global.DevExpress.UserSkins.BonusSkins.Names
                Dim item As New BarButtonItem With {.Caption = name}
                AddHandler item.ItemClick, Sub() Global.DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = name
                menu.ItemLinks.Add(item)
            Next
        End Sub
    End Class
End Namespace
