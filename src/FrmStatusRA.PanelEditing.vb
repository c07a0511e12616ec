' Manages the five room-panel diagrams on the status form. A one-shot timer locks every diagram
' item and hides the grids. Right-clicking a shape loads its look and tag into FrmPanel, and a
' later selection change writes FrmPanel's values back onto the selected shape and saves that
' diagram. The right-click handler sets DiagramRightClick and DiagramRightClickNumber; the
' selection handler and DeletePanel then read them to find the target diagram. Each diagram is
' saved as an XML file in the current directory, named DiagramN- followed by TempScanIDdoing.
' Hovering any of the twenty group boxes while CheckEdit1 is on shows a status popup for that
' group.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraDiagram

Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Locks every shape in all five diagrams against moving, editing, selecting and connector
    ''' attachment, and hides their grids. It then puts the standard status view in front of the
    ''' graphic one and triggers the A100 bar button on FRMmdi.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            ' Disabling the timer first makes this a one-shot tick; if a later step throws, the
            ' timer stays off and the error message appears only once.
            Timer1.Enabled = False

            ' Only the items present at this moment are locked; shapes added later keep their own
            ' permissions.
            For Each item As DiagramItem In DiagramControl1.Items
                item.CanMove = False
                item.CanDelete = False
                item.CanCopy = False
                item.CanEdit = False
                item.CanResize = False
                item.CanRotate = False
                item.CanSelect = False
                item.CanAttachConnectorBeginPoint = False
                item.CanAttachConnectorEndPoint = False
            Next

            For Each item As DiagramItem In DiagramControl2.Items
                item.CanMove = False
                item.CanDelete = False
                item.CanCopy = False
                item.CanEdit = False
                item.CanResize = False
                item.CanRotate = False
                item.CanSelect = False
                item.CanAttachConnectorBeginPoint = False
                item.CanAttachConnectorEndPoint = False
            Next

            For Each item As DiagramItem In DiagramControl3.Items
                item.CanMove = False
                item.CanDelete = False
                item.CanCopy = False
                item.CanEdit = False
                item.CanResize = False
                item.CanRotate = False
                item.CanSelect = False
                item.CanAttachConnectorBeginPoint = False
                item.CanAttachConnectorEndPoint = False
            Next

            For Each item As DiagramItem In DiagramControl4.Items
                item.CanMove = False
                item.CanDelete = False
                item.CanCopy = False
                item.CanEdit = False
                item.CanResize = False
                item.CanRotate = False
                item.CanSelect = False
                item.CanAttachConnectorBeginPoint = False
                item.CanAttachConnectorEndPoint = False
            Next

            For Each item As DiagramItem In DiagramControl5.Items
                item.CanMove = False
                item.CanDelete = False
                item.CanCopy = False
                item.CanEdit = False
                item.CanResize = False
                item.CanRotate = False
                item.CanSelect = False
                item.CanAttachConnectorBeginPoint = False
                item.CanAttachConnectorEndPoint = False
            Next

            DiagramControl1.OptionsView.ShowGrid = False
            DiagramControl2.OptionsView.ShowGrid = False
            DiagramControl3.OptionsView.ShowGrid = False
            DiagramControl4.OptionsView.ShowGrid = False
            DiagramControl5.OptionsView.ShowGrid = False

            StatusRoomStandardA.BringToFront()
            StatusRoomGraphicA.SendToBack()

            ' PerformClick runs the button's click handling on FRMmdi as if the user had pressed
            ' it.
            FRMmdi.BarButtonItemA100.PerformClick()

        Catch ex As Exception

            ' Handlers in this form report a failure in a message box headed with the handler's
            ' name instead of rethrowing.
            XtraMessageBox.Show("Timer1_Tick" & vbCrLf & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Writes all five diagrams to the current directory, one file per tab; for example, scan id 42
    ''' saves the third diagram as Diagram3-42.xml. The selection handler overwrites these same
    ''' names after an edit. If one save throws, the saves after it are skipped.
    ''' </summary>
    Public Sub SavePanels()

        Try

            DiagramControl1.SaveDocument(CurDir() & "\Diagram1-" & Convert.ToString(TempScanIDdoing) & ".xml")
            DiagramControl2.SaveDocument(CurDir() & "\Diagram2-" & Convert.ToString(TempScanIDdoing) & ".xml")
            DiagramControl3.SaveDocument(CurDir() & "\Diagram3-" & Convert.ToString(TempScanIDdoing) & ".xml")
            DiagramControl4.SaveDocument(CurDir() & "\Diagram4-" & Convert.ToString(TempScanIDdoing) & ".xml")
            DiagramControl5.SaveDocument(CurDir() & "\Diagram5-" & Convert.ToString(TempScanIDdoing) & ".xml")

        Catch ex As Exception

            XtraMessageBox.Show("SavePanels" & vbCrLf & ex.Message)

        End Try

    End Sub

    Public Sub PlacePanel()

        Try

            ' Blocks until FrmPanel is closed.
            FrmPanel.ShowDialog()

        Catch ex As Exception

            XtraMessageBox.Show("PlacePanel" & vbCrLf & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' On a right-click over a shape in the current tab's diagram, fills FrmPanel with that shape's
    ''' colours, font, text and tag fields, arms the write-back flags, and opens the dialog modally.
    ''' </summary>
    Private Sub DiagramControl_MouseDown(sender As Object, e As MouseEventArgs) Handles DiagramControl1.MouseDown, DiagramControl2.MouseDown, DiagramControl3.MouseDown, DiagramControl4.MouseDown, DiagramControl5.MouseDown

        Try

            ' This placeholder is replaced by the tab's diagram; if TabIndex falls outside 0 to 4,
            ' the new unattached control stays in use.
            Dim DiagramControl As New DiagramControl

            ' The diagram is chosen by the page's TabIndex property, so each tab page's TabIndex
            ' must match its diagram's position, 0 for DiagramControl1 through 4 for
            ' DiagramControl5.
            Select Case XtraTabControl1.SelectedTabPage.TabIndex
                Case 0
                    DiagramControl = DiagramControl1
                Case 1
                    DiagramControl = DiagramControl2
                Case 2
                    DiagramControl = DiagramControl3
                Case 3
                    DiagramControl = DiagramControl4
                Case 4
                    DiagramControl = DiagramControl5
            End Select

            ' Only shapes count; any hit that is not a DiagramShape yields Nothing and the click
            ' is ignored.
            Dim MouseDowmItem As DiagramShape = TryCast(DiagramControl.CalcHitItem(e.Location), DiagramShape)

            If MouseDowmItem IsNot Nothing Then

                If e.Button = Windows.Forms.MouseButtons.Right Then

                    ' When PanelsRoomStatus is True the panels are locked, and the edit is refused
                    ' with a message.
                    If PanelsRoomStatus = True Then

                        XtraMessageBox.Show("The panels are locked.", "Locked", MessageBoxButtons.OK)

                    Else

                        ' StopPanelRadio2 stays raised while the modal dialog is open and is
                        ' lowered after it returns.
                        StopPanelRadio2 = True

                        FrmPanel.LabelControl6.Text = "Room Number"
                        FrmPanel.ColorPickEdit1.Color = MouseDowmItem.Appearance.BackColor
                        FrmPanel.ColorPickEdit2.Color = MouseDowmItem.Appearance.BorderColor
                        FrmPanel.ColorPickEdit3.Color = MouseDowmItem.Appearance.ForeColor
                        FrmPanel.ComboBoxEdit1.EditValue = MouseDowmItem.Appearance.Font.Size
                        FrmPanel.MemoEdit1.Text = MouseDowmItem.Content
                        FrmPanel.SpinEdit1.Value = MouseDowmItem.Appearance.BorderSize

                        ' Only an exact Bold delta ticks the box; Bold combined with another style
                        ' reads as unticked.
                        If MouseDowmItem.Appearance.FontStyleDelta = FontStyle.Bold Then
                            FrmPanel.CheckEdit1.Checked = True
                        Else
                            FrmPanel.CheckEdit1.Checked = False
                        End If

                        ' The tag's first three characters hold 100 plus a room number for room
                        ' panels, or a larger code such as 300 for free-text panels. For tag
                        ' 1050007, 105 - 100 = 5, which is below 101, so the dialog opens in room
                        ' mode with room 5 and the text locked. For tag 3000007 the result is 200,
                        ' so it opens in text mode.
                        If Convert.ToInt16(Mid(Convert.ToString(MouseDowmItem.Tag), 1, 3)) - 100 < 101 Then
                            FrmPanel.SpinEdit2.Visible = True
                            FrmPanel.LabelControl6.Visible = True
                            FrmPanel.SpinEdit2.Value = Convert.ToInt16(Mid(Convert.ToString(MouseDowmItem.Tag), 1, 3)) - 100
                            FrmPanel.RadioGroup1.SelectedIndex = 0
                            FrmPanel.MemoEdit1.Enabled = False
                            FrmPanel.MemoEdit1.Text = MouseDowmItem.Content
                        Else
                            FrmPanel.SpinEdit2.Visible = False
                            FrmPanel.LabelControl6.Visible = False
                            FrmPanel.RadioGroup1.SelectedIndex = 1
                            FrmPanel.MemoEdit1.Enabled = True
                            FrmPanel.MemoEdit1.Text = MouseDowmItem.Content
                        End If

                        ' Arms the write-back in the selection handler and records which diagram
                        ' to act on (tab index + 1, giving 1 to 5); DeletePanel also reads this
                        ' number.
                        DiagramRightClick = True
                        DiagramRightClickNumber = XtraTabControl1.SelectedTabPage.TabIndex + 1
                        ' Tag characters 5 to 7 are the item number; for 1050007 that is 007,
                        ' shown as 7.
                        ItemRightClickName = Convert.ToInt16(Mid(Convert.ToString(MouseDowmItem.Tag), 5, 3))
                        FrmPanel.TextEdit1.Text = Convert.ToString(ItemRightClickName)
                        ' Blocks until FrmPanel closes; the selection handler closes it after
                        ' applying the edits.
                        FrmPanel.ShowDialog()
                        FrmPanel.RadioGroup1.Refresh()
                        StopPanelRadio2 = False

                    End If

                End If

            End If

        Catch ex As Exception

            XtraMessageBox.Show("DiagramControl_MouseDown" & vbCrLf & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Applies FrmPanel's settings to the primary selected shape of the diagram recorded at
    ''' right-click, then saves that diagram; does nothing unless the right-click handler has set
    ''' DiagramRightClick.
    ''' </summary>
    Private Sub diagramControl1_SelectionChanged(sender As Object, e As DiagramSelectionChangedEventArgs) Handles DiagramControl1.SelectionChanged, DiagramControl2.SelectionChanged, DiagramControl3.SelectionChanged, DiagramControl4.SelectionChanged, DiagramControl5.SelectionChanged

        Try

            If DiagramRightClick Then

                Dim doc As String = ""
                Dim diagramcontrol As New DiagramControl

                Select Case DiagramRightClickNumber
                    Case 1
                        doc = "\Diagram1-"
                        diagramcontrol = DiagramControl1
                    Case 2
                        doc = "\Diagram2-"
                        diagramcontrol = DiagramControl2
                    Case 3
                        doc = "\Diagram3-"
                        diagramcontrol = DiagramControl3
                    Case 4
                        doc = "\Diagram4-"
                        diagramcontrol = DiagramControl4
                    Case 5
                        doc = "\Diagram5-"
                        diagramcontrol = DiagramControl5
                End Select

                ' The shape edited is the primary selection rather than the right-clicked shape,
                ' so the target must be selected when this event fires.
                Dim MouseSelectedItem As DiagramShape = TryCast(diagramcontrol.PrimarySelection, DiagramShape)

                If MouseSelectedItem IsNot Nothing Then

                    Dim pin As String = ""

                    MouseSelectedItem.Appearance.BackColor = FrmPanel.ColorPickEdit1.Color
                    MouseSelectedItem.Appearance.BorderColor = FrmPanel.ColorPickEdit2.Color
                    MouseSelectedItem.Appearance.ForeColor = FrmPanel.ColorPickEdit3.Color
                    ' SpinEdit1's text must parse as a whole Int16; otherwise the conversion
                    ' throws, leaving the colours already changed but nothing saved.
                    MouseSelectedItem.Appearance.BorderSize = Convert.ToInt16(FrmPanel.SpinEdit1.Text)

                    ' The combo text is parsed as a double and then rounded, so 10.4 gives 10 and
                    ' 11.6 gives 12. Any result outside 8 to 12 falls back to 9 points, and every
                    ' branch replaces the shape's typeface with Arial.
                    Select Case Convert.ToInt16(Convert.ToDouble(FrmPanel.ComboBoxEdit1.Text))
                        Case 8
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 8)
                        Case 9
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 9)
                        Case 10
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 10)
                        Case 11
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 11)
                        Case 12
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 12)
                        Case Else
                            MouseSelectedItem.Appearance.Font = New Drawing.Font("Arial", 9)
                    End Select

                    MouseSelectedItem.Content = FrmPanel.MemoEdit1.Text

                    If FrmPanel.CheckEdit1.CheckState = CheckState.Checked Then
                        MouseSelectedItem.Appearance.FontStyleDelta = FontStyle.Bold
                    Else
                        MouseSelectedItem.Appearance.FontStyleDelta = FontStyle.Regular
                    End If

                    ' Keeps the four tag characters after the three-character prefix, for example
                    ' 0007 from 1050007.
                    pin = (Mid(Convert.ToString(MouseSelectedItem.Tag), 4, 4))

                    ' Radio index 0 (room mode) stores 100 plus the room number, so room 12 gives
                    ' 112. Any other choice stores 300, which the right-click test later reads as
                    ' text mode because 300 - 100 is not below 101.
                    If Convert.ToInt16(FrmPanel.RadioGroup1.EditValue) = 0 Then
                        MouseSelectedItem.Tag = Convert.ToString(Convert.ToInt16(FrmPanel.SpinEdit2.Value) + 100)
                    Else
                        MouseSelectedItem.Tag = "300"
                    End If

                    ' Appending the kept characters puts the item number back at positions 5 to 7;
                    ' for example, 112 and 0007 give 1120007.
                    MouseSelectedItem.Tag = MouseSelectedItem.Tag & pin

                    ' The flag is cleared before ClearSelection, so if that call raises
                    ' SelectionChanged, this handler passes straight through without reapplying
                    ' the edits.
                    DiagramRightClick = False
                    FrmPanel.Close()
                    diagramcontrol.ClearSelection()
                    ' Only the edited diagram is written, under the same file name SavePanels uses
                    ' for it.
                    diagramcontrol.SaveDocument(CurDir() & doc & Convert.ToString(TempScanIDdoing) & ".xml")

                End If

            End If

        Catch ex As Exception

            XtraMessageBox.Show("diagramControl1_SelectionChanged" & vbCrLf & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected items of the diagram recorded by DiagramRightClickNumber, which may
    ''' differ from the tab now shown. A number outside 1 to 5 leaves the unattached placeholder in
    ''' use.
    ''' </summary>
    Public Sub DeletePanel()

        Try

            Dim DiagramControl As New DiagramControl

            Select Case DiagramRightClickNumber
                Case 1
                    DiagramControl = DiagramControl1
                Case 2
                    DiagramControl = DiagramControl2
                Case 3
                    DiagramControl = DiagramControl3
                Case 4
                    DiagramControl = DiagramControl4
                Case 5
                    DiagramControl = DiagramControl5
            End Select

            DiagramControl.DeleteSelectedItems()

        Catch ex As Exception

            XtraMessageBox.Show("DeletePanel" & vbCrLf & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the room-status popup for the hovered group box while CheckEdit1 is on; leaving any of
    ''' the same twenty boxes hides it.
    ''' </summary>
    Private Sub GroupControl1_MouseEnter(sender As Object, e As EventArgs) Handles GroupControl02.MouseEnter, GroupControl03.MouseEnter, GroupControl04.MouseEnter, GroupControl05.MouseEnter, GroupControl06.MouseEnter, GroupControl07.MouseEnter, GroupControl08.MouseEnter, GroupControl09.MouseEnter, GroupControl10.MouseEnter, GroupControl11.MouseEnter, GroupControl12.MouseEnter, GroupControl13.MouseEnter, GroupControl14.MouseEnter, GroupControl15.MouseEnter, GroupControl16.MouseEnter, GroupControl17.MouseEnter, GroupControl18.MouseEnter, GroupControl19.MouseEnter, GroupControl20.MouseEnter, GroupControl01.MouseEnter

        Try

            ' When CheckEdit1 is off the popup is disabled, and only the Else branch does any
            ' work.
            If CheckEdit1.EditValue = False Then

            Else

                ' Characters 13 and 14 of the control name are the two-digit group number, because
                ' GroupControl is twelve characters long; GroupControl07 gives 07. The sender is
                ' late-bound, so it must expose a name property.
                GroupNum = Mid(sender.name, 13, 2)

                DoPopup()
                PopupStatusRoom.Show()
                PopupStatusRoom.BringToFront()

            End If

        Catch ex As Exception

            XtraMessageBox.Show("GroupControl1" & vbCrLf & ex.Message)

        End Try

    End Sub

    Private Sub GroupControl1_MouseLeave(sender As Object, e As EventArgs) Handles GroupControl02.MouseLeave, GroupControl03.MouseLeave, GroupControl04.MouseLeave, GroupControl05.MouseLeave, GroupControl06.MouseLeave, GroupControl07.MouseLeave, GroupControl08.MouseLeave, GroupControl09.MouseLeave, GroupControl10.MouseLeave, GroupControl11.MouseLeave, GroupControl12.MouseLeave, GroupControl13.MouseLeave, GroupControl14.MouseLeave, GroupControl15.MouseLeave, GroupControl16.MouseLeave, GroupControl17.MouseLeave, GroupControl18.MouseLeave, GroupControl19.MouseLeave, GroupControl20.MouseLeave, GroupControl01.MouseLeave
        ' Hides the popup in every case, even when CheckEdit1 is off and the popup was never
        ' shown.
        PopupStatusRoom.Hide()
    End Sub


End Class
