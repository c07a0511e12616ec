' Shows a live room status display on five DevExpress diagrams. Statusroomg walks every shape,
' turns its Tag into a room row index and calls DoThisRm, which writes that room's text into the
' shared RetString field; the shape's Content is then set from it. The text combines values from
' the setp tables with fixed-width fields read by position from datain.Text. Both methods report
' failure only by resetting StatusDelayCount. The other methods preview the diagram of the
' selected tab, lock or unlock shape editing together with the main form's ribbon groups, clear a
' flag column in the info table and mark the main form's status item as stopped.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraDiagram
Imports DevExpress.XtraDiagram.Extensions
Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each shape's Tag must start with three digits, and subtracting 101 gives a zero-based row
    ''' index, so a Tag starting "105" gives j = 4. Shapes whose index is 27 or more are left as
    ''' they are. The five loops are identical, one per diagram. One exception ends all remaining
    ''' updates, including those in later loops, and resets StatusDelayCount. For example, an item
    ''' that is not a DiagramShape or has no numeric Tag causes this.
    ''' </summary>
    Private Sub Statusroomg()

        Try


            Dim i As Integer
            Dim j As Integer

            For i = 0 To DiagramControl1.Items.Count - 1
                Dim shape As DiagramShape = TryCast(DiagramControl1.Items(i), DiagramShape)
                j = Convert.ToInt16(Mid(Convert.ToString(shape.Tag), 1, 3)) - 101

                ' An index below zero also passes this test, but DoThisRm then fails on the row
                ' lookup and the shape gets empty text.
                If j < 27 Then
                    ' DoThisRm fills the RetString field, so it must run before Content is read.
                    ' If it fails part way, the shape gets empty text.
                    DoThisRm(j)
                    shape.Content = RetString
                End If
            Next i


            For i = 0 To DiagramControl2.Items.Count - 1
                Dim shape As DiagramShape = TryCast(DiagramControl2.Items(i), DiagramShape)
                j = Convert.ToInt16(Mid(Convert.ToString(shape.Tag), 1, 3)) - 101

                If j < 27 Then
                    DoThisRm(j)
                    shape.Content = RetString
                End If
            Next i


            For i = 0 To DiagramControl3.Items.Count - 1
                Dim shape As DiagramShape = TryCast(DiagramControl3.Items(i), DiagramShape)
                j = Convert.ToInt16(Mid(Convert.ToString(shape.Tag), 1, 3)) - 101

                If j < 27 Then
                    DoThisRm(j)
                    shape.Content = RetString
                End If
            Next i


            For i = 0 To DiagramControl4.Items.Count - 1
                Dim shape As DiagramShape = TryCast(DiagramControl4.Items(i), DiagramShape)
                j = Convert.ToInt16(Mid(Convert.ToString(shape.Tag), 1, 3)) - 101

                If j < 27 Then
                    DoThisRm(j)
                    shape.Content = RetString
                End If
            Next i

            For i = 0 To DiagramControl5.Items.Count - 1
                Dim shape As DiagramShape = TryCast(DiagramControl5.Items(i), DiagramShape)
                j = Convert.ToInt16(Mid(Convert.ToString(shape.Tag), 1, 3)) - 101

                If j < 27 Then
                    DoThisRm(j)
                    shape.Content = RetString
                End If
            Next i


        Catch ex As Exception
            StatusDelayCount = 0
        End Try
    End Sub

    ''' <summary>
    ''' Builds the room's text in RetString in this order: a text from a setp column, the CTL
    ''' reading, up to three more channel readings, a Liq/Suc row, a Fan/Def row and an optional
    ''' ALARM. RmNum is the row in both setp tables and also selects the room's fields in
    ''' datain.Text. Each flag word uses a fixed five-character slot, padded with spaces when off,
    ''' so the rows stay aligned.
    ''' </summary>
    Private Sub DoThisRm(ByVal RmNum As Integer)

        Try

            Dim temp As Double
            Dim RAChoiceFan As Double
            Dim RAChoiceMax As Integer
            Dim RAChoiceMin As Integer
            Dim RAChoiceMin2 As Integer
            Dim RAChoiceCol As Integer

            ' If StatusRAChannelHeading is 0, the first line comes from column 25. Any other value
            ' uses column 24.
            If StatusRAChannelHeading = 0 Then
                RAChoiceCol = 25
            Else
                RAChoiceCol = 24
            End If

            RetString = Convert.ToString(DsSetp1A.Tables("setp").Rows(RmNum).Item(RAChoiceCol)) & vbCrLf

            ' Each room uses seven characters of datain.Text, starting at position 20 (Mid is
            ' one-based): six for the reading and one for the alarm flag. For RmNum 3, the reading
            ' is characters 41 to 46.
            RetString = RetString & "CTL "
            'Return value as temperture.
            temp = Convert.ToDouble(Mid(datain.Text, RmNum * 7 + 20, 6))

            ' The four listed negative codes are shown as short words. Any other value is divided
            ' by 10 and shown with one decimal, so "   235" becomes 23.5.
            Select Case temp
                Case -1000
                    RetString = RetString & "Not Con" & vbCrLf
                Case -1001
                    RetString = RetString & "Ovr Rge" & vbCrLf
                Case -1002
                    RetString = RetString & "No Sen" & vbCrLf
                Case -1004
                    RetString = RetString & "Ld Shd" & vbCrLf
                Case Else
                    RetString = RetString & Format(temp / 10, "#0.0") & vbCrLf
            End Select


            ' Every index passed by Statusroomg is below 27, so for those calls the channel,
            ' Liq/Suc and Fan/Def sections are always built.
            If RmNum < 100 Then
                'max3
                RAChoiceMax = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(RmNum).Item(26))

                ' Columns 26, 27 and 28 each name another channel to show. A value of 215 adds no
                ' line. Other values of 200 or more add "Press". A value below 200 reads that
                ' channel's six characters at channel × 7 + 20, so channel 30 reads characters 230
                ' to 235.
                If RAChoiceMax = 215 Then
                ElseIf RAChoiceMax > 199 Then
                    RetString = RetString & "Press" & vbCrLf
                Else
                    'Return value as temperture.
                    temp = Convert.ToDouble(Mid(datain.Text, RAChoiceMax * 7 + 20, 6))

                    Select Case temp
                        Case -1000
                            RetString = RetString & "Not Con" & vbCrLf
                        Case -1001
                            RetString = RetString & "Ovr Rge" & vbCrLf
                        Case -1002
                            RetString = RetString & "No Sen" & vbCrLf
                        Case -1004
                            RetString = RetString & "Ld Shd" & vbCrLf
                        Case Else
                            RetString = RetString & Format(temp / 10, "#0.0") & vbCrLf
                    End Select
                End If

                'min2
                RAChoiceMin = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(RmNum).Item(27))

                ' Same rules as the first channel, using column 27.
                If RAChoiceMin = 215 Then
                ElseIf RAChoiceMin > 199 Then
                    RetString = RetString & "Press" & vbCrLf
                Else
                    'Return value as temperture.
                    temp = Convert.ToDouble(Mid(datain.Text, RAChoiceMin * 7 + 20, 6))

                    Select Case temp
                        Case -1000
                            RetString = RetString & "Not Con" & vbCrLf
                        Case -1001
                            RetString = RetString & "Ovr Rge" & vbCrLf
                        Case -1002
                            RetString = RetString & "No Sen" & vbCrLf
                        Case -1004
                            RetString = RetString & "Ld Shd" & vbCrLf
                        Case Else
                            RetString = RetString & Format(temp / 10, "#0.0") & vbCrLf
                    End Select
                End If

                'min 1
                RAChoiceMin2 = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(RmNum).Item(28))

                ' Same rules again, using column 28.
                If RAChoiceMin2 = 215 Then
                ElseIf RAChoiceMin2 > 199 Then
                    RetString = RetString & "Press" & vbCrLf
                Else
                    'Return value as temperture.
                    temp = Convert.ToDouble(Mid(datain.Text, RAChoiceMin2 * 7 + 20, 6))

                    Select Case temp
                        Case -1000
                            RetString = RetString & "Not Con" & vbCrLf
                        Case -1001
                            RetString = RetString & "Ovr Rge" & vbCrLf
                        Case -1002
                            RetString = RetString & "No Sen" & vbCrLf
                        Case -1004
                            RetString = RetString & "Ld Shd" & vbCrLf
                        Case Else
                            RetString = RetString & Format(temp / 10, "#0.0") & vbCrLf
                    End Select
                End If

                'Liq
                temp = Convert.ToDouble(Mid(datain.Text, RmNum * 4 + 1420, 1))

                ' The Liq digit just read and the Suc, Fan and Def digits below come from a second
                ' block of four characters per room, starting at 1420: Liq at +0, Fan at +1, Def
                ' at +2 and Suc at +3. For RmNum 2 that block is characters 1428 to 1431. A digit
                ' of 1 shows the word. A character that is not a number makes the conversion
                ' throw, and the whole text is cleared.
                RAChoiceFan = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(RmNum).Item(61))

                If RAChoiceFan = 0 Or RAChoiceFan = 7 Then
                    If temp = 1 Then
                        RetString = RetString & "Liq  "
                    Else
                        RetString = RetString & "     "
                    End If
                Else
                    If temp = 1 Then
                        RetString = RetString & "Liq  "
                    Else
                        RetString = RetString & "     "
                    End If
                End If


                'Suc
                temp = Convert.ToDouble(Mid(datain.Text, RmNum * 4 + 1423, 1))

                ' Suc ends the first flag row with a line break, so it appears next to Liq even
                ' though its digit is last in the room's block.
                If temp = 1 Then
                    RetString = RetString & "Suc  " & vbCrLf
                Else
                    RetString = RetString & "     " & vbCrLf
                End If

                'Fan
                temp = Convert.ToDouble(Mid(datain.Text, RmNum * 4 + 1421, 1))

                If temp = 1 Then
                    RetString = RetString & "Fan  "
                Else
                    RetString = RetString & "     "
                End If

                'Def
                temp = Convert.ToDouble(Mid(datain.Text, RmNum * 4 + 1422, 1))

                ' Def ends the second flag row, next to Fan.
                If temp = 1 Then
                    RetString = RetString & "Def  " & vbCrLf
                Else
                    RetString = RetString & "     " & vbCrLf
                End If
            End If

            ' The alarm digit is the seventh character of the room's seven-character block, right
            ' after its reading; for RmNum 0 that is character 26. ALARM is added without a line
            ' break at the end.
            temp = Convert.ToDouble(Mid(datain.Text, RmNum * 7 + 26, 1))

            If temp = 1 Then
                RetString = RetString & "ALARM"
            End If

        Catch ex As Exception
            ' RetString is cleared, so the caller shows empty text rather than a partial status.
            RetString = String.Empty
            StatusDelayCount = 0
        End Try

    End Sub

    ''' <summary>
    ''' Sets column 7 to False in the first 200 rows of the info table, saves them through DaInfoA,
    ''' then refreshes the grid and the room display. The table must have at least 200 rows. With
    ''' fewer, the loop throws, the rows already changed stay changed in memory, nothing is saved
    ''' and the error is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Try


            Dim i As Integer

            For i = 0 To 199
                DsInfoA.Tables("info").Rows(i)(7) = False
            Next i
            ' Update writes the changed rows back through the adapter. The grid refresh and
            ' Display_Rooms run after it, so both show the stored values.
            DaInfoA.Update(DsInfoA, "info")
            GridView1.RefreshData()
            Display_Rooms()

        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton1_Click" & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The timer is disabled first, so each start of Status_Stopped gives exactly one tick. That
    ''' tick sets the main form's status item to Stopped, with the daily background colour and black
    ''' text.
    ''' </summary>
    Private Sub Status_Stopped_Tick(sender As System.Object, e As System.EventArgs) Handles Status_Stopped.Tick
        Status_Stopped.Enabled = False
        FRMmdi.BarEditItem11Edit.Appearance.BackColor = ColourDaily1
        FRMmdi.BarEditItem11Edit.Appearance.ForeColor = BlackColor
        FRMmdi.BarEditItem11.EditValue = "Stopped"
    End Sub

    ''' <summary>
    ''' Shows the diagram print preview for the diagram on the selected tab. The page's TabIndex
    ''' picks the diagram, not its position in the page list, so the pages must keep TabIndex values
    ''' 0 to 4. Any other value does nothing.
    ''' </summary>
    Public Sub QuickPrint()
        Try

            Select Case XtraTabControl1.SelectedTabPage.TabIndex
                Case 0
                    DiagramControl1.ShowPrintPreviewDiagram()

                Case 1
                    DiagramControl2.ShowPrintPreviewDiagram()

                Case 2
                    DiagramControl3.ShowPrintPreviewDiagram()

                Case 3
                    DiagramControl4.ShowPrintPreviewDiagram()

                Case 4
                    DiagramControl5.ShowPrintPreviewDiagram()

            End Select

        Catch ex As Exception
            XtraMessageBox.Show("QuickPrint" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same tab-to-diagram mapping as QuickPrint but calls the control's general
    ''' ShowPrintPreview.
    ''' </summary>
    Public Sub PreviewPrint()
        Try

            Select Case XtraTabControl1.SelectedTabPage.TabIndex
                Case 0
                    DiagramControl1.ShowPrintPreview()

                Case 1
                    DiagramControl2.ShowPrintPreview()

                Case 2
                    DiagramControl3.ShowPrintPreview()

                Case 3
                    DiagramControl4.ShowPrintPreview()

                Case 4
                    DiagramControl5.ShowPrintPreview()

            End Select

        Catch ex As Exception
            XtraMessageBox.Show("PreviewPrint" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' PanelsRoomStatus holds the lock state shared with UnLockPanels, and a repeated call only
    ''' shows a message. Locking disables ribbon groups 57, 60, 61 and 62 and BarButtonItemA143, and
    ''' enables groups 56 and 36. It also clears nine editing permissions on every item of all five
    ''' diagrams. UnLockPanels reverses each of these settings.
    ''' </summary>
    Public Sub LockPanels()
        Try
            If PanelsRoomStatus = True Then
                XtraMessageBox.Show("The panels are already locked.", "Locked", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' The flag is set before the ribbon and shape changes. If one of those throws, the
            ' form still counts as locked and another LockPanels call is refused.
            PanelsRoomStatus = True

            FRMmdi.RibbonPageGroup57.Enabled = False
            FRMmdi.RibbonPageGroup60.Enabled = False
            FRMmdi.RibbonPageGroup61.Enabled = False
            FRMmdi.BarButtonItemA143.Enabled = False
            FRMmdi.RibbonPageGroup56.Enabled = True
            FRMmdi.RibbonPageGroup62.Enabled = False
            FRMmdi.RibbonPageGroup36.Enabled = True
            ' CanSelect is cleared along with the other permissions, so locked items cannot be
            ' selected as well as not edited.
            For Each shape In DiagramControl1.Items
                shape.CanMove = False
                shape.CanDelete = False
                shape.CanCopy = False
                shape.CanEdit = False
                shape.CanResize = False
                shape.CanRotate = False
                shape.CanSelect = False
                shape.CanAttachConnectorBeginPoint = False
                shape.CanAttachConnectorEndPoint = False
            Next
            For Each shape In DiagramControl2.Items
                shape.CanMove = False
                shape.CanDelete = False
                shape.CanCopy = False
                shape.CanEdit = False
                shape.CanResize = False
                shape.CanRotate = False
                shape.CanSelect = False
                shape.CanAttachConnectorBeginPoint = False
                shape.CanAttachConnectorEndPoint = False
            Next
            For Each shape In DiagramControl3.Items
                shape.CanMove = False
                shape.CanDelete = False
                shape.CanCopy = False
                shape.CanEdit = False
                shape.CanResize = False
                shape.CanRotate = False
                shape.CanSelect = False
                shape.CanAttachConnectorBeginPoint = False
                shape.CanAttachConnectorEndPoint = False
            Next
            For Each shape In DiagramControl4.Items
                shape.CanMove = False
                shape.CanDelete = False
                shape.CanCopy = False
                shape.CanEdit = False
                shape.CanResize = False
                shape.CanRotate = False
                shape.CanSelect = False
                shape.CanAttachConnectorBeginPoint = False
                shape.CanAttachConnectorEndPoint = False
            Next

            For Each shape In DiagramControl5.Items
                shape.CanMove = False
                shape.CanDelete = False   ' Disables the Delete operation for this object.
                shape.CanCopy = False
                shape.CanEdit = False   ' Disables the Editintg operation for this object.
                shape.CanResize = False   ' Disables the Resizing operation for this object.
                shape.CanRotate = False
                shape.CanSelect = False   ' Disables the Selection operation for this object.
                shape.CanAttachConnectorBeginPoint = False   ' Disallows to connect the beginning of a connection to the shape.
                shape.CanAttachConnectorEndPoint = False   ' Disallows to connect the end of a connection to the shape.
            Next

        Catch ex As Exception
            XtraMessageBox.Show("LockPanels" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reverses LockPanels. Any ribbon group or permission changed there must also be restored
    ''' here, or the locked and unlocked states no longer match.
    ''' </summary>
    Public Sub UnLockPanels()
        Try
            If PanelsRoomStatus = False Then
                XtraMessageBox.Show("The panels are already unlocked.", "UnLocked", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' As in LockPanels, the flag changes before the restore steps run.
            PanelsRoomStatus = False

            FRMmdi.RibbonPageGroup57.Enabled = True
            FRMmdi.RibbonPageGroup60.Enabled = True
            FRMmdi.RibbonPageGroup61.Enabled = True
            FRMmdi.BarButtonItemA143.Enabled = True
            FRMmdi.RibbonPageGroup56.Enabled = False
            FRMmdi.RibbonPageGroup62.Enabled = True
            FRMmdi.RibbonPageGroup36.Enabled = False
            For Each shape In DiagramControl1.Items
                shape.CanMove = True
                shape.CanDelete = True
                shape.CanCopy = True
                shape.CanEdit = True
                shape.CanResize = True
                shape.CanRotate = True
                shape.CanSelect = True
                shape.CanAttachConnectorBeginPoint = True
                shape.CanAttachConnectorEndPoint = True
            Next
            For Each shape In DiagramControl2.Items
                shape.CanMove = True
                shape.CanDelete = True
                shape.CanCopy = True
                shape.CanEdit = True
                shape.CanResize = True
                shape.CanRotate = True
                shape.CanSelect = True
                shape.CanAttachConnectorBeginPoint = True
                shape.CanAttachConnectorEndPoint = True
            Next
            For Each shape In DiagramControl3.Items
                shape.CanMove = True
                shape.CanDelete = True
                shape.CanCopy = True
                shape.CanEdit = True
                shape.CanResize = True
                shape.CanRotate = True
                shape.CanSelect = True
                shape.CanAttachConnectorBeginPoint = True
                shape.CanAttachConnectorEndPoint = True
            Next
            For Each shape In DiagramControl4.Items
                shape.CanMove = True
                shape.CanDelete = True
                shape.CanCopy = True
                shape.CanEdit = True
                shape.CanResize = True
                shape.CanRotate = True
                shape.CanSelect = True
                shape.CanAttachConnectorBeginPoint = True
                shape.CanAttachConnectorEndPoint = True
            Next

            For Each shape In DiagramControl5.Items
                shape.CanMove = True
                shape.CanDelete = True
                shape.CanCopy = True
                shape.CanEdit = True
                shape.CanResize = True
                shape.CanRotate = True
                shape.CanSelect = True
                shape.CanAttachConnectorBeginPoint = True
                shape.CanAttachConnectorEndPoint = True
            Next

        Catch ex As Exception
            XtraMessageBox.Show("UnLockPanels" & vbCrLf & ex.Message)
        End Try

    End Sub


End Class
