' Keeps three groups of five bank counts within a total limit and turns each group's counts into
' numbered ranges, then derives upper and lower limits from setpoint and differential pairs. Each
' NumBanks method reads its five counts and lays them end to end, so each bank covers the numbers
' after the total of the banks before it. It then writes "None" or "a To b" for each bank. When a
' group's total exceeds its limit (100, 27 or 12), later banks are zeroed, starting from bank 5,
' until it fits. NumBanksChan also shows only the editors, labels and tab pages for the number of
' banks chosen in SpinEditA0033, and the two differential methods centre a band as wide as the
' differential on each setpoint.
Imports DevExpress.XtraEditors
Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

#Region "各属性变化"
    ''' <summary>
    ''' 液体数量变化
    ''' </summary>
    Public Sub NumBanksChan()

        ' Counts of banks 1 to 5. Each bank's range starts one after the sum of the counts before
        ' it, so a zero-count bank takes up no numbers and does not shift the banks after it.
        Dim Banksn1 As Integer = 1, Banksn2 As Integer = 1, Banksn3 As Integer = 1, Banksn4 As Integer = 1, Banksn5 As Integer = 1
        ' Any exception is swallowed with no message, unlike the other methods here. A failure
        ' partway therefore leaves some labels and controls updated and others unchanged.
        Try

            ' Text is parsed with Convert.ToInt16, so a blank or non-numeric entry, or one beyond
            ' the Int16 range, throws and skips every update below.
            Banksn1 = Convert.ToInt16(SpinEditA0028.Text)
            Banksn2 = Convert.ToInt16(SpinEditA0029.Text)
            Banksn3 = Convert.ToInt16(SpinEditA0030.Text)
            Banksn4 = Convert.ToInt16(SpinEditA0031.Text)
            Banksn5 = Convert.ToInt16(SpinEditA0032.Text)

            '第1个
            If Banksn1 = 0 Then
                LabelControlA01.Text = "None"
            Else
                LabelControlA01.Text = "1 To " & Banksn1
            End If

            '第2个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn5 = 0 : SpinEditA0032.Value = 0
            ' These checks run in the order bank 5, 4, 3, then 2, and each one recomputes the
            ' total, so only as many banks are zeroed as needed. For 60, 30, 20, 0, 5 the total
            ' 115 becomes 110 with bank 5 zeroed and stays 110 past bank 4. It then falls to 90
            ' with bank 3 zeroed, so bank 2 keeps 30. Bank 1 is never trimmed, so a bank 1 count
            ' above 100 leaves the total over the limit with every other bank at zero.
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn4 = 0 : SpinEditA0031.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn3 = 0 : SpinEditA0030.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn2 = 0 : SpinEditA0029.Value = 0
            ' Both the local count and the spin editor are zeroed above, so the label and the
            ' editor agree after trimming.
            If Banksn2 = 0 Then
                LabelControlA02.Text = "None"
            Else
                ' With counts 60 and 30 this reads 61 To 90.
                LabelControlA02.Text = Banksn1 + 1 & " To " & Banksn1 + Banksn2
            End If

            '第3个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn5 = 0 : SpinEditA0032.Value = 0
            ' After the pass before bank 2's label, the total is at most 100 unless bank 1 alone
            ' is larger. In that case these repeats can only re-zero banks that are already zero.
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn4 = 0 : SpinEditA0031.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn3 = 0 : SpinEditA0030.Value = 0
            If Banksn3 = 0 Then
                LabelControlA03.Text = "None"
            Else
                ' Bank 3 starts after banks 1 and 2 together; with 10, 0 and 4 it reads 11 To 14,
                ' even though bank 2 shows None.
                LabelControlA03.Text = Banksn1 + Banksn2 + 1 & " To " & Banksn1 + Banksn2 + Banksn3
            End If

            '第4个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn5 = 0 : SpinEditA0032.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn4 = 0 : SpinEditA0031.Value = 0
            If Banksn4 = 0 Then
                LabelControlA04.Text = "None"
            Else
                ' Bank 4 begins one past the sum of banks 1 to 3 and ends at the sum of banks 1 to
                ' 4.
                LabelControlA04.Text = Banksn1 + Banksn2 + Banksn3 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4
            End If

            '第5个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 100 Then Banksn5 = 0 : SpinEditA0032.Value = 0
            ' Bank 5 ends at the sum of all five counts, which is at most 100 unless bank 1 alone
            ' exceeds the limit.
            If Banksn5 = 0 Then
                LabelControlA05.Text = "None"
            Else
                LabelControlA05.Text = Banksn1 + Banksn2 + Banksn3 + Banksn4 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5
            End If

            ' Controls for banks 2 to 5 are hidden first, and the Select below shows only those
            ' within the chosen bank count. Lowering the count therefore hides the extra banks
            ' again.
            LabelControlA02.Visible = False
            LabelControlA03.Visible = False
            LabelControlA04.Visible = False
            LabelControlA05.Visible = False
            LabelControl108.Visible = False
            LabelControl109.Visible = False
            LabelControl110.Visible = False
            LabelControl111.Visible = False

            SpinEditA0029.Visible = False
            SpinEditA0030.Visible = False
            SpinEditA0031.Visible = False
            SpinEditA0032.Visible = False
            ' SpinEditA0033 holds how many banks are in use. In each case, tab page index k of
            ' XtraTabControl4 and XtraTabControl5 is shown exactly when bank k+1 is in use, and
            ' page 0 is never changed here. A value outside 1 to 5 matches no case, which leaves
            ' banks 2 to 5 hidden and the tab pages as they were.
            Select Case SpinEditA0033.Value
                Case 1
                    ' Only bank 1 is in use, so every optional page in all three tab controls is
                    ' hidden.
                    XtraTabControl4.TabPages(1).PageVisible = False
                    XtraTabControl4.TabPages(2).PageVisible = False
                    XtraTabControl4.TabPages(3).PageVisible = False
                    XtraTabControl4.TabPages(4).PageVisible = False
                    XtraTabControl5.TabPages(1).PageVisible = False
                    XtraTabControl5.TabPages(2).PageVisible = False
                    XtraTabControl5.TabPages(3).PageVisible = False
                    XtraTabControl5.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(1).PageVisible = False
                    XtraTabControl6.TabPages(2).PageVisible = False
                    XtraTabControl6.TabPages(3).PageVisible = False
                    XtraTabControl6.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(5).PageVisible = False
                Case 2
                    LabelControlA02.Visible = True
                    LabelControl108.Visible = True
                    SpinEditA0029.Visible = True
                    XtraTabControl4.TabPages(1).PageVisible = True
                    XtraTabControl4.TabPages(2).PageVisible = False
                    XtraTabControl4.TabPages(3).PageVisible = False
                    XtraTabControl4.TabPages(4).PageVisible = False
                    XtraTabControl5.TabPages(1).PageVisible = True
                    XtraTabControl5.TabPages(2).PageVisible = False
                    XtraTabControl5.TabPages(3).PageVisible = False
                    XtraTabControl5.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(1).PageVisible = True
                    XtraTabControl6.TabPages(2).PageVisible = False
                    XtraTabControl6.TabPages(3).PageVisible = False
                    XtraTabControl6.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(5).PageVisible = False
                Case 3
                    LabelControlA02.Visible = True
                    LabelControl108.Visible = True
                    SpinEditA0029.Visible = True
                    LabelControlA03.Visible = True
                    LabelControl109.Visible = True
                    SpinEditA0030.Visible = True


                    XtraTabControl4.TabPages(1).PageVisible = True
                    XtraTabControl4.TabPages(2).PageVisible = True
                    XtraTabControl4.TabPages(3).PageVisible = False
                    XtraTabControl4.TabPages(4).PageVisible = False
                    XtraTabControl5.TabPages(1).PageVisible = True
                    XtraTabControl5.TabPages(2).PageVisible = True
                    XtraTabControl5.TabPages(3).PageVisible = False
                    XtraTabControl5.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(1).PageVisible = True
                    XtraTabControl6.TabPages(2).PageVisible = True
                    XtraTabControl6.TabPages(3).PageVisible = False
                    XtraTabControl6.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(5).PageVisible = False
                Case 4
                    LabelControlA02.Visible = True
                    LabelControl108.Visible = True
                    SpinEditA0029.Visible = True
                    LabelControlA03.Visible = True
                    LabelControl109.Visible = True
                    SpinEditA0030.Visible = True
                    LabelControlA04.Visible = True
                    LabelControl110.Visible = True
                    SpinEditA0031.Visible = True

                    XtraTabControl4.TabPages(1).PageVisible = True
                    XtraTabControl4.TabPages(2).PageVisible = True
                    XtraTabControl4.TabPages(3).PageVisible = True
                    XtraTabControl4.TabPages(4).PageVisible = False
                    XtraTabControl5.TabPages(1).PageVisible = True
                    XtraTabControl5.TabPages(2).PageVisible = True
                    XtraTabControl5.TabPages(3).PageVisible = True
                    XtraTabControl5.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(1).PageVisible = True
                    XtraTabControl6.TabPages(2).PageVisible = True
                    XtraTabControl6.TabPages(3).PageVisible = True
                    XtraTabControl6.TabPages(4).PageVisible = False
                    XtraTabControl6.TabPages(5).PageVisible = False
                Case 5
                    LabelControlA02.Visible = True
                    LabelControl108.Visible = True
                    SpinEditA0029.Visible = True
                    LabelControlA03.Visible = True
                    LabelControl109.Visible = True
                    SpinEditA0030.Visible = True
                    LabelControlA04.Visible = True
                    LabelControl110.Visible = True
                    SpinEditA0031.Visible = True
                    LabelControlA05.Visible = True
                    LabelControl111.Visible = True
                    SpinEditA0032.Visible = True


                    ' Every page from index 1 up is shown in all three tab controls.
                    ' XtraTabControl6 page 5 is visible only in this case.
                    XtraTabControl4.TabPages(1).PageVisible = True
                    XtraTabControl4.TabPages(2).PageVisible = True
                    XtraTabControl4.TabPages(3).PageVisible = True
                    XtraTabControl4.TabPages(4).PageVisible = True
                    XtraTabControl5.TabPages(1).PageVisible = True
                    XtraTabControl5.TabPages(2).PageVisible = True
                    XtraTabControl5.TabPages(3).PageVisible = True
                    XtraTabControl5.TabPages(4).PageVisible = True
                    XtraTabControl6.TabPages(1).PageVisible = True
                    XtraTabControl6.TabPages(2).PageVisible = True
                    XtraTabControl6.TabPages(3).PageVisible = True
                    XtraTabControl6.TabPages(4).PageVisible = True
                    XtraTabControl6.TabPages(5).PageVisible = True
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 组分组数的变化
    ''' </summary>
    Public Sub NumBanksComp()
        ' Same scheme as NumBanksChan, but for the counts in SpinEditA0085 to SpinEditA0089 and
        ' labels A06 to A10, with a total limit of 27 and no visibility changes.
        Dim Banksn1 As Integer = 1, Banksn2 As Integer = 1, Banksn3 As Integer = 1, Banksn4 As Integer = 1, Banksn5 As Integer = 1
        Try
            '取值
            Banksn1 = Convert.ToInt16(SpinEditA0085.Text)
            Banksn2 = Convert.ToInt16(SpinEditA0086.Text)
            Banksn3 = Convert.ToInt16(SpinEditA0087.Text)
            Banksn4 = Convert.ToInt16(SpinEditA0088.Text)
            Banksn5 = Convert.ToInt16(SpinEditA0089.Text)


            '第1个
            If Banksn1 = 0 Then
                LabelControlA06.Text = "None"
            Else
                LabelControlA06.Text = "1 To " & Banksn1
            End If
            '第2个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn5 = 0 : SpinEditA0089.Value = 0
            ' Trimming against 27: for 10, 10, 5, 3, 2 the total 30 becomes 28 with bank 5 zeroed,
            ' then 25 with bank 4 zeroed, so banks 3 and 2 keep 5 and 10.
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn4 = 0 : SpinEditA0088.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn3 = 0 : SpinEditA0087.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn2 = 0 : SpinEditA0086.Value = 0
            ' Bank 2 shows None only when its count is zero, whether typed or set by the trimming
            ' above.
            If Banksn2 = 0 Then
                LabelControlA07.Text = "None"
            Else
                ' With 10 and 10 this reads 11 To 20.
                LabelControlA07.Text = Banksn1 + 1 & " To " & Banksn1 + Banksn2
            End If
            '第3个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn5 = 0 : SpinEditA0089.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn4 = 0 : SpinEditA0088.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn3 = 0 : SpinEditA0087.Value = 0
            If Banksn3 = 0 Then
                LabelControlA08.Text = "None"
            Else
                ' Bank 3 runs from one past banks 1 and 2 to the sum of banks 1 to 3; with 10, 10
                ' and 5 it reads 21 To 25.
                LabelControlA08.Text = Banksn1 + Banksn2 + 1 & " To " & Banksn1 + Banksn2 + Banksn3
            End If
            '第4个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn5 = 0 : SpinEditA0087.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn4 = 0 : SpinEditA0088.Value = 0
            If Banksn4 = 0 Then
                LabelControlA09.Text = "None"
            Else
                LabelControlA09.Text = Banksn1 + Banksn2 + Banksn3 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4
            End If
            '第5个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 27 Then Banksn5 = 0 : SpinEditA0089.Value = 0
            ' Bank 5's range ends at the total of all five counts, which the checks keep at or
            ' below 27 unless bank 1 alone exceeds it.
            If Banksn5 = 0 Then
                LabelControlA10.Text = "None"
            Else
                LabelControlA10.Text = Banksn1 + Banksn2 + Banksn3 + Banksn4 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5
            End If


        Catch ex As Exception
            ' A failure is reported with the method name and message. Labels written before the
            ' failure keep their new text.
            XtraMessageBox.Show("NumBanksComp" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 组分组数的变化
    ''' </summary>
    Public Sub NumBanksCond()
        ' Same scheme again, for SpinEditA0120 to SpinEditA0124 and labels A11 to A15, with a
        ' total limit of 12.
        Dim Banksn1 As Integer = 1, Banksn2 As Integer = 1, Banksn3 As Integer = 1, Banksn4 As Integer = 1, Banksn5 As Integer = 1
        Try
            '取值
            Banksn1 = Convert.ToInt16(SpinEditA0120.Text)
            Banksn2 = Convert.ToInt16(SpinEditA0121.Text)
            Banksn3 = Convert.ToInt16(SpinEditA0122.Text)
            Banksn4 = Convert.ToInt16(SpinEditA0123.Text)
            Banksn5 = Convert.ToInt16(SpinEditA0124.Text)


            '第1个
            If Banksn1 = 0 Then
                LabelControlA11.Text = "None"
            Else
                LabelControlA11.Text = "1 To " & Banksn1
            End If
            '第2个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn5 = 0 : SpinEditA0124.Value = 0
            ' Trimming against 12: for 6, 4, 3, 0, 0 the total 13 stays 13 after banks 5 and 4,
            ' already zero, are cleared. It then drops to 10 with bank 3 zeroed, so the labels
            ' read 1 To 6, 7 To 10, then None for banks 3 to 5.
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn4 = 0 : SpinEditA0123.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn3 = 0 : SpinEditA0122.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn2 = 0 : SpinEditA0121.Value = 0
            If Banksn2 = 0 Then
                LabelControlA12.Text = "None"
            Else
                LabelControlA12.Text = Banksn1 + 1 & " To " & Banksn1 + Banksn2
            End If
            '第3个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn5 = 0 : SpinEditA0124.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn4 = 0 : SpinEditA0123.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn3 = 0 : SpinEditA0122.Value = 0
            If Banksn3 = 0 Then
                LabelControlA13.Text = "None"
            Else
                ' Bank 3 starts one past banks 1 and 2; with 5, 3 and 4 it reads 9 To 12.
                LabelControlA13.Text = Banksn1 + Banksn2 + 1 & " To " & Banksn1 + Banksn2 + Banksn3
            End If
            '第4个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn5 = 0 : SpinEditA0124.Value = 0
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn4 = 0 : SpinEditA0123.Value = 0
            If Banksn4 = 0 Then
                LabelControlA14.Text = "None"
            Else
                LabelControlA14.Text = Banksn1 + Banksn2 + Banksn3 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4
            End If
            '第5个
            If Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5 > 12 Then Banksn5 = 0 : SpinEditA0124.Value = 0
            ' Bank 5 is the last to be trimmed and the last to be labelled, so its label reflects
            ' every zeroing done above.
            If Banksn5 = 0 Then
                LabelControlA15.Text = "None"
            Else
                LabelControlA15.Text = Banksn1 + Banksn2 + Banksn3 + Banksn4 + 1 & " To " & Banksn1 + Banksn2 + Banksn3 + Banksn4 + Banksn5
            End If
        Catch ex As Exception
            ' The message names this method so a failure can be told apart from the other groups.
            XtraMessageBox.Show("NumBanksCond" + vbCrLf + ex.Message)
        End Try
    End Sub
#End Region

#Region "并联设置"
    ''' <summary>
    ''' 设置液体状态
    ''' </summary>
    Public Sub SetLiquDiff()
        Try

            ' The upper end is the setpoint in SpinEditA0138 plus half the differential in
            ' SpinEditA0141. Value is Decimal, so halves stay exact: 50 and 10 give 55 %, and 50
            ' and 5 give 52.5 %.
            LabelControl260.Text = SpinEditA0141.Value / 2 + SpinEditA0138.Value & "  %"
            ' The lower end subtracts the same half, so 50 and 10 give 45 %. The two ends are
            ' always one differential apart, centred on the setpoint.
            LabelControl261.Text = SpinEditA0138.Value - SpinEditA0141.Value / 2 & "  %"

        Catch ex As Exception
            ' A failure shows the method name and message, and the labels already set keep their
            ' text.
            XtraMessageBox.Show("SetLiquDiff" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 设置液体状态
    ''' </summary>
    Public Sub SetCondDiff()
        Try
            ' Five setpoint and differential pairs, SpinEditA0100 to A0104 with SpinEditA0105 to
            ' A0109 in the same order, each get an upper limit of setpoint plus half the
            ' differential. A setpoint of 1000 with a differential of 50 gives 1025 KPA.
            LabelControl207.Text = SpinEditA0105.Value / 2 + SpinEditA0100.Value & "  KPA"
            LabelControl187.Text = SpinEditA0106.Value / 2 + SpinEditA0101.Value & "  KPA"
            LabelControl224.Text = SpinEditA0107.Value / 2 + SpinEditA0102.Value & "  KPA"
            LabelControl233.Text = SpinEditA0108.Value / 2 + SpinEditA0103.Value & "  KPA"
            LabelControl242.Text = SpinEditA0109.Value / 2 + SpinEditA0104.Value & "  KPA"

            ' Lower limits use the same pairs minus half the differential, so 1000 and 50 give 975
            ' KPA, and each pair's band is centred on its setpoint.
            LabelControl208.Text = SpinEditA0100.Value - SpinEditA0105.Value / 2 & "  KPA"
            LabelControl126.Text = SpinEditA0101.Value - SpinEditA0106.Value / 2 & "  KPA"
            LabelControl221.Text = SpinEditA0102.Value - SpinEditA0107.Value / 2 & "  KPA"
            LabelControl230.Text = SpinEditA0103.Value - SpinEditA0108.Value / 2 & "  KPA"
            LabelControl239.Text = SpinEditA0104.Value - SpinEditA0109.Value / 2 & "  KPA"

        Catch ex As Exception
            ' Any failure, such as one during label assignment, is reported with this method's
            ' name. Limits already written stay on screen.
            XtraMessageBox.Show("SetCondDiff" + vbCrLf + ex.Message)
        End Try
    End Sub
#End Region

End Class
