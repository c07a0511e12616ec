' Sets up the form's startup layout and its channel selection grid. On load it starts a
' five-second startup timer, places the A-settings editors and labels inside GroupControl3 on a
' fixed pixel grid, moves the group controls into PanelA001 and PanelA002, and stacks five equal
' panels at one spot so that only PanelA001 shows. SetupChanGridA binds GridSelectA to the first
' table of DsSetp1A, leaves three columns visible and restores focus to the row held in
' LastChanSelected.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.Utils.Commands
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub FRMsetp_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub FRMsetp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text2.Visible = False

        ' The interval is set before Enabled and Start, so the first tick comes five seconds after
        ' load whatever interval the designer gave the timer.
        TimerStartUp.Interval = 5000 '5 seconds
        TimerStartUp.Enabled = True
        TimerStartUp.Start()

        'A Settings

        TextEditA0001.Parent = GroupControl3
        ' The nineteen A editors are moved into GroupControl3 so the Location values below are
        ' measured from that group box, not from the form.
        TextEditA0002.Parent = GroupControl3
        TextEditA0003.Parent = GroupControl3
        TextEditA0004.Parent = GroupControl3
        TextEditA0005.Parent = GroupControl3
        TextEditA0006.Parent = GroupControl3
        TextEditA0007.Parent = GroupControl3
        TextEditA0008.Parent = GroupControl3
        TextEditA0009.Parent = GroupControl3
        TextEditA0010.Parent = GroupControl3
        TextEditA0011.Parent = GroupControl3
        TextEditA0012.Parent = GroupControl3
        TextEditA0013.Parent = GroupControl3
        TextEditA0014.Parent = GroupControl3
        TextEditA0015.Parent = GroupControl3
        TextEditA0016.Parent = GroupControl3
        TextEditA0017.Parent = GroupControl3
        TextEditA0018.Parent = GroupControl3
        TextEditA0019.Parent = GroupControl3
        ' BringToFront puts each editor above the group's other children, so nothing already
        ' inside GroupControl3 covers it.
        TextEditA0001.BringToFront()
        TextEditA0002.BringToFront()
        TextEditA0003.BringToFront()
        TextEditA0004.BringToFront()
        TextEditA0005.BringToFront()
        TextEditA0006.BringToFront()
        TextEditA0007.BringToFront()
        TextEditA0008.BringToFront()
        TextEditA0009.BringToFront()
        TextEditA0010.BringToFront()
        TextEditA0011.BringToFront()
        TextEditA0012.BringToFront()
        TextEditA0013.BringToFront()
        TextEditA0014.BringToFront()
        TextEditA0015.BringToFront()
        TextEditA0016.BringToFront()
        TextEditA0017.BringToFront()
        TextEditA0018.BringToFront()
        TextEditA0019.BringToFront()



        ' Rows sit 40 pixels apart at y 112, 152 and 192, with editors at x 136, 192, 264, 336 and
        ' 408; the fourth row holds four editors, shifted to start at x 160.
        TextEditA0001.Location = New System.Drawing.Point(136, 112)
        TextEditA0002.Location = New System.Drawing.Point(192, 112)
        TextEditA0003.Location = New System.Drawing.Point(264, 112)
        TextEditA0004.Location = New System.Drawing.Point(336, 112)
        TextEditA0005.Location = New System.Drawing.Point(408, 112)

        TextEditA0006.Location = New System.Drawing.Point(136, 152)
        TextEditA0007.Location = New System.Drawing.Point(192, 152)
        TextEditA0008.Location = New System.Drawing.Point(264, 152)
        TextEditA0009.Location = New System.Drawing.Point(336, 152)
        TextEditA0010.Location = New System.Drawing.Point(408, 152)

        TextEditA0011.Location = New System.Drawing.Point(136, 192)
        TextEditA0012.Location = New System.Drawing.Point(192, 192)
        TextEditA0013.Location = New System.Drawing.Point(264, 192)
        TextEditA0014.Location = New System.Drawing.Point(336, 192)
        TextEditA0015.Location = New System.Drawing.Point(408, 192)

        TextEditA0016.Location = New System.Drawing.Point(160, 232)
        TextEditA0017.Location = New System.Drawing.Point(232, 232)
        TextEditA0018.Location = New System.Drawing.Point(304, 232)
        TextEditA0019.Location = New System.Drawing.Point(376, 232)

        ' The header labels also go into GroupControl3 so they share the editors' coordinates.
        LabelControl53.Parent = GroupControl3
        LabelControl54.Parent = GroupControl3
        LabelControl55.Parent = GroupControl3
        LabelControl56.Parent = GroupControl3
        LabelControl57.Parent = GroupControl3

        LabelControl53.BringToFront()
        LabelControl54.BringToFront()
        LabelControl55.BringToFront()
        LabelControl56.BringToFront()
        LabelControl57.BringToFront()

        ' Each header sits 8 pixels right of its column's editor and 40 pixels above the first
        ' row, e.g. LabelControl55 at x 144 over the editor at x 136, so 55 heads the first column
        ' and 53 the second.
        LabelControl55.Location = New System.Drawing.Point(144, 72)
        LabelControl53.Location = New System.Drawing.Point(200, 72)
        LabelControl54.Location = New System.Drawing.Point(272, 72)
        LabelControl56.Location = New System.Drawing.Point(344, 72)
        LabelControl57.Location = New System.Drawing.Point(416, 72)

        LabelControl58.Parent = GroupControl3
        LabelControl59.Parent = GroupControl3
        LabelControl60.Parent = GroupControl3

        LabelControl58.BringToFront()
        LabelControl59.BringToFront()
        LabelControl60.BringToFront()

        ' Row labels sit at x 488, right of the last editor column, each 3 pixels below its row's
        ' top edge, e.g. 115 for the row at 112.
        LabelControl58.Location = New System.Drawing.Point(488, 115)
        LabelControl59.Location = New System.Drawing.Point(488, 155)
        LabelControl60.Location = New System.Drawing.Point(488, 195)

        'A Settings End

        'B Settings Start

        GroupControl1.Parent = PanelA001
        ' GroupControl3 moves into PanelA001 after its children were placed, so the editors and
        ' labels go with it.
        GroupControl4.Parent = PanelA001
        GroupControl5.Parent = PanelA001
        GroupControl6.Parent = PanelA001
        GroupControl3.Parent = PanelA001

        TextEditA0032.Parent = PanelA001
        TextEditA0033.Parent = PanelA001
        TextEditA0034.Parent = PanelA001
        TextEditA0035.Parent = PanelA001
        TextEditA0036.Parent = PanelA001
        TextEditA0037.Parent = PanelA001
        TextEditA0038.Parent = PanelA001

        GroupControl7.Parent = PanelA002
        GroupControl8.Parent = PanelA002
        GroupControl10.Parent = PanelA002
        GroupControl11.Parent = PanelA002
        XtraTabControl3.Parent = PanelA002
        GroupControl9.Parent = PanelA002

        ' All five panels get the same size and position, so they overlap exactly and the Visible
        ' flags decide which one is seen.
        PanelA001.Width = 1008
        PanelA002.Width = 1008
        PanelA003.Width = 1008
        PanelA004.Width = 1008
        PanelA005.Width = 1008

        PanelA001.Height = 520
        PanelA002.Height = 520
        PanelA003.Height = 520
        PanelA004.Height = 520
        PanelA005.Height = 520

        PanelA001.Top = 24
        PanelA002.Top = 24
        PanelA003.Top = 24
        PanelA004.Top = 24
        PanelA005.Top = 24

        PanelA001.Left = 336
        PanelA002.Left = 336
        PanelA003.Left = 336
        PanelA004.Left = 336
        PanelA005.Left = 336

        ' Only PanelA001 is shown at startup; the other four stay hidden at the same spot.
        PanelA001.Visible = True
        PanelA002.Visible = False
        PanelA003.Visible = False
        PanelA004.Visible = False
        PanelA005.Visible = False

        PanelA001.BorderStyle = BorderStyles.NoBorder
        PanelA002.BorderStyle = BorderStyles.NoBorder
        PanelA003.BorderStyle = BorderStyles.NoBorder
        PanelA004.BorderStyle = BorderStyles.NoBorder
        PanelA005.BorderStyle = BorderStyles.NoBorder

    End Sub


    ''' <summary>
    ''' Rebuilds the channel grid from DsSetp1A.Tables(0) and reselects the last chosen channel; the
    ''' column positions used assume the table has at least 75 columns in a fixed order.
    ''' </summary>
    Public Sub SetupChanGridA()

        Try

            ' Clearing the data source first makes the grid drop its old binding, so assigning the
            ' table rebinds it and rebuilds the columns that the indices below refer to.
            GridSelectA.DataSource = DBNull.Value
            GridSelectA.DataSource = DsSetp1A.Tables(0)
            ' Columns are addressed by position: 1 gets the Connected caption, 24 the channel
            ' number and 25 the channel name.
            GridView1.Columns(1).Caption = "Connected"
            GridView1.Columns(24).Caption = "Channel No."
            GridView1.Columns(25).Caption = "Channel Name"
            GridView1.Columns(24).OptionsColumn.ReadOnly = True
            ' With no new-item row and no embedded navigator, rows cannot be added from the grid,
            ' and the channel number column is read-only.
            GridView1.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridSelectA.UseEmbeddedNavigator = False


            ' Column 0 plus 2 to 23 and 26 to 74 are hidden, leaving only 1, 24 and 25 visible.
            GridView1.Columns(0).Visible = False

            Dim x As Integer
            For x = 2 To 23
                GridView1.Columns(x).Visible = False
            Next

            For x = 26 To 74
                GridView1.Columns(x).Visible = False
            Next


            GridView1.Columns(24).Width = 80
            GridView1.Columns(1).Width = 70

            ' Row handles start at zero while the text box shows a number starting at one, e.g.
            ' LastChanSelected = 3 focuses the fourth row and shows "4"; reading FocusedRowHandle
            ' back shows the row the grid actually focused.
            GridView1.FocusedRowHandle = LastChanSelected
            SetpChanSelTA.Text = Convert.ToString(GridView1.FocusedRowHandle + 1)
            SetpChanSelA = 0

        Catch ex As Exception
            ' The message puts the method name on its first line and the exception text below it,
            ' and the grid keeps whatever state it reached before the failure.
            XtraMessageBox.Show("SetupChanGridA" & vbCrLf & ex.Message)
        End Try

    End Sub

End Class
