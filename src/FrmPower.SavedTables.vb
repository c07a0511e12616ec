' Manages named copies of the power table, whose names sit in column 27 of the "info" rows, with
' "-" marking an empty slot, and keeps the form's grid and chart in step with them. The edit value
' of BarButtonItemA066 picks the table: "Current Power" is the working table, which can be saved
' but not deleted, and any other listed name can be deleted but not saved. DeleteSaved frees a
' slot and writes it back through DaInfoA, then LoadTablePower refills the dropdown, resets the
' choice to "Current Power" and rebuilds grid and chart. The remaining routines apply toolbar
' check states to shading, markers and legend, or end a wait that got no reply.
Imports DevExpress.XtraEditors

Partial Public Class FrmPower
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub DeleteSaved()
        Try
            Dim R As Integer = 0
            Dim Tablename As String = ""
            ' The working table is guarded first, so the slot search below never matches "Current
            ' Power" when it is the selected name.
            If Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) = "Current Power" Then
                XtraMessageBox.Show("You cannot delete this file." & vbCrLf & _
                                    "It is used as the current file to use.", _
                                    "Not Allowed", _
                                    MessageBoxButtons.OK)
                Exit Sub
            End If
            ' Searches rows 1 through 200 and stops at the first row whose name equals the
            ' selected name; free slots fall into the empty branch.
            For R = 1 To 200 Step 1
                If DsInfoA.Tables("info").Rows(R).Item(27) = "-" Then
                ElseIf DsInfoA.Tables("info").Rows(R).Item(27) = Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) Then
                    Dim result = XtraMessageBox.Show("Are you sure, this will delete the table" & vbCrLf & _
                                                     " from the Database permanatly." & vbCrLf & _
                                                     "It cannot be retrived.", _
                                                     "Confirmation", _
                                                     MessageBoxButtons.YesNo)
                    ' A YesNo box returns only Yes or No, so No leaves the row, the database and
                    ' the table untouched.
                    If result = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                    ' The slot is freed and saved through DaInfoA before RemoveTableAP runs; the
                    ' toolbar still holds the old name at that point because LoadTablePower has
                    ' not yet reset it.
                    DsInfoA.Tables("info").Rows(R).Item(27) = "-"
                    DaInfoA.Update(DsInfoA, "info")
                    RemoveTableAP(Convert.ToString(FRMmdi.BarButtonItemA066.EditValue))
                    FRMmdi.BarButtonItemA066Edit.Items.Clear()
                    ' LoadTablePower already runs GridSetup and ChartSetup, so after a deletion
                    ' they run twice; when no row matches, the calls below are the only refresh.
                    LoadTablePower()
                    Exit For
                End If
            Next
            GridSetup()
            ChartSetup()
        Catch ex As Exception
            XtraMessageBox.Show("DeleteSaved" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub SaveTable()
        Try
            If Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) <> "Current Power" Then
                XtraMessageBox.Show("You cannot save this file." & vbCrLf & _
                                      "You can only save the file called" & vbCrLf & _
                                      """Current Power"" which is the operating table.", _
                                      "Not Allowed", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' WhichTableSave is shared state and is set to 1 before the dialog opens, so it
            ' already holds 1 while FRMSave is running.
            WhichTableSave = 1
            ' Places the dialog at a fixed offset from the main window, for example 170 below and
            ' 1000 right of its top-left corner.
            FRMSave.Top = FRMmdi.Top + 170
            FRMSave.Left = FRMmdi.Left + 1000
            FRMSave.SaveTextA.Focus()
            FRMSave.LabelControl1.Text = "Enter the Name of the Table to Save."
            FRMSave.Text = "Save Database Table"
            FRMSave.SaveTextA.Text = ""
            ' ShowDialog blocks until FRMSave closes, so SaveTable returns only after the save
            ' dialog has finished.
            FRMSave.ShowDialog()

        Catch ex As Exception
            XtraMessageBox.Show("SaveTable" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub Shading()
        Try
            If FRMmdi.BarButtonItemA071.Checked Then
                GridView1.OptionsView.EnableAppearanceEvenRow = True
                GridView1.Appearance.EvenRow.BackColor = Green1
                GridView1.Appearance.EvenRow.ForeColor = Color.Black
                ' The printed even rows follow the screen shading, and they fall back to white
                ' when shading is off.
                GridView1.AppearancePrint.EvenRow.BackColor = Green1
            Else
                GridView1.Appearance.EvenRow.BackColor = PowerBackColor
                GridView1.Appearance.EvenRow.ForeColor = PowerForeColor
                GridView1.AppearancePrint.EvenRow.BackColor = Color.White
                ' Even-row appearance is switched off after the colours are reset, so the grid
                ' shows no alternate-row styling at all.
                GridView1.OptionsView.EnableAppearanceEvenRow = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Shadding" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub LoadTablePower()
        Try
            Dim x As Integer = 0
            Dim Tablename As String = ""
            FRMmdi.BarButtonItemA066Edit.Items.Clear()
            ' Reads rows 0 through 200, so the info table needs at least 201 rows; a shorter table
            ' throws, and the message is shown with the dropdown only partly filled.
            For x = 0 To 200 Step 1
                'see if the name is filled (which is the "file" name)
                If DsInfoA.Tables("info").Rows(x).Item(27) <> "-" Then
                    Tablename = Convert.ToString(DsInfoA.Tables("info").Rows(x).Item(27))
                    FRMmdi.BarButtonItemA066Edit.Items.Add(Tablename)
                End If
            Next

            ' The selection always goes back to the working table, whatever was chosen before the
            ' reload.
            FRMmdi.BarButtonItemA066.EditValue = "Current Power"

            GridSetup()

            ChartSetup()

        Catch ex As Exception
            XtraMessageBox.Show("LoadTablePower" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub GridView1_ColumnFilterChanged(sender As Object, e As System.EventArgs) Handles GridView1.ColumnFilterChanged
        ChartSetup()
    End Sub

    Public Sub PowerMarkersOn()
        'sets the markers for all the An cycles
        Try

            Dim A As Integer = 0

            ' Both branches set every series to triangle markers and size them by LinecountPower;
            ' only marker visibility differs. With 250 lines the size is 4, and with exactly 200
            ' it is 7 because the test is strictly greater.
            If FRMmdi.BarButtonItemA056.Checked = True Then
                For A = 0 To ChartPowerA.Series.Count - 1 Step 1
                    ' Each series view is cast to LineSeriesView and its marker options to
                    ' SimpleMarker; a series of any other kind throws, and the catch below reports
                    ' it.
                    CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Triangle
                    CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).MarkerVisibility = DevExpress.Utils.DefaultBoolean.True
                    If LinecountPower > 200 Then
                        CType(CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions, DevExpress.XtraCharts.SimpleMarker).Size = 4
                    Else
                        CType(CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions, DevExpress.XtraCharts.SimpleMarker).Size = 7
                    End If
                Next
            Else
                For A = 0 To ChartPowerA.Series.Count - 1 Step 1
                    CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Triangle
                    CType(CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions, DevExpress.XtraCharts.SimpleMarker).Size = 7
                    CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).MarkerVisibility = DevExpress.Utils.DefaultBoolean.False
                    If LinecountPower > 200 Then
                        CType(CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions, DevExpress.XtraCharts.SimpleMarker).Size = 4
                    Else
                        CType(CType(ChartPowerA.Series.Item(A).View, DevExpress.XtraCharts.LineSeriesView).LineMarkerOptions, DevExpress.XtraCharts.SimpleMarker).Size = 7
                    End If
                Next
            End If
        Catch ex As Exception
            XtraMessageBox.Show("PowerMarkersOn" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub PowerLegendDisplay()
        Try
            If FRMmdi.BarButtonItemA059.Checked Then
                ChartPowerA.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            Else
                ChartPowerA.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            End If
        Catch ex As Exception
            XtraMessageBox.Show("HistoryLegendDisplay" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Timer3_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Disabling the timer first makes this handler run once per start; it then re-enables
            ' the toolbar buttons, resets FirstDoing and Uploading, closes FRMload and reports
            ' that the TempScan gave no reply.
            Timer3.Enabled = False
            FRMmdi.BarButtonItemA054.Enabled = True
            FRMmdi.BarButtonItemA055.Enabled = True
            FRMmdi.BarButtonItemA063.Enabled = True
            FRMmdi.BarButtonItemA068.Enabled = True
            FirstDoing = False
            Uploading = 1
            FRMload.Dispose()
            XtraMessageBox.Show("There was no responce from the TempScan." & vbCrLf & _
                                "This operation will cease.", _
                                "No TempScan", _
                                MessageBoxButtons.OK)
        Catch ex As Exception
            XtraMessageBox.Show("Timer3_Tick" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
