' Lets the user name a save, and what happens depends on WhichTableSave. For 0 and 1, the name
' goes into the first free slot ("-") of column 26 or 27 of the "info" table. The table is then
' written back through DaInfoA, the current working data is copied under that name, and the
' matching form reloads. For 2 and 3, the name is only stored in SaveCsv. SaveCanel reports the
' outcome: Cancel sets it True, and OK sets it False before any check runs.
Imports DevExpress.XtraEditors

Public Class FRMSave
    ''' <summary>
    ''' Marks the dialog as cancelled so the code that opened it can tell a cancel from a completed
    ''' save, then closes without touching any data.
    ''' </summary>
    Private Sub SaveCancelA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCancelA.Click
        SaveCanel = True
        Me.Close()
    End Sub

    Private Sub SaveOKA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveOKA.Click
        Try
            Dim row As Integer = 1
            Dim Name As String
            ' Cleared before validation, so a rejected name leaves SaveCanel False while the
            ' dialog stays open for another try.
            SaveCanel = False

            Select Case WhichTableSave
                Case 0
                    ' Replaces empty slots with "-", the marker the later loops treat as free.
                    ' Rows are indexed from 1 through 201, so row 0 is never used and the table
                    ' needs at least 202 rows.
                    For row = 1 To 201
                        If IsDBNull(DsInfoA.Tables("info").Rows(row)(26)) Then
                            DsInfoA.Tables("info").Rows(row)(26) = "-"
                        End If
                    Next
                    ' Runs before the name checks, so the "-" fill-ins are written to the database
                    ' even when the save is then refused.
                    DaInfoA.Update(DsInfoA, "info")
                    If SaveTextA.Text = "" Then
                        XtraMessageBox.Show("You must enter a name for this file to save." + vbCr + "Type in a name for the File", "Not Allowed", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    ' Only the working set shown in the main form's selector may be saved; a named
                    ' copy cannot be saved again from here.
                    If Convert.ToString(FRMmdi.BarButtonItemA23.EditValue) <> "Current History" Then
                        XtraMessageBox.Show("You cannot save this file." + vbCr + "You can only save the file called" + vbCr + """Current History"" which is the operating file.", "Not Allowed", MessageBoxButtons.OK)
                        Exit Sub
                    End If


                    If SaveTextA.Text = "-" Or SaveTextA.Text.ToUpper = "CURRENT HISTORY" Then
                        XtraMessageBox.Show("You cannot call the file bye this name." + vbCr + "Select another name for the file", "Not Allowed", MessageBoxButtons.OK)
                        SaveTextA.Text = ""
                        Exit Sub
                    End If


                    ' Case-insensitive duplicate check over slots 1 through 200, so an existing
                    ' "Run1" blocks "RUN1".
                    For row = 1 To 200
                        Name = Convert.ToString(DsInfoA.Tables("info").Rows(row)(26))
                        If SaveTextA.Text.ToUpper = Name.ToUpper Then
                            XtraMessageBox.Show("You cannot call the file by this name." + vbCr + "There is already a file with that name", "Not Allowed", MessageBoxButtons.OK)
                            SaveTextA.Text = ""
                            Exit Sub
                        End If
                    Next

                    ' Takes the lowest free slot. Because the test for 200 comes before the slot
                    ' test, only slots 1 to 199 can be filled. If rows 1-4 hold names and row 5 is
                    ' "-", row 5 gets the name; if 1-199 are all named, the no-room message shows.
                    For row = 1 To 201
                        If row = 200 Then
                            XtraMessageBox.Show("There is no more room to save this file." + vbCr + "Delete a previously saved file and try again.", "No Room", MessageBoxButtons.OK)
                            Exit For
                        End If
                        If DsInfoA.Tables("info").Rows(row)(26) = "-" Then
                            DsInfoA.Tables("info").Rows(row)(26) = SaveTextA.Text
                            DaInfoA.Update(DsInfoA, "info")
                            ' Copies the "Current History" data under the new name, then refreshes
                            ' the history form's list before closing.
                            SaveTableA(SaveTextA.Text, "Current History")
                            SaveTextA.Text = ""
                            FRMHistory.LoadTableHistory()
                            FRMHistory.BankNameNumber()
                            Me.Close()
                            Exit For
                        End If
                    Next

                ' Same flow as case 0 but using column 27, the "Current Power" working set,
                ' SaveTableAP and the power form.
                Case 1
                    For row = 1 To 201
                        If IsDBNull(DsInfoA.Tables("info").Rows(row)(27)) Then
                            DsInfoA.Tables("info").Rows(row)(27) = "-"
                        End If
                    Next
                    DaInfoA.Update(DsInfoA, "info")
                    If SaveTextA.Text = "" Then
                        XtraMessageBox.Show("You must enter a name for this file to save." + vbCr + "Type in a name for the File", "Not Allowed", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    If Convert.ToString(FRMmdi.BarButtonItemA066.EditValue) <> "Current Power" Then
                        XtraMessageBox.Show("You cannot save this file." + vbCr + "You can only save the file called" + vbCr + """Current Power"" which is the operating file.", "Not Allowed", MessageBoxButtons.OK)
                        Exit Sub
                    End If


                    If SaveTextA.Text = "-" Or SaveTextA.Text.ToUpper = "CURRENT POWER" Then
                        XtraMessageBox.Show("You cannot call the file bye this name." + vbCr + "Select another name for the file", "Not Allowed", MessageBoxButtons.OK)
                        SaveTextA.Text = ""
                        Exit Sub
                    End If

                    For row = 1 To 200
                        Name = Convert.ToString(DsInfoA.Tables("info").Rows(row)(27))
                        If SaveTextA.Text.ToUpper = Name.ToUpper Then
                            XtraMessageBox.Show("You cannot call the file by this name." + vbCr + "There is already a file with that name", "Not Allowed", MessageBoxButtons.OK)
                            SaveTextA.Text = ""
                            Exit Sub
                        End If
                    Next

                    For row = 1 To 201
                        If row = 200 Then
                            XtraMessageBox.Show("There is no more room to save this file." + vbCr + "Delete a previously saved file and try again.", "No Room", MessageBoxButtons.OK)
                            Exit For
                        End If
                        If DsInfoA.Tables("info").Rows(row)(27) = "-" Then
                            DsInfoA.Tables("info").Rows(row)(27) = SaveTextA.Text
                            DaInfoA.Update(DsInfoA, "info")
                            SaveTableAP(SaveTextA.Text, "Current Power")
                            SaveTextA.Text = ""
                            FrmPower.LoadTablePower()
                            Me.Close()
                            Exit For
                        End If
                    Next

                Case 2
                    ' Exact, case-sensitive comparison with the previous CSV name; the new name
                    ' must differ from it to be accepted.
                    If SaveCsv = SaveTextA.Text Then
                        XtraMessageBox.Show("The file name hasn't changed." + vbCr + "Change the name of the file.", "Same Name", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    ' Any dot is rejected, not only an extension at the end.
                    If SaveTextA.Text.Contains(".") Then
                        XtraMessageBox.Show("You cannot put the Extension in the file name." + vbCr + "Only place the required file name without the .csv etc." + vbCr + "The extension is automaticly placed at the end of the file name", "No Extnesion", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    SaveCsv = SaveTextA.Text

                    SaveCanel = False
                    Me.Close()

                ' Same checks and result as case 2; only the WhichTableSave value differs.
                Case 3
                    If SaveCsv = SaveTextA.Text Then
                        XtraMessageBox.Show("The file name hasn't changed." + vbCr + "Change the name of the file.", "Same Name", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    If SaveTextA.Text.Contains(".") Then
                        XtraMessageBox.Show("You cannot put the Extension in the file name." + vbCr + "Only place the required file name without the .csv etc." + vbCr + "The extension is automaticly placed at the end of the file name", "No Extnesion", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                    SaveCsv = SaveTextA.Text

                    SaveCanel = False
                    Me.Close()
            End Select


        Catch ex As Exception
            ' Any error, such as a missing row, is shown with the method name and swallowed,
            ' leaving the dialog open.
            XtraMessageBox.Show("SaveOKA_Click" + vbCr + ex.Message)
        End Try
    End Sub
End Class
