' DevExpress stand-in for DevExpress.XtraDiagram (DiagramControl and its shapes): a plain renderer on
' System.Windows.Forms. It keeps its shapes, draws them as plain outlines with their text, selects
' and drags them with the mouse (honouring the Can* flags), deletes the selected ones, saves and loads
' them as XML, and prints them through WinForms printing. Called members only.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Xml
Imports DevExpress.Diagram.Core

Namespace DevExpress.XtraDiagram
    Public Class DiagramControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' SetSelection replaces the whole list with at most one shape, so only one shape is ever
        ''' selected here; DevExpress also selects several shapes with Ctrl+click or a selection
        ''' rectangle.
        ''' </summary>
        Private ReadOnly Selected As New List(Of DiagramShape)
        Private Dragging As DiagramShape
        Private DragOffset As PointF

        Public Sub New()
            Items = New DiagramItemCollection(Me)
            OptionsView = New OptionsViewPart(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property Items As DiagramItemCollection
        Public ReadOnly Property OptionsBehavior As New OptionsBehaviorPart
        Public ReadOnly Property OptionsView As OptionsViewPart
        Public Event SelectionChanged(sender As Object, e As DiagramSelectionChangedEventArgs)

        Public Class OptionsBehaviorPart
            Public Property SelectedStencils As StencilCollection
        End Class

        Public Class OptionsViewPart
            Private ReadOnly Owner As Control
            Private ShowGridValue As Boolean = True
            Public Sub New(owner As Control)
                Me.Owner = owner
            End Sub
            Public Property CanvasSizeMode As CanvasSizeMode
            ' SizeF or Nothing; shapes that are dragged snap to it.
            Public Property GridSize As Object
            ''' <summary>
            ''' These and the other settings that are only stored do nothing here: only ShowGrid and
            ''' GridSize change what is drawn. DevExpress draws the page, its margins, rulers, page
            ''' breaks and the toolbox from such settings.
            ''' </summary>
            Public Property PageMargin As Padding
            Public Property PageSize As SizeF
            Public Property PaperKind As PaperKind
            Public Property ScrollMargin As Padding
            Public Property ShowPageBreaks As Boolean
            Public Property ShowRulers As Boolean
            Public Property ToolboxVisibility As ToolboxVisibility
            Public Property ShowGrid As Boolean
                Get
                    Return ShowGridValue
                End Get
                Set(value As Boolean)
                    ShowGridValue = value
                    Owner.Invalidate()
                End Set
            End Property
        End Class

        Public ReadOnly Property PrimarySelection As DiagramShape
            Get
                Return If(Selected.Count > 0, Selected(0), Nothing)
            End Get
        End Property

        ' The topmost shape under the point (control coordinates), locked or not.
        Public Function CalcHitItem(p As Point) As DiagramShape
            For i = Items.Count - 1 To 0 Step -1
                If Items(i).Bounds.Contains(p.X, p.Y) Then Return Items(i)
            Next
            Return Nothing
        End Function

        Public Sub ClearSelection()
            SetSelection(Nothing)
        End Sub

        Public Sub DeleteSelectedItems()
            If Selected.Count = 0 Then Return
            Dim doomed = Selected.Where(Function(s) s.CanDelete).ToArray()
            Selected.Clear()
            For Each shape In doomed
                Items.Remove(shape)
            Next
            RaiseEvent SelectionChanged(Me, New DiagramSelectionChangedEventArgs())
        End Sub

        Private Sub SetSelection(shape As DiagramShape)
            If shape Is PrimarySelection AndAlso Selected.Count <= 1 Then Return
            Selected.Clear()
            If shape IsNot Nothing Then Selected.Add(shape)
            Invalidate()
            RaiseEvent SelectionChanged(Me, New DiagramSelectionChangedEventArgs())
        End Sub

        Friend Sub ItemsChanged()
            Selected.RemoveAll(Function(s) Not Items.Contains(s))
            Invalidate()
        End Sub

        ' The MouseDown handlers run first; then a click selects the shape under it and a left
        ' button starts dragging it.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If IsDisposed Then Return
            Dim hit = CalcHitItem(e.Location)
            If hit Is Nothing Then
                If e.Button = MouseButtons.Left Then ClearSelection()
            ElseIf hit.CanSelect Then
                SetSelection(hit)
                If e.Button = MouseButtons.Left AndAlso hit.CanMove Then
                    Dragging = hit
                    DragOffset = New PointF(e.X - hit.X, e.Y - hit.Y)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Dragging Is Nothing Then Return
            Dim x = e.X - DragOffset.X, y = e.Y - DragOffset.Y
            If TypeOf OptionsView.GridSize Is SizeF Then
                Dim g = CType(OptionsView.GridSize, SizeF)
                If g.Width > 0 Then x = CSng(Math.Round(x / g.Width) * g.Width)
                If g.Height > 0 Then y = CSng(Math.Round(y / g.Height) * g.Height)
            End If
            Dragging.X = Math.Max(0, x)
            Dragging.Y = Math.Max(0, y)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dragging = Nothing
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If OptionsView.ShowGrid Then
                Dim g = If(TypeOf OptionsView.GridSize Is SizeF, CType(OptionsView.GridSize, SizeF), New SizeF(8, 8))
                Dim stepX = Math.Max(g.Width, 4) * 4, stepY = Math.Max(g.Height, 4) * 4
                Using pen As New Pen(Color.Gainsboro)
                    For x As Single = 0 To Width Step stepX
                        e.Graphics.DrawLine(pen, x, 0, x, Height)
                    Next
                    For y As Single = 0 To Height Step stepY
                        e.Graphics.DrawLine(pen, 0, y, Width, y)
                    Next
                End Using
            End If
            DrawShapes(e.Graphics, Font)
            Using pen As New Pen(Color.DodgerBlue) With {.DashStyle = DashStyle.Dash}
                For Each shape In Selected
                    Dim r = shape.Bounds
                    r.Inflate(3, 3)
                    e.Graphics.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
                Next
            End Using
        End Sub

        Private Sub DrawShapes(g As Graphics, defaultFont As Font)
            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each shape In Items
                Dim r = shape.Bounds
                Dim app = shape.Appearance
                Using path = shape.Outline(), back As New SolidBrush(If(app.BackColor.IsEmpty, Color.White, app.BackColor))
                    g.FillPath(back, path)
                    Using pen As New Pen(If(app.BorderColor.IsEmpty, Color.Black, app.BorderColor), Math.Max(1, CSng(app.BorderSize)))
                        g.DrawPath(pen, path)
                    End Using
                End Using
                Dim baseFont = If(app.Font, defaultFont)
                Using font As New Font(baseFont, baseFont.Style Or app.FontStyleDelta), fore As New SolidBrush(If(app.ForeColor.IsEmpty, Color.Black, app.ForeColor)), format As New StringFormat()
                    format.LineAlignment = StringAlignment.Center
                    format.FormatFlags = StringFormatFlags.NoClip
                    Select Case app.TextOptions.HAlignment
                        Case DevExpress.Utils.HorzAlignment.Near : format.Alignment = StringAlignment.Near
                        Case DevExpress.Utils.HorzAlignment.Far : format.Alignment = StringAlignment.Far
                        Case Else : format.Alignment = StringAlignment.Center
                    End Select
                    g.DrawString(shape.Content, font, fore, r, format)
                End Using
            Next
        End Sub

        ''' <summary>
        ''' The XML is this stub's own layout, a Diagram element with one Shape element per shape,
        ''' and not the file DevExpress writes. The Can* flags are not saved, so LoadDocument
        ''' restores them as True, and Tag is stored as its string form, so a shape reloaded from
        ''' the file has a String tag.
        ''' </summary>
        Public Sub SaveDocument(fileName As String)
            Dim doc As New XmlDocument()
            Dim root = doc.AppendChild(doc.CreateElement("Diagram"))
            For Each shape In Items
                Dim el = doc.CreateElement("Shape")
                Dim app = shape.Appearance
                el.SetAttribute("Shape", shape.Shape.ToString())
                el.SetAttribute("X", shape.X.ToString(Globalization.CultureInfo.InvariantCulture))
                el.SetAttribute("Y", shape.Y.ToString(Globalization.CultureInfo.InvariantCulture))
                el.SetAttribute("Width", shape.Width.ToString(Globalization.CultureInfo.InvariantCulture))
                el.SetAttribute("Height", shape.Height.ToString(Globalization.CultureInfo.InvariantCulture))
                el.SetAttribute("Tag", Convert.ToString(shape.Tag))
                el.SetAttribute("Content", shape.Content)
                el.SetAttribute("BackColor", ColorTranslator.ToHtml(app.BackColor))
                el.SetAttribute("BorderColor", ColorTranslator.ToHtml(app.BorderColor))
                el.SetAttribute("ForeColor", ColorTranslator.ToHtml(app.ForeColor))
                el.SetAttribute("BorderSize", app.BorderSize.ToString(Globalization.CultureInfo.InvariantCulture))
                el.SetAttribute("FontStyleDelta", app.FontStyleDelta.ToString())
                el.SetAttribute("HAlignment", app.TextOptions.HAlignment.ToString())
                If app.Font IsNot Nothing Then
                    el.SetAttribute("Font", app.Font.Name)
                    el.SetAttribute("FontSize", app.Font.Size.ToString(Globalization.CultureInfo.InvariantCulture))
                    el.SetAttribute("FontStyle", app.Font.Style.ToString())
                End If
                root.AppendChild(el)
            Next
            doc.Save(fileName)
        End Sub

        ''' <summary>
        ''' Every saved attribute except the font ones must be present, because an empty value fails
        ''' to parse. The shapes are read in full before the old ones are cleared, so a parse
        ''' failure leaves the current items unchanged.
        ''' </summary>
        Public Sub LoadDocument(fileName As String)
            Dim doc As New XmlDocument()
            doc.Load(fileName)
            Dim shapes As New List(Of DiagramShape)
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("Shape")
                Dim shape As New DiagramShape()
                Dim app = shape.Appearance
                shape.Shape = [Enum].Parse(GetType(BasicShapes), el.GetAttribute("Shape"))
                shape.X = Single.Parse(el.GetAttribute("X"), Globalization.CultureInfo.InvariantCulture)
                shape.Y = Single.Parse(el.GetAttribute("Y"), Globalization.CultureInfo.InvariantCulture)
                shape.Width = Single.Parse(el.GetAttribute("Width"), Globalization.CultureInfo.InvariantCulture)
                shape.Height = Single.Parse(el.GetAttribute("Height"), Globalization.CultureInfo.InvariantCulture)
                shape.Tag = el.GetAttribute("Tag")
                shape.Content = el.GetAttribute("Content")
                app.BackColor = ColorTranslator.FromHtml(el.GetAttribute("BackColor"))
                app.BorderColor = ColorTranslator.FromHtml(el.GetAttribute("BorderColor"))
                app.ForeColor = ColorTranslator.FromHtml(el.GetAttribute("ForeColor"))
                app.BorderSize = Decimal.Parse(el.GetAttribute("BorderSize"), Globalization.CultureInfo.InvariantCulture)
                app.FontStyleDelta = [Enum].Parse(GetType(FontStyle), el.GetAttribute("FontStyleDelta"))
                app.TextOptions.HAlignment = [Enum].Parse(GetType(DevExpress.Utils.HorzAlignment), el.GetAttribute("HAlignment"))
                If el.HasAttribute("Font") Then
                    app.Font = New Font(el.GetAttribute("Font"), Single.Parse(el.GetAttribute("FontSize"), Globalization.CultureInfo.InvariantCulture),
                                        CType([Enum].Parse(GetType(FontStyle), el.GetAttribute("FontStyle")), FontStyle))
                End If
                shapes.Add(shape)
            Next
            Items.Clear()
            For Each shape In shapes
                Items.Add(shape)
            Next
        End Sub

        ' Both previews draw the diagram onto one page, scaled to fit, through WinForms printing.
        Public Sub ShowPrintPreview()
            Using document As New PrintDocument(), preview As New PrintPreviewDialog()
                document.DocumentName = Name
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   Dim extent = New SizeF(1, 1)
                                                   For Each shape In Items
                                                       Dim r = shape.Bounds
                                                       extent = New SizeF(Math.Max(extent.Width, r.Right), Math.Max(extent.Height, r.Bottom))
                                                   Next
                                                   Dim scale = Math.Min(1.0F, Math.Min(e.MarginBounds.Width / extent.Width, e.MarginBounds.Height / extent.Height))
                                                   e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
                                                   e.Graphics.ScaleTransform(scale, scale)
                                                   DrawShapes(e.Graphics, Font)
                                               End Sub
                preview.Document = document
                preview.WindowState = FormWindowState.Maximized
                preview.ShowDialog(FindForm())
            End Using
        End Sub

        Public Sub ShowPrintPreviewDiagram()
            ShowPrintPreview()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' What locks a shape: the diagram honours CanSelect, CanMove and CanDelete.
    Public Class DiagramItem
        ''' <summary>
        ''' Only the flags that the DiagramItem comment names have any effect here; the others are
        ''' stored only. This stub has no connectors, copying, text editing, resizing or rotating,
        ''' all of which DevExpress provides.
        ''' </summary>
        Public Property CanAttachConnectorBeginPoint As Boolean = True
        Public Property CanAttachConnectorEndPoint As Boolean = True
        Public Property CanCopy As Boolean = True
        Public Property CanDelete As Boolean = True
        Public Property CanEdit As Boolean = True
        Public Property CanMove As Boolean = True
        Public Property CanResize As Boolean = True
        Public Property CanRotate As Boolean = True
        Public Property CanSelect As Boolean = True
    End Class

    Public Class DiagramShape
        Inherits DiagramItem
        Private ContentValue As String = ""
        Friend Owner As DiagramControl
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        ' New text shows at once, as the live status rewrites it.
        Public Property Content As String
            Get
                Return ContentValue
            End Get
            Set(value As String)
                ContentValue = value
                Owner?.Invalidate()
            End Set
        End Property
        Public Property Shape As BasicShapes = BasicShapes.Rectangle
        Public Property Tag As Object
        Public Property Width As Single = 100
        Public Property Height As Single = 75
        Friend Property X As Single
        Friend Property Y As Single

        Public Property Position As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(X, Y)
            End Get
            Set(value As DevExpress.Utils.PointFloat)
                Dim p As Object = value
                X = p.X
                Y = p.Y
            End Set
        End Property

        Friend ReadOnly Property Bounds As RectangleF
            Get
                Return New RectangleF(X, Y, Width, Height)
            End Get
        End Property

        ' The outline of the basic shape inside its bounds.
        Friend Function Outline() As GraphicsPath
            Dim r = Bounds
            Dim path As New GraphicsPath()
            Select Case Shape
                Case BasicShapes.Ellipse, BasicShapes.Donut
                    path.AddEllipse(r)
                    If Shape = BasicShapes.Donut Then path.AddEllipse(RectangleF.Inflate(r, -r.Width / 4, -r.Height / 4))
                Case BasicShapes.Triangle
                    path.AddPolygon({New PointF(r.Left + r.Width / 2, r.Top), New PointF(r.Right, r.Bottom), New PointF(r.Left, r.Bottom)})
                Case BasicShapes.Trapezoid
                    path.AddPolygon({New PointF(r.Left + r.Width / 5, r.Top), New PointF(r.Right - r.Width / 5, r.Top), New PointF(r.Right, r.Bottom), New PointF(r.Left, r.Bottom)})
                Case BasicShapes.Parallelogram
                    path.AddPolygon({New PointF(r.Left + r.Width / 5, r.Top), New PointF(r.Right, r.Top), New PointF(r.Right - r.Width / 5, r.Bottom), New PointF(r.Left, r.Bottom)})
                Case Else
                    path.AddRectangle(r)
                    If Shape = BasicShapes.Frame Then path.AddRectangle(RectangleF.Inflate(r, -8, -8))
            End Select
            Return path
        End Function
    End Class

    Public Class DiagramItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DiagramShape)
        Private ReadOnly Owner As DiagramControl

        Public Sub New()
        End Sub

        Friend Sub New(owner As DiagramControl)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DiagramShape)
            MyBase.InsertItem(index, item)
            item.Owner = Owner
            Owner?.ItemsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner?.ItemsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner?.ItemsChanged()
        End Sub
    End Class

    Public Class DiagramSelectionChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace
