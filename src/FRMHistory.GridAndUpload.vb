' Provides the history form's grid cell colouring, channel-type and row-range selection, and the
' upload of logged records from a serially connected device into "Current History.csv". UploadNew
' and UploadAll check the source, send a command through SPA, set the shared flags FirstDoing,
' AllNew, Uploaded and Uploading, and then block on the modal FRMload dialog. HistoryUpload turns
' the record held in FRMmdi.TextInA into one CSV line on each call, and when the record's trailing
' count is nonzero it ends the upload and rebuilds the grid and chart. LPTSelect and GridChange
' update HistoryGraphTypeRA or the Xposition range and then call ChartSetup, and GridColourSet
' reads those same settings when it paints cells.
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Diagram.Core


Partial Public Class FRMHistory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Form-level flag, separate from the shared DoingUncounted. HistoryUpload sets it once
    ''' Uploaded reaches the progress maximum, and from then on it reports progress as "???".
    ''' UploadNew and UploadAll clear it only after FRMload.ShowDialog returns.
    ''' </summary>
    Dim doing_uncounted As Boolean

    ''' <summary>
    ''' Colours one value column per graph type. A value above the A076 edit value gets fore_color
    ''' in italics, and a value below A077 gets fore_color_low in italics. A value that passes both
    ''' tests keeps fore_color and gains an underline. Cells equal to NotLogged are never styled.
    ''' Column positions assume three leading columns, then T channels, then P channels, then the A
    ''' column.
    ''' </summary>
    Private Sub GridColourSet(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try
            Dim RowCounter As Integer = 0
            Dim i, j, k As Integer
            i = 0
            Dim fore_color As Drawing.Color = Color.Red
            Dim fore_color_low As Drawing.Color = Color.Green

            ' Row 0 supplies the low colour and row 1 the high colour, each stored as an ARGB
            ' integer in item 20, so the Red and Green defaults are always replaced. A value that
            ' cannot be converted throws here and skips all styling for the cell.
            fore_color_low = Color.FromArgb(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(0).Item(20)))
            fore_color = Color.FromArgb(Convert.ToInt32(DsGenInfoA.Tables("GenInfo").Rows(1).Item(20)))

            ' This handler runs once per cell. Each branch walks every row, but only the pass
            ' whose index equals e.RowHandle styles the cell, reading the dt row that handle shows.
            Select Case HistoryGraphTypeRA
                ' k counts the nonzero GridColAt entries and j the nonzero GridColAp entries,
                ' giving the number of T and P columns placed before the A column. For example, 10
                ' T and 4 P columns put the A column at AbsoluteIndex 3 + 10 + 4 = 17.
                Case 0  'A channels
                    k = 0
                    For i = 0 To 55
                        If GridColAt(i) <> 0 Then k = k + 1
                    Next
                    j = 0
                    For i = 0 To 15
                        If GridColAp(i) <> 0 Then j = j + 1
                    Next
                    For RowCounter = 0 To GridView1.RowCount - 1
                        ' GetDataSourceRowIndex maps the visible row handle back to its dt row, so
                        ' sorting or filtering the view does not mismatch values and cells.
                        If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAl) <> NotLogged Then
                            If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAl) > FRMmdi.BarButtonItemA076.EditValue Then
                                If e.Column.AbsoluteIndex = 3 + k + j AndAlso e.RowHandle = RowCounter Then
                                    e.Appearance.ForeColor = fore_color
                                    e.Appearance.FontStyleDelta = FontStyle.Italic
                                End If
                            End If
                            ' This test runs after the above-limit test, so a cell already set to
                            ' fore_color there is recognised at the next step and gets the
                            ' combined italic and underline style instead of the low colour.
                            If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAl) < FRMmdi.BarButtonItemA077.EditValue Then
                                If e.Column.AbsoluteIndex = 3 + k + j AndAlso e.RowHandle = RowCounter Then
                                    If e.Appearance.ForeColor = fore_color Then
                                        e.Appearance.FontStyleDelta = FontStyle.Italic Or FontStyle.Underline
                                    Else
                                        e.Appearance.ForeColor = fore_color_low
                                        e.Appearance.FontStyleDelta = FontStyle.Italic
                                    End If

                                End If
                            End If
                        End If
                    Next
                ' P column i is placed at AbsoluteIndex i + 3 + k. For example, with k = 10,
                ' GridColAp(2) is styled in column 15.
                Case 1  'P channels
                    k = 0
                    For i = 0 To 55
                        If GridColAt(i) <> 0 Then k = k + 1
                    Next
                    For i = 0 To 15
                        If GridColAp(i) <> 0 Then
                            For RowCounter = 0 To GridView1.RowCount - 1
                                If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAp(i)) <> NotLogged Then
                                    If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAp(i)) > FRMmdi.BarButtonItemA076.EditValue Then
                                        If e.Column.AbsoluteIndex = i + 3 + k AndAlso e.RowHandle = RowCounter Then
                                            e.Appearance.ForeColor = fore_color
                                            e.Appearance.FontStyleDelta = FontStyle.Italic
                                        End If
                                    End If
                                    If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAp(i)) < FRMmdi.BarButtonItemA077.EditValue Then
                                        If e.Column.AbsoluteIndex = i + 3 + k AndAlso e.RowHandle = RowCounter Then
                                            If e.Appearance.ForeColor = fore_color Then
                                                e.Appearance.FontStyleDelta = FontStyle.Italic Or FontStyle.Underline
                                            Else
                                                e.Appearance.ForeColor = fore_color_low
                                                e.Appearance.FontStyleDelta = FontStyle.Italic
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                ' T column i is placed directly at AbsoluteIndex i + 3, because no other channel
                ' group comes before it.
                Case 2  'T channels
                    For i = 0 To 55
                        If GridColAt(i) <> 0 Then
                            For RowCounter = 0 To GridView1.RowCount - 1
                                If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAt(i)) <> NotLogged Then
                                    If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAt(i)) > FRMmdi.BarButtonItemA076.EditValue Then
                                        If e.Column.AbsoluteIndex = (i + 3) AndAlso e.RowHandle = RowCounter Then
                                            e.Appearance.ForeColor = fore_color
                                            e.Appearance.FontStyleDelta = FontStyle.Italic
                                        End If
                                    End If
                                    If dt.Rows(GridView1.GetDataSourceRowIndex(RowCounter)).Item(GridColAt(i)) < FRMmdi.BarButtonItemA077.EditValue Then
                                        If e.Column.AbsoluteIndex = (i + 3) AndAlso e.RowHandle = RowCounter Then
                                            If e.Appearance.ForeColor = fore_color Then
                                                e.Appearance.FontStyleDelta = FontStyle.Italic Or FontStyle.Underline
                                            Else
                                                e.Appearance.ForeColor = fore_color_low
                                                e.Appearance.FontStyleDelta = FontStyle.Italic
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
            End Select

        Catch ex As Exception
            XtraMessageBox.Show("GridColourSet" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes buttons 85, 86 and 87 act as a radio group and maps them to HistoryGraphTypeRA 0, 1
    ''' and 2, the same cases GridColourSet branches on. Any other number leaves the checks and type
    ''' unchanged but still rebuilds the chart.
    ''' </summary>
    Public Sub LPTSelect(ByVal buttonNumber As Integer)
        Try


            Select Case buttonNumber
                Case 85
                    FRMmdi.BarButtonItemA085.Checked = True
                    FRMmdi.BarButtonItemA086.Checked = False
                    FRMmdi.BarButtonItemA087.Checked = False
                    HistoryGraphTypeRA = 0
                Case 86
                    FRMmdi.BarButtonItemA085.Checked = False
                    FRMmdi.BarButtonItemA086.Checked = True
                    FRMmdi.BarButtonItemA087.Checked = False
                    HistoryGraphTypeRA = 1
                Case 87
                    FRMmdi.BarButtonItemA085.Checked = False
                    FRMmdi.BarButtonItemA086.Checked = False
                    FRMmdi.BarButtonItemA087.Checked = True
                    HistoryGraphTypeRA = 2
            End Select
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("GridView1_PrintInitialize" + vbCrLf + ex.Message)
        End Try
    End Sub

    Public Sub GridChange(ByVal position As Integer, ByVal itemNumber As Integer)
        Try
            ' An itemNumber of 42 sets the start of the range; any other value sets the finish.
            If itemNumber = 42 Then
                GridHistoryStart = position
            Else
                GridHistoryFinish = position
            End If

            ' A44 shows how many positions the range covers, counting both ends. Start 5 and
            ' finish 9 gives 9 - 5 + 1 = 5, equal ends give 1, and a reversed range gives 0.
            If GridHistoryStart > GridHistoryFinish Then
                FRMmdi.BarButtonItemA44.EditValue = 0
            ElseIf GridHistoryStart = GridHistoryFinish Then
                FRMmdi.BarButtonItemA44.EditValue = 1
            Else
                FRMmdi.BarButtonItemA44.EditValue = GridHistoryFinish - GridHistoryStart + 1
            End If
            ' The filter keeps Xposition values inside the range, including both ends, so a
            ' reversed range leaves the view empty until the other bound is moved.
            GridView1.ActiveFilterString = "[Xposition] >= " & GridHistoryStart & " And [Xposition] <= " & GridHistoryFinish
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("GridChange" + vbCrLf + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Uploads only new records. Setting AllNew to True makes HistoryUpload append to the existing
    ''' CSV instead of recreating it with a header.
    ''' </summary>
    Public Sub UploadNew()
        Try
            Dim clear_str As String = ""

            ' Uploads are accepted only while the A23 selector shows "Current History", because
            ' HistoryUpload always writes to that file.
            If FRMmdi.BarButtonItemA23.EditValue <> "Current History" Then
                XtraMessageBox.Show("You cannot upload data from the TempScan To a saved database." & vbCrLf & "You must only upload data To the " & Chr(34) & "Current History" & Chr(34) & " file.", "Confirmation", MessageBoxButtons.OK)
                Exit Sub
            End If
            If TempScanConA = False Then
                XtraMessageBox.Show("There Is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
            Else
                ' Timer3 is armed before the command is written. HistoryUpload stops and restarts
                ' it as records arrive.
                Timer3.Interval = 5000 '5 seconds
                Timer3.Enabled = True
                Uploaded = 0
                clear_str = zz & "U" & ee
                SerialPortTxA = clear_str
                SPA.Write(SerialPortTxA, 0, clear_str.Length)
                AllNew = True
                ' These three buttons stay disabled for the whole upload. HistoryUpload re-enables
                ' them when it sees the final record.
                FRMmdi.BarButtonItemA14.Enabled = False
                FRMmdi.BarButtonItemA15.Enabled = False
                FRMmdi.BarButtonItemA20.Enabled = False
                ' FirstDoing makes the next HistoryUpload call read the record count and set up
                ' the progress display. Uploading ends at 7 for the duration of the upload, and
                ' HistoryUpload sets it to 1 on completion.
                FirstDoing = True
                Uploading = 0
                DoingUncounted = False
                Uploading = 7
                FRMload.Text = "UpLoad"
                ' ShowDialog blocks here until FRMload is closed or disposed, for example by
                ' HistoryUpload after the final record, so doing_uncounted is reset only after the
                ' upload ends.
                FRMload.ShowDialog()
                doing_uncounted = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("UploadNew" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uploads all records after a Yes/No confirmation. Setting AllNew to False makes the first
    ''' HistoryUpload call delete "Current History.csv" and write a fresh header. The remaining
    ''' steps mirror UploadNew.
    ''' </summary>
    Public Sub UploadAll()
        Try
            Dim clear_str As String = ""
            Dim outcome As DialogResult

            If FRMmdi.BarButtonItemA23.EditValue <> "Current History" Then
                XtraMessageBox.Show("You cannot upload data from the TempScan To a saved database." & vbCrLf & "You must only upload data To the " & Chr(34) & "Current History" & Chr(34) & " file.", "Confirmation", MessageBoxButtons.OK)
                Exit Sub
            End If
            If TempScanConA = False Then
                XtraMessageBox.Show("There Is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
            Else
                outcome = XtraMessageBox.Show("Are you sure, this will overwrite the " & Chr(34) & "Current History" & Chr(34) & " file" & vbCrLf & "And remove any data from the End Of the table If any exists." & vbCrLf & "The old data cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
                If outcome = DialogResult.No Then
                    Exit Sub
                End If
                'load whole data
                Timer3.Interval = 5000 '5 seconds
                Timer3.Enabled = True
                Uploaded = 0
                clear_str = zz & "S" & ee
                SerialPortTxA = clear_str
                SPA.Write(SerialPortTxA, 0, clear_str.Length)
                AllNew = False
                FRMmdi.BarButtonItemA14.Enabled = False
                FRMmdi.BarButtonItemA15.Enabled = False
                FRMmdi.BarButtonItemA20.Enabled = False
                FirstDoing = True
                Uploading = 0
                DoingUncounted = False
                Uploading = 7
                FRMload.Text = "UpLoad"
                FRMload.ShowDialog()
                doing_uncounted = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("UploadAll" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the record held in FRMmdi.TextInA into one CSV line. The record's layout is:
    ''' characters 1-17 for the date and time, 18-23 for the record count (read only on the first
    ''' call), 24-247 for 224 one-digit flags, and from 248 onward for six-character value fields.
    ''' Any parse failure, such as a non-digit flag, is caught and reported by name.
    ''' </summary>
    Public Sub HistoryUpload()
        Try
            Dim cr_str As String = ""
            Dim inp_str As String = ""
            Dim str_temp As String = ""
            Dim Y_pos As Integer = 0
            Dim ByteIn As Integer = 0
            Dim Fvalue As Decimal = 0
            Dim FvalueInteger As Integer = 0
            Dim iten As Integer = 0
            Dim cr_str_temp As String = ""
            Dim raw_date_time As String = ""
            Dim log_count As Integer = 0

            If FirstDoing = True Then
                FirstDoing = False
                LogCount = Convert.ToInt32(Mid(FRMmdi.TextInA.Text, 18, 6))
                FRMload.ProgressLoadA.Properties.Maximum = LogCount
                If AllNew Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Data Logged " & vbCrLf & "Loading   " & Uploaded & " Of " & LogCount
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Data Logged " & vbCrLf & "Loading   " & Uploaded & " Of " & LogCount
                    ' The header is the item 2 text of rows 0 to 228 of the fields table, giving
                    ' 229 names joined by ", ".
                    File.Delete(HisFileFolder & "Current History.csv")
                    For ItemsCounter As Integer = 0 To 227
                        cr_str_temp = cr_str_temp & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(ItemsCounter).Item(2)) & ", "
                    Next
                    cr_str_temp = cr_str_temp & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(228).Item(2)) & vbCrLf
                    File.AppendAllText(HisFileFolder & "Current History.csv", cr_str_temp)
                End If

                FRMload.ProgressLoadA.Text = "1"
                FRMload.ProgressLoadA.Refresh()
                FRMload.LabelLoadA.Refresh()

                ' The progress maximum is capped at 32767, and a count of zero becomes 2. This
                ' maximum, not LogCount itself, decides when counting switches to the uncounted
                ' mode.
                If LogCount > 32767 Then
                    FRMload.ProgressLoadA.Properties.Maximum = 32767
                Else
                    If LogCount = 0 Then
                        FRMload.ProgressLoadA.Properties.Maximum = 2
                    Else
                        FRMload.ProgressLoadA.Properties.Maximum = LogCount
                    End If
                End If
                FRMload.ProgressLoadA.EditValue = 0
                upload_count = 0
                FRMload.LabelLoadA.Text = upload_count & " Of " & LogCount & " Done"
            End If

            str_temp = Mid(FRMmdi.TextInA.Text, 24, 224)
            inp_str = Mid(FRMmdi.TextInA.Text, 248)
            cr_str_temp = "1, "

            raw_date_time = raw_date_time & Mid(FRMmdi.TextInA.Text, 1, 6) & Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 7, 6)) & " " & Mid(FRMmdi.TextInA.Text, 13, 5) & ":00"
            ' Hours 13 and above are reduced by 12 and tagged PM, so 14 becomes 2 PM; hour 12 stays
            ' 12 PM and hour 0 becomes 12 AM.
            If Convert.ToDouble(Mid(raw_date_time, 12, 2)) >= 12 Then
                ' Keeps the first 11 characters, replaces the two hour characters with the 12-hour
                ' value, and keeps the six characters from position 14. The new hour may be a
                ' single digit, giving text such as "2:30:00 PM".
                raw_date_time = Mid(raw_date_time, 1, 11) & (Convert.ToDouble(Mid(raw_date_time, 12, 2)) + 11) Mod 12 + 1 & Mid(raw_date_time, 14, 6) & " PM,"
            ElseIf Convert.ToDouble(Mid(raw_date_time, 12, 2)) = 0 Then
                raw_date_time = Mid(raw_date_time, 1, 11) & "12" & Mid(raw_date_time, 14, 6) & " AM,"
            Else
                raw_date_time = raw_date_time & " AM,"
            End If
            cr_str_temp = cr_str_temp & raw_date_time
            cr_str_temp = cr_str_temp & "1,"
            Y_pos = 1
            Fvalue = 0
            FvalueInteger = 0
            ByteIn = 1

            'CALCULATE THE DATA
            While (ByteIn <= 224)
                iten = Convert.ToInt32(Mid(str_temp, ByteIn, 1))
                If iten = 1 Then
                    Fvalue = Decimal.Divide(Convert.ToDecimal(Mid(inp_str, Y_pos, 6)), 1)
                    ' Assigning the Decimal to an Integer rounds it. Raw codes -1000 to -1004 are
                    ' all written as "-1000", the same text used for unflagged positions.
                    FvalueInteger = Fvalue
                    If FvalueInteger = -1000 Or FvalueInteger = -1001 Or FvalueInteger = -1002 Or FvalueInteger = -1003 Or FvalueInteger = -1004 Or FvalueInteger = -1001 Then
                        cr_str_temp = cr_str_temp & "-1000,"
                    Else
                        ' Positions 1-200 are stored in tenths and written with one decimal, so a
                        ' raw 235 becomes "23.5". Positions 201-224 are written unscaled.
                        If ByteIn < 201 Then
                            cr_str_temp = cr_str_temp & Format(Decimal.Divide(Fvalue, 10), "##0.0") & ","
                        Else
                            cr_str_temp = cr_str_temp & Decimal.Divide(Fvalue, 1) & ","
                        End If
                    End If
                    Y_pos = Y_pos + &H6
                Else
                    cr_str_temp = cr_str_temp & "-1000,"
                End If
                ByteIn = ByteIn + 1
            End While
            iten = Len(cr_str_temp)
            ' Removes the trailing comma left by the last value before the line ending is added.
            cr_str_temp = Mid(cr_str_temp, 1, iten - 1)
            cr_str_temp = cr_str_temp & vbCrLf
            File.AppendAllText(HisFileFolder & "Current History.csv", cr_str_temp)
            ' Counted mode advances the progress bar up to its maximum. On reaching it, Uploaded
            ' restarts at 0 and later records are reported against "???".
            If doing_uncounted = False Then
                Uploaded = Uploaded + 1
                If AllNew Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Data Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Data Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount
                End If
                FRMload.ProgressLoadA.EditValue = Uploaded
                If Uploaded >= FRMload.ProgressLoadA.Properties.Maximum Then
                    Uploaded = 0
                    doing_uncounted = True
                End If
            Else
                Uploaded = Uploaded + 1
                If AllNew Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Un Counted Data Logged " & vbCrLf & "Loading   " & Uploaded & " of  ???"
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Un Counted Data Logged " & vbCrLf & "Loading   " & Uploaded & " of  ???"
                End If
            End If
            ' The count field is the six characters starting 10 characters before the end of
            ' inp_str. For example, a 100-character inp_str is read at characters 90-95.
            ByteIn = Len(inp_str) - 10
            log_count = Convert.ToInt16(Convert.ToDouble(Mid(inp_str, ByteIn, 6)))
            FRMmdi.TextInA.Text = ""

            ' A zero count sends ee and restarts Timer3's five-second interval, leaving the upload
            ' running. A nonzero count finishes it: the buttons are re-enabled, Uploading is set
            ' to 1, and FRMload is disposed, which releases the waiting ShowDialog call. The grid,
            ' bank names and chart are then rebuilt from the file.
            If log_count = 0 Then
                SerialPortTxA = ee
                SPA.Write(SerialPortTxA, 0, ee.Length)
                Timer3.Enabled = False
                Timer3.Interval = 5000 '5 seconds
                Timer3.Enabled = True
                inp_str = ""
                str_temp = ""
                FRMmdi.TextInA.Text = ""
            Else
                inp_str = ""
                str_temp = ""
                Timer3.Enabled = False
                FRMmdi.BarButtonItemA14.Enabled = True
                FRMmdi.BarButtonItemA15.Enabled = True
                FRMmdi.BarButtonItemA20.Enabled = True
                FirstDoing = False
                Uploading = 1
                FRMload.Dispose()
                FRMmdi.TextInA.Text = ""
                GridSetup()
                BankNameNumber()
                ChartSetup()
            End If

        Catch ex As Exception
            XtraMessageBox.Show("HistoryUpload" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, sends zz &amp; "Q" &amp; ee to the device and arms Timer3. The
    ''' local CSV file is not changed.
    ''' </summary>
    Public Sub ClearTempScan()
        Try

            Dim clear_str As String = ""
            Dim outcome As DialogResult

            If TempScanConA = False Then
                XtraMessageBox.Show("There Is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
            Else
                outcome = XtraMessageBox.Show("Are you sure, this will clear all data logged" & vbCrLf & " in the TempScan." & vbCrLf & "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
                If outcome = DialogResult.No Then
                    Exit Sub
                End If
                clear_str = zz & "Q" & ee
                SerialPortTxA = clear_str
                SPA.Write(SerialPortTxA, 0, clear_str.Length)
                Timer3.Interval = 5000 '5 seconds
                Timer3.Enabled = True
            End If


        Catch ex As Exception
            XtraMessageBox.Show("ClearTempScan" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recreates "Current History.csv" containing only the same 229-name header that UploadAll
    ''' writes, then reloads it through OpenSaved and redraws the chart. cr_str_temp starts as
    ''' Nothing, which the &amp; operator treats as an empty string.
    ''' </summary>
    Public Sub ClearDataHistory()
        Try
            Dim str_temp As String = ""
            Dim cr_str_temp As String
            Dim outcome As DialogResult

            outcome = XtraMessageBox.Show("Are you sure, this will clear all history data" & vbCrLf & " in the current database." & vbCrLf & "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If outcome = DialogResult.No Then
                Exit Sub
            End If
            File.Delete(HisFileFolder & "Current History.csv")
            For ItemsCounter As Integer = 0 To 227
                cr_str_temp = cr_str_temp & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(ItemsCounter).Item(2)) & ", "
            Next
            cr_str_temp = cr_str_temp & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(228).Item(2)) & vbCrLf
            File.AppendAllText(HisFileFolder & "Current History.csv", cr_str_temp)
            OpenSaved()
            ChartSetup()

        Catch ex As Exception
            XtraMessageBox.Show("ClearDataHistory" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the channel dialog modally at the main window's top-left corner.
    ''' </summary>
    Public Sub SelectChannels()
        Try
            FRMselectChannelsA.Top = FRMmdi.Top
            FRMselectChannelsA.Left = FRMmdi.Left
            FRMselectChannelsA.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show("SelectChannels" + vbCrLf + ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Shows either the chart or the grid according to HistoryShowChart: when the flag is False the
    ''' chart is shown. The flag itself is not changed here, so the caller must update it to
    ''' alternate the views.
    ''' </summary>
    Public Sub ShowHideGraph()
        Try
            If Not HistoryShowChart Then
                ChartHistoryA.Visible = True
                ChartHistoryA.BringToFront()
                GridHistoryA.Visible = False
            Else
                GridHistoryA.Visible = True
                GridHistoryA.BringToFront()
                ChartHistoryA.Visible = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("ShowHideBraph" + vbCrLf + ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Shows the ribbon chart when HistoryShowChartRibbon is False and hides it otherwise, again
    ''' without changing the flag.
    ''' </summary>
    Public Sub ShowHideGraphRibbon()
        Try
            If Not HistoryShowChartRibbon Then
                RibbonChartHistoryA.Show()
            Else
                RibbonChartHistoryA.Hide()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("ShowHideBraphRibbon" + vbCrLf + ex.Message)
        End Try


    End Sub


End Class
