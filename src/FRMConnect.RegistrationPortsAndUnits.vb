' Manages a form's licence registration state, its serial port settings and its list of scanner
' units. RegistrationCheck reads the licence interface data into pcgis and the form fields, and
' sets up the registration panel for one of four cases: licensed, demo, demo expired, or no
' interface data. The activate/remove and email buttons change that licence state, and they pass
' removal codes to each other through Removing and RemoveString. The port combo handlers write
' their selections into the TempScanNames and GenInfo tables and then call FRMmdi to apply them.
' These handlers exit early while DoingLoad is True, so code that fills the grid or the combos
' sets DoingLoad around that work to stop the settings being written back.
Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reloads the licence interface data and sets every registration control from it. The other
    ''' handlers call it again after any licence change so the panel shows the new state.
    ''' </summary>
    Private Sub RegistrationCheck()
        Try

            ' GetInterfaceData fills the pcgis structure and returns 0 on success; any other
            ' return value sends control to the Else branch below.
            retVal = AltPcgi.GetInterfaceData(pcgis)
            TextEdit6.Visible = False
            LabelControl27.Visible = False
            ' n is the loop index used by both Features loops; each loop copies or resets the 16
            ' feature slots, 0 to 15.
            Dim n As Integer = 0
            'everything is OK so we can set the form values
            If retVal = 0 Then
                ' The fields are copied out of pcgis before the branches below, because the
                ' branches and the other button handlers test these fields rather than pcgis.
                LockedState = pcgis.PCGI_LockedState
                ApplicationStatus = pcgis.PCGI_ApplicationStatus
                ActivationCode = Convert.ToString(pcgis.PCGI_ActivationCode)
                SiteCode = pcgis.PCGI_SiteCode
                MachineID01 = pcgis.PCGI_MachineID01
                MachineID02 = pcgis.PCGI_MachineID02
                MachineID03 = pcgis.PCGI_MachineID03
                MachineID04 = pcgis.PCGI_MachineID04
                DaysLeft = pcgis.PCGI_DemoDaysLeft
                UsesLeft = pcgis.PCGI_DemoUsesLeft
                ' The shared controls are reset to their normal visible state first. The licensed
                ' branch then hides the day/use counts, and the other branches leave them shown.
                SimpleButton6.Enabled = True
                SimpleButton7.Enabled = True
                TextEdit3.Visible = True
                TextEdit4.Visible = True
                LabelControl24.Visible = True
                LabelControl25.Visible = True
                TextEdit5.Text = String.Empty
                TextEdit6.Visible = False
                LabelControl27.Visible = False
                'activation is a string so deal with that later.
                For n = 0 To 15
                    Features(n) = pcgis.PCGI_Features(n)
                Next n

                ' ApplicationStatus 1 is the licensed state. Any other status falls through to the
                ' demo checks, where the remaining days and uses decide the outcome.
                If ApplicationStatus = 1 Then
                    'the application is licensed and can be used
                    TextEdit1.Text = Hex(SiteCode).ToString.PadLeft(8, "0"c)
                    ' Each machine ID becomes four hex digits joined by dashes, e.g. IDs 10, 0,
                    ' 4096, 1 give "000A-0000-1000-0001". The same site and MID text later goes
                    ' into the emailed codes and Remove.txt.
                    TextEdit2.Text = MachineID01.ToString("X4") + "-" + MachineID02.ToString("X4") + "-" + MachineID03.ToString("X4") + "-" + MachineID04.ToString("X4")
                    TextEdit3.Text = "0"
                    TextEdit4.Text = "0"
                    TextEdit3.Visible = False
                    TextEdit4.Visible = False
                    LabelControl24.Visible = False
                    LabelControl25.Visible = False
                    TextEdit5.Text = Convert.ToString(ActivationCode)
                    SimpleButton6.Enabled = False ' no emails needed
                    ' The same button performs activation or removal depending on
                    ' ApplicationStatus, so its caption is switched here to match the licensed
                    ' state.
                    SimpleButton7.Text = "Remove Licence"
                    GroupControl6.Enabled = True
                    GroupControl6.Text = "Software Registered."
                    DemoState = False
                    ConnectTempScanA.Enabled = True
                Else
                    ' Either counter being non-zero keeps demo mode, e.g. DaysLeft 0 and UsesLeft
                    ' 3 is still a demo. Only when both counters are 0 is the demo over.
                    If DaysLeft <> 0 Or UsesLeft <> 0 Then
                        'demo mode.
                        'we are in demo mode so allow the usage
                        TextEdit1.Text = Hex(SiteCode).ToString.PadLeft(8, "0"c)
                        TextEdit2.Text = MachineID01.ToString("X4") + "-" + MachineID02.ToString("X4") + "-" + MachineID03.ToString("X4") + "-" + MachineID04.ToString("X4")
                        TextEdit3.Text = Convert.ToString(DaysLeft)
                        TextEdit4.Text = Convert.ToString(UsesLeft)
                        GroupControl6.Enabled = True
                        GroupControl6.Text = "In Demonstration Mode."
                        DemoState = True
                        ' ConnectTempScanA stays enabled in demo mode. It is disabled only in the
                        ' expired case below and on licence removal.
                        ConnectTempScanA.Enabled = True
                    Else
                        'the application can no longer be used and shut down the program
                        'application status is zero,not registered, demo days are zero and uses left are zero
                        TextEdit1.Text = Hex(SiteCode).ToString.PadLeft(8, "0"c)
                        TextEdit2.Text = MachineID01.ToString("X4") + "-" + MachineID02.ToString("X4") + "-" + MachineID03.ToString("X4") + "-" + MachineID04.ToString("X4")
                        TextEdit3.Text = Convert.ToString(DaysLeft)
                        TextEdit4.Text = Convert.ToString(UsesLeft)
                        TextEdit5.Text = Convert.ToString(ActivationCode)
                        GroupControl6.Enabled = True
                        GroupControl6.Text = "Demo Finished. Registration Required."
                        DemoState = False
                        ' Disabling the connect control is how the expired state stops the scanner
                        ' from being connected from this form.
                        ConnectTempScanA.Enabled = False

                    End If
                End If
            Else
                ' The no-data branch marks every numeric value as -1 so later code can tell it
                ' apart from real licence values.
                retVal = -1
                DaysLeft = -1
                UsesLeft = -1
                For n = 0 To 15
                    Features(n) = -1
                Next
                SiteCode = -1
                MachineID01 = -1
                MachineID02 = -1
                MachineID03 = -1
                MachineID04 = -1

                For n = 0 To 15
                    Features(n) = -1
                Next

                ' ApplicationStatus is forced to 1 here, so the button handlers treat this case as
                ' licensed while the panel reads "No Registration Required" and is disabled.
                ApplicationStatus = 1
                ActivationCode = "-1"
                LockedState = -1
                TextEdit1.Text = "N-A"
                TextEdit2.Text = "N-A"
                TextEdit3.Text = "N-A"
                TextEdit4.Text = "N-A"
                TextEdit5.Text = "N-A"
                GroupControl6.Enabled = False
                GroupControl6.Text = "No Registration Required."
                TextEdit6.Visible = False
                LabelControl27.Visible = False
            End If
        Catch ex As Exception
            ' Any exception is reported with the method name and the message, and the form keeps
            ' whatever state it had reached.
            XtraMessageBox.Show("RegistrationCheck" + vbCrLf + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Performs activation when ApplicationStatus is 0 and licence removal when it is 1. For any
    ''' other status it only reports that removal cannot be done.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        Try
            'set removal code to empty, if there is already a removal code there then do code below.
            If ApplicationStatus = 0 Then
                'if there is no removal code then check to see app enable code to enable the features
                'This is when the application enable code has been entered.
                AltPcgi.UnlockApplication(TextEdit5.Text)
                ' UnlockApplication's own result is not used. Success is judged only by re-reading
                ' the interface data and checking whether the status has left 0.
                retVal = AltPcgi.GetInterfaceData(pcgis)
                ApplicationStatus = pcgis.PCGI_ApplicationStatus
                If ApplicationStatus = 0 Then
                    'the application has not changed state to fully registered
                    XtraMessageBox.Show("The registration was un successfull." + vbCrLf + "Check the Activation code and try again.", "Not Registered", MessageBoxButtons.OK)

                    ' RegistrationCheck is called after both outcomes so the panel is rebuilt from
                    ' the reloaded data rather than left in a partly edited state.
                    RegistrationCheck() ' this is needed or the form reverts to the activation code when removed
                Else
                    'change from demo to registered
                    XtraMessageBox.Show("The registration was successfull." + vbCrLf + "The software is fully registered.", "Software is Registered", MessageBoxButtons.OK)
                    RegistrationCheck()
                End If
            Else
                If ApplicationStatus = 1 Then
                    ' Removal is confirmed first because, once RemoveLicense succeeds, the form
                    ' treats the product as unlicensed for the rest of this handler.
                    Dim Response As DialogResult = XtraMessageBox.Show("Are you sure, this will remove the license on this computer" + vbCrLf +
                                                             "and you must send back the Site, MID and Removal code" + vbCrLf +
                                                             "to the manufacture for conformation.", "Removal", MessageBoxButtons.YesNo)
                    If Response = DialogResult.Yes Then
                        ' The removal code box is shown and the day/use boxes are hidden while the
                        ' removal is attempted. Each exit path below restores this layout.
                        TextEdit6.Visible = True
                        LabelControl27.Visible = True
                        TextEdit3.Visible = False
                        TextEdit4.Visible = False
                        LabelControl24.Visible = False
                        LabelControl25.Visible = False

                        ' RemoveLicense returns the removal code as a string. An empty string
                        ' means removal failed, and the layout is then put back.
                        TextEdit6.Text = AltPcgi.RemoveLicense() ' this might be empty if we cannot remove the license

                        If TextEdit6.Text = String.Empty Then
                            XtraMessageBox.Show("License Removal cannot be done.", "Can't Remove", MessageBoxButtons.OK)
                            TextEdit6.Visible = False
                            LabelControl27.Visible = False
                            TextEdit3.Visible = True
                            TextEdit4.Visible = True
                            LabelControl24.Visible = True
                            LabelControl25.Visible = True
                        Else
                            ' Removing tells the email button to send the removal codes held in
                            ' RemoveString instead of the site and MID request.
                            Removing = True
                            TextEdit5.Text = String.Empty
                            SimpleButton6.Enabled = True
                            ' RemoveString joins the site, MID and removal codes into one line,
                            ' and that line is used both for Remove.txt and for the email body.
                            RemoveString = "Site Code  " & TextEdit1.Text & "   MID Code  " & TextEdit2.Text & "   Remove Code  " & TextEdit6.Text
                            'remove code is valid so do the stuff for this 
                            'This is called when the "Remove Licence" button is clicked and a removal code 
                            'has been returned (not an empty string)
                            IO.File.WriteAllText(CurDir() + "\Remove.txt", RemoveString)

                            ' The button stays disabled until the confirmation message has been
                            ' dismissed, then comes back as "Activate" so a new activation code
                            ' can be entered.
                            SimpleButton7.Enabled = False
                            XtraMessageBox.Show("The license has been removed." + vbCrLf + "Send the ""Site"" code, the ""MID"" code and the ""Removal"" cade" + vbCrLf +
                                                "to the manufacture for conformation of the removal." + vbCrLf +
                                                "You can email the codes to the manufacture by" + vbCrLf +
                                                "left clicking the ""Email"" button after closing the message." + vbCrLf +
                                                "The codes are also saved in a file on the computer called" + vbCrLf +
                                                """Remove.txt"" in the same directory as the TempScan software..", "Removal Confirmation", MessageBoxButtons.OK)
                            Removing = True
                            TextEdit6.Visible = False
                            LabelControl27.Visible = False
                            TextEdit3.Visible = True
                            TextEdit4.Visible = True
                            LabelControl24.Visible = True
                            LabelControl25.Visible = True
                            SimpleButton7.Text = "Activate"
                            SimpleButton7.Enabled = True
                            ' ApplicationStatus is set to 0 locally without re-reading the
                            ' interface data, so the next click of this button takes the
                            ' activation path.
                            ApplicationStatus = 0 ' can't be used anymore so shut down everything.
                            ' If the scanner port is open it is closed, and the connection display
                            ' is reset to its disconnected look. ConnectTempScanA is also disabled
                            ' so a new connection cannot be made.
                            If SPA.IsOpen Then
                                SPA.Close()
                                ConnectTempScanA.Image = My.Resources.computer_network_red
                                DisConnectTempScanA.Image = My.Resources.computer_network_red
                                GroupControl80.Enabled = True
                                GroupControl2.Enabled = True
                                DatabaseCompactA.Enabled = True
                                DatabaseVerifyA.Enabled = True
                                LineShapeA.BackColor = Color.Red
                                TextTempScanTimeDateA.Text = "????"
                                TextTempScanVersionA.Text = "????"
                                TextTempScanResetsA.Text = "????"
                                TextTempScanIDSentA.Text = "????"
                                ConnectStatusA.Text = "Not Connected"
                                ConnectStatusA.Left = 80
                                TempScanConA = False
                                ConnectTempScanA.Enabled = False
                            End If
                        End If
                    Else
                        'the user clicked no, so do not remove the license
                        TextEdit6.Visible = False
                        LabelControl27.Visible = False
                        TextEdit3.Visible = True
                        TextEdit4.Visible = True
                        LabelControl24.Visible = True
                        LabelControl25.Visible = True
                        SimpleButton7.Text = "Activate"
                        SimpleButton7.Enabled = True
                        ' The "No" path disables email, then calls RegistrationCheck, which
                        ' re-enables the buttons and restores the caption to match the current
                        ' licence data.
                        SimpleButton6.Enabled = False
                        RegistrationCheck() ' this does a return to normal so as to make sure that the SimpleButton7.Click stuff is OK
                    End If
                Else
                    'if the application cannot be unlicensed or is already unlicensed then do the code below
                    XtraMessageBox.Show("License Removal cannot be done.", "Can't Remove", MessageBoxButtons.OK)
                    TextEdit6.Visible = False
                    LabelControl27.Visible = False
                End If

            End If
        Catch ex As Exception
            ' Errors from the licence calls or from writing Remove.txt end up here. Any controls
            ' already changed before the error keep their new state.
            XtraMessageBox.Show("SimpleButton7_Click" + vbCrLf + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the licence codes by email through the Office mail interop. It sends the removal codes
    ''' while Removing is set and otherwise the site and MID request, and it sends nothing when the
    ''' product is already licensed.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' allows for instanciating outlook items
        Dim objApp As New Microsoft.Office.Interop.Outlook.Application
        Dim objItem As Microsoft.Office.Interop.Outlook.MailItem
        Try
            ' Removing is set only after a successful removal, and it is cleared only after the
            ' removal email has been sent, so a failed send keeps the removal email selected for
            ' the next click.
            If Removing Then
                objItem = objApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
                Dim oRecips As Microsoft.Office.Interop.Outlook.Recipients
                oRecips = objItem.Recipients
                oRecips.Add("licensing@scanvendor.example")
                objItem.Subject = "Site, MID and Removal Codes"
                objItem.Body = RemoveString
                objItem.BodyFormat = Microsoft.Office.Interop.Outlook.OlBodyFormat.olFormatHTML
                ' Send is called directly and no mail window is shown. Any failure here or in
                ' creating the item goes to the Catch block, which tells the user to send the
                ' codes by hand.
                objItem.Send()
                XtraMessageBox.Show("The email was sent.", "Sent", MessageBoxButtons.OK)
                SimpleButton6.Enabled = False
                Removing = False

            Else
                If ApplicationStatus = 1 Then
                    'application is registered and therefore does not need to register.
                    XtraMessageBox.Show("The software is already registered.", "Registered", MessageBoxButtons.OK)
                Else
                    objItem = objApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
                    Dim oRecips As Microsoft.Office.Interop.Outlook.Recipients
                    oRecips = objItem.Recipients
                    oRecips.Add("licensing@scanvendor.example")
                    objItem.Subject = "Site and MID Codes"
                    ' The request body is built from the displayed text, so it carries the hex
                    ' site code and dashed MID exactly as RegistrationCheck formatted them.
                    objItem.Body = "Site Code  " & TextEdit1.Text & "   MID Code  " & TextEdit2.Text
                    objItem.BodyFormat = Microsoft.Office.Interop.Outlook.OlBodyFormat.olFormatHTML
                    objItem.Send()
                    XtraMessageBox.Show("The email was sent.", "Sent", MessageBoxButtons.OK)
                    SimpleButton6.Enabled = False
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Mail could not be sent, send them manually")
        Finally
            ' Setting the references to Nothing only drops this handler's own references to the
            ' mail objects.
            objItem = Nothing
            objApp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the A port list from the serial port names currently present. The names are also
    ''' stored on FRMmdi so that form has the same list.
    ''' </summary>
    Private Sub SerialScanA_Click(sender As Object, e As EventArgs) Handles SerialScanA.Click
        Try
            ' The list is cleared first so that ports which have gone away are not left in the
            ' combo.
            SerialPortCombo1A.Properties.Items.Clear()
            FRMmdi.SerialPortsA = IO.Ports.SerialPort.GetPortNames()
            SerialPortCombo1A.Properties.Items.AddRange(FRMmdi.SerialPortsA)

        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.SerialScanA_Click" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for the P port combo and stores the list in FRMmdi.SerialPortsP.
    ''' </summary>
    Private Sub SerialScanP_Click(sender As Object, e As EventArgs) Handles SerialScanP.Click
        Try
            SerialPortCombo1P.Properties.Items.Clear()
            FRMmdi.SerialPortsP = IO.Ports.SerialPort.GetPortNames()
            SerialPortCombo1P.Properties.Items.AddRange(FRMmdi.SerialPortsP)
        Catch ex As Exception
            XtraMessageBox.Show("SerialScanP_Click" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all six A combos. Whichever combo changed, it closes the port and writes
    ''' all six selections into the current TempScanNames row, then asks FRMmdi to reopen the port
    ''' with those settings.
    ''' </summary>
    Private Sub SerialPortCombo1A_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles SerialPortCombo1A.SelectedIndexChanged, SerialPortCombo2A.SelectedIndexChanged, SerialPortCombo3A.SelectedIndexChanged, SerialPortCombo4A.SelectedIndexChanged, SerialPortCombo5A.SelectedIndexChanged, SerialPortCombo6A.SelectedIndexChanged
        Try
            ' DoingLoad is set while code fills these combos, so changes made by the program are
            ' not saved back as user edits.
            If DoingLoad Then Exit Sub
            If SPA.IsOpen Then SPA.Close()
            ' The index of the second combo is mapped to speed: indexes 0 to 2 give 13, 3 gives 8,
            ' 4 gives 4, 5 gives 2, and anything else, including -1 when nothing is selected,
            ' gives 1.
            Select Case SerialPortCombo2A.SelectedIndex
                Case 0 To 2
                    speed = 13
                Case 3
                    speed = 8
                Case 4
                    speed = 4
                Case 5
                    speed = 2
                Case Else
                    speed = 1
            End Select
            ' Each combo's SelectedIndex goes into columns 3 to 8 and its text into columns 9 to
            ' 14, e.g. combo 1 writes columns 3 and 9 and combo 6 writes columns 8 and 14.
            ' TempscanDoing picks the row, so it must point at the unit selected in the grid.
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(3) =
                Me.SerialPortCombo1A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(9) = Me.SerialPortCombo1A.Text
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(4) =
                Me.SerialPortCombo2A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(10) = Me.SerialPortCombo2A.Text

            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(5) =
                Me.SerialPortCombo3A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(11) = Me.SerialPortCombo3A.Text

            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(6) =
                Me.SerialPortCombo4A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(12) = Me.SerialPortCombo4A.Text

            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(7) =
                Me.SerialPortCombo5A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(13) = Me.SerialPortCombo5A.Text

            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(8) =
                Me.SerialPortCombo6A.SelectedIndex
            DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing).Item(14) = Me.SerialPortCombo6A.Text
            ' The adapter update saves the edited row to the database before SetSerialPortA
            ' applies the settings.
            DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
            FRMmdi.SetSerialPortA()
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.SerialPortCombo1A_SelectedIndexChanged_1" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all six P combos and saves only the combo that changed. It writes to row
    ''' 1 of GenInfo and then asks FRMmdi to reapply the P port settings.
    ''' </summary>
    Private Sub SerialPortCombo1P_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles SerialPortCombo1P.SelectedIndexChanged, SerialPortCombo2P.SelectedIndexChanged, SerialPortCombo3P.SelectedIndexChanged, SerialPortCombo4P.SelectedIndexChanged, SerialPortCombo5P.SelectedIndexChanged, SerialPortCombo6P.SelectedIndexChanged
        Dim Which As Integer
        Dim ComboText As String = "Not Found"
        Dim Value As Integer
        Try
            If DoingLoad Then Exit Sub
            SPP.Close()
            ' The combo number is read from the 16th character of the sender's name, e.g.
            ' "SerialPortCombo3P" gives 3. This only works while the combo names keep that exact
            ' form.
            Which = Convert.ToInt16(Mid(sender.name, 16, 1))
            ' The command builder attaches itself to DaGenInfoA so the adapter has the update
            ' command that the Update call below needs.
            Dim cb As New OleDb.OleDbCommandBuilder(DaGenInfoA)

            Select Case Which
                Case 1
                    ComboText = Me.SerialPortCombo1P.Text
                    Value = Me.SerialPortCombo1P.SelectedIndex
                Case 2
                    ComboText = Me.SerialPortCombo2P.Text
                    Value = Me.SerialPortCombo2P.SelectedIndex
                Case 3
                    ComboText = Me.SerialPortCombo3P.Text
                    Value = Me.SerialPortCombo3P.SelectedIndex
                Case 4
                    ComboText = Me.SerialPortCombo4P.Text
                    Value = Me.SerialPortCombo4P.SelectedIndex
                Case 5
                    ComboText = Me.SerialPortCombo5P.Text
                    Value = Me.SerialPortCombo5P.SelectedIndex
                Case 6
                    ComboText = Me.SerialPortCombo6P.Text
                    Value = Me.SerialPortCombo6P.SelectedIndex
            End Select

            ' Which picks the columns: the index goes to column Which and the text to column Which
            ' + 10, e.g. combo 3 writes columns 3 and 13.
            DsGenInfoA.Tables("GenInfo").Rows(1).Item(Which) = Value
            DsGenInfoA.Tables("GenInfo").Rows(1).Item(Which + 10) = ComboText
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            FRMmdi.SetSerialPortP()
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.SerialPortCombo1P_SelectedIndexChanged_1" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the active scanner unit when the grid's focused row moves. It saves the choice,
    ''' points CurrentTempScanA at that unit's database file, and reloads the unit and its port
    ''' settings.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            If DoingLoad Then Exit Sub
            ' The status and history child forms are closed and then re-parented and docked, so
            ' they are rebuilt for the newly selected unit.
            FrmStatusRA.Close()
            FrmStatusRA.MdiParent = FRMmdi
            FrmStatusRA.Dock = DockStyle.Fill
            FRMHistory.Close()
            FRMHistory.MdiParent = FRMmdi
            FRMHistory.Dock = DockStyle.Fill
            TempScanChange = True
            TempscanDoing = GridView1.FocusedRowHandle
            ' Row 0, column 5 of GenInfo stores the focused row handle and is saved at once.
            DsGenInfoA.Tables("GenInfo").Rows(0).Item(5) = e.FocusedRowHandle
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
            TempscanDoing = GridView1.FocusedRowHandle
            ' The file name comes from the unit's ID in column 1, e.g. ID 7 gives "\t-7.accdb".
            ' This matches the file that AddTempScanA copies from ts.accdb.
            CurrentTempScanA = "\t-" & Convert.ToString(DsTempScanNamesA.Tables("TempScanNames").
                                          Rows(TempscanDoing).Item(1)) & ".accdb"
            FRMmdi.LoadTempScanA()
            ' DoingLoad is raised around SetSerialPortA so that any combo change events it causes
            ' are ignored by the combo handlers, which would otherwise write the settings straight
            ' back.
            DoingLoad = True
            FRMmdi.SetSerialPortA()
            DoingLoad = False
            ' TempScanIDdoing is the numeric form of the same column 1 ID, and Convert.ToInt16
            ' throws if the stored ID is not a number in Int16 range.
            TempScanIDdoing = Convert.ToInt16(DsTempScanNamesA.Tables("TempScanNames").Rows(TempscanDoing)(1))

            TempScanChange = False
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.GridView1_FocusedRowChanged" + vbCrLf + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a scanner unit. It checks that a name and an ID were entered, confirms with the user
    ''' and rejects a duplicate ID, then copies the ts.accdb template to a per-unit file, adds a row
    ''' for it, and refreshes the grid.
    ''' </summary>
    Private Sub AddTempScanA_Click(sender As Object, e As EventArgs) Handles AddTempScanA.Click
        Try
            Dim cnt As Integer = 0
            ' The command builder gives DaTempScanNamesA the insert command that the Update call
            ' below needs for the new row.
            Dim cb As New OleDb.OleDbCommandBuilder(DaTempScanNamesA)

            ' Each failed check clears the other text box before exiting, so the next attempt
            ' starts with both boxes empty.
            If TextTempScanNameA.Text = String.Empty Then
                XtraMessageBox.Show("There is no name associated" + vbCrLf +
                                    "with the new TempScan, this operation will cease.", "No Name", MessageBoxButtons.OK)
                TextTempScanIDA.Text = String.Empty
                Exit Sub
            End If
            If TextTempScanIDA.Text = String.Empty Then
                XtraMessageBox.Show("There is no ID number associated" + vbCrLf +
                                    "with the new TempScan, this operation will cease.", "No Number", MessageBoxButtons.OK)
                TextTempScanNameA.Text = String.Empty
                Exit Sub
            End If
            Dim Response As DialogResult = XtraMessageBox.Show("Are you sure, this will add a new" + vbCrLf +
                                                             "TempScan to the data base.", "Confirmation", MessageBoxButtons.YesNo)
            If Response = DialogResult.Yes Then
                Dim Dest As String
                Dim Source As String
                'See if new ID is already in the database
                If MaxRowsTempScanNamesA > 0 Then
                    ' Only the first MaxRowsTempScanNamesA rows are checked, so that count must
                    ' match the table. Rows whose ID is DBNull are skipped, because comparing them
                    ' would throw.
                    For cnt = 0 To MaxRowsTempScanNamesA - 1
                        If IsDBNull(DsTempScanNamesA.Tables("TempScanNames").Rows(cnt).Item(1)) Then
                        Else
                            If DsTempScanNamesA.Tables("TempScanNames").Rows(cnt).Item(1) = TextTempScanIDA.Text Then
                                XtraMessageBox.Show("There is already an ID number in the database with this number." + vbCrLf +
                                                    "The new added TepmScan must have a unique ID number." + vbCrLf +
                                                    "This operation will cease.", "Identical Number", MessageBoxButtons.OK)
                                TextTempScanIDA.Text = String.Empty
                                TextTempScanNameA.Text = String.Empty
                                Exit Sub
                            End If
                        End If
                    Next
                End If
                'all OK so address the database to add the new TempScan
                Source = CurDir() + "\ts.accdb"
                Dest = CurDir() + "\t-" + TextTempScanIDA.Text + ".accdb"
                ' FileCopy raises an error if the destination already exists, and the Catch block
                ' then reports it before any row has been added.
                FileCopy(Source, Dest)
                Dim NewRowss As DataRow = DsTempScanNamesA.Tables("TempScanNames").NewRow
                DsTempScanNamesA.Tables("TempScanNames").Rows.Add(NewRowss)
                ' MaxRowsTempScanNamesA is refreshed from the table after the Add, so index
                ' MaxRowsTempScanNamesA - 1 is the new row.
                MaxRowsTempScanNamesA = DsTempScanNamesA.Tables("TempScanNames").Rows.Count
                DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(1) = TextTempScanIDA.Text
                DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(2) = TextTempScanNameA.Text
                ' Columns 3 to 14 take their starting values from GenInfo row 2. These are the
                ' same columns the A combo handler writes, so the new unit starts with those
                ' default port settings.
                For cnt = 3 To 14
                    DsTempScanNamesA.Tables("TempScanNames").Rows(MaxRowsTempScanNamesA - 1).Item(cnt) =
                    DsGenInfoA.Tables("GenInfo").Rows(2).Item(cnt)
                Next
                DaTempScanNamesA.Update(DsTempScanNamesA, "TempScanNames")
                ' DoingLoad is held while the table is cleared, refilled and focused again, so
                ' GridView1_FocusedRowChanged exits instead of switching units during the reload.
                DoingLoad = True
                DsTempScanNamesA.Tables("TempScanNames").Clear()
                DaTempScanNamesA.Fill(DsTempScanNamesA, "TempScanNames")
                ' Focus goes back to TempscanDoing, the unit that was active before, so adding a
                ' unit does not select it.
                GridView1.FocusedRowHandle = TempscanDoing
                DoingLoad = False
                TextTempScanNameA.Text = String.Empty
                TextTempScanIDA.Text = String.Empty
            Else
                TextTempScanNameA.Text = String.Empty
                TextTempScanIDA.Text = String.Empty
            End If
        Catch ex As Exception
            XtraMessageBox.Show("FRMConnect.AddTempScanA.Click" + vbCrLf + ex.Message)
        End Try
    End Sub

End Class
