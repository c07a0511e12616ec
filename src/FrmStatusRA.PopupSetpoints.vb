' Shows the setpoint group that applies to the selected channel at the current time, as part of
' the status form. A weekday-dependent bitmask stored in the channel's row says which of four time
' boundaries are active that day. Comparing those boundaries with TimeMin picks one of four column
' triples, which are copied as text into three editors. The method reads shared form state
' (DsSetp1A, CurrentChanNumber, TimeDayofWeek, TimeMin and TimeTemp1 to TimeTemp4), so callers
' must set all of these before calling it. It writes nothing back to the dataset.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports System.IO.Ports
Imports DevExpress.XtraDiagram.Menu

Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the three setpoints that apply to the selected channel at TimeMin. The current day's
    ''' flag column decides which time boundaries are used. Apart from DayMask, the method writes
    ''' only the three text fields.
    ''' </summary>
    Private Sub temp_alm()
        ' Any exception raised inside the Try, such as a channel index outside the rows of "setp"
        ' or a mask cell that cannot be converted, is caught and reported in a message box. Fields
        ' assigned before the failure keep their new text.
        Try
            ' The mask column is 54 plus TimeDayofWeek, so a TimeDayofWeek of 3 reads column 57.
            ' In the cases below, bit 1 enables TimeTemp1, bit 2 TimeTemp2, bit 4 TimeTemp3 and
            ' bit 8 TimeTemp4.
            DayMask = DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(54 + TimeDayofWeek)
            ' Column triples: (2,14,19) applies from TimeTemp1, (3,15,20) from TimeTemp2,
            ' (4,16,21) from TimeTemp3. (5,17,22) applies before the first enabled boundary, after
            ' an enabled TimeTemp4, and whenever no other branch matches. A mask that matches no
            ' Case, such as 0, leaves all three fields unchanged.
            Select Case DayMask
                Case 1
                    ' A single boundary splits the day in two. With TimeTemp1 = 360, a TimeMin of
                    ' 600 shows columns 2, 14 and 19, and a TimeMin of 300 shows 5, 17 and 22. The
                    ' comparison is inclusive, so TimeMin equal to the boundary already counts as
                    ' past it.
                    If TimeTemp1 <= TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))
                    Else
                        ' TimeMin is still before TimeTemp1, so the fallback triple is shown.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))
                    End If
                Case 2
                    ' Same two-way split as mask 1, but using TimeTemp2 and the (3,15,20) triple.
                    If TimeTemp2 <= TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))
                    Else
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))
                    End If
                Case 4
                    ' Same two-way split, using TimeTemp3 and the (4,16,21) triple.
                    If TimeTemp3 <= TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))
                    Else
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))
                    End If
                Case 8
                    ' With only the TimeTemp4 bit set, no time is compared and the fallback triple
                    ' is shown for the whole day.
                    TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                    TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                    TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                Case 3
                    ' Two boundaries give three periods: before TimeTemp1, then from TimeTemp1,
                    ' then from TimeTemp2. For example, with TimeTemp1 = 360 and TimeTemp2 = 1080,
                    ' a TimeMin of 200 shows the fallback, 700 shows columns 2, 14 and 19, and
                    ' 1200 shows 3, 14... rather 3, 15 and 20.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp2 > TimeMin Then
                        ' Reached when TimeTemp1 has passed but TimeTemp2 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    Else
                        ' Reached when both TimeTemp1 and TimeTemp2 are at or before TimeMin. The
                        ' TimeTemp2 triple then stays for the rest of the day.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    End If
                Case 5
                    ' Same three-period pattern as mask 3, with TimeTemp3 as the second boundary
                    ' and the (4,16,21) triple as the last period.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp3 > TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    Else
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))

                    End If

                Case 6

                    ' The day starts at TimeTemp2 here, so before TimeTemp2 the fallback applies.
                    ' Between TimeTemp2 and TimeTemp3 the (3,15,20) triple is shown, and from
                    ' TimeTemp3 on the (4,16,21) triple.
                    If TimeTemp2 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp3 > TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    Else
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))

                    End If
                Case 9
                    ' Bit 8 makes TimeTemp4 an end boundary rather than a start. The TimeTemp1
                    ' triple is shown only while TimeMin lies in the window from TimeTemp1 up to,
                    ' but not including, TimeTemp4.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp4 > TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    Else
                        ' TimeTemp4 has passed, so the fallback returns. For example, with
                        ' TimeTemp1 = 360 and TimeTemp4 = 1320, a TimeMin of 1400 lands here.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 10
                    ' Same window logic as mask 9, using TimeTemp2 and the (3,15,20) triple.
                    If TimeTemp2 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp4 > TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    Else
                        ' Reached once TimeMin is at or after TimeTemp4.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 12
                    ' Same window logic as mask 9, using TimeTemp3 and the (4,16,21) triple.
                    If TimeTemp3 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp3 <= TimeMin And TimeTemp4 > TimeMin Then
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))
                    Else
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 7
                    ' Three start boundaries and no end boundary, so the (4,16,21) triple stays
                    ' until the end of the day. The later branches need not test TimeTemp1 again,
                    ' because the first branch has already handled TimeMin before TimeTemp1.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp2 > TimeMin And TimeTemp3 > TimeMin Then
                        ' This branch requires both TimeTemp2 and TimeTemp3 to be ahead. If
                        ' TimeTemp3 has passed while TimeTemp2 has not, both ElseIf tests fail and
                        ' the Else shows the TimeTemp3 triple.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp3 > TimeMin Then
                        ' TimeTemp2 has passed and TimeTemp3 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    Else
                        ' Reached once TimeTemp3 is at or before TimeMin, or in the out-of-order
                        ' case described above.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))

                    End If
                Case 11
                    ' Same as mask 3, except TimeTemp4 closes the last period, so each middle
                    ' branch also requires TimeTemp4 to be ahead.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp2 > TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp1 has passed, and both TimeTemp2 and TimeTemp4 are still ahead.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp2 has passed and TimeTemp4 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    Else
                        ' TimeTemp4 has passed, so the fallback applies again until the end of the
                        ' day.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 13
                    ' Combines boundaries 1 and 3 with the TimeTemp4 end, following the same order
                    ' of tests as mask 11.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp3 > TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp1 has passed while TimeTemp3 and TimeTemp4 are still ahead.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    ElseIf TimeTemp3 <= TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp3 has passed and TimeTemp4 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))

                    Else
                        ' Reached before... rather, reached at or after TimeTemp4.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 14
                    ' Combines boundaries 2 and 3 with the TimeTemp4 end. The fallback covers both
                    ' the time before TimeTemp2 and the time from TimeTemp4 on.
                    If TimeTemp2 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp3 > TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp2 has passed while TimeTemp3 and TimeTemp4 are still ahead.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    ElseIf TimeTemp3 <= TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp3 has passed and TimeTemp4 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))

                    Else
                        ' TimeTemp4 has passed.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
                Case 15
                    ' All four bits are set: three start boundaries plus the TimeTemp4 end. For
                    ' example, with boundaries 360, 720, 1080 and 1320, a TimeMin of 900 fails the
                    ' first two tests and matches the third, showing columns 3, 15 and 20.
                    If TimeTemp1 > TimeMin Then

                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    ElseIf TimeTemp1 <= TimeMin And TimeTemp2 > TimeMin And TimeTemp3 > TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp1 has passed and every later boundary is still ahead.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(2))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(14))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(19))

                    ElseIf TimeTemp2 <= TimeMin And TimeTemp3 > TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp2 has passed while TimeTemp3 and TimeTemp4 are still ahead.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(3))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(15))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(20))

                    ElseIf TimeTemp3 <= TimeMin And TimeTemp4 > TimeMin Then
                        ' TimeTemp3 has passed and TimeTemp4 has not.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(4))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(16))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(21))
                    Else
                        ' Reached when TimeTemp4 is at or before TimeMin, or when the boundaries
                        ' are out of order so that no earlier test matched.
                        TextEdit001.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(5))
                        TextEdit012.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(17))
                        TextEdit013.Text = Convert.ToString(DsSetp1A.Tables("setp").Rows(CurrentChanNumber)(22))

                    End If
            End Select
        Catch ex As Exception
            ' The method name is put before the exception text so the message box shows which
            ' routine failed.
            XtraMessageBox.Show("temp_alm" & vbNewLine & ex.Message)
        End Try

    End Sub
End Class
