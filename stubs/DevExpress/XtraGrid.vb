' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraGrid
    Public Enum ColumnFilterMode
        [DisplayText]
        [Value]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        [Left]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Public Property [Caption] As String
        Public Property [FilterMode] As Global.DevExpress.XtraGrid.ColumnFilterMode
        Public Property [Name] As String
        Public ReadOnly Property [OptionsColumn] As New OptionsColumnPart
        Public Class OptionsColumnPart
            Public Property [AllowGroup] As Global.DevExpress.Utils.DefaultBoolean
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Global.System.Windows.Forms.Control
        Public Property [DataMember] As String
        Public Property [DataSource] As Object
        Public ReadOnly Property [EmbeddedNavigator] As New EmbeddedNavigatorPart
        Public Class EmbeddedNavigatorPart
            Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
            Public Property [Margin] As Global.System.Windows.Forms.Padding
        End Class
        Public Property [IsPrintingAvailable] As Boolean
        Public ReadOnly Property [LevelTree] As New LevelTreePart
        Public Class LevelTreePart
            Public ReadOnly Property [Nodes] As New NodesPart
            Public Class NodesPart
                Public Sub [AddRange](Optional a0 As Object = Nothing)
                End Sub
            End Class
        End Class
        Public Property [MainView] As Global.DevExpress.XtraGrid.Views.Grid.GridView
        Public Property [UseEmbeddedNavigator] As Boolean
        Public ReadOnly Property [ViewCollection] As New ViewCollectionPart
        Public Class ViewCollectionPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridLevelNode
        Public Property [RelationName] As String
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class CellValueChangedEventArgs
        Public ReadOnly Property [Column] As New ColumnPart
        Public Class ColumnPart
            Public Property [ColumnHandle] As Integer
        End Class
        Public Property [RowHandle] As Integer
        Public Property [Value] As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class FocusedRowChangedEventArgs
        Public Property [FocusedRowHandle] As Object
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class FocusedRowObjectChangedEventArgs
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum GridAnimationType
        [NeverAnimate]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class PrintInitializeEventArgs
        Public Property [PrintingSystem] As Global.DevExpress.XtraPrinting.PrintingSystemBase
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class RowCellCustomDrawEventArgs
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Column] As New ColumnPart
        Public Class ColumnPart
            Public Property [ColumnHandle] As Integer
        End Class
        Public Property [RowHandle] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode
        [Never]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [None]
        [RowFocus]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum EditFormModifiedAction
        [Nothing]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Global.DevExpress.XtraGrid.Views.Base.BaseView
        Public Property [ActiveFilterEnabled] As Boolean
        Public Property [ActiveFilterString] As String
        Public Shadows ReadOnly Property [Appearance] As New AppearancePart
        Public Class AppearancePart
            Public ReadOnly Property [EvenRow] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [HeaderPanel] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [OddRow] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Row] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [SelectedRow] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [ViewCaption] As New Global.DevExpress.Utils.AppearanceObject
        End Class
        Public ReadOnly Property [AppearancePrint] As New AppearancePrintPart
        Public Class AppearancePrintPart
            Public ReadOnly Property [EvenRow] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [FooterPanel] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [HeaderPanel] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Lines] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [OddRow] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Preview] As New Global.DevExpress.Utils.AppearanceObject
            Public ReadOnly Property [Row] As New Global.DevExpress.Utils.AppearanceObject
        End Class
        Public Event [CellValueChanged](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Public Event [CellValueChanging](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Public Event [ColumnFilterChanged](sender As Object, e As Global.System.EventArgs)
        Public ReadOnly Property [Columns] As New ColumnsPart
        Public Class ColumnsPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
            Public Sub [Clear]()
            End Sub
            Public Property [Count] As Integer
            Private ReadOnly _items As New Global.System.Collections.Generic.Dictionary(Of Object, ColumnsItem)
            Default Public ReadOnly Property Item(i As Object) As ColumnsItem
                Get
                    If Not _items.ContainsKey(i) Then _items(i) = New ColumnsItem
                    Return _items(i)
                End Get
            End Property
            Public Class ColumnsItem
                Public Property [Caption] As String
                Public ReadOnly Property [DisplayFormat] As New DisplayFormatPart
                Public Class DisplayFormatPart
                    Public Property [FormatString] As String
                    Public Property [FormatType] As Global.DevExpress.Utils.FormatType
                End Class
                Public Property [FieldName] As String
                Public Property [FilterMode] As Global.DevExpress.XtraGrid.ColumnFilterMode
                Public Property [Fixed] As Global.DevExpress.XtraGrid.Columns.FixedStyle
                Public ReadOnly Property [OptionsColumn] As New OptionsColumnPart
                Public Class OptionsColumnPart
                    Public Property [ReadOnly] As Boolean
                End Class
                Public Property [Visible] As Boolean
                Public Property [Width] As Integer
            End Class
        End Class
        Public Event [CustomDrawCell](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        Public Event [FocusedRowChanged](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Public Property [FocusedRowHandle] As Object
        Public Event [FocusedRowObjectChanged](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs)
        Public Property [FocusRectStyle] As Global.DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle
        Public Function [GetRowCellDisplayText](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As String
            Return Nothing
        End Function
        Public Function [GetRowCellValue](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [GridControl] As Global.DevExpress.XtraGrid.GridControl
        Public Sub [HideFindPanel]()
        End Sub
        Public Sub [LayoutChanged]()
        End Sub
        Public Sub [MakeRowVisible](Optional a0 As Object = Nothing)
        End Sub
        Public Shadows Property [Name] As String
        Public Property [NewItemRowText] As String
        Public ReadOnly Property [OptionsBehavior] As New OptionsBehaviorPart
        Public Class OptionsBehaviorPart
            Public Property [AllowAddRows] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [AllowDeleteRows] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [AllowFixedGroups] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [AllowPartialRedrawOnScrolling] As Boolean
            Public Property [AutoSelectAllInEditor] As Boolean
            Public Property [AutoUpdateTotalSummary] As Boolean
            Public Property [Editable] As Boolean
            Public Property [EditorShowMode] As Global.DevExpress.Utils.EditorShowMode
            Public Property [ImmediateUpdateRowPosition] As Boolean
            Public Property [KeepFocusedRowOnUpdate] As Boolean
            Public Property [KeepGroupExpandedOnSorting] As Boolean
            Public Property [ReadOnly] As Boolean
            Public Sub [Reset]()
            End Sub
        End Class
        Public ReadOnly Property [OptionsCustomization] As New OptionsCustomizationPart
        Public Class OptionsCustomizationPart
            Public Property [AllowColumnMoving] As Boolean
            Public Property [AllowColumnResizing] As Boolean
            Public Property [AllowFilter] As Boolean
            Public Property [AllowGroup] As Boolean
            Public Property [AllowQuickHideColumns] As Boolean
            Public Property [AllowSort] As Boolean
        End Class
        Public ReadOnly Property [OptionsDetail] As New OptionsDetailPart
        Public Class OptionsDetailPart
            Public Property [AllowZoomDetail] As Boolean
        End Class
        Public ReadOnly Property [OptionsEditForm] As New OptionsEditFormPart
        Public Class OptionsEditFormPart
            Public Property [ActionOnModifiedRowChange] As Global.DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction
            Public Property [EditFormColumnCount] As Integer
            Public Property [ShowOnDoubleClick] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowOnEnterKey] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowOnF2Key] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowUpdateCancelPanel] As Global.DevExpress.Utils.DefaultBoolean
        End Class
        Public ReadOnly Property [OptionsFilter] As New OptionsFilterPart
        Public Class OptionsFilterPart
            Public Property [AllowColumnMRUFilterList] As Boolean
            Public Property [AllowFilterEditor] As Boolean
            Public Property [AllowFilterIncrementalSearch] As Boolean
            Public Property [AllowMRUFilterList] As Boolean
            Public Property [AllowMultiSelectInCheckedFilterPopup] As Boolean
            Public Property [ShowAllTableValuesInCheckedFilterPopup] As Boolean
        End Class
        Public ReadOnly Property [OptionsFind] As New OptionsFindPart
        Public Class OptionsFindPart
            Public Property [AllowFindPanel] As Boolean
            Public Property [AlwaysVisible] As Boolean
            Public Property [ShowCloseButton] As Boolean
        End Class
        Public ReadOnly Property [OptionsLayout] As New OptionsLayoutPart
        Public Class OptionsLayoutPart
            Public ReadOnly Property [Columns] As New ColumnsPart
            Public Class ColumnsPart
                Public Property [AddNewColumns] As Boolean
                Public Property [RemoveOldColumns] As Boolean
            End Class
        End Class
        Public ReadOnly Property [OptionsMenu] As New OptionsMenuPart
        Public Class OptionsMenuPart
            Public Property [EnableColumnMenu] As Boolean
            Public Property [EnableFooterMenu] As Boolean
            Public Property [EnableGroupPanelMenu] As Boolean
            Public Property [ShowAddNewSummaryItem] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowAutoFilterRowItem] As Boolean
            Public Property [ShowDateTimeGroupIntervalItems] As Boolean
            Public Property [ShowGroupSortSummaryItems] As Boolean
            Public Property [ShowSplitItem] As Boolean
        End Class
        Public ReadOnly Property [OptionsNavigation] As New OptionsNavigationPart
        Public Class OptionsNavigationPart
            Public Property [AutoMoveRowFocus] As Boolean
            Public Property [UseOfficePageNavigation] As Boolean
            Public Property [UseTabKey] As Boolean
        End Class
        Public ReadOnly Property [OptionsPrint] As New OptionsPrintPart
        Public Class OptionsPrintPart
            Public Property [AutoWidth] As Boolean
            Public Property [EnableAppearanceEvenRow] As Boolean
            Public Property [PrintPreview] As Boolean
            Public Property [RtfPageHeader] As String
            Public Property [UsePrintStyles] As Boolean
        End Class
        Public ReadOnly Property [OptionsSelection] As New OptionsSelectionPart
        Public Class OptionsSelectionPart
            Public Property [EnableAppearanceFocusedCell] As Boolean
            Public Property [EnableAppearanceFocusedRow] As Boolean
            Public Property [EnableAppearanceHideSelection] As Boolean
            Public Property [ShowCheckBoxSelectorInColumnHeader] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowCheckBoxSelectorInGroupRow] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [ShowCheckBoxSelectorInPrintExport] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [UseIndicatorForSelection] As Boolean
        End Class
        Public ReadOnly Property [OptionsView] As New OptionsViewPart
        Public Class OptionsViewPart
            Public Property [AllowHtmlDrawGroups] As Boolean
            Public Property [AnimationType] As Global.DevExpress.XtraGrid.Views.Base.GridAnimationType
            Public Property [ColumnAutoWidth] As Boolean
            Public Property [ColumnHeaderAutoHeight] As Global.DevExpress.Utils.DefaultBoolean
            Public Property [EnableAppearanceEvenRow] As Boolean
            Public Property [EnableAppearanceOddRow] As Boolean
            Public Property [GroupFooterShowMode] As Global.DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode
            Public Property [NewItemRowPosition] As Global.DevExpress.XtraGrid.Views.Grid.NewItemRowPosition
            Public Property [ShowDetailButtons] As Boolean
            Public Property [ShowFilterPanelMode] As Global.DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
            Public Property [ShowGroupExpandCollapseButtons] As Boolean
            Public Property [ShowGroupPanel] As Boolean
            Public Property [ShowHorizontalLines] As Global.DevExpress.Utils.DefaultBoolean
        End Class
        Public Shadows Sub [Print]()
        End Sub
        Public Event [PrintInitialize](sender As Object, e As Global.DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs)
        Public Sub [RefreshData]()
        End Sub
        Public Event [RowCellClick](sender As Object, e As Global.DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)
        Public Event [RowCellStyle](sender As Object, e As Global.DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
        Public Property [RowCount] As Integer
        Public Sub [SelectRow](Optional a0 As Object = Nothing)
        End Sub
        Public Sub [SetRowCellValue](Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        End Sub
        Public Sub [ShowRibbonPrintPreview]()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GroupFooterShowMode
        [Hidden]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum NewItemRowPosition
        [None]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class RowCellClickEventArgs
        Public Property [RowHandle] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class RowCellStyleEventArgs
        Public ReadOnly Property [Appearance] As New Global.DevExpress.Utils.AppearanceObject
        Public ReadOnly Property [Column] As New ColumnPart
        Public Class ColumnPart
            Public Property [AbsoluteIndex] As Integer
        End Class
        Public Property [RowHandle] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class RowCellStyleEventHandler
    End Class
End Namespace
