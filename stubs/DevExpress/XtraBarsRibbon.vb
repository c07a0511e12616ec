' DevExpress stand-in: DevExpress.XtraBars.Ribbon (called members only). RibbonForm is an MDI-capable
' form; RibbonControl docks at its top and shows its visible pages as tabs, each page's groups side by
' side with a control for each item link (see XtraBars.vb). Selecting a tab selects the page.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits Global.DevExpress.XtraEditors.XtraForm
        Private _ribbon As RibbonControl
        Public Property AllowFormGlass As Global.DevExpress.Utils.DefaultBoolean

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
                ' Docked last, so the ribbon keeps the top and the MDI client fills what is left.
                If value IsNot Nothing Then value.SendToBack()
            End Set
        End Property
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly Tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _selected As RibbonPage
        Private _initializing As Boolean
        Private _showingTabs As Boolean
        ''' <summary>
        ''' No application button is drawn in this stub, so this menu never opens from the ribbon,
        ''' whereas DevExpress opens it when the application button is clicked.
        ''' </summary>
        Public Property ApplicationButtonDropDownControl As ApplicationMenu
        Public Property AutoSizeItems As Boolean
        ''' <summary>
        ''' Nothing shows or clicks this item here, so the ribbon keeps the fixed height of 150 set
        ''' in New and never collapses, whereas DevExpress uses this item to minimize and restore
        ''' the ribbon.
        ''' </summary>
        Public Property ExpandCollapseItem As BarItem = New BarButtonItem
        ''' <summary>
        ''' Adding to this list puts nothing on screen here; an item gets a control only through a
        ''' group's ItemLinks.Add.
        ''' </summary>
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property LargeImages As Global.DevExpress.Utils.ImageCollection
        Public Property MaxItemId As Integer
        Public ReadOnly Property Pages As RibbonCollection(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New List(Of Object)
        ''' <summary>
        ''' Stored only: the tabs look the same whichever style is set, unlike DevExpress, which
        ''' draws each style differently.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Event SelectedPageChanged(sender As Object, e As EventArgs)

        Public Sub New()
            Pages = New RibbonCollection(Of RibbonPage)(Sub(p, i)
                                                            p.Ribbon = Me
                                                            ShowTabs()
                                                        End Sub)
            Dock = DockStyle.Top
            Height = 150
            Controls.Add(Tabs)
            AddHandler Tabs.SelectedIndexChanged, Sub() SyncSelected()
        End Sub

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                If value IsNot Nothing AndAlso Tabs.TabPages.Contains(value.Tab) Then Tabs.SelectedTab = value.Tab
                SyncSelected()
            End Set
        End Property

        ' Keeps SelectedPage on the shown tab and reports a change.
        Private Sub SyncSelected()
            Dim page As RibbonPage = Pages.FirstOrDefault(Function(p) p.Tab Is Tabs.SelectedTab)
            If _showingTabs OrElse page Is _selected Then Return
            _selected = page
            If Not _initializing Then RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        ' Shows a tab for each visible page, in page order.
        Friend Sub ShowTabs()
            Dim want = Pages.Where(Function(p) p.Visible).Select(Function(p) p.Tab).ToList
            If Tabs.TabPages.Cast(Of TabPage).SequenceEqual(want) Then Return
            _showingTabs = True
            Tabs.TabPages.Clear()
            For Each t In want
                Tabs.TabPages.Add(t)
            Next
            If _selected IsNot Nothing AndAlso _selected.Visible Then Tabs.SelectedTab = _selected.Tab
            _showingTabs = False
            SyncSelected()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            SyncSelected()
        End Sub
    End Class

    ' A collection that tells its owner where each new member went.
    Public Class RibbonCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly Added As Action(Of T, Integer)

        Friend Sub New(added As Action(Of T, Integer))
            Me.Added = added
        End Sub

        Public Sub AddRange(members As T())
            For Each m In members
                Add(m)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Added(item, index)
        End Sub
    End Class

    Public Class RibbonPage
        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Friend ReadOnly Tab As New TabPage
        Private ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
        Public ReadOnly Property Appearance As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Groups As RibbonCollection(Of RibbonPageGroup)
        Public Property Image As Image
        Public Property Name As String

        Public Sub New()
            Tab.Controls.Add(Strip)
            Groups = New RibbonCollection(Of RibbonPageGroup)(Sub(g, i)
                                                                  Strip.Controls.Add(g.Panel)
                                                                  Strip.Controls.SetChildIndex(g.Panel, i)
                                                              End Sub)
        End Sub

        Public Property Text As String
            Get
                Return Tab.Text
            End Get
            Set(value As String)
                Tab.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.ShowTabs()
            End Set
        End Property

        ' The page's place among all the ribbon's pages, hidden ones included.
        Public ReadOnly Property PageIndex As Integer
            Get
                Return If(Ribbon Is Nothing, -1, Ribbon.Pages.IndexOf(Me))
            End Get
        End Property
    End Class

    Public Class RibbonPageGroup
        Friend ReadOnly Panel As New RibbonGroupPanel
        Public Property AllowTextClipping As Boolean
        Public ReadOnly Property ItemLinks As New ItemLinkCollection(Me)
        Public Property Name As String
        Public Property SuperTip As Global.DevExpress.Utils.SuperToolTip
        Public Event CaptionButtonClick(sender As Object, e As RibbonPageGroupEventArgs)

        Public Sub New()
            AddHandler Panel.CaptionButton.Click, Sub() RaiseEvent CaptionButtonClick(Me, New RibbonPageGroupEventArgs)
        End Sub

        Public Property Text As String
            Get
                Return Panel.Caption.Text
            End Get
            Set(value As String)
                Panel.Caption.Text = value
                Panel.Arrange()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return Panel.Enabled
            End Get
            Set(value As Boolean)
                Panel.Enabled = value
            End Set
        End Property

        Public Property ShowCaptionButton As Boolean
            Get
                Return Panel.CaptionButton.Visible
            End Get
            Set(value As Boolean)
                Panel.CaptionButton.Visible = value
            End Set
        End Property

        Public Class ItemLinkCollection
            Inherits List(Of BarItem)
            Private ReadOnly Owner As RibbonPageGroup

            Friend Sub New(owner As RibbonPageGroup)
                Me.Owner = owner
            End Sub

            ' The key tips and the group-start flag are looks; the link gets its control.
            Public Overloads Sub Add(item As BarItem, Optional beginGroup As Boolean = False, Optional keyTip As String = "", Optional dropDownKeyTip As String = "", Optional flag As Boolean = False)
                MyBase.Add(item)
                Owner.Panel.Controls.Add(item.AddLink())
                Owner.Panel.Arrange()
            End Sub
        End Class
    End Class

    ' A page group on screen: its links in columns as high as three buttons, the caption underneath.
    Friend Class RibbonGroupPanel
        Inherits Panel
        Friend ReadOnly Caption As New Label With {.AutoSize = True}
        Friend ReadOnly CaptionButton As New Button With {.Text = "...", .Size = New Size(20, 16), .FlatStyle = FlatStyle.Flat, .Visible = False}
        Private Const Edge As Integer = 3, ItemsHeight As Integer = 78

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Caption)
            Controls.Add(CaptionButton)
        End Sub

        Friend Sub Arrange()
            Dim x As Integer = 3, y As Integer = Edge, colWidth As Integer = 0
            For Each c As Control In Controls
                Dim item = TryCast(c.Tag, BarItem)
                If item Is Nothing OrElse item.Visibility = BarItemVisibility.Never Then Continue For
                If c.AutoSize Then c.Size = c.PreferredSize
                If y > Edge AndAlso y + c.Height > Edge + ItemsHeight Then
                    x += colWidth + 4
                    y = Edge
                    colWidth = 0
                End If
                c.Location = New Point(x, y)
                colWidth = Math.Max(colWidth, c.Width)
                y += c.Height + 2
            Next
            Dim width As Integer = Math.Max(x + colWidth + 3, Caption.PreferredWidth + CaptionButton.Width + 8)
            Caption.Location = New Point((width - Caption.PreferredWidth) \ 2, Edge + ItemsHeight + 2)
            CaptionButton.Location = New Point(width - CaptionButton.Width - 3, Edge + ItemsHeight + 2)
            Size = New Size(width, ItemsHeight + 24)
        End Sub
    End Class

    Public Class ApplicationMenu
        Inherits PopupMenu
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GalleryDropDown
        Inherits PopupMenu
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class RibbonPageGroupEventArgs
        Inherits EventArgs
    End Class

    Public Enum RibbonControlStyle
        [Default]
        [Office2010]
    End Enum
End Namespace
