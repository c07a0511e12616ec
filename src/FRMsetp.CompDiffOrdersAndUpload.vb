' Keeps five channels' setpoint and differential editors formatted for the unit picked in each
' channel's combo box. It saves one channel's edited values into row 0 of DsSetp2A's setp table
' and writes them back through DaSetp2A. It treats the rows of DsSetp3A's setp table as one
' sequence cut into five back-to-back groups, with group sizes taken from spin editors, so each
' group's first row depends on the sizes of all groups before it. The upload routines go ahead
' only when TempScanConA is set. They send a command string through SPA, restart timeouts scaled
' by speed, record the upload kind in Uploading and then block in the modal FRMload dialog. Each
' routine catches its own exceptions and shows them in a message box headed with a routine name,
' so a failure part-way through leaves earlier changes in place.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' For each of the five channels, index 0 of the combo box selects KPA with whole-number masks
    ''' and a step of 1, and any other index selects oC with one decimal and a step of 0.1. The
    ''' choice applies to all four of that channel's spin editors. The two labels show the band
    ''' centred on the setpoint: the upper value is setpoint plus half the differential and the
    ''' lower is setpoint minus half. For example, setpoint 20 and differential 4 give 22 and 18.
    ''' </summary>
    Public Sub SetCompDiff()
        Try
            If ComboBoxEditA0011.SelectedIndex = 0 Then
                ' The half-differential is not rounded. Setpoint 100 with differential 5 therefore
                ' shows 102.5 KPA, even though the editors in this branch use whole-number masks.
                LabelControl137.Text = SpinEditA0055.Value / 2 + SpinEditA0050.Value & "  KPA"
                LabelControl136.Text = SpinEditA0050.Value - SpinEditA0055.Value / 2 & "  KPA"
                SpinEditA0050.Properties.EditMask = "###0"
                SpinEditA0050.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0050.Properties.Increment = 1
                SpinEditA0055.Properties.EditMask = "###0"
                SpinEditA0055.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0055.Properties.Increment = 1
                SpinEditA0070.Properties.EditMask = "###0"
                SpinEditA0070.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0070.Properties.Increment = 1
                SpinEditA0075.Properties.EditMask = "###0"
                SpinEditA0075.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0075.Properties.Increment = 1
            Else
                ' Here the masks are set before the labels are computed, the reverse of the KPA
                ' branch. The order does not change the labels because they are built from Value,
                ' not from the formatted text.
                SpinEditA0050.Properties.EditMask = "##0.0"
                SpinEditA0050.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0050.Properties.Increment = 0.1D
                LabelControl137.Text = SpinEditA0055.Value / 2 + SpinEditA0050.Value & "  oC"
                LabelControl136.Text = SpinEditA0050.Value - SpinEditA0055.Value / 2 & "  oC"
                SpinEditA0055.Properties.EditMask = "##0.0"
                SpinEditA0055.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0055.Properties.Increment = 0.1D
                SpinEditA0070.Properties.EditMask = "##0.0"
                SpinEditA0070.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0070.Properties.Increment = 0.1D
                SpinEditA0075.Properties.EditMask = "##0.0"
                SpinEditA0075.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0075.Properties.Increment = 0.1D
            End If
            ' Each later block shifts every editor index in step, so channel n uses setpoint
            ' A00(39+n), differential A00(44+n) and the editors A00(59+n) and A00(64+n). For
            ' example, channel 12 uses A0051, A0056, A0071 and A0076. The label numbers do not
            ' follow one pattern and must be matched by hand.
            If ComboBoxEditA0012.SelectedIndex = 0 Then
                LabelControl142.Text = SpinEditA0056.Value / 2 + SpinEditA0051.Value & "  KPA"
                LabelControl143.Text = SpinEditA0051.Value - SpinEditA0056.Value / 2 & "  KPA"
                SpinEditA0051.Properties.EditMask = "###0"
                SpinEditA0051.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0051.Properties.Increment = 1
                SpinEditA0056.Properties.EditMask = "###0"
                SpinEditA0056.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0056.Properties.Increment = 1
                SpinEditA0071.Properties.EditMask = "###0"
                SpinEditA0071.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0071.Properties.Increment = 1
                SpinEditA0076.Properties.EditMask = "###0"
                SpinEditA0076.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0076.Properties.Increment = 1
            Else
                SpinEditA0051.Properties.EditMask = "##0.0"
                SpinEditA0051.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0051.Properties.Increment = 0.1D
                LabelControl142.Text = SpinEditA0056.Value / 2 + SpinEditA0051.Value & "  oC"
                LabelControl143.Text = SpinEditA0051.Value - SpinEditA0056.Value / 2 & "  oC"
                SpinEditA0056.Properties.EditMask = "##0.0"
                SpinEditA0056.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0056.Properties.Increment = 0.1D
                SpinEditA0071.Properties.EditMask = "##0.0"
                SpinEditA0071.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0071.Properties.Increment = 0.1D
                SpinEditA0076.Properties.EditMask = "##0.0"
                SpinEditA0076.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0076.Properties.Increment = 0.1D
            End If

            If ComboBoxEditA0013.SelectedIndex = 0 Then
                LabelControl158.Text = SpinEditA0057.Value / 2 + SpinEditA0052.Value & "  KPA"
                LabelControl159.Text = SpinEditA0052.Value - SpinEditA0057.Value / 2 & "  KPA"
                SpinEditA0052.Properties.EditMask = "###0"
                SpinEditA0052.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0052.Properties.Increment = 1
                SpinEditA0057.Properties.EditMask = "###0"
                SpinEditA0057.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0057.Properties.Increment = 1
                SpinEditA0072.Properties.EditMask = "###0"
                SpinEditA0072.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0072.Properties.Increment = 1
                SpinEditA0077.Properties.EditMask = "###0"
                SpinEditA0077.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0077.Properties.Increment = 1
            Else
                SpinEditA0052.Properties.EditMask = "##0.0"
                SpinEditA0052.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0052.Properties.Increment = 0.1D
                LabelControl158.Text = SpinEditA0057.Value / 2 + SpinEditA0052.Value & "  oC"
                LabelControl159.Text = SpinEditA0052.Value - SpinEditA0057.Value / 2 & "  oC"
                SpinEditA0057.Properties.EditMask = "##0.0"
                SpinEditA0057.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0057.Properties.Increment = 0.1D
                SpinEditA0072.Properties.EditMask = "##0.0"
                SpinEditA0072.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0072.Properties.Increment = 0.1D
                SpinEditA0077.Properties.EditMask = "##0.0"
                SpinEditA0077.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0077.Properties.Increment = 0.1D
            End If
            If ComboBoxEditA0014.SelectedIndex = 0 Then
                LabelControl174.Text = SpinEditA0058.Value / 2 + SpinEditA0053.Value & "  KPA"
                LabelControl175.Text = SpinEditA0053.Value - SpinEditA0058.Value / 2 & "  KPA"
                SpinEditA0053.Properties.EditMask = "###0"
                SpinEditA0053.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0053.Properties.Increment = 1
                SpinEditA0058.Properties.EditMask = "###0"
                SpinEditA0058.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0058.Properties.Increment = 1
                SpinEditA0073.Properties.EditMask = "###0"
                SpinEditA0073.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0073.Properties.Increment = 1
                SpinEditA0078.Properties.EditMask = "###0"
                SpinEditA0078.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0078.Properties.Increment = 1
            Else
                SpinEditA0053.Properties.EditMask = "##0.0"
                SpinEditA0053.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0053.Properties.Increment = 0.1D
                LabelControl174.Text = SpinEditA0058.Value / 2 + SpinEditA0053.Value & "  oC"
                LabelControl175.Text = SpinEditA0053.Value - SpinEditA0058.Value / 2 & "  oC"
                SpinEditA0058.Properties.EditMask = "##0.0"
                SpinEditA0058.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0058.Properties.Increment = 0.1D
                SpinEditA0073.Properties.EditMask = "##0.0"
                SpinEditA0073.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0073.Properties.Increment = 0.1D
                SpinEditA0078.Properties.EditMask = "##0.0"
                SpinEditA0078.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0078.Properties.Increment = 0.1D
            End If
            If ComboBoxEditA0015.SelectedIndex = 0 Then
                LabelControl190.Text = SpinEditA0059.Value / 2 + SpinEditA0054.Value & "  KPA"
                LabelControl191.Text = SpinEditA0054.Value - SpinEditA0059.Value / 2 & "  KPA"
                SpinEditA0054.Properties.EditMask = "###0"
                SpinEditA0054.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0054.Properties.Increment = 1
                SpinEditA0059.Properties.EditMask = "###0"
                SpinEditA0059.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0059.Properties.Increment = 1
                SpinEditA0074.Properties.EditMask = "###0"
                SpinEditA0074.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0074.Properties.Increment = 1
                SpinEditA0079.Properties.EditMask = "###0"
                SpinEditA0079.Properties.DisplayFormat.FormatString = "###0"
                SpinEditA0079.Properties.Increment = 1
            Else
                SpinEditA0054.Properties.EditMask = "##0.0"
                SpinEditA0054.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0054.Properties.Increment = 0.1D
                LabelControl190.Text = SpinEditA0059.Value / 2 + SpinEditA0054.Value & "  oC"
                LabelControl191.Text = SpinEditA0054.Value - SpinEditA0059.Value / 2 & "  oC"
                SpinEditA0059.Properties.EditMask = "##0.0"
                SpinEditA0059.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0059.Properties.Increment = 0.1D
                SpinEditA0074.Properties.EditMask = "##0.0"
                SpinEditA0074.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0074.Properties.Increment = 0.1D
                SpinEditA0079.Properties.EditMask = "##0.0"
                SpinEditA0079.Properties.DisplayFormat.FormatString = "##0.0"
                SpinEditA0079.Properties.Increment = 0.1D
            End If
        Catch ex As Exception
            ' All five blocks share one Try, so an exception in any block skips every later
            ' channel. Channels already handled keep their new formats.
            XtraMessageBox.Show("SetCompDiff" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the channel number from the combo box's own name and copies the Text of that channel's
    ''' four spin editors into row 0 of the setp table. With k as channel minus 11, the columns are
    ''' 26+k, 31+k, 46+k and 51+k. For example, channel 13 writes columns 28, 33, 48 and 53.
    ''' </summary>
    Private Sub UpdateCompdb(ByVal ComboCtl As DevExpress.XtraEditors.ComboBoxEdit)
        Try
            ' Mid is 1-based, so characters 14 to 17 of "ComboBoxEditA0013" are "0013", giving
            ' channel 13. A name without digits in that position makes Convert.ToInt16 throw, and
            ' the Catch reports it before anything is saved.
            Dim thischan As Integer = Convert.ToInt16(Mid(ComboCtl.Name, 14, 4))
            Select Case thischan
                Case 11
                    ' Text, not Value, is stored, so the column receives the string the editor
                    ' currently displays.
                    DsSetp2A.Tables("setp").Rows(0).Item(26) = SpinEditA0050.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(31) = SpinEditA0055.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(46) = SpinEditA0070.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(51) = SpinEditA0075.Text
                Case 12
                    DsSetp2A.Tables("setp").Rows(0).Item(27) = SpinEditA0051.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(32) = SpinEditA0056.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(47) = SpinEditA0071.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(52) = SpinEditA0076.Text
                Case 13
                    DsSetp2A.Tables("setp").Rows(0).Item(28) = SpinEditA0052.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(33) = SpinEditA0057.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(48) = SpinEditA0072.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(53) = SpinEditA0077.Text
                Case 14
                    DsSetp2A.Tables("setp").Rows(0).Item(29) = SpinEditA0053.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(34) = SpinEditA0058.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(49) = SpinEditA0073.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(54) = SpinEditA0078.Text
                Case 15
                    DsSetp2A.Tables("setp").Rows(0).Item(30) = SpinEditA0054.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(35) = SpinEditA0059.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(50) = SpinEditA0074.Text
                    DsSetp2A.Tables("setp").Rows(0).Item(55) = SpinEditA0079.Text
            End Select
            ' Update runs even when the channel is outside 11 to 15 and no column was changed. It
            ' writes back every pending change in the setp table, not only this channel's.
            DaSetp2A.Update(DsSetp2A, "setp")
        Catch ex As Exception
            XtraMessageBox.Show("UpdateCompdb" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Group g covers the rows that start at the sum of the earlier groups' counts. With counts 2,
    ''' 3, 1, 0, 2, TextEdit2 lists rows 0-1, TextEdit3 rows 2-4, TextEdit4 row 5, TextEdit5 stays
    ''' empty and TextEdit6 lists rows 6-7. Each entry is column 59 of its row as text, and entries
    ''' are joined by " - ".
    ''' </summary>
    Private Sub CompOrder()
        Dim baseoffset% = 0
        Dim compcnt(4) As Integer
        Try
            ' The boxes must be cleared first because every loop appends with &=. Without this, a
            ' second call would extend the previous lists.
            TextEdit2.Text = ""
            TextEdit3.Text = ""
            TextEdit4.Text = ""
            TextEdit5.Text = ""
            TextEdit6.Text = ""
            ' Convert.ToInt16 rounds a fractional Value to the nearest whole number, with halves
            ' going to the even neighbour. These counts then become the running offsets that place
            ' each later group.
            compcnt(0) = Convert.ToInt16(SpinEditA0085.Value)
            compcnt(1) = Convert.ToInt16(SpinEditA0086.Value)
            compcnt(2) = Convert.ToInt16(SpinEditA0087.Value)
            compcnt(3) = Convert.ToInt16(SpinEditA0088.Value)
            compcnt(4) = Convert.ToInt16(SpinEditA0089.Value)
            ' A count of 0 makes the loop end one below its start, so the body never runs and the
            ' box stays empty.
            For baseoffset% = 0 To Convert.ToInt16(SpinEditA0085.Value - 1)
                TextEdit2.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(59))
                If baseoffset% = compcnt(0) - 1 Then
                Else
                    TextEdit2.Text &= " - "
                End If
            Next
            ' The separator test compares the row index with the group's last row index, so the
            ' final entry of each group gets no trailing " - ".
            For baseoffset% = 0 + compcnt(0) To Convert.ToInt16(SpinEditA0086.Value - 1) + compcnt(0)
                TextEdit3.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(59))
                If baseoffset% = compcnt(1) - 1 + compcnt(0) Then
                Else
                    TextEdit3.Text &= " - "
                End If
            Next
            For baseoffset% = 0 + compcnt(0) + compcnt(1) To Convert.ToInt16(SpinEditA0087.Value - 1) + compcnt(0) + compcnt(1)
                TextEdit4.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(59))
                If baseoffset% = compcnt(2) - 1 + compcnt(0) + compcnt(1) Then
                Else
                    TextEdit4.Text &= " - "
                End If
            Next
            For baseoffset% = 0 + compcnt(0) + compcnt(1) + compcnt(2) To Convert.ToInt16(SpinEditA0088.Value - 1) + compcnt(0) + compcnt(1) + compcnt(2)
                TextEdit5.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(59))
                If baseoffset% = compcnt(3) - 1 + compcnt(0) + compcnt(1) + compcnt(2) Then
                Else
                    TextEdit5.Text &= " - "
                End If
            Next
            ' This last group ends at the total of all five counts minus 1. If that passes the
            ' last row of the setp table, indexing throws and the boxes after the failing group
            ' stay empty.
            For baseoffset% = 0 + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3) To Convert.ToInt16(SpinEditA0089.Value - 1) + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3)
                TextEdit6.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(59))
                If baseoffset% = compcnt(4) - 1 + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3) Then
                Else
                    TextEdit6.Text &= " - "
                End If
            Next
        Catch ex As Exception
            XtraMessageBox.Show("CompOrder" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as CompOrder, but takes the group sizes from SpinEditA0120 to
    ''' SpinEditA0124, lists column 58 and fills TextEdit7 to TextEdit11. Its groups start again
    ''' from row 0 of the same table, independent of CompOrder's counts.
    ''' </summary>
    Private Sub CondOrder()
        Dim baseoffset% = 0
        Dim compcnt(4) As Integer
        Try
            TextEdit7.Text = ""
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            TextEdit10.Text = ""
            TextEdit11.Text = ""
            compcnt(0) = Convert.ToInt16(SpinEditA0120.Value)
            compcnt(1) = Convert.ToInt16(SpinEditA0121.Value)
            compcnt(2) = Convert.ToInt16(SpinEditA0122.Value)
            compcnt(3) = Convert.ToInt16(SpinEditA0123.Value)
            compcnt(4) = Convert.ToInt16(SpinEditA0124.Value)
            For baseoffset% = 0 To Convert.ToInt16(SpinEditA0120.Value - 1)
                TextEdit7.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(58))
                If baseoffset% = compcnt(0) - 1 Then
                Else
                    TextEdit7.Text &= " - "
                End If
            Next
            For baseoffset% = 0 + compcnt(0) To Convert.ToInt16(SpinEditA0121.Value - 1) + compcnt(0)
                TextEdit8.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(58))
                If baseoffset% = compcnt(1) - 1 + compcnt(0) Then
                Else
                    TextEdit8.Text &= " - "
                End If
            Next
            For baseoffset% = 0 + compcnt(0) + compcnt(1) To Convert.ToInt16(SpinEditA0122.Value - 1) + compcnt(0) + compcnt(1)
                TextEdit9.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(58))
                If baseoffset% = compcnt(2) - 1 + compcnt(0) + compcnt(1) Then
                Else
                    TextEdit9.Text &= " - "
                End If
            Next
            For baseoffset% = 0 + compcnt(0) + compcnt(1) + compcnt(2) To Convert.ToInt16(SpinEditA0123.Value - 1) + compcnt(0) + compcnt(1) + compcnt(2)
                TextEdit10.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(58))
                If baseoffset% = compcnt(3) - 1 + compcnt(0) + compcnt(1) + compcnt(2) Then
                Else
                    TextEdit10.Text &= " - "
                End If
            Next
            ' As in CompOrder, the five counts together must not exceed the number of rows in the
            ' setp table.
            For baseoffset% = 0 + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3) To Convert.ToInt16(SpinEditA0124.Value - 1) + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3)
                TextEdit11.Text &= Convert.ToString(DsSetp3A.Tables("setp").Rows(baseoffset).Item(58))
                If baseoffset% = compcnt(4) - 1 + compcnt(0) + compcnt(1) + compcnt(2) + compcnt(3) Then
                Else
                    TextEdit11.Text &= " - "
                End If
            Next
        Catch ex As Exception
            XtraMessageBox.Show("CompOrder" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the upload command for the channel in SetpChanSelA, arms Timer5 as its timeout and
    ''' then blocks in FRMload until that dialog closes.
    ''' </summary>
    Public Sub ChanUpload()
        Try
            ' Without a connection, the routine stops before anything is sent: StopLoad is cleared
            ' and no timer is touched.
            If TempScanConA Then
            Else
                XtraMessageBox.Show("There is no TempScan connected." & vbNewLine & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                StopLoad = False
                Exit Sub
            End If
            ' The command is the zz prefix, the letter a, the channel number, a comma and the ee
            ' suffix. For channel 3 this is zz & "a3," & ee.
            SerialPortTxA = zz & "a" & SetpChanSelA & "," & ee
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            ' Disabling the timer before setting Interval and enabling it again restarts the
            ' countdown, so time left from an earlier run is not carried over. Channel 0 gets 5000
            ' ms and any other channel 4000 ms, each multiplied by speed; with speed 2, channel 0
            ' waits 10000 ms.
            Timer5.Enabled = False
            If SetpChanSelA = 0 Then
                Timer5.Interval = 5000 * speed
            Else
                Timer5.Interval = 4000 * speed
            End If
            Timer5.Enabled = True
            ' Uploading and the timer are set before ShowDialog because ShowDialog does not return
            ' until FRMload closes. Timer5 still ticks during that time, because a modal dialog
            ' keeps the UI message loop running.
            Uploading = 3
            FRMload.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show("ChanUpload" & vbNewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the all-channel command, which is zz, the letter c and ee with no channel number. It
    ''' runs two timeouts: Timer6 at 3000 ms and Timer5 at 5000 ms, both scaled by speed, so with
    ''' speed 1 Timer6 falls due two seconds before Timer5.
    ''' </summary>
    Public Sub ChanallUpload()
        Try
            If TempScanConA Then
            Else
                XtraMessageBox.Show("There is no TempScan connected." & vbNewLine & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                StopLoad = False
                Exit Sub
            End If
            SerialPortTxA = zz & "c" & ee
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            ' Each timer is disabled, given its new interval and re-enabled, so both count from
            ' this call and not from any earlier run.
            Timer6.Enabled = False
            Timer6.Interval = 3000 * speed
            Timer6.Enabled = True
            Timer5.Enabled = False
            Timer5.Interval = 5000 * speed
            Timer5.Enabled = True
            ' Uploading is set to 4 here, against 3 in ChanUpload, marking which upload started
            ' before the modal dialog blocks this routine.
            Uploading = 4
            FRMload.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show("ChanallUpload" & vbNewLine & ex.Message)
        End Try
    End Sub

End Class
