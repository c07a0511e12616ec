' Fills and places a status popup for one channel chosen by its group position on the form.
' DoPopup first builds a compact list of visible channels, then turns the 1-based GroupNum into a
' real row index through that list. It reads that row from the setpoint tables into labels and
' text boxes. Along the way it sets shared fields: time of day, weekday, daily flags, four clock
' times and the control type. Only after those are set does it call temp_alm and
' SetupTypeofControl.
Imports DevExpress.XtraEditors

Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub DoPopup()

        Try
            'find the ones that will be shown.
            ii = 0
            ' Scans all 200 info rows; column 7 is converted to a string and used as a Boolean
            ' test. ChanShown gets each flagged row index packed from slot 0, so flagged rows 0, 3
            ' and 5 give ChanShown {0, 3, 5} and ii = 3.
            For i = 0 To 199
                If Convert.ToString(DsInfoA.Tables("info").Rows(i)(7)) Then
                    ChanShown(ii) = i
                    ii += 1
                End If
            Next
            ' Groups 1 to 10 sit on the upper row (Top 16) and groups 11 onward on the lower row
            ' (Top 240), so the column offset is GroupNum - 11 or GroupNum - 1. Panels are taken
            ' as GroupControl01's width apart plus an 8-pixel gap, and subtracting the popup width
            ' puts its right edge at the group's left edge. Example: Left 10, width 100, popup
            ' width 200, GroupNum 3 gives 10 + 200 - 200 + 16 = 26.
            If GroupNum > 10 Then
                PopupStatusRoom.Top = 240
                PopupStatusRoom.Left = GroupControl01.Left + (GroupControl01.Width * (GroupNum - 11)) - PopupStatusRoom.Width + ((GroupNum - 11) * 8)
            Else
                PopupStatusRoom.Top = 16
                PopupStatusRoom.Left = GroupControl01.Left + (GroupControl01.Width * (GroupNum - 1)) - PopupStatusRoom.Width + ((GroupNum - 1) * 8)
            End If

            ' The group position indexes ChanShown, not the tables directly. With ChanShown {0, 3,
            ' 5}, GroupNum 2 selects row 3.
            CurrentChanNumber = GroupNum - 1
            CurrentChanNumber = ChanShown(CurrentChanNumber)

            If StatusRAChannelHeading = 1 Then
                LabelControl1.Text = "Showing " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(24))
            Else
                LabelControl1.Text = "Showing " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(25))
            End If


            TimeMin = DateTime.Now.TimeOfDay.TotalMinutes


            TimeDayofWeek = DateTime.Today.DayOfWeek

            i = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(54 + TimeDayofWeek))
            ' The day value is padded to at least four binary digits, and the first four become
            ' DailySetPoints(0..3), most significant first. For example, 5 becomes "0101", giving
            ' False, True, False, True.
            s = Convert.ToString(i, 2).PadLeft(4, "0"c)
            For i = 0 To 3
                DailySetPoints(i) = CBool(Mid(s, i + 1, 1))
            Next

            ' Columns 6 to 9 hold times as text, with hours in characters 1-2 and minutes in 4-5,
            ' converted to minutes since midnight. For example, "07:30" gives 7 * 60 + 30 = 450.
            TimeTemp1 = (CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(6)), 1, 2)) * 60) + CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(6)), 4, 2))
            TimeTemp2 = (CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(7)), 1, 2)) * 60) + CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(7)), 4, 2))
            TimeTemp3 = (CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(8)), 1, 2)) * 60) + CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(8)), 4, 2))
            TimeTemp4 = (CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(9)), 1, 2)) * 60) + CDbl(Mid(Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(9)), 4, 2))

            temp_alm()

            ' The control type code from DsSetp3A column 61 indexes TypeofCtlText, which has
            ' entries 0 to 8; code 8 shows an empty text.
            TypeofCtl = Convert.ToInt16(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(61))

            TypeofCtlText(0) = "Standard ON - OFF"
            TypeofCtlText(1) = "Reserved Don't Use 1"
            TypeofCtlText(2) = "Reserved Don't Use 2"
            TypeofCtlText(3) = "Reserved Don't Use 3"

            TypeofCtlText(4) = "1 Sensor PID 4 - 20 ma"
            TypeofCtlText(5) = "3/4 Evp/Fan PID Split"
            TypeofCtlText(6) = "3/4 Evp/Fan PID Air ON"
            TypeofCtlText(7) = "DX EvapScan Control"

            TypeofCtlText(8) = ""
            TextEdit002.Text = TypeofCtlText(TypeofCtl)

            'PID Element Span
            TextEdit003.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(10))

            DiffPosText(0) = "Middle"
            DiffPosText(1) = "Top"
            DiffPosText(2) = "Bottom"

            ' Column 11 holds 0, 1 or 2, shown as Middle, Top or Bottom.
            DiffPos = Convert.ToInt16(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(11))
            TextEdit004.Text = DiffPosText(DiffPos)

            TextEdit006.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(62))

            If Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(50)) Then
                LabelControl200.Text = "ON"
            Else
                LabelControl200.Text = "OFF"
            End If

            If Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(49)) Then
                LabelControl201.Text = "Automatic"
            Else
                LabelControl201.Text = "Continuous"
            End If

            If Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(48)) Then
                LabelControl202.Text = "Cooling"
            Else
                LabelControl202.Text = "Heating"
            End If
            If Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(52)) = True Then
                LabelControl203.Text = "YES"
            Else
                LabelControl203.Text = "NO"
            End If
            If Convert.ToBoolean(DsSetp2A.Tables("setp").Rows(CurrentChanNumber)(24)) Then
                LabelControl204.Text = "YES"
            Else
                LabelControl204.Text = "NO"
            End If
            If Convert.ToBoolean(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(43)) Then
                LabelControl205.Text = "YES"
            Else
                LabelControl205.Text = "NO"
            End If

            ' Eight numbered labels take their text from columns 35 to 42 in order.
            LabelControl020.Text = "1 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(35))
            LabelControl021.Text = "2 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(36))
            LabelControl022.Text = "3 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(37))
            LabelControl023.Text = "4 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(38))
            LabelControl024.Text = "5 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(39))
            LabelControl025.Text = "6 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(40))
            LabelControl026.Text = "7 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(41))
            LabelControl027.Text = "8 - " + Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(42))

            TextEdit007.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(77))
            TextEdit010.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(75))
            TextEdit008.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(78))
            TextEdit009.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(79))
            TextEdit011.Text = Convert.ToString(DsSetp3A.Tables("setp").Rows(CurrentChanNumber)(76))

            ' Called after TypeofCtl has been set from this channel's row.
            SetupTypeofControl()

            ' PidSplit is indexed by group position (GroupNum - 1), not by channel row. A value of
            ' -2000 in either operand shows "Not Avail". Otherwise TextEdit015 shows entry 1 minus
            ' entry 0, and TextEdit014 shows entry 2 minus entry 1. For {10, 25, 40}, both show
            ' 15.
            If PidSplit(GroupNum - 1, 0) = -2000 Then
                TextEdit015.Text = "Not Avail"
            ElseIf PidSplit(GroupNum - 1, 1) = -2000 Then
                TextEdit015.Text = "Not Avail"
            Else
                TextEdit015.Text = PidSplit(GroupNum - 1, 1) - PidSplit(GroupNum - 1, 0)
            End If

            If PidSplit(GroupNum - 1, 1) = -2000 Then
                TextEdit014.Text = "Not Avail"
            ElseIf PidSplit(GroupNum - 1, 2) = -2000 Then
                TextEdit014.Text = "Not Avail"
            Else
                TextEdit014.Text = PidSplit(GroupNum - 1, 2) - PidSplit(GroupNum - 1, 1)
            End If


        Catch ex As Exception
            ' Any failure stops filling at that point, leaving later fields with their previous
            ' values, and reports the method name with the error text.
            XtraMessageBox.Show("DoPopup" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
