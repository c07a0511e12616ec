' A form for composing the text, colours, border and font of a panel shape, which it then adds to
' a diagram on FrmStatusRA or FrmStatusCA. On load it reads the shared flags DiagramRightClick,
' RibbonPageOpen and DonePanelSetup. Page 6 selects room mode and page 8 selects
' compressor/condenser mode, and the memo is prefilled for the chosen mode. The radio groups and
' SpinEdit2 regenerate the memo whenever they change. In compressor/condenser mode they call
' GetCompStr or GetCondStr, which build text from one row of the DsSetp3A "setp" table into
' RetStr; the caller then copies RetStr into MemoEdit1. SimpleButton1 builds a DiagramShape from
' the controls, tags it, and adds it to the diagram on the selected tab. It then rewrites the tags
' of every item on that diagram and closes the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraDiagram

Public Class FrmPanel
    ''' <summary>
    ''' s1 holds the "Rm n" heading line that the load, radio and spin handlers rebuild from
    ''' SpinEdit2 before joining it to the fixed placeholder lines.
    ''' </summary>
    Dim s1 As String = "", i As Integer = 0
    ''' <summary>
    ''' Output buffer of GetCompStr and GetCondStr, read by the caller right after each call. It is
    ''' not cleared first, so if a lookup throws before assigning it, the caller copies the previous
    ''' panel's text into the memo.
    ''' </summary>
    Private RetStr As String = ""

    Private Sub FrmPanel_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Opens the form at the cursor, so it appears next to where the user clicked.
        DesktopLocation = MousePosition
        ' When DiagramRightClick is true, none of the setup below runs and the controls keep their
        ' designer values.
        If DiagramRightClick = False Then
            ' Room mode. With SpinEdit2 at 5 the memo starts "Rm 5", followed by four "????" lines
            ' and the LIQ/SUC, FAN/DEF and ALM lines.
            If RibbonPageOpen = 6 Then
                s1 = "Rm " & Convert.ToString(SpinEdit2.EditValue)
                MemoEdit1.EditValue = s1 & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "LIQ  SUC" & ControlChars.NewLine & "FAN  DEF" & ControlChars.NewLine & "ALM"
                LabelControl6.Text = "Room Number"
                ' Room numbers are limited to 100, so the room tag built in SimpleButton1_Click
                ' (number + 100) stays at three digits, at most 200.
                SpinEdit2.Properties.MaxValue = 100
                LabelControl7.Text = "Place the Text that" & ControlChars.NewLine & "will be displayed" & ControlChars.NewLine & "in the panel if Not" & ControlChars.NewLine & "a room." & ControlChars.NewLine & ControlChars.NewLine & "If Room Is" & ControlChars.NewLine & "selected Then" & ControlChars.NewLine & "this box Is locked"
            ElseIf RibbonPageOpen = 8 Then
                LabelControl6.Text = "Compressor Number"
                SpinEdit2.Properties.MaxValue = 27
                ' Setting Value can itself raise SpinEdit2_EditValueChanged; the explicit lookup
                ' that follows ensures the memo ends up holding compressor 1's text either way.
                SpinEdit2.Value = 1
                ' chan is always SpinEdit2's value minus one, so 0 selects the first row of the
                ' setp table, matching the spin value of 1.
                chan = 0
                GetCompStr(chan)
                MemoEdit1.EditValue = RetStr
                LabelControl7.Text = "Place the Text that" & ControlChars.NewLine & "will be displayed" & ControlChars.NewLine & "in the panel if Not" & ControlChars.NewLine & "a Comp/Cond." & ControlChars.NewLine & ControlChars.NewLine & "If Comp/Cond Is" & ControlChars.NewLine & "selected Then" & ControlChars.NewLine & "this box Is locked"
            End If
            ' The memo is locked while its text is generated; only the free-text choices in
            ' RadioGroup1 or RadioGroup2 unlock it.
            MemoEdit1.Enabled = False
            SpinEdit2.Visible = True
            LabelControl6.Visible = True
            ' The default colours and a border size of 2 are applied only while DonePanelSetup is
            ' false. The flag is then set, so later loads skip this block.
            If DonePanelSetup = False Then
                ColorPickEdit1.Color = Color.MintCream
                ColorPickEdit2.Color = Color.SpringGreen
                ColorPickEdit3.Color = Color.Green
                SpinEdit1.EditValue = 2
                DonePanelSetup = True
            End If
        End If
    End Sub


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Clearing DiagramRightClick on cancel lets the next load run the setup branch again.
        DiagramRightClick = False
        Me.Close()
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        Try
            ' While StopPanelRadio2 is true this handler does nothing, so the memo and spin
            ' controls are left as they are.
            If StopPanelRadio2 = False Then
                ' Value 0 restores the generated room template and shows the number spinner. Value
                ' 1 switches to free text: it empties and unlocks the memo and hides the spinner.
                Select Case RadioGroup1.EditValue
                    Case 0
                        MemoEdit1.Enabled = False
                        s1 = "Rm " & Convert.ToString(SpinEdit2.EditValue)
                        MemoEdit1.EditValue = s1 & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "LIQ  SUC" & ControlChars.NewLine & "FAN  DEF" & ControlChars.NewLine & "ALM"
                        SpinEdit2.Visible = True
                        LabelControl6.Visible = True
                    Case 1
                        MemoEdit1.Enabled = True
                        MemoEdit1.Text = ""
                        SpinEdit2.Visible = False
                        LabelControl6.Visible = False
                End Select
            End If
        Catch ex As Exception
            XtraMessageBox.Show("RadioGroup1_SelectedIndexChanged" & ControlChars.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        Try
            If StopPanelRadio2 = False Then
                ' Value 0 selects compressors (up to 27), 1 selects condensers (up to 12), and 2
                ' selects free text. Each unit choice resets the spinner to 1 and loads that
                ' unit's text.
                Select Case RadioGroup2.EditValue
                    Case 0
                        LabelControl6.Text = "Compressor Number"
                        MemoEdit1.Enabled = False
                        SpinEdit2.Visible = True
                        LabelControl6.Visible = True
                        SpinEdit2.Properties.MaxValue = 27
                        SpinEdit2.Value = 1
                        ' For example, spin value 1 gives chan 0, which reads the first row of the
                        ' setp table.
                        chan = Convert.ToInt16(SpinEdit2.Value) - 1
                        GetCompStr(chan)
                        MemoEdit1.EditValue = RetStr
                    Case 1
                        LabelControl6.Text = "Condenser Number"
                        MemoEdit1.Enabled = False
                        SpinEdit2.Visible = True
                        LabelControl6.Visible = True
                        ' Lowering MaxValue to 12 together with resetting Value to 1 keeps a
                        ' previous compressor number from staying above the condenser range.
                        SpinEdit2.Properties.MaxValue = 12
                        SpinEdit2.Value = 1
                        chan = Convert.ToInt16(SpinEdit2.Value) - 1
                        GetCondStr(chan)
                        MemoEdit1.EditValue = RetStr
                    Case 2
                        MemoEdit1.Enabled = True
                        MemoEdit1.Text = ""
                        SpinEdit2.Visible = False
                        LabelControl6.Visible = False
                End Select
            End If
        Catch ex As Exception
            XtraMessageBox.Show("RadioGroup2_SelectedIndexChanged" & ControlChars.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub SpinEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit2.EditValueChanged
        Try
            If StopPanelRadio2 = False Then
                ' Outside room mode the lookup follows RadioGroup2. Only value 0 uses the
                ' compressor text; any other value goes to the condenser lookup.
                If RibbonPageOpen = 6 Then
                    s1 = "Rm " & Convert.ToString(SpinEdit2.EditValue)
                    MemoEdit1.EditValue = s1 & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "????" & ControlChars.NewLine & "LIQ  SUC" & ControlChars.NewLine & "FAN  DEF" & ControlChars.NewLine & "ALM"
                Else
                    If RadioGroup2.EditValue = 0 Then
                        ' For example, spin value 3 gives chan 2, which reads the third row and
                        ' produces a heading of "Comp 3".
                        chan = Convert.ToInt16(SpinEdit2.Value) - 1
                        GetCompStr(chan)
                        MemoEdit1.EditValue = RetStr
                    Else
                        chan = Convert.ToInt16(SpinEdit2.Value) - 1
                        GetCondStr(chan)
                        MemoEdit1.EditValue = RetStr
                    End If
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show("SpinEdit2_EditValueChanged" & ControlChars.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' In right-click mode no shape is built, and the button just closes the form.
            If DiagramRightClick = False Then
                ' Every new panel is 200 wide and 100 high and is placed at (10, 150); the user
                ' moves it afterwards.
                Dim Diagramshape1 As DiagramShape = New DiagramShape()
                Diagramshape1.Height = 100.0F
                Diagramshape1.Width = 200
                Diagramshape1.Position = New DevExpress.Utils.PointFloat(10, 150)
                Dim i As Integer
                ' ShapetoUse values 0 to 6 each pick a basic shape. Any other value leaves the
                ' DiagramShape's default shape.
                Select Case ShapetoUse
                    Case 0
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Rectangle
                    Case 1
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Triangle
                    Case 2
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Ellipse
                    Case 3
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Frame
                    Case 4
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Donut
                    Case 5
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Trapezoid
                    Case 6
                        Diagramshape1.Shape = DevExpress.Diagram.Core.BasicShapes.Parallelogram
                End Select
                Diagramshape1.Appearance.BackColor = ColorPickEdit1.Color
                Diagramshape1.Appearance.BorderColor = ColorPickEdit2.Color
                Diagramshape1.Appearance.ForeColor = ColorPickEdit3.Color
                ' Non-numeric text in SpinEdit1 or ComboBoxEdit1 throws here. The Catch then shows
                ' a message, and the form still closes at the end without adding the shape.
                Diagramshape1.Appearance.BorderSize = Convert.ToInt16(SpinEdit1.Text)

                ' Only sizes 8 to 12 are taken as typed; any other number falls back to Arial 9.
                Select Case Convert.ToInt16(ComboBoxEdit1.Text)
                    Case 8
                        Diagramshape1.Appearance.Font = New Font("Arial", 8)
                    Case 9
                        Diagramshape1.Appearance.Font = New Font("Arial", 9)
                    Case 10
                        Diagramshape1.Appearance.Font = New Font("Arial", 10)
                    Case 11
                        Diagramshape1.Appearance.Font = New Font("Arial", 11)
                    Case 12
                        Diagramshape1.Appearance.Font = New Font("Arial", 12)
                    Case Else
                        Diagramshape1.Appearance.Font = New Font("Arial", 9)
                End Select
                ' The shape's bold setting is read from CheckEdit1 directly here;
                ' CheckEdit1_CheckedChanged only restyles the memo preview.
                If CheckEdit1.CheckState = CheckState.Checked Then
                    Diagramshape1.Appearance.FontStyleDelta = Drawing.FontStyle.Bold
                Else
                    Diagramshape1.Appearance.FontStyleDelta = Drawing.FontStyle.Regular
                End If
                Diagramshape1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                ' The shape shows whatever text the memo holds, generated or typed.
                Diagramshape1.Content = MemoEdit1.Text
                ' The tag's first three characters encode the panel kind. Room n gives 100+n, free
                ' text gives "300", compressor n gives 100+n, and condenser n gives 200+n. For
                ' example, condenser 5 gives 205.
                If RibbonPageOpen = 6 Then
                    If Convert.ToInt16(RadioGroup1.EditValue) = 0 Then
                        Diagramshape1.Tag = Convert.ToInt16(SpinEdit2.Text) + 100
                    Else
                        Diagramshape1.Tag = "300"
                    End If
                    ' The selected tab page's TabIndex picks DiagramControl1 to 5. For any other
                    ' TabIndex the shape is added nowhere.
                    Select Case FrmStatusRA.XtraTabControl1.SelectedTabPage.TabIndex
                        Case 0
                            FrmStatusRA.DiagramControl1.Items.Add(Diagramshape1)
                            ' Every item is renumbered, not just the new one. Mid keeps the first
                            ' three characters and appends "-" plus the index + 100. For example,
                            ' an item at index 2 tagged 205 becomes "205-102". A later pass turns
                            ' "205-102" back into "205-" followed by its current index + 100, so
                            ' the kind code survives repeated renumbering.
                            For i = 0 To FrmStatusRA.DiagramControl1.Items.Count - 1
                                FrmStatusRA.DiagramControl1.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusRA.DiagramControl1.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 1
                            FrmStatusRA.DiagramControl2.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusRA.DiagramControl2.Items.Count - 1
                                FrmStatusRA.DiagramControl2.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusRA.DiagramControl2.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 2
                            FrmStatusRA.DiagramControl3.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusRA.DiagramControl3.Items.Count - 1
                                FrmStatusRA.DiagramControl3.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusRA.DiagramControl3.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 3
                            FrmStatusRA.DiagramControl4.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusRA.DiagramControl4.Items.Count - 1
                                FrmStatusRA.DiagramControl4.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusRA.DiagramControl4.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 4
                            FrmStatusRA.DiagramControl5.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusRA.DiagramControl5.Items.Count - 1
                                FrmStatusRA.DiagramControl5.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusRA.DiagramControl5.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                    End Select
                Else
                    ' Compressor and condenser tags differ only in the hundreds digit: compressor
                    ' 12 gives 112 and condenser 12 gives 212.
                    If Convert.ToInt16(RadioGroup2.EditValue) = 0 Then
                        Diagramshape1.Tag = Convert.ToInt16(SpinEdit2.Text) + 100
                    ElseIf Convert.ToInt16(RadioGroup2.EditValue) = 1 Then
                        Diagramshape1.Tag = Convert.ToInt16(SpinEdit2.Text) + 200
                    Else
                        Diagramshape1.Tag = "300"
                    End If
                    ' This is the same tab-to-diagram selection and renumbering as for
                    ' FrmStatusRA, applied to FrmStatusCA's five diagrams.
                    Select Case FrmStatusCA.XtraTabControl1.SelectedTabPage.TabIndex
                        Case 0
                            FrmStatusCA.DiagramControl1.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusCA.DiagramControl1.Items.Count - 1
                                FrmStatusCA.DiagramControl1.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusCA.DiagramControl1.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 1
                            FrmStatusCA.DiagramControl2.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusCA.DiagramControl2.Items.Count - 1
                                FrmStatusCA.DiagramControl2.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusCA.DiagramControl2.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 2
                            FrmStatusCA.DiagramControl3.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusCA.DiagramControl3.Items.Count - 1
                                FrmStatusCA.DiagramControl3.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusCA.DiagramControl3.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 3
                            FrmStatusCA.DiagramControl4.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusCA.DiagramControl4.Items.Count - 1
                                FrmStatusCA.DiagramControl4.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusCA.DiagramControl4.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                        Case 4
                            FrmStatusCA.DiagramControl5.Items.Add(Diagramshape1)
                            For i = 0 To FrmStatusCA.DiagramControl5.Items.Count - 1
                                FrmStatusCA.DiagramControl5.Items.Item(i).Tag = Mid(Convert.ToString(FrmStatusCA.DiagramControl5.Items.Item(i).Tag), 1, 3) & "-" & Convert.ToString(i + 100)
                            Next
                    End Select
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show("SimpleButton1_Click" & ControlChars.NewLine & ex.Message)
        End Try

        ' This close runs after both success and a caught error, so a failed add still dismisses
        ' the form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Bold is set for the normal, disabled, focused and read-only appearances because the memo is
    ''' usually disabled while its text is generated.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.CheckState = CheckState.Checked Then
            MemoEdit1.Properties.Appearance.FontStyleDelta = Drawing.FontStyle.Bold
            MemoEdit1.Properties.AppearanceDisabled.FontStyleDelta = Drawing.FontStyle.Bold
            MemoEdit1.Properties.AppearanceFocused.FontStyleDelta = Drawing.FontStyle.Bold
            MemoEdit1.Properties.AppearanceReadOnly.FontStyleDelta = Drawing.FontStyle.Bold
        Else
            MemoEdit1.Properties.Appearance.FontStyleDelta = Drawing.FontStyle.Regular
            MemoEdit1.Properties.AppearanceDisabled.FontStyleDelta = Drawing.FontStyle.Regular
            MemoEdit1.Properties.AppearanceFocused.FontStyleDelta = Drawing.FontStyle.Regular
            MemoEdit1.Properties.AppearanceReadOnly.FontStyleDelta = Drawing.FontStyle.Regular
        End If
    End Sub

    ''' <summary>
    ''' Builds a compressor panel's text from row chan of the setp table. A nonzero column 19 puts
    ''' "Equal" on the second line. Column 17 picks the layout: 10, 9 and 8 replace everything with
    ''' a fixed four-line layout, dropping "Equal". Values 0 to 7 append stage lines from Stage
    ''' (value+1) down to Stage 1. For example, a value of 2 with column 19 at 0 gives "Comp 1", an
    ''' empty line, then Stage 3, 2 and 1. Any other value leaves only the heading. A row index past
    ''' the table or a non-convertible cell throws, and the Catch shows a message.
    ''' </summary>
    Public Sub GetCompStr(chan As Integer)
        Try
            Dim i As Integer = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(chan).Item(19))
            RetStr = "Comp " & Convert.ToString(chan + 1) & ControlChars.NewLine

            ' Because the heading already ends in a newline and every stage list starts with one,
            ' the second line holds either "Equal" or nothing.
            If Convert.ToInt16(DsSetp3A.Tables("setp").Rows(chan).Item(19)) <> 0 Then RetStr = RetStr & "Equal"
            Select Case Convert.ToInt16(DsSetp3A.Tables("setp").Rows(chan).Item(17))
                Case 10
                    RetStr = "Comp " & Convert.ToString(chan + 1) & ControlChars.NewLine & "Screw CS" & ControlChars.NewLine & "OFF" & ControlChars.NewLine & "0 %"
                Case 9
                    RetStr = "Comp " & Convert.ToString(chan + 1) & ControlChars.NewLine & "Variable" & ControlChars.NewLine & "OFF" & ControlChars.NewLine & "0 %"
                Case 8
                    RetStr = "Comp " & Convert.ToString(chan + 1) & ControlChars.NewLine & "Screw SA" & ControlChars.NewLine & "OFF" & ControlChars.NewLine & "Not Full"
                Case 7
                    RetStr = RetStr & ControlChars.NewLine & "Stage 8" & ControlChars.NewLine & "Stage 7" & ControlChars.NewLine & "Stage 6" & ControlChars.NewLine & "Stage 5" & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 6
                    RetStr = RetStr & ControlChars.NewLine & "Stage 7" & ControlChars.NewLine & "Stage 6" & ControlChars.NewLine & "Stage 5" & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 5
                    RetStr = RetStr & ControlChars.NewLine & "Stage 6" & ControlChars.NewLine & "Stage 5" & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 4
                    RetStr = RetStr & ControlChars.NewLine & "Stage 5" & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 3
                    RetStr = RetStr & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 2
                    RetStr = RetStr & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 1
                    RetStr = RetStr & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 0
                    RetStr = RetStr & ControlChars.NewLine & "Stage 1"
            End Select
        Catch ex As Exception
            XtraMessageBox.Show("GetCompStr" & ControlChars.NewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a condenser panel's text from column 21 of row chan. Value 4 replaces the text with a
    ''' fixed five-line layout. Values 0 to 3 append Stage (value+1) down to Stage 1 after an empty
    ''' second line. Any other value leaves just the "Cond n" heading. Errors are reported the same
    ''' way as in GetCompStr, and RetStr keeps its earlier content.
    ''' </summary>
    Public Sub GetCondStr(chan As Integer)
        Try
            RetStr = "Cond " & Convert.ToString(chan + 1) & ControlChars.NewLine

            Select Case Convert.ToInt16(DsSetp3A.Tables("setp").Rows(chan).Item(21))
                Case 4
                    RetStr = "Cond " & Convert.ToString(chan + 1) & ControlChars.NewLine & "0 %" & ControlChars.NewLine & "Loaded" & ControlChars.NewLine & "Step 0" & ControlChars.NewLine & "Var OFF"
                Case 3
                    RetStr = RetStr & ControlChars.NewLine & "Stage 4" & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 2
                    RetStr = RetStr & ControlChars.NewLine & "Stage 3" & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 1
                    RetStr = RetStr & ControlChars.NewLine & "Stage 2" & ControlChars.NewLine & "Stage 1"
                Case 0
                    RetStr = RetStr & ControlChars.NewLine & "Stage 1"
            End Select

        Catch ex As Exception
            XtraMessageBox.Show("GetCondStr" & ControlChars.NewLine & ex.Message)
        End Try
    End Sub
End Class
