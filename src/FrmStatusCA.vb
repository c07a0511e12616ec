' Replies to the "T" poll (StatusTimerA, page 8). The unit sends two records, one after the other;
' each ends with its keyword and FRMmdi.SearchTextA hands it on. Positions are 1-based, as Mid reads
' them; every field is right-justified ASCII digits (negative numbers as "-01000"), no CR or LF.
' Codes: -1000 Not Con, -1001 Ovr Rge, -1002 No Sen.
'
' "presss" -> Statusp_do, 658 characters:
'   1-19      header (the unit's time and date), shown verbatim in the bar.
'   20-424    compressor n = 1 to 27, 15 characters each from 20 + (n - 1) * 15:
'               +0 to +7   eight state digits, stage 1 first (1 on, 0 off). For a Screw SA, Variable
'                          or Screw CS compressor (setp3 col 17 = 8, 9, 10) digit 1 is running and,
'                          for Screw SA, digit 2 is full load.
'               +8 to +13  capacity in % (whole number), shown for Variable and Screw CS.
'               +14        alarm digit (1 alarm).
'   425-556   condenser n = 1 to 12, 11 characters each from 425 + (n - 1) * 11:
'               +0 to +3   four state digits, stage 1 first. For a variable condenser (setp3 col 21
'                          = 4) digit 1 is the variable fan running, digit 2 loaded, and the step
'                          is the count of digits 3 and 4 that are on.
'               +4 to +9   fan speed in % (whole number), shown for a variable condenser.
'               +10        alarm digit.
'   557-652   16 pressures, 6 characters each from 557 + i * 6 (i = 0 to 15), whole numbers.
'   653-658   "presss"
'
' "compsc" -> Statuscs_Do, 700 characters (the CompScan readings of each compressor):
'   1-19      header, as above.
'   20-694    compressor n = 1 to 27, 25 characters each from 20 + (n - 1) * 25:
'               +0 to +5   suction pressure (whole number)
'               +6 to +11  discharge pressure (whole number)
'               +12 to +17 oil pressure (whole number)
'               +18 to +23 discharge temperature in tenths (000855 shows as 85.5)
'               +24        alarm digit.
'   695-700   "compsc"
Imports DevExpress.XtraEditors
Imports DevExpress.XtraDiagram

