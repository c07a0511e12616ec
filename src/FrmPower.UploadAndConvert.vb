' Handles the power log for FrmPower. It pulls logged records from the connected TempScan over the
' serial port into "Current Power.csv", and it can clear that file or the device's log. It also
' converts an Access .mdb Power table into a saved CSV, switches between grid and chart, and
' prints. An upload is a handshake: UploadAll writes the start command and shows the progress form
' modally. Then PowerUpload handles one record held in TextInA at a time, appends one CSV row, and
' either writes ee back or ends the upload. FirstDoing, Uploaded, doing_uncounted, AllNew and
' Timer3 are shared by the two methods and must be set by UploadAll before the first PowerUpload.
Imports System.IO
Imports System.Data.OleDb
Imports DevExpress.XtraEditors


Partial Public Class FrmPower
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Power"
    ''' <summary>
    ''' Starts a full upload. It refuses unless the dropdown shows "Current Power" and a TempScan is
    ''' connected, and it asks for confirmation because the CSV is rebuilt from scratch.
    ''' </summary>
    Public Sub UploadAll()
        Try
            Dim upload_command As String = ""
            If FRMmdi.BarButtonItemA066.EditValue <> "Current Power" Then
                XtraMessageBox.Show("You cannot upload data from the TempScan to a saved database." + vbCrLf + "You must only upload data to the ""Current Power"" file.", "Confirmation", MessageBoxButtons.OK)
                Exit Sub
            End If
            If TempScanConA = False Then
                XtraMessageBox.Show("There is no TempScan connected." + vbCrLf + "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim result As DialogResult = XtraMessageBox.Show("Are you sure, this will overwrite the ""Current Power"" file" + vbCrLf + "and remove any data from the end of the table if any exists." + vbCrLf + "The old data cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then
                Exit Sub
            End If
            ' Timer3 is armed for 5 seconds before the command is written. PowerUpload restarts it
            ' after each record and stops it after the last one.
            Timer3.Interval = 5000
            Timer3.Enabled = True
            Uploaded = 0
            ' The command is framed as zz + letter + ee; ClearTempScan uses the same framing with
            ' "q".
            upload_command = zz + "s" + ee
            SerialPortTxA = upload_command
            SPA.Write(SerialPortTxA, 0, upload_command.Length)
            ' With AllNew False, PowerUpload's first pass deletes and recreates "Current
            ' Power.csv" with only the header, and it shows the "all Data" label text.
            AllNew = False
            ' These buttons stay disabled until PowerUpload sees the final record and re-enables
            ' them.
            FRMmdi.BarButtonItemA054.Enabled = False
            FRMmdi.BarButtonItemA055.Enabled = False
            FRMmdi.BarButtonItemA063.Enabled = False
            ' FirstDoing True makes the next PowerUpload call read the record count and prepare
            ' the progress form.
            FirstDoing = True
            Uploading = 0
            DoingUncounted = False
            Uploading = 7
            FRMload.Text = "UpLoad"
            ' ShowDialog blocks here until the progress form goes away, which PowerUpload does
            ' with Dispose after the last record.
            FRMload.ShowDialog()
            ' Resets the uncounted mode after the dialog returns, so a later upload starts in
            ' counted mode.
            doing_uncounted = False
        Catch ex As Exception
            XtraMessageBox.Show("UploadAll" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Processes one record held in FRMmdi.TextInA. On the first call it prepares the CSV and
    ''' progress bar. It then converts the fixed-position fields into one CSV row, appends it and
    ''' updates progress. Finally it uses the flag at position 39 to continue or finish.
    ''' </summary>
    Sub PowerUpload()
        Try
            Dim command1 As String = ""
            Dim command3 As String = ""
            Dim clean_up As String = ""
            Dim count As Integer = 0
            Dim i As Integer = 0
            Dim power_instantaneous As Decimal = 0
            Dim on_duration_m_s As Integer = 0
            Dim on_duration As Integer = 0
            Dim left_string As String = ""
            Dim temp_string As String = ""
            Dim power_uncounted As Integer = 0

            If FirstDoing = True Then
                FirstDoing = False
                ' Characters 18-23 of the first record give the total shown as "of N".
                LogCount = Convert.ToInt32(Mid(FRMmdi.TextInA.Text, 18, 6))
                FRMload.ProgressLoadA.Properties.Maximum = LogCount
                If AllNew = True Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of " + CStr(LogCount)
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of " + CStr(LogCount)
                    ' Only in all-data mode is the existing file removed and recreated with just
                    ' the header row, so earlier rows are lost.
                    File.Delete(PowFileFolder + "Current Power.csv")
                    File.AppendAllText(PowFileFolder + "Current Power.csv", PowFieldsToDis + vbCrLf)
                End If
                FRMload.ProgressLoadA.Text = "1"
                FRMload.ProgressLoadA.Refresh()
                FRMload.LabelLoadA.Refresh()
                ' The progress maximum is capped at 32767, and a count of 0 uses 2. Uploaded is
                ' later compared with this maximum, so the cap also decides when counted mode
                ' ends.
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
                FRMload.LabelLoadA.Text = CStr(upload_count) + " of " + CStr(LogCount) + " Done"
            End If

            command3 = "1,"

            temp_string = temp_string + Mid(FRMmdi.TextInA.Text, 1, 6) + CStr(Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 7, 6))) + " " + Mid(FRMmdi.TextInA.Text, 13, 5) + ":00"
            ' Converts to 12-hour form. For hour 13, (13+11) Mod 12 + 1 = 1, and Mid(...,14,6)
            ' adds ":45:00", giving "01/02/2024 1:45:00 PM,". Hour 12 gives (23 Mod 12)+1 = 12 PM,
            ' and hour 0 becomes "12 ... AM,". Hours 1-11 keep both digits, e.g. "09:30:00 AM,".
            If Convert.ToDouble(Mid(temp_string, 12, 2)) >= 12 Then
                temp_string = Mid(temp_string, 1, 11) + CStr((Convert.ToDouble(Mid(temp_string, 12, 2)) + 11) Mod 12 + 1) + Mid(temp_string, 14, 6) + " PM,"
            ElseIf Convert.ToDouble(Mid(temp_string, 12, 2)) = 0 Then
                temp_string = Mid(temp_string, 1, 11) + "12" + Mid(temp_string, 14, 6) + " AM,"
            Else
                temp_string = temp_string + " AM,"
            End If
            command3 = command3 + temp_string

            command3 = command3 + "1,"
            ' Positions 24-29 and 30-38 are read as numbers and written unscaled. A finished row
            ' is "1,<date time> AM,1,<value>,<value>".
            command3 = command3 + Convert.ToString(Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 24, 6))) + ","
            command3 = command3 + Convert.ToString(Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 30, 9))) + vbCrLf

            File.AppendAllText(PowFileFolder + "Current Power.csv", command3)
            ' In counted mode, Uploaded advances against the progress maximum. Once it reaches
            ' that maximum (32767 when LogCount is 40000, or 2 when LogCount is 0), Uploaded
            ' restarts at 0 and further rows are reported as "of ???".
            If doing_uncounted = False Then
                Uploaded = Uploaded + 1
                If AllNew = True Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of " + CStr(LogCount)
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of " + CStr(LogCount)
                End If
                FRMload.ProgressLoadA.EditValue = Uploaded
                If Uploaded >= FRMload.ProgressLoadA.Properties.Maximum Then
                    Uploaded = 0
                    doing_uncounted = True
                End If
            Else
                Uploaded = Uploaded + 1
                If AllNew = True Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Un Counted Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of  ???"
                Else
                    FRMload.LabelLoadA.Text = "Uploading all Un Counted Data Logged " + vbCrLf + "Loading   " + CStr(Uploaded) + " of  ???"
                End If
            End If

            count = Len(clean_up) - 10

            ' Position 39 is read as a single digit: 0 continues the upload, and any other value
            ' ends it. A blank or non-digit throws here after the row has already been appended.
            power_uncounted = Convert.ToInt16(Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 39, 1)))

            ' Cleared so the next record starts from an empty buffer.
            FRMmdi.TextInA.Text = ""

            ' While more records are pending, ee is written back to the port. Timer3 is disabled
            ' and re-enabled, which restarts its 5-second interval from now.
            If power_uncounted = 0 Then
                SerialPortTxA = ee
                SPA.Write(SerialPortTxA, 0, ee.Length)
                Timer3.Enabled = False
                Timer3.Interval = 5000
                Timer3.Enabled = True
                clean_up = ""
                command1 = ""
            Else
                command1 = ""

                ' On the final record, the timer is stopped and the buttons disabled by UploadAll
                ' (plus A068) are re-enabled. Uploading is set to 1 and the progress form is
                ' disposed, which lets UploadAll's ShowDialog return. GridSetup then reloads the
                ' grid.
                Timer3.Enabled = False
                FRMmdi.BarButtonItemA054.Enabled = True
                FRMmdi.BarButtonItemA055.Enabled = True
                FRMmdi.BarButtonItemA063.Enabled = True
                FRMmdi.BarButtonItemA068.Enabled = True
                FirstDoing = False
                Uploading = 1
                FRMload.Dispose()
                FRMmdi.TextInA.Text = ""

                GridSetup()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Current Power" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' After confirmation, empties "Current Power.csv" down to its header and switches the
    ''' selection to it through SelectCurrent. Nothing is sent to the TempScan.
    ''' </summary>
    Public Sub ClearDataPower()
        Try
            Dim clear_command As String = ""
            Dim result As DialogResult = XtraMessageBox.Show("Are you sure, this will clear all power used data" + vbCrLf + " in the current database." + vbCrLf + "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then
                Exit Sub
            End If
            File.Delete(PowFileFolder + "Current Power.csv")
            File.AppendAllText(PowFileFolder + "Current Power.csv", PowFieldsToDis + vbCrLf)
            SelectCurrent()
        Catch ex As Exception
            XtraMessageBox.Show("ClearDataPower" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes zz + "q" + ee to the port and starts Timer3 for 5 seconds, after checking the
    ''' connection and asking for confirmation. The local CSV is not touched.
    ''' </summary>
    Public Sub ClearTempScan()
        Try
            Dim clear_command As String = ""
            If TempScanConA = False Then
                XtraMessageBox.Show("There is no TempScan connected." + vbCrLf + "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim result As DialogResult = XtraMessageBox.Show("Are you sure, this will clear all data logged" + vbCrLf + " from the TempScan." + vbCrLf + "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then
                Exit Sub
            End If
            clear_command = zz + "q" + ee
            SerialPortTxA = clear_command
            SPA.Write(SerialPortTxA, 0, clear_command.Length)
            Timer3.Interval = 5000
            Timer3.Enabled = True
        Catch ex As Exception
            XtraMessageBox.Show("ClearTempScan" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the chart when PowerShowChart is False and the grid otherwise. The flag is only read
    ''' here, so whatever calls this must update it.
    ''' </summary>
    Public Sub ShowHideGraph()
        Try
            If PowerShowChart = False Then
                ChartPowerA.Visible = True
                ChartPowerA.BringToFront()
                GridPowerA.Visible = False
            Else
                GridPowerA.Visible = True
                GridPowerA.BringToFront()
                ChartPowerA.Visible = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("ShowHideBraph" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for the ribbon chart window, driven by PowerShowChartRibbon.
    ''' </summary>
    Public Sub ShowHideGraphRibbon()
        Try
            If PowerShowChartRibbon = False Then
                RibbonChartPowerA.Show()
            Else
                RibbonChartPowerA.Hide()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("ShowHideBraphRibbon" + vbCrLf + ex.Message)
        End Try
    End Sub
    Public Sub PowerZoomResetA()
        Try
            ' DirectCast throws if the chart's diagram is not an XYDiagram, and the Catch then
            ' reports it.
            Dim diagram As DevExpress.XtraCharts.XYDiagram = DirectCast(ChartPowerA.Diagram, DevExpress.XtraCharts.XYDiagram)
            diagram.DefaultPane.ResetZoom()
        Catch ex As Exception
            XtraMessageBox.Show("PowerZoomResetA" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the chart when BarButtonItemA057 is checked, otherwise the grid view. The grid's
    ''' IsPrintingAvailable check guards both cases.
    ''' </summary>
    Public Sub QuickPrint()
        Try
            If GridPowerA.IsPrintingAvailable = False Then
                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Exit Sub
            End If
            If FRMmdi.BarButtonItemA057.Checked = True Then
                ChartPowerA.Print()
            Else
                GridView1.Print()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("QuickPrint" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Makes the same choice as QuickPrint but opens the ribbon print preview instead.
    ''' </summary>
    Public Sub PreviewPrint()
        Try
            If GridPowerA.IsPrintingAvailable = False Then
                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Exit Sub
            End If
            If FRMmdi.BarButtonItemA057.Checked = True Then
                ChartPowerA.ShowRibbonPrintPreview()
            Else
                GridView1.ShowRibbonPrintPreview()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("PreviewPrint" + vbCrLf + ex.Message)
        End Try
    End Sub
    Public Sub SelectCurrent()
        Try
            FRMmdi.BarButtonItemA066.EditValue = "Current Power"
            GridSetup()
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("SelectCurrent" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Converts a chosen .mdb Power table into a CSV under DataLogFiles\Power. It then records the
    ''' CSV name in the first free row of the info table, where free means column 27 holds "-".
    ''' </summary>
    Public Sub ConvertMdb()
        Try
            Dim command1 As String = ""
            Dim command3 As String = ""
            Dim clean_up As String = ""
            Dim count As Integer = 0
            Dim i As Integer = 0
            Dim power_instantaneous As Decimal = 0
            Dim on_duration_m_s As Integer = 0
            Dim loop_count As Integer = 0
            Dim loop_count_inside As Integer = 0
            Dim file_name_to_convert As String = ""
            Dim file_wait As Long = 0
            Dim file_wait_count As Long = 0

            OpenFileDialogP.Filter = "Select File (*.mdb) |*.mdb"
            OpenFileDialogP.InitialDirectory = CurDir() + "\DataLogFiles\Power"
            OpenFileDialogP.Title = "Open DataBase File to Convert"
            OpenFileDialogP.CheckFileExists = True
            Dim result1 As DialogResult = OpenFileDialogP.ShowDialog()
            If result1 = DialogResult.OK Then
                ' Clear followed by Reset empties DsGenPow, so only the newly read Power table is
                ' present.
                DsGenPow.Tables.Clear()
                DsGenPow.Reset()
                DsPower.ConnectionString = DbProvider + "Data Source = " + OpenFileDialogP.FileName
                DsPower.Open()
                ' Rows are read sorted by Xposition, and the CSV numbers them from 1 in this
                ' order.
                Sql = "SELECT * FROM Power ORDER BY Xposition ASC"
                DaPower = New OleDbDataAdapter(Sql, DsPower)
                DaPower.Fill(DsGenPow, "Power")
                DsPower.Close()
                If My.Computer.FileSystem.FileExists(OpenFileDialogP.FileName) = False Then
                    XtraMessageBox.Show("The file selected" + vbCrLf + "does not exist.", "No File", MessageBoxButtons.OK)
                    Exit Sub
                End If
                SaveCsv = Path.GetFileNameWithoutExtension(OpenFileDialogP.SafeFileName)
                file_name_to_convert = SaveCsv

                ' If a CSV with that name already exists, FRMSave is shown with WhichTableSave = 3
                ' to pick another name. If SaveCanel is True after the dialog, the conversion
                ' ends; otherwise the code after uses SaveCsv as the target name.
                If My.Computer.FileSystem.FileExists(CurDir() + "\DataLogFiles\Power\" + SaveCsv + ".csv") = True Then
                    XtraMessageBox.Show("There is already a file with the same name" + vbCrLf + "where it has to be saved." + vbCrLf + "Change the name of the file that is to be saved", "File Exists", MessageBoxButtons.OK)
                    WhichTableSave = 3
                    FRMSave.Top = FRMmdi.Top + 170
                    FRMSave.Left = FRMmdi.Left + 600
                    FRMSave.SaveTextA.Focus()
                    FRMSave.LabelControl1.Text = "Change the Name of the file to Save."
                    FRMSave.Text = "Save File"
                    FRMSave.SaveTextA.Text = Path.GetFileNameWithoutExtension(OpenFileDialogP.SafeFileName)
                    SaveCsv = Path.GetFileNameWithoutExtension(OpenFileDialogP.SafeFileName)
                    FRMSave.ShowDialog()
                    If SaveCanel = True Then
                        Exit Sub
                    End If
                End If
                ' The name "Current Power" is refused, since that file is rebuilt by the TempScan
                ' upload.
                If SaveCsv = "Current Power" Then
                    XtraMessageBox.Show("You cannot call the file ""Current Power""." + vbCrLf + "This conversion will cease.", "Invalid Name", MessageBoxButtons.OK)
                    Exit Sub
                End If
                If DsGenPow.Tables("Power").Rows.Count = 0 Then
                    XtraMessageBox.Show("There are no records in the database." + vbCrLf + "This conversion will cease.", "No Records", MessageBoxButtons.OK)
                    Exit Sub
                End If

                ' Searches info rows 1-199 for a free slot. If loop_count reaches 200 without
                ' finding one, "No Room" is shown and no CSV is created.
                For loop_count = 1 To 201
                    If loop_count = 200 Then
                        XtraMessageBox.Show("There is no more room to save this file." + vbCrLf + "Delete a previously saved file and try again.", "No Room", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                    If DsInfoA.Tables("info").Rows(loop_count).Item(27) = "-" Then
                        Exit For
                    End If
                Next

                ' The header is written first, and each row is then appended with its own
                ' AppendAllText call.
                File.AppendAllText(CurDir() + "\DataLogFiles\Power\" + SaveCsv + ".csv", PowFieldsToDis + vbCrLf)
                FRMload.Text = "Converting " + file_name_to_convert + ".mdb to file " + SaveCsv + ".csv"
                FRMload.ProgressLoadA.Properties.Minimum = 0
                FRMload.ProgressLoadA.Properties.Maximum = DsGenPow.Tables("Power").Rows.Count - 2
                FRMload.ProgressLoadA.EditValue = 0
                FRMload.CancelLoadA.Visible = False
                FRMload.LabelLoadA.Visible = True
                FRMload.ProgressLoadA.Visible = True
                FRMload.Refresh()
                ' Uses Show rather than ShowDialog so the loop keeps running while the form is
                ' visible; Refresh on each record repaints it.
                FRMload.Show()

                ' Sets the per-record pause. With 50 rows the empty loop spins 10,000,001 times
                ' after each record, and with 2,000 rows it spins 10,001 times, so smaller tables
                ' pause longer per record.
                If DsGenPow.Tables("Power").Rows.Count - 1 < 100 Then
                    file_wait = 10000000
                ElseIf DsGenPow.Tables("Power").Rows.Count - 1 < 500 Then
                    file_wait = 1000000
                ElseIf DsGenPow.Tables("Power").Rows.Count - 1 < 1000 Then
                    file_wait = 100000
                Else
                    file_wait = 10000
                End If

                For loop_count = 0 To DsGenPow.Tables("Power").Rows.Count - 1
                    command1 = ""
                    command1 = CStr(loop_count + 1) + ", "
                    ' A row whose first column is DBNull is skipped, leaving a gap in the
                    ' numbering, but it still advances the progress bar. Example: row index 0
                    ' holding 5, 2, 3, 4 becomes "1, 5,2,3,4," plus CRLF, with a trailing comma.
                    If IsDBNull(DsGenPow.Tables("Power").Rows(loop_count).Item(0)) = True Then
                    Else
                        command1 = CStr(loop_count + 1) + ", "
                        For loop_count_inside = 0 To 3
                            command1 = command1 & DsGenPow.Tables("Power").Rows(loop_count).Item(loop_count_inside) & ","
                        Next
                        command1 = command1 + vbCrLf
                        File.AppendAllText(CurDir() + "\DataLogFiles\Power\" + SaveCsv + ".csv", command1)
                    End If
                    FRMload.ProgressLoadA.EditValue = loop_count
                    FRMload.LabelLoadA.Text = "Converting " + CStr(loop_count) + " records of " + CStr(DsGenPow.Tables("Power").Rows.Count)
                    FRMload.Refresh()
                    For file_wait_count = 0 To file_wait
                    Next
                Next
                ' Writes SaveCsv into the first row from 0 to 200 whose column 27 is "-". It then
                ' saves the change through DaInfoA.Update and calls LoadTablePower.
                For loop_count = 0 To 200
                    If DsInfoA.Tables("info").Rows(loop_count).Item(27) = "-" Then
                        DsInfoA.Tables("info").Rows(loop_count).Item(27) = SaveCsv
                        DaInfoA.Update(DsInfoA, "info")

                        LoadTablePower()
                        FRMload.Dispose()
                        Exit For
                    End If
                Next
            Else
                Exit Sub
            End If
            ' Reached only on success. On any exception, the Catch disposes the form and closes
            ' the connection instead.
            FRMload.Dispose()
            XtraMessageBox.Show("The file has been converted.", "Converted", MessageBoxButtons.OK)
        Catch ex As Exception
            FRMload.Dispose()
            DsPower.Close()
            XtraMessageBox.Show("The selected file cannot be coverted." + vbCrLf + "Make sure the selected file is a valid access database file" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the dropdown selection, and does nothing while DoingPowerStart is True. Choosing
    ''' "Current Power" enables A054, A055, A063 and A068; any other name disables A054, A055 and
    ''' A068.
    ''' </summary>
    Public Sub OpenSaved()
        Try
            If DoingPowerStart = True Then
                Exit Sub
            End If
            If Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) = "Current Power" Then
                FRMmdi.BarButtonItemA054.Enabled = True
                FRMmdi.BarButtonItemA055.Enabled = True
                FRMmdi.BarButtonItemA063.Enabled = True
                FRMmdi.BarButtonItemA068.Enabled = True
                PowFileName = "Current Power"
            Else
                FRMmdi.BarButtonItemA054.Enabled = False
                FRMmdi.BarButtonItemA055.Enabled = False
                FRMmdi.BarButtonItemA068.Enabled = False
                PowFileName = Convert.ToString(FRMmdi.BarButtonItemA066.EditValue)
            End If
            ' Overwrites the value set in either branch, so PowFileName always ends as the
            ' selected name plus ".csv", e.g. "Current Power.csv".
            PowFileName = Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) + ".csv"
            GridSetup()
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("OpenSaved" + vbCrLf + ex.Message)
        End Try
    End Sub

#End Region

End Class
