' Builds the history line chart from the rows already loaded in GridView1, and keeps the grid's
' channel-position lookup in step with it. ChartSetup reads each channel's number from its grid
' field name and sorts channels into temperature, pressure and level groups by that number. It
' scans every row for each group's lowest and highest usable reading, copies the grid into a
' DataTable and adds one line series per channel of the group chosen by HistoryGraphTypeRA. It
' then fills two stepped limit lists on FRMmdi from that group's range and calls UpdateAboveBelow.
' UpdateAboveBelow rebuilds the GridColAt, GridColAp and GridColAl position arrays from the info
' table's row flags and refreshes the grid.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FRMHistory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set whenever a usable reading from a channel numbered below 201 is found; ChartSetup checks
    ''' it before drawing a temperature chart, and nothing here sets it back to False.
    ''' </summary>
    Private IsTemperature As Boolean
    ''' <summary>
    ''' Set whenever a usable reading from a channel numbered 201 to 215 is found, and checked
    ''' before a pressure chart is drawn.
    ''' </summary>
    Private IsPressure As Boolean
    ''' <summary>
    ''' Set whenever a usable reading from a channel numbered above 215 is found, and checked before
    ''' a level chart is drawn.
    ''' </summary>
    Private IsLevel As Boolean

    ''' <summary>
    ''' Rebuilds the chart from scratch on each call, but returns at once while DoingLoad is True,
    ''' and returns after a message when the selected group has no readings.
    ''' </summary>
    Public Sub ChartSetup()
        Dim j As Integer
        Dim x As Integer = 0
        Dim Gx As Double
        Dim namee As Integer = 0
        ' Index 0 to 55 holds up to 55 channel field names and captions, plus the "0" entry
        ' written just after the last channel.
        Dim column(55) As String
        Dim columncaption(55) As String
        Dim miiMax As Double = 0
        Dim miiMin As Double = 0
        Dim micMax As Double = 0
        Dim micMin As Double = 0
        Dim mitMax As Double = 0
        Dim mitMin As Double = 0
        Dim mipMax As Double = 0
        Dim mipMin As Double = 0
        Dim milMax As Double = 0
        Dim milMin As Double = 0
        Dim Rx As Double 'range for scaling axis
        Dim channelname As String = ""
        Dim pane As Integer = 0
        Dim Spacing As Double = 0
        Dim channellist(2) As String

        Dim DInterval As Double = 0
        Dim IInterval As Double 'interval used
        Dim TInterval As Double = 1
        Dim LInterval As Double = 1
        Dim PInterval As Double = 5
        Dim RMax As Double
        Dim RMin As Double
        Dim Factor As Double = 0
        Dim Factor1 As Double = 0
        'code added to determine the approriate values for this range to display
        'on the chart cannot while zoomiong on chart to determine values l,e
        If DoingLoad = True Then Exit Sub
        ' From here on, a statement that raises an error is skipped and execution carries on with
        ' the next one, so a missing column or an odd cell value does not stop the rest of the
        ' chart from being built.
        On Error Resume Next
        Dim diagram As XYDiagram = CType(ChartHistoryA.Diagram, XYDiagram)
        ' Series are cleared before the early returns below, so a group with no readings leaves
        ' the chart both empty and hidden.
        ChartHistoryA.Series.Clear()
        Dim colcount As Integer
        ' The first three grid columns are not channels, so array entry k corresponds to grid
        ' column k + 3.
        colcount = GridView1.Columns.Count - 3

        For j = 0 To colcount - 1
            column(j) = GridView1.Columns(j + 3).FieldName
            columncaption(j) = GridView1.Columns(j + 3).Caption
        Next
        ' After the loop j equals colcount, so this writes the "0" entry just past the last
        ' channel.
        column(j) = "0"
        columncaption(j) = "0"

        ' Any reading is either above -50 or below 150, so every usable reading moves at least one
        ' bound and sets the flag; with only the readings 20 and 25, the maximum becomes 25 and
        ' the minimum 20.
        miiMax = -50
        miiMin = 150

        For j = 0 To GridView1.RowCount - 1
            For x = 0 To colcount - 1
                ' Characters 3 to 5 of the field name are read as the channel number, and any
                ' number below 201 counts as temperature.
                Gx = CDbl(Mid(column(x), 3, 3))
                If Gx < 201 Then
                    If Not IsDBNull(GridView1.GetRowCellValue(j, column(x))) Then
                        If IsNumeric(GridView1.GetRowCellValue(j, column(x))) Then
                            ' A cell holding -1000 is passed over in the same way as an empty or
                            ' non-numeric cell.
                            If CDec(GridView1.GetRowCellValue(j, column(x))) <> -1000 Then
                                If miiMax < GridView1.GetRowCellValue(j, column(x)) Then
                                    miiMax = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsTemperature = True
                                End If
                                If miiMin > GridView1.GetRowCellValue(j, column(x)) Then
                                    miiMin = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsTemperature = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Next
        mitMax = miiMax
        mitMin = miiMin
        Rx = miiMax - miiMin

        ' Chooses the temperature tick step from the range. Readings from 20 to 35 give a range of
        ' 15, which falls in the 20-or-less case and steps by 0.2. Any range below 10.1 steps by
        ' 0.1.
        Select Case Rx

            Case Is < 10.1
                DInterval = 0.1
            Case Is <= 20
                DInterval = 0.2
            Case Is <= 50
                DInterval = 0.5

            Case Is <= 100
                DInterval = 1
            Case Else
                DInterval = 2
        End Select

        'find current channel
        x = CShort(DsInfoA.Tables("info").Rows(216)(35)) + 1
        ' The index in row 216, column 35 of the info table has 1 added before it is matched
        ' against each field name's channel number; if nothing matches, channelname stays empty.
        For j = 0 To colcount - 1
            If x = CShort(Mid(column(j), 3, 3)) Then
                channelname = column(j)
                Exit For
            End If
        Next

        micMax = -50
        micMin = 150

        ' Scans only the current channel's column, with the same empty, non-numeric and -1000
        ' rules as the group scans.
        For j = 0 To GridView1.RowCount - 1
            Gx = CDbl(DsInfoA.Tables("info").Rows(216)(35))  'channel
            If Gx < 201 Then
                If Not IsDBNull(GridView1.GetRowCellValue(j, channelname)) Then
                    If IsNumeric(GridView1.GetRowCellValue(j, channelname)) Then
                        If CDec(GridView1.GetRowCellValue(j, channelname)) <> -1000 Then
                            If micMax < GridView1.GetRowCellValue(j, channelname) Then
                                micMax = CDbl(GridView1.GetRowCellValue(j, channelname))
                                IsTemperature1 = True
                            End If
                            If micMin > GridView1.GetRowCellValue(j, channelname) Then
                                micMin = CDbl(GridView1.GetRowCellValue(j, channelname))
                                IsTemperature1 = True
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' The pressure and level scans start from -500 and 5000, so, as with temperature, every
        ' usable reading moves at least one bound and sets the group's flag.
        mipMax = -500
        mipMin = 5000
        For j = 0 To GridView1.RowCount - 1
            For x = 0 To colcount - 1
                Gx = CDbl(Mid(column(x), 3, 3))
                If Gx > 200 And Gx < 216 Then
                    If Not IsDBNull(GridView1.GetRowCellValue(j, column(x))) Then
                        If IsNumeric(GridView1.GetRowCellValue(j, column(x))) Then
                            If CDec(GridView1.GetRowCellValue(j, column(x))) <> -1000 Then
                                If mipMax < GridView1.GetRowCellValue(j, column(x)) Then
                                    mipMax = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsPressure = True
                                End If
                                If mipMin > GridView1.GetRowCellValue(j, column(x)) Then
                                    mipMin = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsPressure = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Next
        Rx = mipMax - mipMin
        ' spacing

        Select Case Rx
            ' Chooses the pressure step from the range. A range of 150 lands in the 200-or-less
            ' case and steps by 2, and anything above 2000 steps by 50.
            Case Is < 101
                PInterval = 1
            Case Is <= 200
                PInterval = 2
            Case Is <= 500
                PInterval = 5
            Case Is <= 1000
                PInterval = 10
            Case Is <= 2000
                PInterval = 20
            Case Else
                PInterval = 50
        End Select
        milMax = -500
        milMin = 5000
        For j = 0 To GridView1.RowCount - 1
            For x = 0 To colcount - 1
                Gx = CDbl(Mid(column(x), 3, 3))
                ' Every channel above 215 counts as level for this range scan, although only
                ' channel 216 is drawn in the level chart.
                If Gx > 215 Then
                    If Not IsDBNull(GridView1.GetRowCellValue(j, column(x))) Then
                        If IsNumeric(GridView1.GetRowCellValue(j, column(x))) Then
                            If CDec(GridView1.GetRowCellValue(j, column(x))) <> -1000 Then
                                If milMax < GridView1.GetRowCellValue(j, column(x)) Then
                                    milMax = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsLevel = True
                                End If
                                If milMin > GridView1.GetRowCellValue(j, column(x)) Then
                                    milMin = CDbl(GridView1.GetRowCellValue(j, column(x)))
                                    IsLevel = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Next

        ' The level step is fixed at 1, whatever the level range is.
        LInterval = 1

        ' If the chosen group found no usable reading, the chart is hidden and the method returns
        ' before any table, series or limit list is built.
        Select Case HistoryGraphTypeRA
            Case 0  'level
                If IsLevel = False Then
                    XtraMessageBox.Show("The Level Channel was Not selected for display Or was Not logged." + ChrW(13) + ChrW(10) +
                                         "Use the ""Select Channels"" above to select the" & ChrW(13) + ChrW(10) & "channel (216) to be displayed in the chart.",
                                        "None Selected", MessageBoxButtons.OK)
                    ChartHistoryA.Visible = False
                    Exit Sub
                End If
            Case 1  'pressure
                If IsPressure = False Then
                    XtraMessageBox.Show("There were no Pressure Channels selected for display Or was Not logged." + ChrW(13) + ChrW(10) &
                                        "Use the ""Select Channels"" above to select the" & ChrW(13) + ChrW(10) & "channels ( 201 to 215) to be displayed in the chart.",
                                        "None Selected", MessageBoxButtons.OK)
                    ChartHistoryA.Visible = False
                    Exit Sub
                End If
            Case 2  '(temperature)
                If IsTemperature = False Then
                    XtraMessageBox.Show("There were no Temperature Channels selected for display Or was Not logged." + ChrW(13) + ChrW(10) &
                                        "Use the ""Select Channels"" above to select the" & ChrW(13) + ChrW(10) & "channels ( 1 to 200) to be displayed in the chart.",
                                        "None Selected", MessageBoxButtons.OK)
                    ChartHistoryA.Visible = False
                    Exit Sub
                End If
        End Select


        ' Reloads the field names for the data table; the "0" entry after the last channel is left
        ' in place.
        For j = 0 To colcount - 1
            column(j) = GridView1.Columns(j + 3).FieldName
        Next

        ' Create a data table and populate it with data.
        Dim table As DataTable = New DataTable("Table1")
        ' Add columns to the table.
        table.Columns.Add("Argument", GetType(Date))
        ' Adds one Decimal column per channel, named after the grid field, so that each series can
        ' bind to its column by name.
        For j = 0 To colcount - 1
            table.Columns.Add(column(j), GetType(Decimal))
        Next
        ' Populate the table named Table1 with data.
        Dim row As DataRow = Nothing
        For j = 0 To GridView1.RowCount - 1
            row = table.NewRow()
            row("Argument") = GridView1.GetRowCellValue(j, "TimeandDate")
            For x = 0 To colcount - 1
                ' Non-numeric cells and -1000 values are left unset, so those points stay DBNull
                ' in the table.
                If IsNumeric(GridView1.GetRowCellValue(j, column(x))) Then
                    If GridView1.GetRowCellValue(j, column(x)) <> -1000 Then
                        row(column(x)) = GridView1.GetRowCellValue(j, column(x))
                    End If
                End If
            Next
            table.Rows.Add(row)
        Next
        'CONSTRUCT THE CHART

        Select Case HistoryGraphTypeRA
            ' The level axis spans the level minimum to maximum, and only channel 216 becomes a
            ' series.
            Case 0  'level
                diagram.AxisY.WholeRange.MinValue = milMin
                diagram.AxisY.WholeRange.MaxValue = milMax
                diagram.AxisY.Title.Text = "Level 0 to 100 %."
                For namee = 0 To colcount - 1
                    Gx = CDbl(Mid(column(namee), 3, 3))
                    If Gx = 216 Then
                        channelname = GridView1.Columns(namee + 3).Caption.ToString
                        Dim series As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series(channelname, ViewType.Line)
                        series.Name = channelname
                        ' Every series shares the same table: the date column supplies X and this
                        ' channel's field supplies Y.
                        series.DataSource = table
                        series.ArgumentDataMember = "Argument"
                        series.ValueDataMembers.AddRange(New String() {column(namee)})
                        series.CrosshairLabelPattern = "{S}  {V:n}"
                        Me.ChartHistoryA.Series.Add(series)
                    End If
                Next

                ' spacing
                IInterval = LInterval
                mitMax = milMax
                mitMin = milMin
            Case 1  'pressure
                diagram.AxisY.WholeRange.MinValue = mipMin
                diagram.AxisY.WholeRange.MaxValue = mipMax
                diagram.AxisY.Title.Text = "Pressure KPA."
                For namee = 0 To colcount - 1
                    Gx = CDbl(Mid(column(namee), 3, 3))
                    ' And binds tighter than Or, so this selects channels 201 to 215 plus any
                    ' above 216; channels above 216 are also drawn in the temperature chart.
                    If Gx > 200 And Gx < 216 Or Gx > 216 Then
                        channelname = GridView1.Columns(namee + 3).Caption.ToString
                        Dim series As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series(channelname, ViewType.Line)
                        series.Name = channelname
                        series.DataSource = table
                        series.ArgumentDataMember = "Argument"
                        series.ValueDataMembers.AddRange(New String() {column(namee)})
                        series.CrosshairLabelPattern = "{S}  {V:n}"
                        Me.ChartHistoryA.Series.Add(series)
                    End If
                Next
                ' mitMax and mitMin take the chosen group's bounds, and the limit-list loop below
                ' steps between them.
                mitMax = mipMax
                mitMin = mipMin
                ' spacing
                IInterval = PInterval
            Case 2  '(temperature)
                diagram.AxisY.WholeRange.MinValue = miiMin
                diagram.AxisY.WholeRange.MaxValue = miiMax
                diagram.AxisY.Title.Text = "Degrees C."

                For namee = 0 To colcount - 1
                    Gx = CDbl(Mid(column(namee), 3, 3))
                    ' The temperature chart takes channels below 201 and any above 216, leaving
                    ' out the pressure range and channel 216.
                    If Gx < 201 Or Gx > 216 Then
                        channelname = GridView1.Columns(namee + 3).Caption.ToString

                        Dim series As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series(channelname, ViewType.Line)
                        series.Name = channelname
                        series.DataSource = table
                        series.ArgumentDataMember = "Argument"
                        series.ValueDataMembers.AddRange(New String() {column(namee)})
                        ' Temperature crosshair values show one decimal place, while the level and
                        ' pressure charts use the plain n format.
                        series.CrosshairLabelPattern = "{S}  {V:n1}"
                        Me.ChartHistoryA.Series.Add(series)
                    End If
                Next

                mitMax = miiMax
                mitMin = miiMin
                ' spacing
                IInterval = DInterval
        End Select

        ChartHistoryA.Visible = True

        ' Rx walks upward from the chosen group's minimum. Factor keeps that minimum, and Factor1
        ' ends at the last value the loop reached.
        Rx = mitMin
        Factor = Rx
        Factor1 = Rx

        ' Both limit lists are emptied before they are refilled, so values from an earlier chart
        ' do not pile up.
        FRMmdi.BarButtonItemA076Edit.Items.Clear()
        FRMmdi.BarButtonItemA077Edit.Items.Clear()

        ' Lists values from the minimum upward in IInterval steps into both limit pickers. Each
        ' step is rounded to one decimal for temperature and to a whole number otherwise, which
        ' stops repeated 0.1 additions from drifting. With a pressure minimum of 100, a maximum of
        ' 103 and a step of 1, the loop adds 100, 101 and 102, the line after it adds 103, and
        ' Factor1 ends at 103. If the minimum is not below the maximum, the loop never runs,
        ' Factor1 stays at the minimum and only the rounded minimum is listed.
        While Rx < mitMax

            If HistoryGraphTypeRA = 2 Then
                Rx = CDbl(Format((Rx), "##0.0"))
            Else
                Rx = CDbl(Format((Rx), "####0"))
            End If
            FRMmdi.BarButtonItemA076Edit.Items.Add(Rx)
            FRMmdi.BarButtonItemA077Edit.Items.Add(Rx)
            ' calc factor upwards
            Rx += IInterval
            Factor1 = Rx

        End While
        ' Adds the final value, the first step at or beyond the maximum, using the same rounding
        ' as the loop.
        If HistoryGraphTypeRA = 2 Then
            Rx = CDbl(Format((Rx), "##0.0"))
        Else
            Rx = CDbl(Format((Rx), "####0"))
        End If
        FRMmdi.BarButtonItemA076Edit.Items.Add(Rx)
        FRMmdi.BarButtonItemA077Edit.Items.Add(Rx)

        ' The A076 picker is set to the top stepped value and the A077 picker to the minimum.
        FRMmdi.BarButtonItemA076.EditValue = Factor1
        FRMmdi.BarButtonItemA077.EditValue = Factor

        ' Below holds the top value and Above the minimum. Because they are passed as (Above,
        ' Below), iBelow receives the minimum and iAbove the top value.
        Dim Below As Decimal = CDec(Factor1)
        Dim Above As Decimal = CDec(Factor)

        ' updates the amount above and below
        UpdateAboveBelow(Above, Below)

        ' For a temperature chart in Single Selected mode, if the current channel's row has column
        ' 28 set, crosshair is enabled only for series whose names match either name read from
        ' columns 35 and 36 of that row. In every other case, all series get crosshair.
        If HistoryGraphTypeRA = 2 Then  ' only do for temperature
            If FRMmdi.BarButtonItemA32.EditValue = "Single Selected" Then
                'check the famous 20 or 900 (temp only)
                x = CShort(DsInfoA.Tables("info").Rows(216)(35))  'channel
                channellist(0) = CStr(DsInfoA.Tables("info").Rows(x)(35)) 'civalue
                channellist(1) = CStr(DsInfoA.Tables("info").Rows(x)(36)) 'sivalue
                If DsInfoA.Tables("info").Rows(x)(28) = True Then '= True :iSingleChart
                    For j = 0 To (ChartHistoryA.Series.Count - 1)
                        channellist(2) = CStr(ChartHistoryA.Series(j).Name)
                        If channellist(2) = channellist(0) Or channellist(2) = channellist(1) Then
                            ChartHistoryA.Series.Item(j).CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
                        Else
                            ChartHistoryA.Series.Item(j).CrosshairEnabled = DevExpress.Utils.DefaultBoolean.False
                        End If
                    Next j
                Else
                    For j = 0 To (ChartHistoryA.Series.Count - 1)
                        ChartHistoryA.Series.Item(j).CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
                    Next j
                End If
            Else
                For j = 0 To (((ChartHistoryA.Series.Count) - 1))
                    ChartHistoryA.Series.Item(j).CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
                Next j
            End If
        Else
            For j = 0 To (((ChartHistoryA.Series.Count) - 1))
                ChartHistoryA.Series.Item(j).CrosshairEnabled = DevExpress.Utils.DefaultBoolean.True
            Next j
        End If
        ' Called only after every series exists and its crosshair setting has been applied.
        HistoryMarkersOn()
        ChartHistoryA.CrosshairOptions.ShowArgumentLabels = True
    End Sub  ' ChartSetup()

    ''' <summary>
    ''' Sets portrait layout and a margin of 45 on each side before the grid prints; any error is
    ''' shown in a message box and the handler returns.
    ''' </summary>
    Private Sub GridView1_PrintInitialize(sender As Object, e As PrintInitializeEventArgs) Handles GridView1.PrintInitialize
        Try

            Dim ps As PrintingSystemBase = CType(e.PrintingSystem, PrintingSystemBase)
            ps.PageSettings.Landscape = False
            ps.PageSettings.TopMargin = 45
            ps.PageSettings.LeftMargin = 45
            ps.PageSettings.RightMargin = 45
            ps.PageSettings.BottomMargin = 45
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_PrintInitialize" + ChrW(13) + ChrW(10) + ex.Message)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Gives consecutive grid column positions, starting at 3, to the info rows whose column 28 is
    ''' True: temperature rows 0 to 199 first, then pressure rows 200 to 214, then level row 215.
    ''' </summary>
    Public Sub UpdateAboveBelow(ByVal iBelow As Decimal, iAbove As Decimal)
        Try

            Dim J As Integer = 0
            Dim P As Integer = 0
            Dim Ap As Integer = 0
            ' All entries are cleared first so that positions from an earlier selection do not
            ' remain.
            For J = 0 To 60
                GridColAt(J) = 0
            Next J
            For J = 0 To 20
                GridColAp(J) = 0
            Next J
            GridColAl = 0
            P = 3  ' start at 3 because row 1 is timeanddate row 2,3 are somewhere else
            ' For example, if only info rows 0 and 5 are flagged here, GridColAt(0) = 3 and
            ' GridColAt(1) = 4, and P ends at 5.
            For J = 0 To 199
                If DsInfoA.Tables("info").Rows(J)(28) = True Then '= True :iSingleChart
                    GridColAt(P - 3) = P  'p=actual col starts at 1 in array, number is position in the array 
                    P += 1
                End If
            Next J
            ' Ap records where the pressure positions begin, so GridColAp fills from index 0 while
            ' the stored column numbers continue on from the temperature ones; with one pressure
            ' row flagged after the example above, GridColAp(0) = 5.
            Ap = P
            For J = 200 To 214
                If DsInfoA.Tables("info").Rows(J)(28) = True Then '= True :iSingleChart
                    GridColAp(P - Ap) = P  'p=position in the array, number is the actual column 
                    P += 1
                End If
            Next J
            ' The level row takes the next free position, 6 in the example, and otherwise
            ' GridColAl stays 0.
            If DsInfoA.Tables("info").Rows(215)(28) = True Then '= True :iSingleChart
                GridColAl = P
            End If
            ' Refreshes the grid so it redraws using the rebuilt position arrays.
            GridView1.RefreshData()
        Catch ex As Exception
            XtraMessageBox.Show("UpdateAboveBelow" + ChrW(13) + ChrW(10) + ex.Message)
            Exit Sub
        End Try
    End Sub
End Class