Public Class FrmStatusCA

    ' Tiles of the Standard view (PanelControl1) and the CompScan view (PanelControl3), made in
    ' FrmStatusCA_Load. Index n is compressor, condenser or pressure n + 1.
    Private CompCA As New List(Of LabelControl)
    Private CondCA As New List(Of LabelControl)
    Private PressCA As New List(Of LabelControl)
    Private ScanCA As New List(Of LabelControl)
    Private datain As String = ""
    Private RetString As String = ""

    Private Sub FrmStatusCA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AddTiles(CompCA, PanelControl1, 27, 8, 150)
            AddTiles(CondCA, PanelControl1, 12, 324, 110)
            AddTiles(PressCA, PanelControl1, 16, 442, 40)
            AddTiles(ScanCA, PanelControl3, 27, 8, 100)

            ' GenInfo row 12, column 1 picks the view, as the A120, A121 and A134 buttons store it:
            ' 0 Standard, 1 Graphic, 2 CompScan.
            TempCompGraphic = Convert.ToInt16(DsGenInfoA.Tables("GenInfo").Rows(12).Item(1))
            PanelControl1.Visible = (TempCompGraphic = 0)
            PanelControl2.Visible = (TempCompGraphic = 1)
            PanelControl3.Visible = (TempCompGraphic = 2)

            ' Only the compressors and condensers of the five banks are shown: their counts are in
            ' setp row 0, columns 7 to 11 and 12 to 16 of the third table.
            Dim Comps As Integer = 0
            Dim Conds As Integer = 0
            For i = 0 To 4
                Comps += Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(7 + i))
                Conds += Convert.ToInt16(DsSetp3A.Tables("setp").Rows(0)(12 + i))
            Next
            For i = 0 To 26
                CompCA(i).Visible = (i < Comps)
                ScanCA(i).Visible = (i < Comps)
            Next
            For i = 0 To 11
                CondCA(i).Visible = (i < Conds)
            Next

            ' The five diagram tabs are named from column 52 of info rows 0 to 4 (FrmTabNames).
            For i = 0 To 4
                XtraTabControl1.TabPages(i).Text = Convert.ToString(DsInfoA.Tables("info").Rows(i).Item(52))
            Next

            ' The panels saved by SavePanels, one file per tab, e.g. Diagram2C-3.xml for tab 2 of
            ' unit 3. A missing file leaves that diagram empty.
            For i = 1 To 5
                If My.Computer.FileSystem.FileExists(CurDir() & "\Diagram" & i & "C-" & Convert.ToString(TempScanIDdoing) & ".xml") Then
                    Diagrams(i - 1).LoadDocument(CurDir() & "\Diagram" & i & "C-" & Convert.ToString(TempScanIDdoing) & ".xml")
                End If
                Diagrams(i - 1).OptionsView.GridSize = New SizeF(8, 8)
                Diagrams(i - 1).OptionsView.ShowGrid = False
            Next

            ' The panels open locked, with the editing groups off, as the room panels do.
            PanelsRoomStatusC = True
            SetLocked(True)

        Catch ex As Exception
            StatusDelayCount = 0
            XtraMessageBox.Show("FrmStatusCA_Load" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds Count tiles to a view, 14 to a row of 96 pixels, from the given top.
    ''' </summary>
    Private Sub AddTiles(ByVal Tiles As List(Of LabelControl), ByVal View As PanelControl, ByVal Count As Integer, ByVal Top As Integer, ByVal TileHeight As Integer)
        For i = 0 To Count - 1
            Dim Tile As New LabelControl
            Tile.AutoSizeMode = LabelAutoSizeMode.None
            Tile.Appearance.Font = New Font("Arial", 8)
            Tile.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Tile.BackColor = Cwhite
            Tile.Location = New Point(8 + (i Mod 14) * 96, Top + (i \ 14) * (TileHeight + 8))
            Tile.Size = New Size(90, TileHeight)
            Tile.Text = "????"
            View.Controls.Add(Tile)
            Tiles.Add(Tile)
        Next
    End Sub

    Private ReadOnly Property Diagrams As DiagramControl()
        Get
            Return {DiagramControl1, DiagramControl2, DiagramControl3, DiagramControl4, DiagramControl5}
        End Get
    End Property

    ''' <summary>
    ''' The diagram of the selected tab, picked by the page's TabIndex as FrmPanel does.
    ''' </summary>
    Private Function SelectedDiagram() As DiagramControl
        Return Diagrams(XtraTabControl1.SelectedTabPage.TabIndex)
    End Function

    ''' <summary>
    ''' Shows "Recieving", restarts the Stopped watchdog and keeps the reply in datain, with its
    ''' header in the bar.
    ''' </summary>
    Private Sub Receiving()
        FRMmdi.BarEditItem13Edit.Appearance.BackColor = ColourDaily2
        FRMmdi.BarEditItem13Edit.Appearance.ForeColor = BlackColor
        FRMmdi.BarEditItem13.EditValue = "Recieving"
        ' Restarted on every reply, so it ticks only when none comes for 4 poll delays.
        Status_Stopped.Enabled = False
        Status_Stopped.Interval = StatusDelay * 4000
        Status_Stopped.Enabled = True
        datain = FRMmdi.TextInA.Text
        FRMmdi.BarButtonItemA118.EditValue = Mid(datain, 1, 19)
    End Sub

    Private Sub Status_Stopped_Tick(sender As System.Object, e As System.EventArgs) Handles Status_Stopped.Tick
        Status_Stopped.Enabled = False
        FRMmdi.BarEditItem13Edit.Appearance.BackColor = ColourDaily1
        FRMmdi.BarEditItem13Edit.Appearance.ForeColor = BlackColor
        FRMmdi.BarEditItem13.EditValue = "Stopped"
    End Sub

    ''' <summary>
    ''' The "presss" reply: compressor and condenser states and the 16 pressures, shown in the
    ''' Standard tiles and in the diagram panels tagged 1xx (compressor xx) or 2xx (condenser xx).
    ''' </summary>
    Public Sub Statusp_do()
        Try
            Receiving()
            Dim PV As Double

            For i = 0 To 26
                CompStr(i)
                ShowTile(CompCA(i), Mid(datain, 20 + i * 15, 8), Mid(datain, 34 + i * 15, 1))
            Next
            For i = 0 To 11
                CondStr(i)
                ShowTile(CondCA(i), Mid(datain, 425 + i * 11, 4), Mid(datain, 435 + i * 11, 1))
            Next

            For i = 0 To 15
                PV = Convert.ToDouble(Mid(datain, 557 + i * 6, 6))
                Select Case PV
                    Case -1000 : PressCA(i).Text = "Press " & (i + 1) & vbCrLf & "N-C"
                    Case -1001 : PressCA(i).Text = "Press " & (i + 1) & vbCrLf & "O-R"
                    Case Else : PressCA(i).Text = "Press " & (i + 1) & vbCrLf & Format(PV, "#0")
                End Select
            Next

            ' A tag starts with 101 to 127 for a compressor and 201 to 212 for a condenser; free
            ' text (300) keeps its content.
            For Each Diagram In Diagrams
                For Each Shape As DiagramShape In Diagram.Items
                    Dim Code As Integer = Convert.ToInt16(Mid(Convert.ToString(Shape.Tag), 1, 3))
                    If Code > 100 AndAlso Code < 128 Then
                        CompStr(Code - 101)
                        Shape.Content = RetString
                    ElseIf Code > 200 AndAlso Code < 213 Then
                        CondStr(Code - 201)
                        Shape.Content = RetString
                    End If
                Next
            Next

        Catch ex As Exception
            ' A short or non-numeric reply stops the pass; the rest keep their old values.
            StatusDelayCount = 0
        End Try
    End Sub

    ''' <summary>
    ''' The "compsc" reply: the CompScan readings of each compressor, shown in the CompScan tiles.
    ''' </summary>
    Public Sub Statuscs_Do()
        Try
            Receiving()
            For i = 0 To 26
                Dim Block As Integer = 20 + i * 25
                ScanCA(i).Text = "Comp " & (i + 1) & vbCrLf &
                    "Suc " & Reading(Mid(datain, Block, 6), 1) & vbCrLf &
                    "Dis " & Reading(Mid(datain, Block + 6, 6), 1) & vbCrLf &
                    "Oil " & Reading(Mid(datain, Block + 12, 6), 1) & vbCrLf &
                    "Temp " & Reading(Mid(datain, Block + 18, 6), 10)
                ShowTile(ScanCA(i), "", Mid(datain, Block + 24, 1))
            Next
        Catch ex As Exception
            StatusDelayCount = 0
        End Try
    End Sub

    ''' <summary>
    ''' A 6-character reading divided by Scale, or the text of its fault code.
    ''' </summary>
    Private Function Reading(ByVal Field As String, ByVal Scale As Integer) As String
        Dim PV As Double = Convert.ToDouble(Field)
        Select Case PV
            Case -1000 : Return "Not Con"
            Case -1001 : Return "Ovr Rge"
            Case -1002 : Return "No Sen"
            Case Else : Return Format(PV / Scale, If(Scale = 1, "#0", "#0.0"))
        End Select
    End Function

    ''' <summary>
    ''' Colours a tile: red on alarm, green when any of its state digits is on, else white. A tile
    ''' with state digits also takes RetString as its text.
    ''' </summary>
    Private Sub ShowTile(ByVal Tile As LabelControl, ByVal States As String, ByVal Alarm As String)
        If States <> "" Then Tile.Text = RetString
        If Alarm = "1" Then
            Tile.BackColor = DarkRed
            Tile.ForeColor = Cwhite
        Else
            Tile.BackColor = If(States.Contains("1"), ColourDaily2, Cwhite)
            Tile.ForeColor = BlackColor
        End If
    End Sub

    Private Function OnOff(ByVal Digit As String) As String
        Return If(Digit = "1", "ON", "OFF")
    End Function

    ''' <summary>
    ''' Builds compressor Comp (0-based) into RetString, in the layout of FrmPanel.GetCompStr with
    ''' the live states: column 17 of the third setp table is the type (0 to 7 stages less one, 8
    ''' Screw SA, 9 Variable, 10 Screw CS) and column 19 non-zero adds "Equal".
    ''' </summary>
    Private Sub CompStr(ByVal Comp As Integer)
        Dim Block As Integer = 20 + Comp * 15
        Dim Kind As Integer = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(Comp).Item(17))
        RetString = "Comp " & Convert.ToString(Comp + 1) & vbCrLf
        Select Case Kind
            Case 8
                RetString = RetString & "Screw SA" & vbCrLf & OnOff(Mid(datain, Block, 1)) & vbCrLf & If(Mid(datain, Block + 1, 1) = "1", "Full", "Not Full")
            Case 9, 10
                RetString = RetString & If(Kind = 9, "Variable", "Screw CS") & vbCrLf & OnOff(Mid(datain, Block, 1)) & vbCrLf & Format(Convert.ToDouble(Mid(datain, Block + 8, 6)), "#0") & " %"
            Case 0 To 7
                If Convert.ToInt16(DsSetp3A.Tables("setp").Rows(Comp).Item(19)) <> 0 Then RetString = RetString & "Equal"
                For Stage = Kind + 1 To 1 Step -1
                    RetString = RetString & vbCrLf & "Stage " & Stage & " " & OnOff(Mid(datain, Block + Stage - 1, 1))
                Next
        End Select
        If Mid(datain, Block + 14, 1) = "1" Then RetString = RetString & vbCrLf & "ALARM"
    End Sub

    ''' <summary>
    ''' Builds condenser Cond (0-based) into RetString, in the layout of FrmPanel.GetCondStr with
    ''' the live states: column 21 is the type (0 to 3 stages less one, 4 variable).
    ''' </summary>
    Private Sub CondStr(ByVal Cond As Integer)
        Dim Block As Integer = 425 + Cond * 11
        Dim Kind As Integer = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(Cond).Item(21))
        RetString = "Cond " & Convert.ToString(Cond + 1) & vbCrLf
        If Kind = 4 Then
            RetString = RetString & Format(Convert.ToDouble(Mid(datain, Block + 4, 6)), "#0") & " %" & vbCrLf &
                If(Mid(datain, Block + 1, 1) = "1", "Loaded", "Unloaded") & vbCrLf &
                "Step " & Mid(datain, Block + 2, 2).Count(Function(c) c = "1"c) & vbCrLf &
                "Var " & OnOff(Mid(datain, Block, 1))
        ElseIf Kind >= 0 AndAlso Kind <= 3 Then
            For Stage = Kind + 1 To 1 Step -1
                RetString = RetString & vbCrLf & "Stage " & Stage & " " & OnOff(Mid(datain, Block + Stage - 1, 1))
            Next
        End If
        If Mid(datain, Block + 10, 1) = "1" Then RetString = RetString & vbCrLf & "ALARM"
    End Sub

    Public Sub LockPanels()
        Try
            If PanelsRoomStatusC = True Then
                XtraMessageBox.Show("The panels are already locked.", "Locked", MessageBoxButtons.OK)
                Exit Sub
            End If
            PanelsRoomStatusC = True
            SetLocked(True)
        Catch ex As Exception
            XtraMessageBox.Show("LockPanels" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub UnLockPanels()
        Try
            If PanelsRoomStatusC = False Then
                XtraMessageBox.Show("The panels are already unlocked.", "UnLocked", MessageBoxButtons.OK)
                Exit Sub
            End If
            PanelsRoomStatusC = False
            SetLocked(False)
        Catch ex As Exception
            XtraMessageBox.Show("UnLockPanels" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Locks or unlocks every shape on the five diagrams and turns the Place, Grid, Save and
    ''' Delete groups off or on; Print stays on only while locked in the Graphic view.
    ''' </summary>
    Private Sub SetLocked(ByVal Locked As Boolean)
        FRMmdi.RibbonPageGroup65.Enabled = Not Locked
        FRMmdi.RibbonPageGroup66.Enabled = Not Locked
        FRMmdi.RibbonPageGroup68.Enabled = Not Locked
        FRMmdi.RibbonPageGroup69.Enabled = Not Locked
        FRMmdi.RibbonPageGroup63.Enabled = Locked AndAlso TempCompGraphic = 1
        For Each Diagram In Diagrams
            For Each Shape As DiagramItem In Diagram.Items
                Shape.CanMove = Not Locked
                Shape.CanDelete = Not Locked
                Shape.CanCopy = Not Locked
                Shape.CanEdit = Not Locked
                Shape.CanResize = Not Locked
                Shape.CanRotate = Not Locked
                Shape.CanSelect = Not Locked
                Shape.CanAttachConnectorBeginPoint = Not Locked
                Shape.CanAttachConnectorEndPoint = Not Locked
            Next
            If Locked Then Diagram.ClearSelection()
        Next
    End Sub

    Public Sub PlacePanel()
        Try
            ' FrmPanel adds the shape to the selected tab's diagram, since RibbonPageOpen is 8.
            FrmPanel.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show("PlacePanel" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub DeletePanel()
        Try
            SelectedDiagram().DeleteSelectedItems()
        Catch ex As Exception
            XtraMessageBox.Show("DeletePanel" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Diagram1C to Diagram5C-(unit ID).xml in the current folder: the names FRMConnect
    ''' deletes with a unit and FrmStatusCA_Load reads back.
    ''' </summary>
    Public Sub SavePanels()
        Try
            For i = 1 To 5
                Diagrams(i - 1).SaveDocument(CurDir() & "\Diagram" & i & "C-" & Convert.ToString(TempScanIDdoing) & ".xml")
            Next
        Catch ex As Exception
            XtraMessageBox.Show("SavePanels" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub QuickPrint()
        Try
            SelectedDiagram().ShowPrintPreviewDiagram()
        Catch ex As Exception
            XtraMessageBox.Show("QuickPrint" & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Sub PreviewPrint()
        Try
            SelectedDiagram().ShowPrintPreview()
        Catch ex As Exception
            XtraMessageBox.Show("PreviewPrint" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
