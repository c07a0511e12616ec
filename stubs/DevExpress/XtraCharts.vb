' DevExpress stand-in for DevExpress.XtraCharts: the line chart of the History and Power pages.
' ChartControl is a renderer: it keeps its series and draws each as a plain line of its points, taken
' from the series' DataSource table through ArgumentDataMember and ValueDataMembers, within the Y range
' set on its XYDiagram. Print and ShowRibbonPrintPreview draw the same chart onto a page through
' WinForms printing. Crosshair options and the chart ribbon pages and groups are plain.

Namespace DevExpress.XtraCharts
    Public Class ChartControl
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.Firebrick, Color.ForestGreen, Color.DarkOrange,
            Color.Purple, Color.Teal, Color.Goldenrod, Color.DeepPink, Color.SaddleBrown, Color.SlateGray}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            Series = New SeriesCollection(Me)
            Legend = New Legend With {.Owner = Me}
        End Sub

        Public ReadOnly Property CrosshairOptions As New CrosshairOptions
        Public Property Diagram As XYDiagram
        Public ReadOnly Property Legend As Legend
        Public ReadOnly Property Series As SeriesCollection

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub Print()
            Using doc As Global.System.Drawing.Printing.PrintDocument = PageDocument()
                doc.Print()
            End Using
        End Sub

        Public Sub ShowRibbonPrintPreview()
            Using doc As Global.System.Drawing.Printing.PrintDocument = PageDocument(), preview As New PrintPreviewDialog
                preview.Document = doc
                preview.ShowDialog()
            End Using
        End Sub

        Private Function PageDocument() As Global.System.Drawing.Printing.PrintDocument
            Dim doc As New Global.System.Drawing.Printing.PrintDocument
            AddHandler doc.PrintPage, Sub(sender, e) DrawChart(e.Graphics, e.MarginBounds)
            Return doc
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            DrawChart(e.Graphics, ClientRectangle)
        End Sub

        ' One series' points: the argument (a date as its OLE number) and the value, NaN where the
        ' value is empty so that the line breaks there.
        Private Shared Function PointsOf(s As Series) As List(Of PointD)
            Dim points As New List(Of PointD)
            Dim table As DataTable = TryCast(s.DataSource, DataTable)
            ' Only a DataTable gives points here; any other DataSource, such as a DataView or a
            ' list, draws nothing, whereas DevExpress binds series to those sources too.
            If table Is Nothing OrElse s.ValueDataMembers.Count = 0 Then Return points
            For Each row As DataRow In table.Rows
                Dim argument As Object = row(s.ArgumentDataMember)
                Dim value As Object = row(s.ValueDataMembers(0))
                If IsDBNull(argument) Then Continue For
                points.Add(New PointD With {
                    .IsDate = TypeOf argument Is Date,
                    .X = If(TypeOf argument Is Date, CDate(argument).ToOADate(), CDbl(argument)),
                    .Y = If(IsDBNull(value), Double.NaN, CDbl(value))})
            Next
            Return points
        End Function

        Friend Structure PointD
            Public X, Y As Double
            Public IsDate As Boolean
        End Structure

        Friend Sub DrawChart(g As Graphics, area As Rectangle)
            Dim lines As New List(Of List(Of PointD))
            Dim xMin As Double = Double.MaxValue, xMax As Double = Double.MinValue
            Dim yMin As Double = Double.MaxValue, yMax As Double = Double.MinValue
            Dim dates As Boolean = False
            For Each s As Series In Series
                Dim points As List(Of PointD) = PointsOf(s)
                lines.Add(points)
                For Each p As PointD In points
                    xMin = Math.Min(xMin, p.X) : xMax = Math.Max(xMax, p.X)
                    dates = dates OrElse p.IsDate
                    If Not Double.IsNaN(p.Y) Then yMin = Math.Min(yMin, p.Y) : yMax = Math.Max(yMax, p.Y)
                Next
            Next
            ' The Y range set on the diagram wins; without one the points set it.
            If Diagram IsNot Nothing AndAlso Diagram.AxisY.WholeRange.MaxValue > Diagram.AxisY.WholeRange.MinValue Then
                yMin = Diagram.AxisY.WholeRange.MinValue : yMax = Diagram.AxisY.WholeRange.MaxValue
            End If
            If yMax < yMin Then yMin = 0 : yMax = 1
            If yMax = yMin Then yMin -= 1 : yMax += 1
            If xMax < xMin Then xMin = 0 : xMax = 1
            If xMax = xMin Then xMin -= 1 : xMax += 1

            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, area)
            End Using
            Dim showLegend As Boolean = Legend.Visibility = Utils.DefaultBoolean.True
            Dim plot As New Rectangle(area.Left + 70, area.Top + 25, area.Width - If(showLegend, 220, 90), area.Height - 55)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            If Diagram IsNot Nothing Then g.DrawString(Diagram.AxisY.Title.Text, Font, Brushes.Black, plot.Left, area.Top + 5)
            g.DrawRectangle(Pens.Gray, plot)
            For i As Integer = 0 To 5
                Dim y As Single = plot.Bottom - CSng(i * plot.Height / 5)
                g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y)
                g.DrawString(Format(yMin + i * (yMax - yMin) / 5, "0.##"), Font, Brushes.Black, area.Left + 5, y - 7)
            Next
            ' Each axis always gets three labels, at the start, middle and end of the range, and
            ' dates always use one fixed day/month/year pattern; DevExpress picks the label count
            ' and date format from the range.
            For i As Integer = 0 To 2
                Dim x As Double = xMin + i * (xMax - xMin) / 2
                Dim text As String = If(dates, Date.FromOADate(x).ToString("dd/MM/yyyy HH:mm"), Format(x, "0.##"))
                g.DrawString(text, Font, Brushes.Black, plot.Left + CSng(i * plot.Width / 2) - If(i = 0, 0, If(i = 1, 50, 100)), plot.Bottom + 5)
            Next

            Dim ToScreen As Func(Of PointD, PointF) = Function(p) New PointF(
                plot.Left + CSng((p.X - xMin) / (xMax - xMin) * plot.Width),
                plot.Bottom - CSng((p.Y - yMin) / (yMax - yMin) * plot.Height))
            Dim clip As Region = g.Clip
            g.SetClip(plot)
            For i As Integer = 0 To lines.Count - 1
                Dim view As LineSeriesView = Series(i).View
                Using pen As New Pen(Palette(i Mod Palette.Length), 1.5F), brush As New SolidBrush(pen.Color)
                    For j As Integer = 0 To lines(i).Count - 1
                        If Double.IsNaN(lines(i)(j).Y) Then Continue For
                        Dim a As PointF = ToScreen(lines(i)(j))
                        If j > 0 AndAlso Not Double.IsNaN(lines(i)(j - 1).Y) Then g.DrawLine(pen, ToScreen(lines(i)(j - 1)), a)
                        If view.MarkerVisibility = Utils.DefaultBoolean.True Then
                            Dim m As Single = view.LineMarkerOptions.Size / 2.0F
                            g.FillPolygon(brush, {New PointF(a.X, a.Y - m), New PointF(a.X - m, a.Y + m), New PointF(a.X + m, a.Y + m)})
                        End If
                    Next
                End Using
            Next
            g.Clip = clip
            If Not showLegend Then Return
            For i As Integer = 0 To lines.Count - 1
                Using brush As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillRectangle(brush, plot.Right + 10, plot.Top + i * 18 + 4, 12, 8)
                End Using
                g.DrawString(Series(i).Name, Font, Brushes.Black, plot.Right + 26, plot.Top + i * 18)
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collections.ObjectModel.Collection(Of Series)
        Private ReadOnly Chart As ChartControl

        Friend Sub New(owner As ChartControl)
            Chart = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.View.Owner = Chart
            Chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Chart.Invalidate()
        End Sub
    End Class

    Public Class Series
        ' Line is the only view the program asks for.
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
        End Sub

        Public Property Name As String
        Public Property DataSource As Object
        Public Property ArgumentDataMember As String
        Public ReadOnly Property ValueDataMembers As New List(Of String)
        Public Property CrosshairLabelPattern As String
        Public Property CrosshairEnabled As Utils.DefaultBoolean
        Public ReadOnly Property View As New LineSeriesView
    End Class

    Public Class LineSeriesView
        Friend Owner As Control
        Private _markerVisibility As Utils.DefaultBoolean
        Public ReadOnly Property LineMarkerOptions As New SimpleMarker

        Public Property MarkerVisibility As Utils.DefaultBoolean
            Get
                Return _markerVisibility
            End Get
            Set(value As Utils.DefaultBoolean)
                _markerVisibility = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class MarkerBase
        Public Property Kind As MarkerKind
    End Class

    Public Class SimpleMarker
        Inherits MarkerBase
        Public Property Size As Integer = 7
    End Class

    Public Enum MarkerKind
        Triangle
    End Enum

    Public Enum ViewType
        Line
    End Enum

    Public Class Legend
        Friend Owner As Control
        Private _visibility As Utils.DefaultBoolean

        Public Property Visibility As Utils.DefaultBoolean
            Get
                Return _visibility
            End Get
            Set(value As Utils.DefaultBoolean)
                _visibility = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class CrosshairOptions
        Public Property CrosshairLabelMode As CrosshairLabelMode
        Public Property ShowArgumentLabels As Boolean
        Public Property ShowCrosshairLabels As Boolean
    End Class

    Public Enum CrosshairLabelMode
        ShowCommonForAllSeries
        ShowForEachSeries
        ShowForNearestSeries
    End Enum

    Public Class XYDiagram2D
        Public ReadOnly Property DefaultPane As New XYDiagramPane
    End Class

    Public Class XYDiagram
        Inherits XYDiagram2D
        Public ReadOnly Property AxisY As New AxisY
    End Class

    Public Class XYDiagramPane
        Public Property Visible As Boolean = True

        ' The stand-in never zooms, so there is no zoom to reset.
        Public Sub ResetZoom()
        End Sub
    End Class

    Public Class AxisY
        Public ReadOnly Property Title As New AxisTitle
        Public ReadOnly Property WholeRange As New WholeAxisRange
    End Class

    Public Class AxisTitle
        Public Property Text As String
    End Class

    Public Class WholeAxisRange
        Public Property MinValue As Double
        Public Property MaxValue As Double
    End Class
End Namespace

Namespace DevExpress.XtraCharts.UI
    Public Class CreateChartRibbonPage
    End Class

    Public Class CreateChartOtherRibbonPage
    End Class

    Public Class ChartTypeRibbonPageGroup
    End Class

    Public Class ChartAppearanceRibbonPageGroup
    End Class

    Public Class ChartWizardRibbonPageGroup
    End Class

    Public Class ChartTemplatesRibbonPageGroup
    End Class

    Public Class ChartPrintExportRibbonPageGroup
    End Class
End Namespace
