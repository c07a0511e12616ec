' Downloads alarm records from a TempScan over a serial link into a CSV file, then shows that file
' in a DevExpress grid that can be printed, shaded or cleared. UploadNew and UploadAll send a
' command, arm the five-second watchdog Timer3 and open FRMload as a modal progress dialog.
' AlarmUpload then handles one reply at a time from FRMmdi.TextInA. Each reply is turned into one
' CSV line, and the routine either requests the next record or ends the transfer and calls
' GridSetup to reload the grid. The shared flags FirstDoing, AllNew, Uploaded and Uploading carry
' the state of a transfer between these calls, and Timer3_Tick undoes it when the device stops
' answering.
Imports System.IO
Imports System.Data.Odbc
Imports System.IO.Ports
Public Class FrmAlarm
    ''' <summary>
    ''' Holds the alarm rows bound to GridAlarmA. GridSetup rebuilds it on every call and replaces
    ''' it with a sorted copy.
    ''' </summary>
    Dim dt As New DataTable

    ''' <summary>
    ''' DoingLoad and DoingHistoryStart are raised while the grid is being laid out and lowered
    ''' again before the method returns, so anything that checks them sees setup in progress only
    ''' during this window.
    ''' </summary>
    Private Sub FrmAlarm_Load(sender As Object, e As EventArgs) Handles Me.Load
        DoingLoad = True
        Try
            FRMmdi.BarButtonItemA27.EditValue = 1
            DoingHistoryStart = True
            GridAlarmA.Left = 0
            GridAlarmA.Top = 0
            GridAlarmA.Width = 750
            GridAlarmA.Height = Me.Height


            GridView1.OptionsView.EnableAppearanceEvenRow = True
            GridView1.OptionsPrint.UsePrintStyles = True
            GridView1.OptionsPrint.EnableAppearanceEvenRow = True

            DoingHistoryStart = False
            DoingLoad = False

            GridView1.Appearance.EvenRow.BackColor = HistoryBackColor
            GridView1.Appearance.EvenRow.ForeColor = HistoryForeColor


            GridView1.AppearancePrint.EvenRow.BackColor = Color.White

            ' Even-row shading is switched off here after its colours are set, so the grid opens
            ' unshaded until Shading turns it back on.
            GridView1.OptionsView.EnableAppearanceEvenRow = False
            GridView1.OptionsView.EnableAppearanceOddRow = False
            DoingHistoryStart = True

            DoingHistoryStart = False

            GridSetup()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("FrmAlarm_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid from the alarm file through the ODBC text driver. It rebuilds the table
    ''' schema, numbers the rows 1..n, sorts them and reapplies the captions and widths. Any
    ''' exception is shown in a message box instead of being thrown.
    ''' </summary>
    Public Sub GridSetup()
        Try
            Dim ll As Integer = 0
            Dim tavg As Integer = 0
            Dim nn As Integer = 0
            Dim ff As Boolean = False
            Dim tmp As String = ""


            GridView1.Columns.Clear()

            ' The grid is detached from the table before dt is reset and refilled, so it does not
            ' display a half-built table.
            GridAlarmA.DataSource = Nothing
            GridAlarmA.DataSource = DBNull.Value

            ' The line count includes the header line, so the figure shown on the bar is one less;
            ' a file with a header and 3 records shows 3.
            LinecountAlarm = File.ReadAllLines(AlmFileFolder & AlmFileName).Length
            FRMmdi.BarButtonItemA095.EditValue = LinecountAlarm - 1

            ' The text driver treats the folder as the database and the file name as the table,
            ' which is why the SELECT below names the file in brackets.
            Dim connstring As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & AlmFileFolder & ";Extended Properties=""Text;HDR=No;FMT=Delimited"""

            Dim conn As OdbcConnection = New OdbcConnection(connstring)

            Dim da As Odbc.OdbcDataAdapter = New Odbc.OdbcDataAdapter("SELECT * FROM [" & AlmFileName & "]", conn)

            ' Reset drops both the rows and the columns, so repeated calls do not pile up
            ' duplicate columns before the six below are added again.
            dt.Reset()
            dt.Columns.Add("Number", GetType(Decimal))
            dt.Columns.Add("TimeandDate", GetType(String))
            dt.Columns.Add("ChannelNumber", GetType(String))
            dt.Columns.Add("ChannelName", GetType(String))
            dt.Columns.Add("TypeofAlarm", GetType(String))
            dt.Columns.Add("ValueofAlarm", GetType(String))


            da.Fill(dt)


            ' The Number column is overwritten with the row position plus one. This makes the
            ' numbering independent of the value stored in the file, which AlarmUpload always
            ' writes as 1.
            For ll = 0 To dt.Rows.Count - 1
                dt.Rows(ll)(0) = ll + 1

            Next
            dt.DefaultView.Sort = "Number ASC"

            ' ToTable builds a new table in the sorted order, and dt now refers to that copy; the
            ' grid is bound to the copy, not the original.
            dt = dt.DefaultView.ToTable()

            GridAlarmA.DataSource = dt
            ' Captions and widths are set by column index, so they assume the six declared columns
            ' are the first six in the bound table.
            GridView1.Columns(0).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            GridView1.Columns(0).Caption = "Number"
            GridView1.Columns(1).Caption = "Date and Time"
            GridView1.Columns(2).Caption = "Channel Number"
            GridView1.Columns(3).Caption = "Channel Name"
            GridView1.Columns(4).Caption = "Type of Alarm"
            GridView1.Columns(5).Caption = "Value of Alarm"
            GridView1.Columns(0).Width = 70
            GridView1.Columns(1).Width = 150
            GridView1.Columns(2).Width = 130
            GridView1.Columns(3).Width = 110
            GridView1.Columns(4).Width = 120
            GridView1.Columns(5).Width = 130

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("GridSetup" & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Asks the device for only the alarms it has not yet sent, and appends them to the existing
    ''' file without recreating it.
    ''' </summary>
    Public Sub UploadNew()
        Try
            Dim tmpstr3 As String = ""

            If TempScanConA = False Then
                DevExpress.XtraEditors.XtraMessageBox.Show("There is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' Timer3 acts as a one-shot watchdog. If no reply arrives within 5000 ms, Timer3_Tick
            ' re-enables the buttons and reports that the TempScan did not respond.
            Timer3.Interval = 5000
            Timer3.Enabled = True
            Uploaded = 0

            tmpstr3 = zz & "b" & ee

            SerialPortTxA = tmpstr3
            SPA.Write(SerialPortTxA, 0, tmpstr3.Length)    'ask for alarm data


            ' AllNew = True tells AlarmUpload to keep the existing Current Alarm.csv and to label
            ' the progress as new alarms only.
            AllNew = True

            ' These toolbar buttons stay disabled until the transfer ends, times out or fails, so
            ' a second transfer cannot be started on top of this one.
            FRMmdi.BarButtonItemA090.Enabled = False
            FRMmdi.BarButtonItemA091.Enabled = False
            FRMmdi.BarButtonItemA094.Enabled = False

            FRMmdi.BarButtonItemA098.Enabled = False

            ' FirstDoing makes the first reply be read as the header that carries the record
            ' count. Uploading = 9 marks a transfer in progress, and the end paths reset it to 1.
            FirstDoing = True
            Uploading = 9

            FRMload.ShowDialog()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("UploadNew" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as UploadNew but with command letter D and AllNew = False. This makes
    ''' AlarmUpload delete and recreate Current Alarm.csv with a fresh header before writing the
    ''' first record.
    ''' </summary>
    Public Sub UploadAll()
        Try
            Dim tmpstr3 As String = ""
            If TempScanConA = False Then
                DevExpress.XtraEditors.XtraMessageBox.Show("There is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure, this will overwrite the ""Current Alarms"" file" & vbCrLf & "and remove any data from the end of the table if any exists." & vbCrLf & "The old data cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then Exit Sub
            Timer3.Interval = 5000
            Timer3.Enabled = True
            Uploaded = 0


            tmpstr3 = zz & "D" & ee

            SerialPortTxA = tmpstr3
            SPA.Write(SerialPortTxA, 0, tmpstr3.Length)    'ask for alarm data




            AllNew = False
            FRMmdi.BarButtonItemA090.Enabled = False
            FRMmdi.BarButtonItemA091.Enabled = False
            FRMmdi.BarButtonItemA094.Enabled = False

            FRMmdi.BarButtonItemA098.Enabled = False

            FirstDoing = True
            Uploading = 9
            FRMload.ShowDialog()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("UploadAll" & vbCrLf & ex.Message)
        End Try
    End Sub
    '*************************************************************************************************************
    Public Sub AlarmUpload()

        Dim tmpstrA As String = ""
        Dim endcontent As String = ""
        Dim temp As String = ""
        Dim k1 As Integer = 0
        Dim tavg As Integer = 0
        Dim tt(10) As String
        Dim monthint As Integer = 0
        Dim dd As Integer = 0
        Dim tmpval As String = ""
        Dim monthstr As String = ""
        Dim endchar_u As Integer = 0
        Dim showstr As String = ""
        Try
            'Counts, Logs ********************************************************************

            showstr = FRMmdi.TextInA.Text

            ' A reply that starts with "no data log" ends the transfer at once. It restores the
            ' buttons and stops the watchdog, and the message shown depends on DoingAlarmAllOld.
            endcontent = Mid(showstr, 1, 11)        'Check for no data logged
            If endcontent = "no data log" Then

                Timer3.Enabled = False

                FRMmdi.BarButtonItemA090.Enabled = True
                FRMmdi.BarButtonItemA091.Enabled = True
                FRMmdi.BarButtonItemA094.Enabled = True

                FRMmdi.BarButtonItemA098.Enabled = True
                FirstDoing = False
                If DoingAlarmAllOld = False Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("There are no (new) Alarms logged," & vbCrLf & "This operation will cease.", "No New Alarms Logged", MessageBoxButtons.OK)

                ElseIf DoingAlarmAllOld = True Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("There are no Alarms logged," & vbCrLf & "This operation will cease.", "No New Alarms Logged", MessageBoxButtons.OK)

                End If

                FRMload.Dispose()
                Exit Sub
            End If


            ' Only the first reply of a transfer sets up the progress dialog and, for a full
            ' upload, the output file. Later replies skip this block because FirstDoing is cleared
            ' here.
            If FirstDoing = True Then
                FirstDoing = False

                LogCount = Convert.ToInt32(Convert.ToDouble(Mid(showstr, 13, 6)))
                FRMload.ProgressLoadA.Properties.Maximum = LogCount
                If AllNew = True Then
                    FRMload.LabelLoadA.Text = "Uploading Only New Alarms Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount


                Else
                    FRMload.LabelLoadA.Text = "Uploading all Alarms Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount

                    ' A full upload starts from an empty file. The old file is deleted and the
                    ' header line is written so the column names match those used by GridSetup.
                    File.Delete(AlmFileFolder & "Current Alarm.csv")
                    File.AppendAllText(AlmFileFolder & "Current Alarm.csv", "Number,TimeandDate,ChannelNumber,ChannelName,TypeofAlarm,ValueofAlarm" & vbCrLf)
                End If
                FRMload.ProgressLoadA.Text = "1"
                FRMload.ProgressLoadA.Refresh()
                FRMload.LabelLoadA.Refresh()
                ' The progress maximum is capped at 32767 and never left at zero. For example, a
                ' count of 40000 gives 32767, a count of 0 gives 2, and a count of 150 gives 150.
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

                FRMload.LabelLoadA.Text = upload_count & " of " & LogCount & " Done"
            End If
            'Counts, End Strings ********************************************************************
            tt(0) = "1,"


            ' The month field is converted through Double into an Integer. Any value from 1 to 12
            ' selects a month name, and anything else gives "Not Valid".
            monthint = CDbl(Mid(showstr, 31, 6))
            Select Case monthint
                Case 1
                    tt(1) = "January"
                Case 2
                    tt(1) = "February"
                Case 3
                    tt(1) = "March"
                Case 4
                    tt(1) = "April"
                Case 5
                    tt(1) = "May"
                Case 6
                    tt(1) = "June"
                Case 7
                    tt(1) = "July"
                Case 8
                    tt(1) = "August"
                Case 9
                    tt(1) = "September"
                Case 10
                    tt(1) = "October"
                Case 11
                    tt(1) = "November"
                Case 12
                    tt(1) = "December"
                Case Else
                    tt(1) = "Not Valid"
            End Select
            ' Builds text such as "  14     9:5". CDbl drops leading zeros and padding, so minutes
            ' are not zero-padded.
            endcontent = "  " & CDbl(Mid(showstr, 25, 6)) & "     " & CDbl(Mid(showstr, 37, 6)) & ":" & CDbl(Mid(showstr, 43, 6))
            tt(1) = tt(1) & endcontent & ","


            tt(2) = "Ch " & CDbl(Mid(showstr, 1, 6)) & ","
            tt(3) = Mid(showstr, 7, 6) & ","

            ' this code replaced with select case due to string comparisn never matching from between statement 23/02/2016 - Note inconsistent documentation on unit code is source of issue
            monthint = CDbl(Mid(showstr, 1, 6))
            Select Case monthint
                Case 1 To 200
                    tt(4) = "Temperature,"
                Case 201 To 215
                    tt(4) = "Pressure,"
                Case 216
                    tt(4) = "Liquid Level,"
                Case 217 To 264
                    tt(4) = "Digital,"
                Case Else
                    tt(4) = "Not Valid,"
            End Select

            ' The value field is stored as text in endcontent, and the comparisons below convert
            ' it back to a number.
            endcontent = CDbl(Mid(showstr, 49, 6))

            If IsNumeric(endcontent) = True Then
                ' -1000 and -1001 are mapped to fixed messages. Any other value on a channel up to
                ' 200 is scaled by ten, so a raw 235 is written as 23.5 and -52 as -5.2; other
                ' channels keep the raw number.
                If endcontent = -1000 Then
                    tt(5) = "Not Connected"
                ElseIf endcontent = -1001 Then
                    tt(5) = "Over Range"
                Else
                    If monthint <= 200 Then
                        tt(5) = Format(endcontent / 10, "###0.0")
                    Else
                        tt(5) = endcontent
                    End If
                End If
            Else
                tt(5) = "Not Valid"
            End If

            '********************************************************************
            tmpval = tt(0) & tt(1) & tt(2) & tt(3) & tt(4) & tt(5) & vbCrLf

            ' Each record is appended as soon as it is decoded, so an interrupted transfer still
            ' leaves the records received so far in the file.
            File.AppendAllText(AlmFileFolder & "Current Alarm.csv", tmpval)
            Uploaded = Uploaded + 1
            If AllNew = True Then
                FRMload.LabelLoadA.Text = "Uploading Only New Alarms Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount


            Else
                FRMload.LabelLoadA.Text = "Uploading all Alarms Logged " & vbCrLf & "Loading   " & Uploaded & " of " & LogCount

            End If
            FRMload.ProgressLoadA.EditValue = Uploaded

            ' The end flag is read before TextInA is cleared, because clearing it first would lose
            ' the flag.
            endchar_u = Convert.ToInt16(Convert.ToDouble(Mid(FRMmdi.TextInA.Text, 55, 1)))
            FRMmdi.TextInA.Text = ""

            '****************************************************************************************************

            If endchar_u = 1 Then

                SerialPortTxA = ee

                SPA.Write(SerialPortTxA, 0, ee.Length)    'end of data
                Timer3.Enabled = False
                Timer3.Interval = 5000
                Timer3.Enabled = True
                endcontent = ""
                tmpstrA = ""
            Else '****************************************************************************************************

                tmpstrA = ""
                Timer3.Enabled = False

                FRMmdi.BarButtonItemA090.Enabled = True
                FRMmdi.BarButtonItemA091.Enabled = True
                FRMmdi.BarButtonItemA094.Enabled = True

                FRMmdi.BarButtonItemA098.Enabled = True
                FirstDoing = False
                Uploading = 1
                FRMload.Dispose()

                FRMmdi.TextInA.Text = ""
                GridSetup()

            End If
        Catch ex As Exception
            Timer3.Enabled = False

            FRMmdi.BarButtonItemA090.Enabled = True
            FRMmdi.BarButtonItemA091.Enabled = True
            FRMmdi.BarButtonItemA094.Enabled = True

            FRMmdi.BarButtonItemA098.Enabled = True
            FirstDoing = False
            Uploading = 1
            FRMload.Dispose()
            DevExpress.XtraEditors.XtraMessageBox.Show("AlarmUpload" & vbCrLf & ex.Message)
        End Try
    End Sub
    Public Sub QuickPrint()

        Try
            ' Both print routines check that printing is available before calling into the grid
            ' view.
            If Not GridAlarmA.IsPrintingAvailable Then
                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Return
            End If


            GridView1.Print()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("QuickPrint" & vbCrLf & ex.Message)

        End Try

    End Sub

    Public Sub PreviewPrint()

        Try
            If Not GridAlarmA.IsPrintingAvailable Then
                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Return
            End If


            GridView1.ShowRibbonPrintPreview()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("PreviewPrint" & vbCrLf & ex.Message)

        End Try


    End Sub


    ''' <summary>
    ''' Runs before the grid view is printed or previewed, setting portrait pages with 45 on each
    ''' margin.
    ''' </summary>
    Private Sub GridView1_PrintInitialize(sender As Object, e As DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs) Handles GridView1.PrintInitialize
        Try
            Dim ps As DevExpress.XtraPrinting.PrintingSystemBase = CType(e.PrintingSystem, DevExpress.XtraPrinting.PrintingSystemBase)
            ps.PageSettings.Landscape = False
            ps.PageSettings.TopMargin = 45
            ps.PageSettings.LeftMargin = 45
            ps.PageSettings.RightMargin = 45
            ps.PageSettings.BottomMargin = 45

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("GridView1_PrintInitialize" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends command E and arms Timer3. Unless the timer is switched off first, its Tick handler
    ''' later re-enables the buttons and reports that there was no response.
    ''' </summary>
    Public Sub ClearTempScan()
        Try
            Dim tmpstr3 As String = ""

            If TempScanConA = False Then
                DevExpress.XtraEditors.XtraMessageBox.Show("There is no TempScan connected." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                Exit Sub
            End If
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure, this will clear all alarms logged" & vbCrLf & "from the TempScan." & vbCrLf & "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then Exit Sub

            tmpstr3 = zz & "E" & ee

            SerialPortTxA = tmpstr3
            SPA.Write(SerialPortTxA, 0, tmpstr3.Length)    'clear alarm data in TempScan

            Timer3.Interval = 5000
            Timer3.Enabled = True
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("ClearTempScan" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the checked state of FRMmdi.BarButtonItemA097. When checked, Green1 is applied to
    ''' even rows both on screen and in print; otherwise the colours are restored and even-row
    ''' shading is turned off.
    ''' </summary>
    Public Sub Shading()
        Try
            If FRMmdi.BarButtonItemA097.Checked = True Then
                GridView1.OptionsView.EnableAppearanceEvenRow = True
                GridView1.Appearance.EvenRow.BackColor = Green1
                GridView1.Appearance.EvenRow.ForeColor = Color.Black
                GridView1.AppearancePrint.EvenRow.BackColor = Green1
            Else
                GridView1.Appearance.EvenRow.BackColor = PowerBackColor
                GridView1.Appearance.EvenRow.ForeColor = PowerForeColor
                GridView1.AppearancePrint.EvenRow.BackColor = Color.White
                GridView1.OptionsView.EnableAppearanceEvenRow = False
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Shadding" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every record from Current Alarm.csv but keeps its header line. It relies on
    ''' LinecountAlarm set by the last GridSetup call.
    ''' </summary>
    Public Sub ClearDatabase()
        Try
            Dim tmpcount As Integer = 0


            ' LinecountAlarm counts the header, so a value below 2 means there are no records to
            ' remove.
            If LinecountAlarm < 2 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("There are no lines to delet." & vbCrLf & "This operation will cease.", "No Lines", MessageBoxButtons.OK)

                Exit Sub
            End If
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure, this will clear all data from the computer database" & vbCrLf & "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)
            If result = DialogResult.No Then Exit Sub
            Dim newContents As List(Of String) = File.ReadAllLines(AlmFileFolder & "Current Alarm.csv").ToList
            ' Removing index 1 repeatedly keeps deleting the line just after the header. With
            ' LinecountAlarm = 5 the loop runs 4 times and leaves only the header.
            For tmpcount = 0 To LinecountAlarm - 2 'leave the header line in place
                newContents.RemoveAt(1)
            Next

            System.IO.File.WriteAllLines(AlmFileFolder & "Current Alarm.csv", newContents)
            ' The grid is reloaded so that it and LinecountAlarm match the emptied file.
            GridSetup()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("ClearDatabase" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires only when a reply has not arrived in time. It disables itself first so it acts once,
    ''' then undoes the transfer state set by UploadNew or UploadAll and closes the progress dialog.
    ''' </summary>
    Private Sub Timer3_Tick_1(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            Timer3.Enabled = False
            FRMmdi.BarButtonItemA090.Enabled = True
            FRMmdi.BarButtonItemA091.Enabled = True
            FRMmdi.BarButtonItemA094.Enabled = True
            FRMmdi.BarButtonItemA098.Enabled = True
            FirstDoing = False
            Uploading = 1

            FRMload.Dispose()


            DevExpress.XtraEditors.XtraMessageBox.Show("There was no responce from the TempScan." & vbCrLf & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Timer3_Tick" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
