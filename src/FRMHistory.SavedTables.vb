' Drives the history form's chart and grid from the main window's toolbar: it sets the crosshair,
' markers, legend, row shading and zoom, and sends the chart or grid to print. It also manages the
' list of saved history tables. Each named table sits in column 26 of a row of the shared "info"
' table, where "-" marks a free slot. ConvertMdb fills a free slot from an Access file written out
' as CSV, DeleteSaved frees one, and LoadTableHistory rebuilds the selector from the slots. Most
' routines end by calling ChartSetup or BankNameNumber so the grid captions and chart match the
' current selection. Any exception is shown in a message box named after the routine.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.IO
Partial Public Class FRMHistory
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub HistoryZoomResetA()
        Try
            Dim mydiagram As XYDiagram

            ' The cast to XYDiagram fails if the chart uses another diagram type, and the catch
            ' then reports the error.
            mydiagram = ChartHistoryA.Diagram
            mydiagram.DefaultPane.ResetZoom()

        Catch ex As Exception
            XtraMessageBox.Show("HistoryZoomResetA" & vbNewLine & ex.Message)
        End Try
    End Sub

    ' Cross Hair turning on

    Public Sub CrossHairOptions()
        Try
            ' Each mode is chosen by the exact text of the toolbar edit value. "None" only hides
            ' the labels. "Single Selected" turns labels on but keeps the label mode that was set
            ' before.
            If FRMmdi.BarButtonItemA32.EditValue = "Common" Then
                ChartHistoryA.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowCommonForAllSeries
                ChartHistoryA.CrosshairOptions.ShowCrosshairLabels = True
            ElseIf FRMmdi.BarButtonItemA32.EditValue = "Nearest" Then
                ChartHistoryA.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowForNearestSeries
                ChartHistoryA.CrosshairOptions.ShowCrosshairLabels = True
            ElseIf FRMmdi.BarButtonItemA32.EditValue = "Separate" Then
                ChartHistoryA.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowForEachSeries
                ChartHistoryA.CrosshairOptions.ShowCrosshairLabels = True
            ElseIf FRMmdi.BarButtonItemA32.EditValue = "None" Then
                ChartHistoryA.CrosshairOptions.ShowCrosshairLabels = False
            ElseIf FRMmdi.BarButtonItemA32.EditValue = "Single Selected" Then
                ChartHistoryA.CrosshairOptions.ShowCrosshairLabels = True
            End If
            ' ChartSetup runs after every choice, even when no branch matched.
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("CrossHairOptions" & vbNewLine & ex.Message)
        End Try
    End Sub

    ' Called from  FRMmdi to Print the History Chat.
    Public Sub QuickPrint()
        Try
            ' Printing support is checked on the grid control even when the chart is the one
            ' printed.
            If Not GridHistoryA.IsPrintingAvailable Then

                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Return
            End If
            ' A checked BarButtonItemA17 sends the chart to the printer; otherwise the grid view
            ' is printed.
            If FRMmdi.BarButtonItemA17.Checked = True Then
                ChartHistoryA.Print()
            Else
                GridView1.Print()
            End If

        Catch ex As Exception
            XtraMessageBox.Show("QuickPrint" & vbNewLine & ex.Message)
        End Try
    End Sub
    Public Sub PreviewPrint()
        Try
            If Not GridHistoryA.IsPrintingAvailable Then

                MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
                Return
            End If
            ' The same chart-or-grid choice as QuickPrint, but it opens a ribbon preview instead
            ' of printing directly.
            If FRMmdi.BarButtonItemA17.Checked = True Then
                ChartHistoryA.ShowRibbonPrintPreview()
            Else
                GridView1.ShowRibbonPrintPreview()
            End If

        Catch ex As Exception
            XtraMessageBox.Show("PreviewPrint" & vbNewLine & ex.Message)
        End Try
    End Sub
    Public Sub SelectCurrent()
        Try
            ' Only the selector's value changes here; the table is loaded by whatever reacts to
            ' that change, such as OpenSaved.
            FRMmdi.BarButtonItemA23.EditValue = "Current History"
        Catch ex As Exception
            XtraMessageBox.Show("SelectCurrent" & vbNewLine & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the "History" table of a chosen Access file and writes it as a CSV under
    ''' DataLogFiles\History. It then records the CSV's name in the first free info slot and
    ''' refreshes the selector and captions. A partial CSV may already exist if the routine stops
    ''' after the header is written.
    ''' </summary>
    Public Sub ConvertMdb()
        Try
            Dim Convertedx As String = ""
            Dim saved As String = ""
            Dim dsFrom As String = ""
            Dim posa As Integer = 0
            Dim channela As Integer = 0
            Dim timedelt As Decimal = 0
            Dim channelb As Integer = 0
            Dim record As Integer = 0
            Dim intquesa As Integer = 0
            Dim dsgoo As String = ""
            Dim linecounta As Long = 0
            Dim timedelay As Long = 0
            OpenFileDialogH.Filter = "Select File (*.mdb ) |*.mdb"
            OpenFileDialogH.InitialDirectory = CurDir() & "\DataLogFiles\History"
            OpenFileDialogH.Title = "Open DataBase File to Convert"
            OpenFileDialogH.CheckFileExists = True
            Dim Result As DialogResult = OpenFileDialogH.ShowDialog
            If Result = Windows.Forms.DialogResult.OK Then

                ' Clearing and resetting DsGenHis drops any earlier converted data, so the
                ' "History" table lookups below see only this file.
                DsGenHis.Tables.Clear()
                DsGenHis.Reset()
                DsHistory.ConnectionString = DbProvider & "Data Source = " & OpenFileDialogH.FileName
                DsHistory.Open()
                ' Rows are read in ascending Xposition order, so the CSV rows come out in that
                ' order.
                Sql = "SELECT * FROM History ORDER BY Xposition ASC"
                DaHistory = New OleDb.OleDbDataAdapter(Sql, DsHistory)
                DaHistory.Fill(DsGenHis, "History")
                DsHistory.Close()

                If Not My.Computer.FileSystem.FileExists(OpenFileDialogH.FileName) Then
                    XtraMessageBox.Show("The file selected" & vbNewLine & "does not exist.", "No File", MessageBoxButtons.OK)
                    Return
                End If
                SaveCsv = IO.Path.GetFileNameWithoutExtension(OpenFileDialogH.SafeFileName)


                ' If a CSV with the same base name exists, FRMSave is opened in mode 2 (SaveTable
                ' uses 0). SaveCsv keeps the original name unless that dialog changes it. A
                ' SaveCanel of True ends the conversion.
                If My.Computer.FileSystem.FileExists(CurDir() & "\DataLogFiles\History\" & SaveCsv & ".csv") Then
                    XtraMessageBox.Show("There is already a file with the same name" & vbNewLine & "where it has to be saved." & vbNewLine & "Change the name of the file that is to be saved", "File Exists", MessageBoxButtons.OK)

                    WhichTableSave = 2

                    FRMSave.Top = FRMmdi.Top + 170
                    FRMSave.Left = FRMmdi.Left + 600
                    FRMSave.SaveTextA.Focus()
                    FRMSave.LabelControl1.Text = "Change the Name of the file to Save."
                    FRMSave.Text = "Save File"

                    FRMSave.SaveTextA.Text = IO.Path.GetFileNameWithoutExtension(OpenFileDialogH.SafeFileName)
                    SaveCsv = IO.Path.GetFileNameWithoutExtension(OpenFileDialogH.SafeFileName)
                    FRMSave.ShowDialog()
                    If SaveCanel = True Then
                        Return
                    End If

                End If

                ' "Current History" is refused because it names the live operating table.
                If SaveCsv = "Current History" Then
                    XtraMessageBox.Show("You cannot call the file ""Current History""." & vbNewLine & "This conversion will cease.", "Invalid Name", MessageBoxButtons.OK)
                    Return
                ElseIf DsGenHis.Tables("History").Rows.Count = 0 Then
                    XtraMessageBox.Show("There are no records in the database." & vbNewLine & "This conversion will cease.", "No Records", MessageBoxButtons.OK)
                    Return
                Else
                    ' This scan only checks that a free slot exists; the slot is filled after
                    ' writing. It looks at rows 1 to 199 and stops at 200, so if rows 1 to 199 are
                    ' all taken the user is told there is no room.
                    record = 1
                    Do
                        If record = 200 Then
                            XtraMessageBox.Show("There is no more room to save this file." & vbNewLine & "Delete a previously saved file and try again.", "No Room", MessageBoxButtons.OK)
                            Return
                        Else
                            If DsInfoA.Tables("info").Rows(record)(26) = "-" Then
                                Exit Do
                            End If
                        End If
                        record = record + 1
                    Loop Until record > 201


                    ' The header has 229 names, taken from column 2 of fields rows 0 to 228. Rows
                    ' 0 to 227 each add ", " and row 228 ends the line.
                    Convertedx = ""
                    intquesa = 0
                    Do
                        Convertedx = Convertedx & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(intquesa)(2)) & ", "
                        intquesa = intquesa + 1
                    Loop Until intquesa > 227
                    Convertedx = Convertedx & Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(228)(2)) & vbCrLf
                    File.AppendAllText(CurDir() & "\DataLogFiles\History\" & SaveCsv & ".csv", Convertedx)

                    dsgoo = IO.Path.GetFileNameWithoutExtension(OpenFileDialogH.SafeFileName)
                    FRMload.Text = "Converting " & dsgoo & ".mdb" & " to file " & SaveCsv & ".csv"
                    FRMload.ProgressLoadA.Properties.Minimum = 0
                    FRMload.ProgressLoadA.Properties.Maximum = DsGenHis.Tables("History").Rows.Count - 2
                    FRMload.ProgressLoadA.EditValue = 0
                    FRMload.CancelLoadA.Visible = False
                    FRMload.LabelLoadA.Visible = True
                    FRMload.ProgressLoadA.Visible = True
                    FRMload.Refresh()
                    FRMload.Show()

                    ' The count of rows minus one picks an empty spin loop run per record. For
                    ' example, 50 rows gives 10,000,000 turns each, 300 gives 1,000,000, 700 gives
                    ' 100,000, and 1000 or more gives 10,000.
                    If (DsGenHis.Tables("History").Rows.Count - 1) < 100 Then
                        timedelay = 10000000
                    ElseIf (DsGenHis.Tables("History").Rows.Count - 1) < 500 Then
                        timedelay = 1000000
                    ElseIf (DsGenHis.Tables("History").Rows.Count - 1) < 1000 Then
                        timedelay = 100000
                    Else
                        timedelay = 10000
                    End If
                    For record = 0 To DsGenHis.Tables("History").Rows.Count - 1
                        Convertedx = ""
                        ' Rows whose first column is null are skipped. Their numbers are still
                        ' used, because each line starts with record + 1, so gaps can appear in
                        ' the numbering.
                        If Not IsDBNull(DsGenHis.Tables("History").Rows(record)(0)) Then
                            Convertedx = ""
                            Convertedx = CStr(record + 1) & ", "


                            Convertedx = Convertedx & DsGenHis.Tables("History").Rows(record)(0) & ","


                            ' Columns 1 to 217 are copied, and a null becomes -1000. The loop
                            ' below adds ten more -1000 values (counter 219 to 228). With the row
                            ' number and column 0, each line has 229 fields, matching the header.
                            intquesa = 1
                            Do
                                If Not IsDBNull(DsGenHis.Tables("History").Rows(record)(intquesa)) Then

                                    Convertedx = Convertedx & DsGenHis.Tables("History").Rows(record)(intquesa) & ","

                                Else
                                    Convertedx = Convertedx & "-1000" & ","
                                End If
                                intquesa = intquesa + 1
                            Loop Until intquesa > 217
                            intquesa = 219
                            Do

                                Convertedx = Convertedx & "-1000" & ","
                                intquesa = intquesa + 1
                            Loop Until intquesa > 228
                            ' Mid keeps all but the last character, which removes the trailing
                            ' comma before the line break is added.
                            intquesa = Len(Convertedx)
                            Convertedx = Mid(Convertedx, 1, intquesa - 1) & vbCrLf
                            File.AppendAllText(CurDir() & "\DataLogFiles\History\" & SaveCsv & ".csv", Convertedx)
                        End If

                        FRMload.ProgressLoadA.EditValue = record
                        FRMload.LabelLoadA.Text = "Converting " & record & " records of " & DsGenHis.Tables("History").Rows.Count
                        FRMload.Refresh()

                        For linecounta = 0 To timedelay
                        Next
                    Next
                    ' The first "-" slot in rows 1 to 200 gets the CSV name. It is saved through
                    ' DaInfoA before the selector and captions are rebuilt.
                    For record = 1 To 200
                        If DsInfoA.Tables("info").Rows(record)(26) = "-" Then
                            DsInfoA.Tables("info").Rows(record)(26) = SaveCsv
                            DaInfoA.Update(DsInfoA, "info")
                            LoadTableHistory()
                            BankNameNumber()
                            FRMload.Dispose()

                            Exit For
                        End If
                    Next
                End If
            Else
                Return
            End If
            FRMload.Dispose()
            XtraMessageBox.Show("The file has been converted.", "Converted", MessageBoxButtons.OK)
        Catch ex As Exception
            ' Closing the connection and disposing the progress form here covers a failure at any
            ' stage, including an invalid Access file.
            DsHistory.Close()
            FRMload.Dispose()
            XtraMessageBox.Show("The selected file cannot be coverted." & vbNewLine & "Make sure the selected file is a valid access database file" & vbNewLine & ex.Message)
        End Try
    End Sub

    ' Get the file to be opened based on the name selected in Combox.
    Public Sub OpenSaved()
        Try
            ' Skipped while DoingHistoryStart is set, so changing the selector during startup does
            ' not load a table.
            If DoingHistoryStart = True Then
                Return
            End If
            ' The three toolbar items are enabled only for the live "Current History" table and
            ' disabled for saved ones.
            If Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) = "Current History" Then
                FRMmdi.BarButtonItemA14.Enabled = True
                FRMmdi.BarButtonItemA15.Enabled = True
                FRMmdi.BarButtonItemA25.Enabled = True
                HisFileName = "Current History"
            Else
                FRMmdi.BarButtonItemA14.Enabled = False
                FRMmdi.BarButtonItemA15.Enabled = False
                FRMmdi.BarButtonItemA25.Enabled = False
                HisFileName = Convert.ToString(FRMmdi.BarButtonItemA23.EditValue)
            End If
            ' This replaces both values set above, so HisFileName always ends up as the selected
            ' name plus ".csv". For example, "Run1" becomes "Run1.csv" and "Current History"
            ' becomes "Current History.csv".
            HisFileName = Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) & ".csv"

            ' GridSetup runs before BankNameNumber, so the captions are written onto the columns
            ' of the newly loaded grid.
            GridSetup()
            BankNameNumber()
            ChartSetup()

        Catch ex As Exception
            XtraMessageBox.Show("OpenSaved" & vbNewLine & ex.Message)
        End Try

    End Sub

    Public Sub DeleteSaved()
        Try
            Dim Recordx As Integer = 0
            Dim ConvertedxHist As String = ""
            ' The live table cannot be deleted; only named saved tables in slots 1 to 200 are
            ' searched.
            If Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) = "Current History" Then
                XtraMessageBox.Show("You cannot delete this file." & vbNewLine & "It is used as the current file to use.", "Not Allowed", MessageBoxButtons.OK)
                Return
            End If
            For Recordx = 1 To 200
                If DsInfoA.Tables("info").Rows(Recordx)(26) <> "-" Then
                    ' Only the first slot whose name matches the selection is freed. It is set
                    ' back to "-" and saved before RemoveTableA runs, and the selector is then
                    ' rebuilt.
                    If DsInfoA.Tables("info").Rows(Recordx)(26) = Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) Then
                        Dim result As DialogResult = XtraMessageBox.Show("Are you sure, this will delete the table" & vbNewLine & " from the Database permanatly." & vbNewLine & "It cannot be retrived.", "Confirmation", MessageBoxButtons.YesNo)

                        If result = DialogResult.No Then
                            Return
                        End If

                        DsInfoA.Tables("info").Rows(Recordx)(26) = "-"
                        DaInfoA.Update(DsInfoA, "info")
                        RemoveTableA(Convert.ToString(FRMmdi.BarButtonItemA23.EditValue))
                        FRMmdi.BarButtonItemA23Edit.Items.Clear()
                        LoadTableHistory()
                        BankNameNumber()
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            XtraMessageBox.Show("DeleteSaved" & vbNewLine & ex.Message)

        End Try
    End Sub
    ' Saved a Completed File to the database.
    Public Sub SaveTable()
        Try
            ' Only the live "Current History" table can be saved under a new name. Naming and
            ' storing are left to FRMSave, opened with WhichTableSave 0.
            If Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) <> "Current History" Then
                XtraMessageBox.Show("You cannot save this file." & vbNewLine & "You can only save the file called" & vbNewLine & """Current History"" which is the operating table.", "Not Allowed", MessageBoxButtons.OK)
                Return
            End If
            WhichTableSave = 0

            FRMSave.Top = FRMmdi.Top + 170
            FRMSave.Left = FRMmdi.Left + 700
            FRMSave.SaveTextA.Focus()
            FRMSave.LabelControl1.Text = "Enter the Name of the Table to Save."
            FRMSave.Text = "Save Database Table"
            FRMSave.SaveTextA.Text = ""
            FRMSave.ShowDialog()

        Catch ex As Exception
            XtraMessageBox.Show("SaveTable" & vbNewLine & ex.Message)
        End Try
    End Sub

    Public Sub Shading()
        Try
            ' When on, even rows get the Green1 background both on screen and in print. When off,
            ' only the on-screen even-row style is turned off; the print colour stays set.
            If FRMmdi.BarButtonItemA26.Checked = True Then


                GridView1.OptionsView.EnableAppearanceEvenRow = True
                GridView1.Appearance.EvenRow.BackColor = Green1
                GridView1.Appearance.EvenRow.ForeColor = Color.Black
                GridView1.AppearancePrint.EvenRow.BackColor = Green1

            Else
                GridView1.OptionsView.EnableAppearanceEvenRow = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Shadding" & vbNewLine & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a caption on each data column of the grid from the setp table, then refreshes the
    ''' chart.
    ''' </summary>
    Public Sub BankNameNumber()
        Try
            Dim myrecord As Integer
            Dim innt1 As Integer = 0
            Dim inntcount As Integer = 3
            Dim noofcolumms As Integer
            ' A HistoryChannelHeading of 0 takes captions from setp column 25; any other value
            ' uses column 24.
            If HistoryChannelHeading = 0 Then
                innt1 = 25
            Else
                innt1 = 24
            End If
            ' Captions start at grid column 3, so columns 0 to 2 keep their own headings.
            inntcount = 3

            noofcolumms = GridView1.Columns.Count

            For myrecord = 0 To 215

                ' Info rows 0 to 215 with a non-zero column 28 each take the next grid column in
                ' turn. For example, if only rows 0 and 5 are non-zero, column 3 gets the setp row
                ' 0 caption and column 4 gets the row 5 caption. The loop stops once the grid runs
                ' out of columns.
                If DsInfoA.Tables("info").Rows(myrecord)(28) <> 0 Then
                    If inntcount >= noofcolumms Then
                        Exit For
                    End If

                    GridView1.Columns(inntcount).Caption = Convert.ToString(DsSetp1A.Tables("setp").Rows(myrecord)(innt1))
                    inntcount = inntcount + 1
                End If
            Next
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("BankNameNumber" & vbNewLine & ex.Message)
        End Try
    End Sub

    Public Sub LoadTableHistory()
        Try
            Dim recordx As Integer = 0
            Dim backupname As String = ""
            ' The selector is rebuilt from info rows 0 to 200, skipping "-" slots. Row 0 is
            ' included here, whereas conversion and deletion only use rows 1 to 200.
            FRMmdi.BarButtonItemA23Edit.Items.Clear()
            For recordx = 0 To 200
                If DsInfoA.Tables("info").Rows(recordx)(26) <> "-" Then
                    backupname = Convert.ToString(DsInfoA.Tables("info").Rows(recordx)(26))
                    FRMmdi.BarButtonItemA23Edit.Items.Add(backupname)
                End If
            Next
            ' After every rebuild the selection goes back to "Current History".
            FRMmdi.BarButtonItemA23.EditValue = "Current History"
        Catch ex As Exception
            XtraMessageBox.Show("LoadTableHistory" & vbNewLine & ex.Message)
        End Try

    End Sub
    Private Sub GridView1_ColumnFilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.ColumnFilterChanged
        ' Re-runs ChartSetup whenever the grid's column filter changes.
        ChartSetup()
    End Sub

    Public Sub HistoryMarkersOn()
        Try
            Dim innta As Integer = 0
            ' Each series view is cast to LineSeriesView, so a series of any other view type
            ' raises an error, which the catch reports. Markers are triangles, with size 4 when
            ' linecount is over 200 and 7 otherwise.
            If FRMmdi.BarButtonItemA45.Checked Then

                For innta = 0 To ChartHistoryA.Series.Count - 1
                    CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, MarkerBase).Kind = MarkerKind.Triangle
                    CType(ChartHistoryA.Series(innta).View, LineSeriesView).MarkerVisibility = DevExpress.Utils.DefaultBoolean.True

                    If linecount > 200 Then
                        CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, SimpleMarker).Size = 4
                    Else

                        CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, SimpleMarker).Size = 7
                    End If
                Next
            Else
                ' The off branch still sets the triangle shape and size and only hides the
                ' markers, so turning them back on shows the same style.
                For innta = 0 To ChartHistoryA.Series.Count - 1
                    CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, MarkerBase).Kind = MarkerKind.Triangle
                    CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, SimpleMarker).Size = 7
                    CType(ChartHistoryA.Series(innta).View, LineSeriesView).MarkerVisibility = DevExpress.Utils.DefaultBoolean.False
                    If linecount > 200 Then
                        CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, SimpleMarker).Size = 4
                    Else
                        CType(CType(ChartHistoryA.Series(innta).View, LineSeriesView).LineMarkerOptions, SimpleMarker).Size = 7
                    End If
                Next
            End If
        Catch ex As Exception
            XtraMessageBox.Show("HistoryMarkersON" & vbNewLine & ex.Message)
        End Try
    End Sub

    Public Sub HistoryLegendDisplay()
        Try
            ' BarButtonItemA46's checked state directly controls whether the chart legend is
            ' shown.
            If FRMmdi.BarButtonItemA46.Checked = True Then

                ChartHistoryA.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            Else

                ChartHistoryA.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False

            End If
        Catch ex As Exception
            XtraMessageBox.Show("HistoryLegendDisplay" & vbNewLine & ex.Message)
        End Try
    End Sub
End Class
