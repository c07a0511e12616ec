' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraBars
    Public Class BarButtonGroup
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Property [Id] As Integer
        Public Shadows Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarButtonItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [ActAsDropDown] As Boolean
        Public Property [ButtonStyle] As Global.DevExpress.XtraBars.BarButtonStyle
        Public Property [Caption] As String
        Public Property [DropDownControl] As Object
        Public Shadows Property [Enabled] As Boolean
        Public Property [Id] As Integer
        Public ReadOnly Property [ImageOptions] As New ImageOptionsPart
        Public Class ImageOptionsPart
            Public Property [Image] As Global.System.Drawing.Image
            Public Property [LargeImage] As Global.System.Drawing.Image
            Public Property [LargeImageIndex] As Integer
        End Class
        Public Property [ItemAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Event [ItemClick](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [ItemInMenuAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Property [LargeWidth] As Integer
        Public Shadows Property [Name] As String
        Public Sub [PerformClick]()
        End Sub
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
        Public Property [Visibility] As Global.DevExpress.XtraBars.BarItemVisibility
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarButtonStyle
        [DropDown]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarCheckItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [AllowRightClickInMenu] As Boolean
        Public Property [BindableChecked] As Boolean
        Public Property [Caption] As String
        Public Property [CheckBoxVisibility] As Global.DevExpress.XtraBars.CheckBoxVisibility
        Public Property [Checked] As Boolean
        Public Event [CheckedChanged](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [CheckStyle] As Global.DevExpress.XtraBars.BarCheckStyles
        Public Shadows Property [Enabled] As Boolean
        Public Property [Id] As Integer
        Public Property [ItemAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Event [ItemClick](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [ItemInMenuAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Shadows Property [Name] As String
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarCheckStyles
        [Radio]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarEditItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Alignment] As Global.DevExpress.XtraBars.BarItemLinkAlignment
        Public Property [CanOpenEdit] As Boolean
        Public Property [Caption] As String
        Public Property [CaptionAlignment] As Global.DevExpress.Utils.HorzAlignment
        Public Shadows ReadOnly Property [DataBindings] As New DataBindingsPart
        Public Class DataBindingsPart
            Public Sub [Clear]()
            End Sub
        End Class
        Public Property [Edit] As Object
        Public Property [EditHeight] As Integer
        Public Property [EditValue] As Object
        Public Event [EditValueChanged](sender As Object, e As Global.System.EventArgs)
        Public Property [EditWidth] As Integer
        Public Shadows Property [Enabled] As Boolean
        Public Event [HiddenEditor](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [Id] As Integer
        Public ReadOnly Property [ImageOptions] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [ItemAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Event [ItemClick](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [ItemInMenuAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Shadows Property [Name] As String
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
        Public Shadows Property [Tag] As Short
        Public Property [Visibility] As Global.DevExpress.XtraBars.BarItemVisibility
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarHeaderItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Property [Id] As Integer
        Public Shadows Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarItem
        Public Property [Id] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarItemLinkAlignment
        [Left]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarItemPaintStyle
        [Caption]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        [Always]
        [Never]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarLinkContainerItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Property [Id] As Integer
        Public Shadows Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarStaticItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Shadows Property [AutoSize] As Global.DevExpress.XtraBars.BarStaticItemSize
        Public Property [Caption] As String
        Public Property [Id] As Integer
        Public ReadOnly Property [ItemAppearance] As New ItemAppearancePart
        Public Class ItemAppearancePart
            Public ReadOnly Property [Disabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Hovered] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Normal] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Pressed] As New Global.DevExpress.Utils.AppearanceObject
        End Class
        Public ReadOnly Property [ItemInMenuAppearance] As New ItemInMenuAppearancePart
        Public Class ItemInMenuAppearancePart
            Public ReadOnly Property [Disabled] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Hovered] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Normal] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Pressed] As New Global.DevExpress.Utils.AppearanceObject
        End Class
        Public Shadows Property [Name] As String
        Public Property [PaintStyle] As Global.DevExpress.XtraBars.BarItemPaintStyle
        Public Property [TextAlignment] As Global.System.Drawing.StringAlignment
        Public Shadows Property [Width] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarStaticItemSize
        [None]
    End Enum
End Namespace

Namespace DevExpress.XtraBars
    Public Class BarToggleSwitchItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Property [Checked] As Boolean
        Public Property [Id] As Integer
        Public Property [ItemAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Event [ItemClick](sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Public Property [ItemInMenuAppearance] As Global.DevExpress.XtraBars.StateAppearances
        Public Shadows Property [Name] As String
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum CheckBoxVisibility
        [AfterText]
        [BeforeText]
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public Class SkinHelper
        Public Shared Sub [InitSkinPopupMenu](Optional a0 As Object = Nothing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class ItemClickEventArgs
        Public ReadOnly Property [Item] As New ItemPart
        Public Class ItemPart
            Public Property [Name] As Object
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public Property [Name] As String
        Public Property [Ribbon] As Global.DevExpress.XtraBars.Ribbon.RibbonControl
        Public Sub [ShowPopup](Optional a0 As Object = Nothing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class ApplicationMenu
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public Property [Name] As String
        Public Property [Ribbon] As Global.DevExpress.XtraBars.Ribbon.RibbonControl
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryDropDown
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public Property [Name] As String
        Public Property [Ribbon] As Global.DevExpress.XtraBars.Ribbon.RibbonControl
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryItemClickEventArgs
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonControl
        Inherits Global.System.Windows.Forms.Control
        Public Property [ApplicationButtonDropDownControl] As Global.DevExpress.XtraBars.Ribbon.ApplicationMenu
        Public Property [AutoSizeItems] As Boolean
        Public Property [ExpandCollapseItem] As Global.DevExpress.XtraBars.BarItem
        Public Shadows ReadOnly Property [Items] As New ItemsPart
        Public Class ItemsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [LargeImages] As Global.DevExpress.Utils.ImageCollection
        Public Property [MaxItemId] As Integer
        Public ReadOnly Property [Pages] As New PagesPart
        Public Class PagesPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Private ReadOnly _items As New Global.System.Collections.Generic.Dictionary(Of Object, PagesItem)
            Default Public ReadOnly Property Item(i As Object) As PagesItem
                Get
                    If Not _items.ContainsKey(i) Then _items(i) = New PagesItem
                    Return _items(i)
                End Get
            End Property
            Public Class PagesItem
                Public Property [Visible] As Boolean
            End Class
        End Class
        Public ReadOnly Property [RepositoryItems] As New RepositoryItemsPart
        Public Class RepositoryItemsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [RibbonStyle] As Global.DevExpress.XtraBars.Ribbon.RibbonControlStyle
        Public Property [SelectedPage] As Global.DevExpress.XtraBars.Ribbon.RibbonPage
        Public Event [SelectedPageChanged](sender As Object, e As Global.System.EventArgs)
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        [Office2010]
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits Global.System.Windows.Forms.Form
        Public Property [AllowFormGlass] As Global.DevExpress.Utils.DefaultBoolean
        Public Shadows ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public Property [Ribbon] As Global.DevExpress.XtraBars.Ribbon.RibbonControl
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPage
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Groups] As New GroupsPart
        Public Class GroupsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
        Public Property [Image] As Global.System.Drawing.Image
        Public Property [Name] As String
        Public Property [PageIndex] As Integer
        Public Property [Text] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroup
        Public Property [AllowTextClipping] As Boolean
        Public Event [CaptionButtonClick](sender As Object, e As Global.DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        Public Property [Enabled] As Boolean
        Public ReadOnly Property [ItemLinks] As New ItemLinksPart
        Public Class ItemLinksPart
            Public Sub [Add](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing)
            End Sub
        End Class
        Public Property [Name] As String
        Public Property [ShowCaptionButton] As Boolean
        Public Property [SuperTip] As Global.DevExpress.Utils.SuperToolTip
        Public Property [Text] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroupEventArgs
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class RibbonGalleryBarItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Property [Id] As Integer
        Public Shadows Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class SkinRibbonGalleryBarItem
        Inherits Global.DevExpress.XtraBars.BarItem
        Public Property [Caption] As String
        Public Event [GalleryItemClick](sender As Object, e As Global.DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)
        Public Property [Id] As Integer
        Public Shadows Property [Name] As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Class StateAppearances
        Public ReadOnly Property [Disabled] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Hovered] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Normal] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Pressed] As New Global.DevExpress.Utils.AppearanceObject
    End Class
End Namespace
