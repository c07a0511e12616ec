' DevExpress stand-in for XtraGrid (GridControl, GridView, GridColumn and the view's event
' arguments), built on a WinForms DataGridView: called members only. The grid shows the DataTable
' given as DataSource through a DataView; row handles are indexes into that view's visible
' (filtered) rows, and ActiveFilterString is applied as the view's RowFilter. Printing draws the
' visible rows onto pages through WinForms printing. Option bags are plain properties.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Enum ColumnFilterMode
        [DisplayText]
        [Value]
    End Enum

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Grid As DataGridView = New SameWhenDisabledGrid With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .MultiSelect = False, .BackgroundColor = SystemColors.Window}
        Private _dataSource As Object
        Private _mainView As GridView

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        ''' <summary>A grid looks the same enabled or not, so it is not drawn again because Enabled
        ''' changed (Mono's OnEnabledChanged refreshes, and each dialog switches every open form).</summary>
        Private Class SameWhenDisabledGrid
            Inherits DataGridView
            Private _enabledChanging As Boolean

            Protected Overrides Sub OnEnabledChanged(e As EventArgs)
                _enabledChanging = True
                Try
                    MyBase.OnEnabledChanged(e)
                Finally
                    _enabledChanging = False
                End Try
            End Sub

            Public Overrides Sub Refresh()
                If Not _enabledChanging Then MyBase.Refresh()
            End Sub
        End Class

        Public Property DataMember As String
        ''' <summary>A DataTable, or Nothing / DBNull.Value to clear the grid.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _mainView IsNot Nothing Then _mainView.Bind()
            End Set
        End Property
        Public Property MainView As GridView
            Get
                Return _mainView
            End Get
            Set(value As GridView)
                _mainView = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
            End Set
        End Property
        Public ReadOnly Property EmbeddedNavigator As New EmbeddedNavigatorPart
        Public Class EmbeddedNavigatorPart
            Public ReadOnly Property Appearance As New Utils.AppearanceObject
            Public Property Margin As Padding
        End Class
        ''' <summary>Printing goes through WinForms printing, which is always there.</summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean = True
        Public ReadOnly Property LevelTree As New LevelTreePart
        Public Class LevelTreePart
            Public ReadOnly Property Nodes As New List(Of GridLevelNode)
        End Class
        Public Property UseEmbeddedNavigator As Boolean
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        ''' <summary>
        ''' Both calls do nothing here, so settings take effect at once during designer
        ''' initialization; the DevExpress control defers its initialization until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        [None]
        [Left]
    End Enum

    Public Class GridColumn
        Private _caption As String = ""
        Private _fieldName As String = ""
        ''' <summary>
        ''' Columns start out visible in this stub. A DevExpress GridColumn created in code stays
        ''' hidden until Visible is set or it is given a VisibleIndex.
        ''' </summary>
        Private _visible As Boolean = True
        Private _width As Integer
        Private _fixed As FixedStyle
        Friend View As GridView

        Public Sub New()
            OptionsColumn = New OptionsColumnPart(Me)
            DisplayFormat = New DisplayFormatPart(Me)
        End Sub

        Public Property Name As String
        Public Property FilterMode As ColumnFilterMode
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Apply()
            End Set
        End Property
        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value
                Apply()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Apply()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Apply()
            End Set
        End Property
        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                Apply()
            End Set
        End Property
        ''' <summary>The column's place in the view's Columns, which follow the table's columns.</summary>
        Public ReadOnly Property ColumnHandle As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
        End Property
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return ColumnHandle
            End Get
        End Property
        Public ReadOnly Property OptionsColumn As OptionsColumnPart
        Public ReadOnly Property DisplayFormat As DisplayFormatPart

        Friend Sub Apply()
            If View IsNot Nothing Then View.ApplyColumn(Me)
        End Sub

        Public Class OptionsColumnPart
            Private ReadOnly _column As GridColumn
            Private _readOnly As Boolean
            Friend Sub New(column As GridColumn)
                _column = column
            End Sub
            Public Property AllowGroup As Utils.DefaultBoolean
            Public Property [ReadOnly] As Boolean
                Get
                    Return _readOnly
                End Get
                Set(value As Boolean)
                    _readOnly = value
                    _column.Apply()
                End Set
            End Property
        End Class

        Public Class DisplayFormatPart
            Private ReadOnly _column As GridColumn
            Private _formatString As String = ""
            Friend Sub New(column As GridColumn)
                _column = column
            End Sub
            Public Property FormatType As Utils.FormatType
            Public Property FormatString As String
                Get
                    Return _formatString
                End Get
                Set(value As String)
                    _formatString = value
                    _column.Apply()
                End Set
            End Property
            ''' <summary>The value as the column shows it: FormatString is "n2" or "{0:n2}" style.</summary>
            Friend Function Format(value As Object) As String
                If value Is Nothing OrElse IsDBNull(value) Then Return ""
                If String.IsNullOrEmpty(_formatString) Then Return Convert.ToString(value)
                If _formatString.Contains("{0") Then Return String.Format(_formatString, value)
                Return String.Format("{0:" & _formatString & "}", value)
            End Function
        End Class
    End Class

    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            MyBase.InsertItem(index, item)
            item.Apply()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.ApplyLayout()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CustomRowCellEventArgs
        Inherits EventArgs
        Public Property RowHandle As Integer
        Public Property Column As GridColumn
    End Class

    Public Class CellValueChangedEventArgs
        Inherits CustomRowCellEventArgs
        Public Property Value As Object
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Property FocusedRowHandle As Integer
    End Class

    Public Class FocusedRowObjectChangedEventArgs
        Inherits EventArgs
    End Class

    Public Enum GridAnimationType
        [NeverAnimate]
    End Enum

    Public Class PrintInitializeEventArgs
        Inherits EventArgs
        Public Property PrintingSystem As XtraPrinting.PrintingSystemBase
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomRowCellEventArgs
        Public Property Appearance As Utils.AppearanceObject
    End Class

    Public Enum ShowFilterPanelMode
        [Never]
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [None]
        [RowFocus]
    End Enum

    Public Enum EditFormModifiedAction
        [Nothing]
    End Enum

    Public Enum GroupFooterShowMode
        [Hidden]
    End Enum

    Public Enum NewItemRowPosition
        [None]
    End Enum

    Public Class RowCellClickEventArgs
        Inherits CustomRowCellEventArgs
    End Class

    Public Class RowCellStyleEventArgs
        Inherits RowCellCustomDrawEventArgs
    End Class

    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class GridView
        Inherits BaseView

        ''' <summary>The handle FocusedRowHandle reads when the view has no rows.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Private _grid As GridControl
        Private _rows As DataView
        Private _filter As String = ""
        Private _filterEnabled As Boolean = True
        Private _focused As Integer = InvalidRowHandle
        Private _focusedRow As DataRow
        Private _syncing As Boolean
        Private _printRow As Integer
        Private _editor As TextBox
        Private _editorHidden As Boolean
        Private ReadOnly _fonts As New Dictionary(Of FontStyle, Font)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event CellValueChanging(sender As Object, e As CellValueChangedEventArgs)
        Public Event ColumnFilterChanged(sender As Object, e As EventArgs)
        Public Event CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs)
        Public Event FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        Public Event FocusedRowObjectChanged(sender As Object, e As FocusedRowObjectChangedEventArgs)
        Public Event PrintInitialize(sender As Object, e As PrintInitializeEventArgs)
        Public Event RowCellClick(sender As Object, e As RowCellClickEventArgs)
        Public Event RowCellStyle As RowCellStyleEventHandler

        Public Property Name As String
        Public Property NewItemRowText As String
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public ReadOnly Property Columns As GridColumnCollection

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                Dim g = value.Grid
                AddHandler g.DataBindingComplete, Sub() ApplyLayout()
                AddHandler g.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
                AddHandler g.EditingControlShowing, AddressOf Grid_EditingControlShowing
                AddHandler g.CellValueChanged, AddressOf Grid_CellValueChanged
                AddHandler g.CellClick, AddressOf Grid_CellClick
                AddHandler g.CellFormatting, AddressOf Grid_CellFormatting
                If value.MainView IsNot Me Then value.MainView = Me
                Bind()
            End Set
        End Property

        Private ReadOnly Property Grid As DataGridView
            Get
                Return If(_grid Is Nothing, Nothing, _grid.Grid)
            End Get
        End Property

        ' ---- data ----

        ''' <summary>Shows the GridControl's DataTable; a new table fills an empty Columns.</summary>
        Friend Sub Bind()
            If _grid Is Nothing Then Return
            ' Any source that is not a DataTable leaves the grid empty, and DataMember is never
            ' read. DevExpress also binds data sets through DataMember, as well as lists and
            ' binding sources.
            Dim table = TryCast(_grid.DataSource, DataTable)
            If table Is Nothing Then
                _rows = Nothing
            Else
                _rows = New DataView(table)
                If Columns.Count = 0 Then
                    For Each dc As DataColumn In table.Columns
                        Columns.Add(New GridColumn With {.FieldName = dc.ColumnName, .Caption = dc.ColumnName, .Name = "col" & dc.ColumnName})
                    Next
                End If
                ApplyFilter()
            End If
            Grid.DataSource = _rows
            ApplyLayout()
            SetFocus(_focused)
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(_rows Is Nothing, 0, _rows.Count)
            End Get
        End Property

        Private Function RowOf(rowHandle As Integer) As DataRow
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return _rows(rowHandle).Row
        End Function

        ''' <summary>The index in the bound DataTable of the row a row handle shows.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim row = RowOf(rowHandle)
            Return If(row Is Nothing, InvalidRowHandle, row.Table.Rows.IndexOf(row))
        End Function

        ''' <summary>The column named by a field name, a column index or the GridColumn itself.</summary>
        Private Function ColumnOf(column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return column
            If TypeOf column Is String Then Return Columns.FirstOrDefault(Function(c) String.Equals(c.FieldName, column, StringComparison.OrdinalIgnoreCase))
            Dim i = CInt(column)
            Return If(i >= 0 AndAlso i < Columns.Count, Columns(i), Nothing)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim row = RowOf(rowHandle)
            Dim col = ColumnOf(column)
            If row Is Nothing OrElse col Is Nothing OrElse Not row.Table.Columns.Contains(col.FieldName) Then Return Nothing
            Return row(col.FieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim col = ColumnOf(column)
            If col Is Nothing Then Return ""
            Return col.DisplayFormat.Format(GetRowCellValue(rowHandle, col))
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim row = RowOf(rowHandle)
            Dim col = ColumnOf(column)
            If row Is Nothing OrElse col Is Nothing Then Return
            row(col.FieldName) = If(value, DBNull.Value)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs With {.RowHandle = rowHandle, .Column = col, .Value = value})
        End Sub

        ' ---- filter ----

        Public Property ActiveFilterEnabled As Boolean
            Get
                Return _filterEnabled
            End Get
            Set(value As Boolean)
                _filterEnabled = value
                ApplyFilter()
            End Set
        End Property

        ''' <summary>The filter, in DataView.RowFilter syntax ("[ID] > 216 And [ID] < 244").</summary>
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                Dim changed = value <> _filter
                _filter = If(value, "")
                _filterEnabled = True
                ApplyFilter()
                If changed Then RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ApplyFilter()
            If _rows Is Nothing Then Return
            ' The filter string goes to DataView.RowFilter unchanged. Only expressions that
            ' DataView syntax accepts work here, while DevExpress parses its own criteria
            ' language.
            _rows.RowFilter = If(_filterEnabled, _filter, "")
            SetFocus(_focused)
        End Sub

        Public Sub RefreshData()
            If Grid IsNot Nothing Then Grid.Refresh()
            SetFocus(_focused)
        End Sub

        Public Sub LayoutChanged()
            If Grid IsNot Nothing Then Grid.Invalidate()
        End Sub

        ' ---- focus ----

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                SetFocus(value)
            End Set
        End Property

        ''' <summary>Moves the focus to a visible row (clamped into range) and raises the focus events.</summary>
        Private Sub SetFocus(rowHandle As Integer)
            If RowCount = 0 Then rowHandle = InvalidRowHandle Else rowHandle = Math.Max(0, Math.Min(rowHandle, RowCount - 1))
            Dim row = RowOf(rowHandle)
            Dim handleChanged = rowHandle <> _focused
            Dim rowChanged = row IsNot _focusedRow
            _focused = rowHandle
            _focusedRow = row
            ShowFocus()
            If handleChanged Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs With {.FocusedRowHandle = rowHandle})
            If rowChanged Then RaiseEvent FocusedRowObjectChanged(Me, New FocusedRowObjectChangedEventArgs)
        End Sub

        Private Sub ShowFocus()
            Dim g = Grid
            If g Is Nothing OrElse _syncing OrElse _focused < 0 OrElse _focused >= g.Rows.Count Then Return
            Dim cell = If(g.CurrentCell IsNot Nothing AndAlso g.CurrentCell.Visible, g.Rows(_focused).Cells(g.CurrentCell.ColumnIndex), Nothing)
            If cell Is Nothing Then cell = g.Rows(_focused).Cells.Cast(Of DataGridViewCell).FirstOrDefault(Function(c) c.Visible)
            If cell Is Nothing OrElse cell Is g.CurrentCell Then Return
            _syncing = True
            Try
                g.CurrentCell = cell
            Catch ex As InvalidOperationException
            Finally
                _syncing = False
            End Try
        End Sub

        Public Sub SelectRow(rowHandle As Integer)
            If Grid IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.Rows(rowHandle).Selected = True
        End Sub

        Public Sub MakeRowVisible(rowHandle As Integer)
            If Grid IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.FirstDisplayedScrollingRowIndex = rowHandle
        End Sub

        ''' <summary>
        ''' Does nothing in this stub; DevExpress hides the view's find panel.
        ''' </summary>
        Public Sub HideFindPanel()
        End Sub

        ' ---- layout ----

        Friend Sub ApplyLayout()
            Dim g = Grid
            If g Is Nothing Then Return
            g.ReadOnly = OptionsBehavior.ReadOnly OrElse Not OptionsBehavior.Editable
            For Each c In Columns
                ApplyColumn(c)
            Next
            For Each dc As DataGridViewColumn In g.Columns
                If ColumnOf(dc.DataPropertyName) Is Nothing Then dc.Visible = False
            Next
        End Sub

        Private Function GridColumnOf(column As GridColumn) As DataGridViewColumn
            If Grid Is Nothing OrElse String.IsNullOrEmpty(column.FieldName) Then Return Nothing
            Return Grid.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(dc) String.Equals(dc.DataPropertyName, column.FieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Sub ApplyColumn(column As GridColumn)
            Dim dc = GridColumnOf(column)
            If dc Is Nothing Then Return
            dc.HeaderText = If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption)
            dc.Visible = column.Visible
            If column.Width > 0 Then dc.Width = column.Width
            dc.ReadOnly = Grid.ReadOnly OrElse column.OptionsColumn.ReadOnly OrElse TypeOf dc Is DataGridViewCheckBoxColumn
            dc.Frozen = column.Fixed = FixedStyle.Left
            dc.DefaultCellStyle.Format = If(column.DisplayFormat.FormatString, "").Replace("{0:", "").Replace("}", "")
        End Sub

        Private Function ColumnAt(columnIndex As Integer) As GridColumn
            If columnIndex < 0 OrElse Grid Is Nothing Then Return Nothing
            Return ColumnOf(Grid.Columns(columnIndex).DataPropertyName)
        End Function

        ' ---- what the user does in the grid ----

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing OrElse Grid.CurrentCell Is Nothing Then Return
            _syncing = True
            Try
                SetFocus(Grid.CurrentCell.RowIndex)
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>Text typed into a cell raises CellValueChanging at each change.</summary>
        Private Sub Grid_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            If _editor IsNot Nothing Then RemoveHandler _editor.TextChanged, AddressOf Editor_TextChanged
            _editor = TryCast(e.Control, TextBox)
            If _editor IsNot Nothing Then AddHandler _editor.TextChanged, AddressOf Editor_TextChanged
        End Sub

        Private Sub Editor_TextChanged(sender As Object, e As EventArgs)
            Dim cell = Grid.CurrentCell
            If cell Is Nothing OrElse Not Grid.IsCurrentCellInEditMode Then Return
            Dim col = ColumnAt(cell.ColumnIndex)
            If col IsNot Nothing Then RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs With {.RowHandle = cell.RowIndex, .Column = col, .Value = _editor.Text})
        End Sub

        ''' <summary>A text edit posted by the grid.</summary>
        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 OrElse TypeOf Grid(e.ColumnIndex, e.RowIndex) Is DataGridViewCheckBoxCell Then Return
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs With {.RowHandle = e.RowIndex, .Column = col, .Value = GetRowCellValue(e.RowIndex, col)})
        End Sub

        ''' <summary>Closes the editor without posting its value: a check box click that a
        ''' CellValueChanging handler hides leaves the row as it is.</summary>
        Public Sub HideEditor()
            _editorHidden = True
        End Sub

        ''' <summary>A click on an editable check box: CellValueChanging with the new value, then the
        ''' value is posted to the row, unless the handler hid the editor, and CellValueChanged
        ''' follows (the grid's own check cells stay read-only). Any other click raises
        ''' RowCellClick.</summary>
        Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 Then Return
            If TypeOf Grid(e.ColumnIndex, e.RowIndex) Is DataGridViewCheckBoxCell AndAlso OptionsBehavior.Editable _
                AndAlso Not OptionsBehavior.ReadOnly AndAlso Not col.OptionsColumn.ReadOnly Then
                Dim value = Not Equals(GetRowCellValue(e.RowIndex, col), True)
                _editorHidden = False
                RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs With {.RowHandle = e.RowIndex, .Column = col, .Value = value})
                If Not _editorHidden Then SetRowCellValue(e.RowIndex, col, value)
            Else
                RaiseEvent RowCellClick(Me, New RowCellClickEventArgs With {.RowHandle = e.RowIndex, .Column = col})
            End If
        End Sub

        ''' <summary>Even-row colours, then RowCellStyle and CustomDrawCell, colour each cell.</summary>
        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim look As New Utils.AppearanceObject
            If OptionsView.EnableAppearanceEvenRow AndAlso e.RowIndex Mod 2 = 1 Then
                look.BackColor = Appearance.EvenRow.BackColor
                look.ForeColor = Appearance.EvenRow.ForeColor
            End If
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs With {.RowHandle = e.RowIndex, .Column = col, .Appearance = look})
            RaiseEvent CustomDrawCell(Me, New RowCellCustomDrawEventArgs With {.RowHandle = e.RowIndex, .Column = col, .Appearance = look})
            If Not look.BackColor.IsEmpty Then e.CellStyle.BackColor = look.BackColor
            If Not look.ForeColor.IsEmpty Then e.CellStyle.ForeColor = look.ForeColor
            If look.FontStyleDelta <> FontStyle.Regular Then
                If Not _fonts.ContainsKey(look.FontStyleDelta) Then _fonts(look.FontStyleDelta) = New Font(Grid.Font, look.FontStyleDelta)
                e.CellStyle.Font = _fonts(look.FontStyleDelta)
            End If
        End Sub

        ' ---- printing ----

        ''' <summary>Prints the visible rows to the default printer.</summary>
        Public Sub Print()
            Using doc = MakeDocument()
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Shows a maximized WinForms PrintPreviewDialog of the drawn document in place of the
        ''' DevExpress ribbon preview form.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            Using doc = MakeDocument(), preview As New PrintPreviewDialog With {.Document = doc, .WindowState = FormWindowState.Maximized}
                preview.ShowDialog()
            End Using
        End Sub

        ''' <summary>A document of the visible columns and rows, set up by the PrintInitialize handlers
        ''' (margins in hundredths of an inch).</summary>
        Private Function MakeDocument() As PrintDocument
            Dim ps As New XtraPrinting.PrintingSystemBase
            RaiseEvent PrintInitialize(Me, New PrintInitializeEventArgs With {.PrintingSystem = ps})
            Dim doc As New PrintDocument With {.DocumentName = Name}
            doc.DefaultPageSettings.Landscape = ps.PageSettings.Landscape
            doc.DefaultPageSettings.Margins = New Margins(ps.PageSettings.LeftMargin, ps.PageSettings.RightMargin, ps.PageSettings.TopMargin, ps.PageSettings.BottomMargin)
            AddHandler doc.BeginPrint, Sub() _printRow = 0
            AddHandler doc.PrintPage, AddressOf PrintPage
            Return doc
        End Function

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            ' Each page draws only cell text, a grey header row and, when enabled, the even-row
            ' back colour. The other AppearancePrint and OptionsPrint settings are ignored here,
            ' while the DevExpress printing library applies them.
            Dim shown = Columns.Where(Function(c) c.Visible AndAlso Not String.IsNullOrEmpty(c.FieldName)).ToList()
            Dim widths = shown.Select(Function(c) If(c.Width > 0, c.Width, 75)).ToList()
            Dim scale = Math.Min(1.0, e.MarginBounds.Width / Math.Max(1, widths.Sum()))
            Dim font = If(Grid Is Nothing, Control.DefaultFont, Grid.Font)
            Dim lineHeight = font.Height + 4
            Dim y = e.MarginBounds.Top
            Dim header = True
            Do
                Dim x As Single = e.MarginBounds.Left
                For i = 0 To shown.Count - 1
                    Dim box As New RectangleF(x, y, CSng(widths(i) * scale), lineHeight)
                    If header Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, box)
                    ElseIf OptionsPrint.EnableAppearanceEvenRow AndAlso _printRow Mod 2 = 1 AndAlso Not AppearancePrint.EvenRow.BackColor.IsEmpty Then
                        Using b As New SolidBrush(AppearancePrint.EvenRow.BackColor)
                            e.Graphics.FillRectangle(b, box)
                        End Using
                    End If
                    e.Graphics.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
                    Dim text = If(header, If(String.IsNullOrEmpty(shown(i).Caption), shown(i).FieldName, shown(i).Caption), GetRowCellDisplayText(_printRow, shown(i)))
                    e.Graphics.DrawString(text, font, Brushes.Black, New RectangleF(box.X + 2, box.Y + 2, box.Width - 4, box.Height - 2))
                    x += box.Width
                Next
                y += lineHeight
                If header Then header = False Else _printRow += 1
            Loop While _printRow < RowCount AndAlso y + lineHeight <= e.MarginBounds.Bottom
            e.HasMorePages = _printRow < RowCount
        End Sub

        ' ---- option bags (plain properties) ----

        Public ReadOnly Property Appearance As New AppearancePart
        Public Class AppearancePart
            Public ReadOnly Property EvenRow As New Utils.AppearanceObject
            Public ReadOnly Property HeaderPanel As New Utils.AppearanceObject
            Public ReadOnly Property OddRow As New Utils.AppearanceObject
            Public ReadOnly Property Row As New Utils.AppearanceObject
            Public ReadOnly Property SelectedRow As New Utils.AppearanceObject
            Public ReadOnly Property ViewCaption As New Utils.AppearanceObject
        End Class
        Public ReadOnly Property AppearancePrint As New AppearancePrintPart
        Public Class AppearancePrintPart
            Public ReadOnly Property EvenRow As New Utils.AppearanceObject
            Public ReadOnly Property FooterPanel As New Utils.AppearanceObject
            Public ReadOnly Property HeaderPanel As New Utils.AppearanceObject
            Public ReadOnly Property Lines As New Utils.AppearanceObject
            Public ReadOnly Property OddRow As New Utils.AppearanceObject
            Public ReadOnly Property Preview As New Utils.AppearanceObject
            Public ReadOnly Property Row As New Utils.AppearanceObject
        End Class
        Public ReadOnly Property OptionsBehavior As New OptionsBehaviorPart(Me)
        Public Class OptionsBehaviorPart
            Private ReadOnly _view As GridView
            Private _editable As Boolean = True
            Private _readOnly As Boolean
            Friend Sub New(view As GridView)
                _view = view
            End Sub
            Public Property AllowAddRows As Utils.DefaultBoolean
            Public Property AllowDeleteRows As Utils.DefaultBoolean
            Public Property AllowFixedGroups As Utils.DefaultBoolean
            Public Property AllowPartialRedrawOnScrolling As Boolean
            Public Property AutoSelectAllInEditor As Boolean
            Public Property AutoUpdateTotalSummary As Boolean
            Public Property EditorShowMode As Utils.EditorShowMode
            Public Property ImmediateUpdateRowPosition As Boolean
            Public Property KeepFocusedRowOnUpdate As Boolean
            Public Property KeepGroupExpandedOnSorting As Boolean
            Public Property Editable As Boolean
                Get
                    Return _editable
                End Get
                Set(value As Boolean)
                    _editable = value
                    _view.ApplyLayout()
                End Set
            End Property
            Public Property [ReadOnly] As Boolean
                Get
                    Return _readOnly
                End Get
                Set(value As Boolean)
                    _readOnly = value
                    _view.ApplyLayout()
                End Set
            End Property
            ''' <summary>Puts the editing options back to their defaults.</summary>
            Public Sub Reset()
                EditorShowMode = Utils.EditorShowMode.Default
                _editable = True
                _readOnly = False
                _view.ApplyLayout()
            End Sub
        End Class
        Public ReadOnly Property OptionsCustomization As New OptionsCustomizationPart
        Public Class OptionsCustomizationPart
            Public Property AllowColumnMoving As Boolean
            Public Property AllowColumnResizing As Boolean
            Public Property AllowFilter As Boolean
            Public Property AllowGroup As Boolean
            Public Property AllowQuickHideColumns As Boolean
            Public Property AllowSort As Boolean
        End Class
        Public ReadOnly Property OptionsDetail As New OptionsDetailPart
        Public Class OptionsDetailPart
            Public Property AllowZoomDetail As Boolean
        End Class
        Public ReadOnly Property OptionsEditForm As New OptionsEditFormPart
        Public Class OptionsEditFormPart
            Public Property ActionOnModifiedRowChange As EditFormModifiedAction
            Public Property EditFormColumnCount As Integer
            Public Property ShowOnDoubleClick As Utils.DefaultBoolean
            Public Property ShowOnEnterKey As Utils.DefaultBoolean
            Public Property ShowOnF2Key As Utils.DefaultBoolean
            Public Property ShowUpdateCancelPanel As Utils.DefaultBoolean
        End Class
        Public ReadOnly Property OptionsFilter As New OptionsFilterPart
        Public Class OptionsFilterPart
            Public Property AllowColumnMRUFilterList As Boolean
            Public Property AllowFilterEditor As Boolean
            Public Property AllowFilterIncrementalSearch As Boolean
            Public Property AllowMRUFilterList As Boolean
            Public Property AllowMultiSelectInCheckedFilterPopup As Boolean
            Public Property ShowAllTableValuesInCheckedFilterPopup As Boolean
        End Class
        Public ReadOnly Property OptionsFind As New OptionsFindPart
        Public Class OptionsFindPart
            Public Property AllowFindPanel As Boolean
            Public Property AlwaysVisible As Boolean
            Public Property ShowCloseButton As Boolean
        End Class
        Public ReadOnly Property OptionsLayout As New OptionsLayoutPart
        Public Class OptionsLayoutPart
            Public ReadOnly Property Columns As New ColumnsPart
            Public Class ColumnsPart
                Public Property AddNewColumns As Boolean
                Public Property RemoveOldColumns As Boolean
            End Class
        End Class
        Public ReadOnly Property OptionsMenu As New OptionsMenuPart
        Public Class OptionsMenuPart
            Public Property EnableColumnMenu As Boolean
            Public Property EnableFooterMenu As Boolean
            Public Property EnableGroupPanelMenu As Boolean
            Public Property ShowAddNewSummaryItem As Utils.DefaultBoolean
            Public Property ShowAutoFilterRowItem As Boolean
            Public Property ShowDateTimeGroupIntervalItems As Boolean
            Public Property ShowGroupSortSummaryItems As Boolean
            Public Property ShowSplitItem As Boolean
        End Class
        Public ReadOnly Property OptionsNavigation As New OptionsNavigationPart
        Public Class OptionsNavigationPart
            Public Property AutoMoveRowFocus As Boolean
            Public Property UseOfficePageNavigation As Boolean
            Public Property UseTabKey As Boolean
        End Class
        Public ReadOnly Property OptionsPrint As New OptionsPrintPart
        Public Class OptionsPrintPart
            Public Property AutoWidth As Boolean
            Public Property EnableAppearanceEvenRow As Boolean
            Public Property PrintPreview As Boolean
            Public Property RtfPageHeader As String
            Public Property UsePrintStyles As Boolean
        End Class
        Public ReadOnly Property OptionsSelection As New OptionsSelectionPart
        Public Class OptionsSelectionPart
            Public Property EnableAppearanceFocusedCell As Boolean
            Public Property EnableAppearanceFocusedRow As Boolean
            Public Property EnableAppearanceHideSelection As Boolean
            Public Property ShowCheckBoxSelectorInColumnHeader As Utils.DefaultBoolean
            Public Property ShowCheckBoxSelectorInGroupRow As Utils.DefaultBoolean
            Public Property ShowCheckBoxSelectorInPrintExport As Utils.DefaultBoolean
            Public Property UseIndicatorForSelection As Boolean
        End Class
        Public ReadOnly Property OptionsView As New OptionsViewPart
        Public Class OptionsViewPart
            Public Property AllowHtmlDrawGroups As Boolean
            Public Property AnimationType As GridAnimationType
            Public Property ColumnAutoWidth As Boolean
            Public Property ColumnHeaderAutoHeight As Utils.DefaultBoolean
            Public Property EnableAppearanceEvenRow As Boolean
            Public Property EnableAppearanceOddRow As Boolean
            Public Property GroupFooterShowMode As GroupFooterShowMode
            Public Property NewItemRowPosition As NewItemRowPosition
            Public Property ShowDetailButtons As Boolean
            Public Property ShowFilterPanelMode As ShowFilterPanelMode
            Public Property ShowGroupExpandCollapseButtons As Boolean
            Public Property ShowGroupPanel As Boolean
            Public Property ShowHorizontalLines As Utils.DefaultBoolean
        End Class
    End Class
End Namespace
