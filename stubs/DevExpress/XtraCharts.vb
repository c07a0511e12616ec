' DevExpress stand-in (generated skeleton): called members only.
Namespace DevExpress.XtraCharts
    Public Class ChartControl
        Inherits Global.System.Windows.Forms.Control
        Public ReadOnly Property [CrosshairOptions] As New CrosshairOptionsPart
        Public Class CrosshairOptionsPart
            Public Property [CrosshairLabelMode] As Global.DevExpress.XtraCharts.CrosshairLabelMode
            Public Property [ShowArgumentLabels] As Boolean
            Public Property [ShowCrosshairLabels] As Boolean
        End Class
        Public Property [Diagram] As Global.DevExpress.XtraCharts.XYDiagram
        Public ReadOnly Property [Legend] As New LegendPart
        Public Class LegendPart
            Public Property [Visibility] As Global.DevExpress.Utils.DefaultBoolean
        End Class
        Public Shadows Sub [Print]()
        End Sub
        Public ReadOnly Property [Series] As New SeriesPart
        Public Class SeriesPart
            Public Sub [Add](Optional a0 As Object = Nothing)
            End Sub
            Public Sub [Clear]()
            End Sub
            Public Property [Count] As Integer
            Private ReadOnly _items As New Global.System.Collections.Generic.Dictionary(Of Object, SeriesItem)
            Default Public ReadOnly Property Item(i As Object) As SeriesItem
                Get
                    If Not _items.ContainsKey(i) Then _items(i) = New SeriesItem
                    Return _items(i)
                End Get
            End Property
            Public Class SeriesItem
                Public Property [CrosshairEnabled] As Global.DevExpress.Utils.DefaultBoolean
                Public Property [Name] As String
                Public Property [View] As Global.DevExpress.XtraCharts.LineSeriesView
            End Class
        End Class
        Public Sub [ShowRibbonPrintPreview]()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum CrosshairLabelMode
        [ShowCommonForAllSeries]
        [ShowForEachSeries]
        [ShowForNearestSeries]
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Class LineSeriesView
        Public Property [LineMarkerOptions] As Object
        Public Property [MarkerVisibility] As Global.DevExpress.Utils.DefaultBoolean
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Class MarkerBase
        Public Property [Kind] As Global.DevExpress.XtraCharts.MarkerKind
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum MarkerKind
        [Triangle]
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Class Series
        Public Sub New()
        End Sub
        Public Sub New(ParamArray args As Object())
        End Sub
        Public Property [ArgumentDataMember] As String
        Public Property [CrosshairLabelPattern] As String
        Public Property [DataSource] As Global.System.Data.DataTable
        Public Property [Name] As String
        Public ReadOnly Property [ValueDataMembers] As New ValueDataMembersPart
        Public Class ValueDataMembersPart
            Public Sub [AddRange](Optional a0 As Object = Nothing)
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Class SimpleMarker
        Public Property [Size] As Integer
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class ChartAppearanceRibbonPageGroup
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class ChartPrintExportRibbonPageGroup
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class ChartTemplatesRibbonPageGroup
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class ChartTypeRibbonPageGroup
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class ChartWizardRibbonPageGroup
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class CreateChartOtherRibbonPage
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class CreateChartRibbonPage
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum ViewType
        [Line]
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Class XYDiagram
        Inherits Global.DevExpress.XtraCharts.XYDiagram2D
        Public ReadOnly Property [AxisY] As New AxisYPart
        Public Class AxisYPart
            Public ReadOnly Property [Title] As New TitlePart
            Public Class TitlePart
                Public Property [Text] As String
            End Class
            Public ReadOnly Property [WholeRange] As New WholeRangePart
            Public Class WholeRangePart
                Public Property [MaxValue] As Double
                Public Property [MinValue] As Double
            End Class
        End Class
        Public ReadOnly Property [DefaultPane] As New DefaultPanePart
        Public Class DefaultPanePart
            Public Sub [ResetZoom]()
            End Sub
            Public Property [Visible] As Boolean
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraCharts
    Public Class XYDiagram2D
        Public ReadOnly Property [DefaultPane] As New DefaultPanePart
        Public Class DefaultPanePart
            Public Sub [ResetZoom]()
            End Sub
        End Class
    End Class
End Namespace
