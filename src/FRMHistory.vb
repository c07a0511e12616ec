' Shows the history file named by HisFileFolder and HisFileName as a grid, on a form that also
' holds a chart and a ribbon. On load the form sets the grid appearance, calls LoadTableHistory
' and FRMselectChannelsA.CheckDisplays, then reads OnlyDisplay. If no channels are selected it
' shows a warning and disables the FRMmdi bar items; otherwise it picks HistoryGraphTypeRA and
' calls GridSetup, then BankNameNumber. GridSetup queries the file into the shared table dt, sorts
' and numbers its rows, and binds dt to the grid and to two FRMmdi editors, setting their start
' and finish values.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

Imports System
Imports System.IO
Imports System.Data.Odbc

Partial Public Class FRMHistory
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridHistoryA As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ChartHistoryA As DevExpress.XtraCharts.ChartControl
    Friend WithEvents RibbonChartHistoryA As DevExpress.XtraBars.Ribbon.RibbonControl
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogH As System.Windows.Forms.OpenFileDialog
    Public Overridable ReadOnly Property BarButtonItemA25 As DevExpress.XtraEditors.Repository.RepositoryItemCollection

    ''' <summary>
    ''' Shared by GridSetup, the grid and the FRMmdi editors. GridSetup resets this table and then
    ''' replaces it with a sorted copy, so the grid and editors are bound to that copy only by the
    ''' assignments made after the sort.
    ''' </summary>
    Dim dt As New DataTable

    Private Sub FRMHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Diagram2 As XYDiagram = CType(ChartHistoryA.Diagram, XYDiagram)

        ' DoingLoad and DoingHistoryStart are flags raised during setup. DoingHistoryStart is
        ' raised again around LoadTableHistory further down.
        DoingLoad = True
        Try
            FRMmdi.BarButtonItemA27.EditValue = 1
            DoingHistoryStart = True
            GridHistoryA.Dock = DockStyle.Fill
            ChartHistoryA.Dock = DockStyle.Fill
            GridView1.OptionsView.EnableAppearanceEvenRow = True
            GridView1.OptionsPrint.UsePrintStyles = True
            GridView1.OptionsPrint.EnableAppearanceEvenRow = True
            DoingHistoryStart = False

            RibbonChartHistoryA.Hide()
            Diagram2.DefaultPane.Visible = True


            DoingLoad = False
            Diagram2.DefaultPane.Visible = True



            DoingLoad = False
            ' Even-row colours come from the saved history settings, but even and odd row
            ' appearances are switched off just after this, so the colours show only if those
            ' options are turned on again; printed even rows use white.
            GridView1.Appearance.EvenRow.BackColor = HistoryBackColor
            GridView1.Appearance.EvenRow.ForeColor = HistoryForeColor

            GridView1.AppearancePrint.EvenRow.BackColor = Color.White
            GridView1.OptionsView.EnableAppearanceEvenRow = False
            GridView1.OptionsView.EnableAppearanceOddRow = False
            DoingHistoryStart = True
            LoadTableHistory()
            DoingHistoryStart = False
            ' CheckDisplays runs first so that OnlyDisplay matches the current channel selection.
            ' Index 3 set means no level, pressure or temperature channel is chosen, so the
            ' chart-type items and A23 are disabled and no grid is built.
            FRMselectChannelsA.CheckDisplays()
            If OnlyDisplay(3) Then
                XtraMessageBox.Show("There were no Level or Pressure or Temperature Channels selected for display." + Chr(13) + Chr(10) _
                                    + "Use the ""Select Channels"" above to select the" + Chr(13) + Chr(10) _
                                    + "channels required to be displayed in the chart and on the grid.", "None Selected", MessageBoxButtons.OK)
                FRMmdi.BarButtonItemA085.Enabled = False
                FRMmdi.BarButtonItemA086.Enabled = False
                FRMmdi.BarButtonItemA087.Enabled = False
                FRMmdi.BarButtonItemA23.Enabled = False

            Else
                ' Indexes 2 and then 1 are tested in that order. The first one that is set decides
                ' which of the three check items is ticked and the matching HistoryGraphTypeRA;
                ' item A085 with type 0 is the fallback.
                If OnlyDisplay(2) Then
                    FRMmdi.BarButtonItemA087.Checked = True
                    FRMmdi.BarButtonItemA085.Checked = False
                    FRMmdi.BarButtonItemA086.Checked = False
                    HistoryGraphTypeRA = 2
                Else
                    If OnlyDisplay(1) Then
                        FRMmdi.BarButtonItemA086.Checked = True
                        FRMmdi.BarButtonItemA085.Checked = False
                        FRMmdi.BarButtonItemA087.Checked = False
                        HistoryGraphTypeRA = 1
                    Else
                        FRMmdi.BarButtonItemA085.Checked = True
                        FRMmdi.BarButtonItemA086.Checked = False
                        FRMmdi.BarButtonItemA087.Checked = False
                        HistoryGraphTypeRA = 0
                    End If
                End If


                FRMmdi.BarButtonItemA23.Enabled = True

                ' GridSetup runs before BankNameNumber, so dt is already loaded and bound when
                ' BankNameNumber runs.
                GridSetup()

                BankNameNumber()

            End If
        Catch ex As Exception
            XtraMessageBox.Show("FRMHistory_Load" + Chr(13) + Chr(10) + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the history file on each call: it clears the columns and data source,
    ''' refreshes the field list, queries the file into dt, formats the columns and resets the start
    ''' and finish range on FRMmdi. Any exception is shown in a message box and can leave the grid
    ''' partly built.
    ''' </summary>
    Sub GridSetup()
        Try
            Dim ai As Integer = 0
            Dim a0 As Integer = 0
            Dim a00 As Integer = 0
            Dim exist As Boolean = False
            Dim tempstringB As String = ""

            GridView1.Columns.Clear()
            GridHistoryA.DataSource = Nothing
            GridHistoryA.DataSource = DBNull.Value


            LoadHistoryFields()
            ' The whole file is read only to count its lines; A44 shows that count less one.
            linecount = File.ReadAllLines(HisFileFolder + HisFileName).Length


            FRMmdi.BarButtonItemA44.EditValue = linecount - 1

            ' The text driver treats the folder given in Dbq as the database and the file name as
            ' a table. HDR=No means the first line is not used as column names.
            Dim Driv As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & HisFileFolder & ";Extended Properties=""Text;HDR=No;FMT=Delimited"""
            Dim connA As OdbcConnection = New OdbcConnection(Driv)

            Dim cmdA As OdbcDataAdapter = New OdbcDataAdapter("SELECT " & HisFieldsToDis & " FROM [" & HisFileName & "]", connA)

            ' Reset drops the previous columns and rows. The first three columns are typed, and
            ' each field in HisFieldsToDis from position 3 to HisFieldsNumber becomes a string
            ' column, so HisFieldsNumber must not pass the last index of that list.
            dt.Reset()
            dt.Columns.Add("ID", GetType(Integer))
            dt.Columns.Add("TimeandDate", GetType(DateTime))
            dt.Columns.Add("Xposition", GetType(Integer))

            Dim strArrays() As String = HisFieldsToDis.Split(","c)
            For ai = 3 To HisFieldsNumber Step +1
                dt.Columns.Add(strArrays(ai), GetType(String))
            Next

            cmdA.Fill(dt)


            ' Sorting through DefaultView and ToTable produces a new table ordered by time, and dt
            ' now refers to that copy.
            dt.DefaultView.Sort = "TimeandDate ASC"
            dt = dt.DefaultView.ToTable()

            ' Over the sorted rows, Xposition counts up and ID counts down. With 3 rows, Xposition
            ' is 1, 2, 3 and ID is 3, 2, 1, so ID 1 marks the latest reading.
            a0 = dt.Rows.Count
            For ai = 0 To dt.Rows.Count - 1 Step +1
                dt.Rows(ai)(2) = ai + 1
                dt.Rows(ai)(0) = a0
                a0 = a0 - 1
            Next ai

            ' A stored -1000 is replaced with NotLogged. Otherwise, when characters 3 to 5 of the
            ' field name read as a number below 201, a value without a decimal point gets ".0"
            ' added, so 12 shows as 12.0 while 12.5 stays as it is.
            For ai = 0 To dt.Rows.Count - 1 Step +1
                For a00 = 3 To HisFieldsNumber Step +1
                    If dt.Rows(ai)(a00) = -1000 Then
                        dt.Rows(ai)(a00) = NotLogged
                    Else
                        If Mid(strArrays(a00), 3, 3) < 201 Then    '' channels are not recognised as a real
                            tempstringB = CStr(dt.Rows(ai)(a00))
                            If InStr(1, tempstringB, ".", CompareMethod.Binary) = 0 Then
                                dt.Rows(ai)(a00) = dt.Rows(ai)(a00) & ".0"
                            End If

                        End If
                    End If
                Next a00

            Next ai
            ' End of For loop

            GridHistoryA.DataSource = dt

            GridView1.Columns(0).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            GridView1.Columns(1).DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            GridView1.Columns(1).DisplayFormat.FormatString = "dd/MM/yyyy     hh:mm tt"
            GridView1.Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            strArrays = HisFieldsToDis.Split(","c)

            ' Each field column is given numeric display formatting.
            For ai = 3 To HisFieldsNumber Step +1
                a0 = Mid(strArrays(ai), 3, 3)

                GridView1.Columns(ai).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

                If a0 < 201 Then
                    '' channels are not recognised as a real
                End If

            Next


            ' Column 1 filters on whole values rather than display text. Columns 0 and 2 stay
            ' hidden, although column 2 still gets a caption and a width.
            GridView1.Columns(1).FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value

            GridView1.Columns(0).Visible = False
            GridView1.Columns(2).Visible = False

            GridView1.Columns(1).Caption = "Date and Time"
            GridView1.Columns(1).Width = 160
            GridView1.Columns(1).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left


            GridView1.Columns(2).Caption = "No."
            GridView1.Columns(2).Width = 40

            ' Covers every column after the first three and sets it to width 52. With no field
            ' columns, Count - 4 is -1 and the loop body does not run.
            For ai = 0 To GridView1.Columns.Count - 4 Step +1

                GridView1.Columns(ai + 3).Width = 52

                GridView1.Columns(ai + 3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            Next


            ' Both range editors on FRMmdi drop their old bindings and list the rows of the new
            ' dt, showing dates in the same day-first format as the grid.
            FRMmdi.BarButtonItemA42.DataBindings.Clear()
            FRMmdi.BarButtonItemA43.DataBindings.Clear()
            FRMmdi.BarButtonItemA42Edit.DataSource = dt
            FRMmdi.BarButtonItemA43Edit.DataSource = dt
            FRMmdi.BarButtonItemA42Edit.DisplayFormat.FormatString = "dd/MM/yyyy   hh:mm tt"
            FRMmdi.BarButtonItemA43Edit.DisplayFormat.FormatString = "dd/MM/yyyy   hh:mm tt"

            FRMmdi.BarButtonItemA42Edit.Columns(0).FormatString = "dd/MM/yyyy    hh:mm tt"
            FRMmdi.BarButtonItemA43Edit.Columns(0).FormatString = "dd/MM/yyyy    hh:mm tt"

            ' The range starts at row 1 and ends at the grid's row count, so the whole history is
            ' selected at first. These values are written to A42 and A43.
            GridHistoryStart = 1
            GridHistoryFinish = GridView1.RowCount

            FRMmdi.BarButtonItemA42.EditValue = GridHistoryStart
            FRMmdi.BarButtonItemA43.EditValue = GridHistoryFinish

        Catch ex As Exception
            XtraMessageBox.Show("GridSetup" + Chr(13) + Chr(10) + ex.Message)
        End Try
    End Sub
End Class
