' Loads a power log from a delimited text file into a grid and a line chart of watts over time,
' and lets the main window narrow the view to a span of rows. On form load, GridSetup reads the
' file through the ODBC text driver into the shared table dt. It sorts the rows by date, numbers
' them, and binds them to the grid and to the start and finish pickers on FRMmdi; ChartSetup does
' nothing while DoingLoad is set. GridChange filters the grid to an Xposition span and calls
' ChartSetup, which scans the visible rows for the watts range, fills the limit lists and rebuilds
' the series. GridColourSet colours watts cells against those limits as the grid draws, and
' UploadNew starts a serial upload from the connected TempScan.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Partial Public Class FrmPower
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridPowerA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ChartPowerA As DevExpress.XtraCharts.ChartControl
    Friend WithEvents RibbonChartPowerA As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents CreateChartRibbonPage1 As DevExpress.XtraCharts.UI.CreateChartRibbonPage
    Friend WithEvents ChartTypeRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartTypeRibbonPageGroup
    Friend WithEvents ChartAppearanceRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartAppearanceRibbonPageGroup
    Friend WithEvents CreateChartOtherRibbonPage1 As DevExpress.XtraCharts.UI.CreateChartOtherRibbonPage
    Friend WithEvents ChartWizardRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartWizardRibbonPageGroup
    Friend WithEvents ChartTemplatesRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartTemplatesRibbonPageGroup
    Friend WithEvents ChartPrintExportRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup
    Friend WithEvents TextInA As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialogP As System.Windows.Forms.OpenFileDialog
    Public Overridable ReadOnly Property BarButtonItemA25 As DevExpress.XtraEditors.Repository.RepositoryItemCollection

    Private doing_uncounted As Boolean
    ''' <summary>
    ''' The table bound to the grid. GridColourSet indexes it by data source row index, so it must
    ''' stay the exact table the grid shows; GridSetup rebinds the grid whenever it replaces this
    ''' table.
    ''' </summary>
    Private dt As New DataTable

    Private Sub FRMPower_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim diagram As XYDiagram = DirectCast(ChartPowerA.Diagram, XYDiagram)

        ' DoingLoad stays True through GridSetup, so the ChartSetup call at the end of GridSetup
        ' returns at once and no series is built during load.
        DoingLoad = True

        Try

            DoingPowerStart = True

            GridPowerA.Dock = DockStyle.Fill
            ChartPowerA.Dock = DockStyle.Fill

            GridSetup()
            LoadTablePower()


            GridView1.OptionsView.EnableAppearanceEvenRow = True

            GridView1.OptionsPrint.UsePrintStyles = True
            GridView1.OptionsPrint.EnableAppearanceEvenRow = True

            ' The even row colours are captured while even row appearance is on, then written back
            ' after load before the even and odd row styles are switched off.
            PowerBackColor = GridView1.Appearance.EvenRow.BackColor
            PowerForeColor = GridView1.Appearance.EvenRow.ForeColor

            DoingPowerStart = False
            RibbonChartPowerA.Hide()
            diagram.DefaultPane.Visible = True

            DoingLoad = False

            GridView1.Appearance.EvenRow.BackColor = PowerBackColor
            GridView1.Appearance.EvenRow.ForeColor = PowerForeColor
            GridView1.AppearancePrint.EvenRow.BackColor = Color.White

            GridView1.OptionsView.EnableAppearanceEvenRow = False
            GridView1.OptionsView.EnableAppearanceOddRow = False

        Catch ex As Exception
            XtraMessageBox.Show("FRMPower_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

    Sub GridSetup()

        Try

            Dim i As Integer = 0
            Dim ii As Integer = 0
            Dim iii As Integer = 0


            ' Clears the old columns and unbinds the grid before dt is reset and rebuilt, so the
            ' grid regenerates its columns from the new schema.
            GridView1.Columns.Clear()

            GridPowerA.DataSource = Nothing
            GridPowerA.DataSource = DBNull.Value

            ' Counts every line of the file, and the count shown on the main window is one less
            ' than that.
            LinecountPower = File.ReadAllLines(PowFileFolder & PowFileName).Length
            FRMmdi.BarButtonItemA065.EditValue = LinecountPower - 1

            Dim connString As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};" &
                                       "Dbq=" & PowFileFolder &
                                       ";Extended Properties=""Text;HDR=No;FMT=Delimited"""

            Dim conn As New Odbc.OdbcConnection(connString)
            Dim da As New Odbc.OdbcDataAdapter("SELECT " & PowFieldsToDis & " FROM [" & PowFileName & "]", conn)
            ' Reset drops both the columns and the rows, so the five columns can be added again
            ' without a duplicate-name error on a reload.
            dt.Reset()

            dt.Columns.Add("ID", GetType(Integer))
            dt.Columns.Add("TimeandDate", GetType(DateTime))
            dt.Columns.Add("Xposition", GetType(Integer))
            dt.Columns.Add("TimeBase", GetType(Integer))
            dt.Columns.Add("Watts", GetType(String))

            da.Fill(dt)

            dt.DefaultView.Sort = "TimeandDate ASC"

            ' ToTable returns a new table in the sorted order, and dt now points at it. Everything
            ' bound after this line uses the sorted copy.
            dt = dt.DefaultView.ToTable
            ii = dt.Rows.Count

            ' Numbers the rows after the sort. Xposition runs upward in date order and ID runs
            ' downward. With three rows, Xposition is 1, 2, 3 and ID is 3, 2, 1, so the latest
            ' entry gets ID 1. GridChange filters on Xposition, so a span of positions is a span
            ' of dates.
            For i = 0 To dt.Rows.Count - 1
                dt.Rows(i)(2) = i + 1
                dt.Rows(i)(0) = ii
                ii -= 1
            Next

            ' A value of -1000 in TimeBase or Watts is replaced with NotLogged, so the grid does
            ' not show the raw -1000.
            For i = 0 To dt.Rows.Count - 1
                For iii = 3 To 4
                    If dt.Rows(i)(iii) = -1000 Then
                        dt.Rows(i)(iii) = NotLogged
                    End If
                Next
            Next

            GridPowerA.DataSource = dt

            ' Grid columns follow dt's order: 0 ID, 1 TimeandDate, 2 Xposition, 3 TimeBase, 4
            ' Watts. Every index below relies on that order.
            GridView1.Columns(0).DisplayFormat.FormatType = FormatType.Numeric
            GridView1.Columns(1).DisplayFormat.FormatType = FormatType.DateTime

            GridView1.Columns(1).DisplayFormat.FormatString = "dd/MM/yyyy     hh:mm tt"

            GridView1.Columns(2).DisplayFormat.FormatType = FormatType.Numeric
            GridView1.Columns(3).DisplayFormat.FormatType = FormatType.Numeric
            GridView1.Columns(4).DisplayFormat.FormatType = FormatType.Numeric

            GridView1.Columns(1).FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value


            GridView1.Columns(1).Caption = "Date and Time"

            GridView1.Columns(1).Width = 160

            GridView1.Columns(2).Caption = "No."
            GridView1.Columns(2).Width = 40
            GridView1.Columns(3).Caption = "Length SEC."

            GridView1.Columns(3).Width = 72

            GridView1.Columns(3).DisplayFormat.FormatType = FormatType.Numeric

            GridView1.Columns(4).Caption = "Watts"

            GridView1.Columns(4).Width = 72

            GridView1.Columns(4).DisplayFormat.FormatType = FormatType.Numeric

            FRMmdi.BarButtonItemA069.DataBindings.Clear()
            FRMmdi.BarButtonItemA070.DataBindings.Clear()

            ' Both main window pickers list the rows of the same sorted table and show dates in
            ' day/month/year 12-hour form.
            FRMmdi.BarButtonItemA069Edit.DataSource = dt
            FRMmdi.BarButtonItemA070Edit.DataSource = dt

            FRMmdi.BarButtonItemA069Edit.DisplayFormat.FormatString = "dd/MM/yyyy   hh:mm tt"
            FRMmdi.BarButtonItemA070Edit.DisplayFormat.FormatString = "dd/MM/yyyy   hh:mm tt"

            FRMmdi.BarButtonItemA069Edit.Columns(0).FormatString = "dd/MM/yyyy    hh:mm tt"
            FRMmdi.BarButtonItemA070Edit.Columns(0).FormatString = "dd/MM/yyyy    hh:mm tt"

            ' Resets the selected span to the first through last grid row and shows both ends on
            ' the main window.
            GridPowerStart = 1
            GridPowerFinish = GridView1.RowCount
            FRMmdi.BarButtonItemA069.EditValue = GridPowerStart
            FRMmdi.BarButtonItemA070.EditValue = GridPowerFinish



            ChartSetup()

        Catch ex As Exception
            XtraMessageBox.Show("GridSetup" & vbCrLf & ex.Message)
        End Try

    End Sub


    Sub ChartSetup()


        Try
            Dim i As Integer
            Dim ii As Integer = 0
            Dim column(55) As String
            Dim columncaption(55) As String
            Dim wattsMax As Double = 0
            Dim wattsMin As Double = 0
            Dim seriesName As String = ""
            Dim rangeValue As Double = 0
            Dim ix(2) As String
            Dim interval As Integer = 0
            Dim listTop As Double = 0
            Dim listBottom As Double = 0

            ' Exits early during form load; the chart is built only on later calls, such as from
            ' GridChange.
            If DoingLoad Then
                Return
            End If

            ii = 1


            ' Reads the watts column by position 4 and takes its field name for the scans below.
            column(0) = GridView1.Columns(4).FieldName
            columncaption(0) = GridView1.Columns(4).Caption
            column(1) = "0"
            columncaption(1) = "0"

            ' The starting max and min sit outside each other's range, so the first numeric value
            ' replaces both. If no row has a numeric watts value other than -1000, they stay at
            ' -500 and 5000 and the limit lists hold only 5000.
            wattsMax = -500
            wattsMin = 5000

            For i = 0 To GridView1.RowCount - 1
                ' Only cells that are not null, are numeric and are not -1000 count toward the
                ' range, so NotLogged text and the -1000 marker are skipped.
                If Not IsDBNull(GridView1.GetRowCellValue(i, column(0))) Then
                    If IsNumeric(GridView1.GetRowCellValue(i, column(0))) Then
                        If CType(GridView1.GetRowCellValue(i, column(0)), Decimal) <> -1000 Then
                            If wattsMax < CType(GridView1.GetRowCellValue(i, column(0)), Double) Then
                                wattsMax = CType(GridView1.GetRowCellValue(i, column(0)), Double)
                            End If

                            If wattsMin > CType(GridView1.GetRowCellValue(i, column(0)), Double) Then
                                wattsMin = CType(GridView1.GetRowCellValue(i, column(0)), Double)
                            End If
                        End If
                    End If
                End If
            Next

            FRMmdi.BarButtonItemA074.EditValue = wattsMax
            FRMmdi.BarButtonItemA075.EditValue = wattsMin


            rangeValue = wattsMax - wattsMin

            ' Picks the step for the limit lists from the span of values. With max 350 and min 20
            ' the span is 330, the step is 5, and the lists run 20, 25, ... 345 followed by 350.
            Select Case rangeValue

                Case Is < 101
                    interval = 1

                Case 101 To 500
                    interval = 5

                Case 501 To 1000
                    interval = 10

                Case 1001 To 2000
                    interval = 20

                Case 2001 To 5000
                    interval = 50

                Case 5000 To 10000
                    interval = 100

                Case 10001 To 20000
                    interval = 200

                Case Else
                    interval = 500

            End Select


            rangeValue = wattsMin

            listBottom = rangeValue
            listTop = rangeValue
            FRMmdi.BarButtonItemA072Edit.Items.Clear()
            FRMmdi.BarButtonItemA073Edit.Items.Clear()

            ' Fills both limit lists from the min up in whole-number steps. The value after the
            ' loop is the first one at or past the max. With min 100, max 112 and step 1, the list
            ' is 100..112. The upper limit defaults to that last value and the lower limit to the
            ' min. If the min is not below the max, the loop never runs and both limits are the min.
            While rangeValue < wattsMax
                rangeValue = Convert.ToDouble(Format(rangeValue, "#######0"))
                FRMmdi.BarButtonItemA072Edit.Items.Add(rangeValue)
                FRMmdi.BarButtonItemA073Edit.Items.Add(rangeValue)
                rangeValue = rangeValue + interval
                listTop = rangeValue
            End While

            ' Adds the first value at or past the max as the last entry of each list.
            rangeValue = Convert.ToDouble(Format(rangeValue, "#######0"))
            FRMmdi.BarButtonItemA072Edit.Items.Add(rangeValue)
            FRMmdi.BarButtonItemA073Edit.Items.Add(rangeValue)
            ' A072 is the upper limit and A073 the lower limit; GridColourSet reads both when it
            ' colours cells.
            FRMmdi.BarButtonItemA072.EditValue = listTop
            FRMmdi.BarButtonItemA073.EditValue = listBottom


            Dim diagram As XYDiagram = DirectCast(ChartPowerA.Diagram, XYDiagram)

            ChartPowerA.Series.Clear()
            Dim newTable As DataTable = New DataTable("Table1")
            ' Column 1: ArgumentScaleType.DateTime. 
            newTable.Columns.Add("Argument", GetType(DateTime))
            ' Column 2: ArgumentScaleType.Numerical. 
            newTable.Columns.Add("Watts", GetType(Int64))
            ' One chart row is made for every visible grid row, so the chart covers the same
            ' filtered span as the grid.
            Dim newRow As DataRow = Nothing

            ' Populate the table. 
            For i = 0 To GridView1.RowCount - 1

                newRow = newTable.NewRow()
                newRow("Argument") = GridView1.GetRowCellValue(i, "TimeandDate")

                ' Rows with non-numeric or -1000 watts keep a null value, so the line breaks there
                ' instead of dropping to a false reading.
                If IsNumeric(GridView1.GetRowCellValue(i, "Watts")) Then
                    If GridView1.GetRowCellValue(i, "Watts") <> -1000 Then
                        newRow("Watts") = GridView1.GetRowCellValue(i, "Watts")
                    End If
                End If
                newTable.Rows.Add(newRow)
            Next

            ' Clamps the Y axis to the scanned min and max of the visible rows.
            diagram.AxisY.WholeRange.MinValue = wattsMin
            diagram.AxisY.WholeRange.MaxValue = wattsMax
            diagram.AxisY.Title.Text = "Watts"
            seriesName = GridView1.Columns(4).Caption.ToString
            Dim ss As Series = New Series(seriesName, ViewType.Line)
            ss.Name = seriesName
            ss.DataSource = newTable
            ss.ArgumentDataMember = "Argument"
            ss.ValueDataMembers.AddRange(New String() {"Watts"})
            ' The crosshair shows the series name, the date, and the watts value with no decimals,
            ' each on its own line.
            ss.CrosshairLabelPattern = "{S}:" & vbCrLf & "{A}" & vbCrLf & "{V:n0}"
            ChartPowerA.Series.Add(ss)
            ChartPowerA.Visible = True

            ' Called after the new series has been added to the chart.
            PowerZoomResetA()

            ChartPowerA.CrosshairOptions.ShowArgumentLabels = True

            PowerMarkersOn()

        Catch ex As Exception
            XtraMessageBox.Show("ChartSetup" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Grid printouts use portrait pages with 45 on every margin.
    ''' </summary>
    Private Sub GridView1_PrintInitialize(sender As Object, e As PrintInitializeEventArgs) Handles GridView1.PrintInitialize

        Try

            Dim pss As PrintingSystemBase = CType(e.PrintingSystem, PrintingSystemBase)

            With pss

                .PageSettings.Landscape = False
                .PageSettings.TopMargin = 45
                .PageSettings.LeftMargin = 45
                .PageSettings.RightMargin = 45
                .PageSettings.BottomMargin = 45

            End With

        Catch ex As Exception
            XtraMessageBox.Show("GridView1_PrintInitialize" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshing the data makes the grid redraw its rows, which raises RowCellStyle again so
    ''' GridColourSet applies the current limits.
    ''' </summary>
    Public Sub UpdateAboveBelow(ByVal iBelow As Decimal, ByVal iAbove As Decimal)

        Try
            Dim i As Integer = 0
            Dim ii As Integer = 0

            GridView1.RefreshData()

        Catch ex As Exception
            XtraMessageBox.Show("UpdateAboveBelow" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each cell the grid draws. Only watts cells (column 4) are styled, against the upper
    ''' limit in A072 and the lower limit in A073.
    ''' </summary>
    Private Sub GridColourSet(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles GridView1.RowCellStyle

        Try

            Dim i As Integer = 0
            Dim iBmore As Color = Color.Red
            Dim iBless As Color = Color.Green
            ' The below-limit colour comes from GenInfo row 0, column 20, and the above-limit
            ' colour from row 1, column 20, each stored as an ARGB integer. These replace the red
            ' and green defaults.
            iBless = Color.FromArgb(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(0).Item(20)))
            iBmore = Color.FromArgb(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(1).Item(20)))

            ' Grid row handle i is paired with the dt row it shows.
            For i = 0 To GridView1.RowCount - 1
                ' NotLogged cells are never styled, whichever limits are set.
                If dt.Rows(GridView1.GetDataSourceRowIndex(i))(4) <> NotLogged Then
                    If dt.Rows(GridView1.GetDataSourceRowIndex(i))(4) > FRMmdi.BarButtonItemA072.EditValue Then

                        If e.Column.AbsoluteIndex = 4 Then
                            ' The loop acts only on the pass where i equals the handle of the cell
                            ' being drawn; other passes change nothing.
                            If e.RowHandle = i Then
                                e.Appearance.ForeColor = iBmore
                                e.Appearance.FontStyleDelta = FontStyle.Italic
                            End If
                        End If
                    End If

                    If dt.Rows(GridView1.GetDataSourceRowIndex(i))(4) < FRMmdi.BarButtonItemA073.EditValue Then

                        If e.Column.AbsoluteIndex = 4 Then
                            If e.RowHandle = i Then
                                ' A value can be both above the upper limit and below the lower
                                ' one only when the lower limit is higher. That cell keeps the
                                ' above colour and also gets an underline.
                                If e.Appearance.ForeColor = iBmore Then
                                    e.Appearance.FontStyleDelta = FontStyle.Italic Or FontStyle.Underline

                                Else

                                    e.Appearance.ForeColor = iBless
                                    e.Appearance.FontStyleDelta = FontStyle.Italic

                                End If

                            End If
                        End If
                    End If
                End If

            Next

        Catch ex As Exception
            XtraMessageBox.Show("GridColourSet" & vbCrLf & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The itemNumber 69 moves the start of the span; any other number moves the finish.
    ''' </summary>
    Public Sub GridChange(ByVal position As Integer, ByVal itemNumber As Integer)
        Try

            If itemNumber = 69 Then
                GridPowerStart = position
            Else
                GridPowerFinish = position
            End If

            ' The row count shown on the main window is the inclusive size of the span, or 0 when
            ' start is past finish. A start of 5 and finish of 12 gives 8.
            If GridPowerStart > GridPowerFinish Then
                FRMmdi.BarButtonItemA065.EditValue = 0
            ElseIf GridPowerStart = GridPowerFinish Then
                FRMmdi.BarButtonItemA065.EditValue = 1
            Else
                FRMmdi.BarButtonItemA065.EditValue = GridPowerFinish - GridPowerStart + 1

            End If
            ' With start 5 and finish 12 the filter is "[Xposition] >= 5 AND [Xposition] <= 12".
            ' ChartSetup then rescans only those rows, so the range, limit lists and chart all
            ' follow the span.
            GridView1.ActiveFilterString = "[Xposition] >= " & GridPowerStart & " AND [Xposition] <= " & GridPowerFinish
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("GridChange" & vbCrLf & ex.Message)
        End Try
    End Sub


    Sub UploadNew()

        Try
            Dim strinfo As String = ""

            ' Uploads are allowed only while the main window shows the "Current Power" file and a
            ' TempScan is connected; otherwise the user is told why and nothing is sent.
            If FRMmdi.BarButtonItemA066.EditValue <> "Current Power" Then

                XtraMessageBox.Show("You cannot upload data from the TempScan to a saved database." & vbCrLf &
                     "You must only upload data to the " & Chr(34) & "Current Power" & Chr(34) & " file.", "Confirmation", MessageBoxButtons.OK)
                Return
            End If

            If Not TempScanConA Then

                XtraMessageBox.Show("There is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Return

            End If
            ' Starts Timer3 at a 5 second interval and clears the upload count before the command
            ' is sent over the serial port.
            Timer3.Interval = 5000
            Timer3.Enabled = True
            Uploaded = 0
            strinfo = zz & "u" & ee
            SerialPortTxA = strinfo
            SPA.Write(SerialPortTxA, 0, strinfo.Length)
            AllNew = True
            ' Disables three main window buttons before the upload starts.
            FRMmdi.BarButtonItemA054.Enabled = False
            FRMmdi.BarButtonItemA055.Enabled = False
            FRMmdi.BarButtonItemA063.Enabled = False

            FirstDoing = True
            Uploading = 0
            DoingUncounted = False
            Uploading = 7
            ' ShowDialog blocks until the load form is closed, so the lines after it run only once
            ' that form has gone.
            FRMload.ShowDialog()
            FRMload.Text = "UpLoad"
            doing_uncounted = False
        Catch ex As Exception
            XtraMessageBox.Show("UploadNew" & vbCrLf & ex.Message)
        End Try

    End Sub

End Class
