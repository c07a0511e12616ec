' Handles the spin and time editors of a DevExpress setup form, saving each edited value into one
' of three "setp" DataSets and, while TempScanConA is set, sending it out on the SPA serial port.
' Each editor's number comes from characters 10-13 of its name, so "SpinEditA0028" gives 28. The
' Tag gives the message fields and the DataSet column. For spin editors, Enter records OldValue,
' and either the Enter key or Leave calls SpinEditUpdate; HavePressedEnter stops the Leave that
' follows an Enter key from saving the value a second time. For time editors, EditValueChanged
' keeps each group of times in order, saves them and sets TimeChanged. Leave or the Enter key then
' passes the edit on to TimeEditUpdate.
Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on every text change of these spin editors, including each spin click, so the bank
    ''' counts and the differences follow the value before it is saved. During a load or a channel
    ''' change the fields are filled in bulk, so both guards return early and the recalculation is
    ''' skipped until the form is settled. The bank counts run first and the difference setters
    ''' after them.
    ''' </summary>
    Private Sub SpinEditA0028_TextChanged(sender As Object, e As EventArgs) Handles SpinEditA0141.TextChanged, SpinEditA0140.TextChanged, SpinEditA0139.TextChanged, SpinEditA0138.TextChanged, SpinEditA0137.TextChanged, SpinEditA0136.TextChanged, SpinEditA0033.TextChanged, SpinEditA0032.TextChanged, SpinEditA0031.TextChanged, SpinEditA0030.TextChanged, SpinEditA0029.TextChanged, SpinEditA0028.TextChanged, SpinEditA0050.TextChanged, SpinEditA0055.TextChanged, SpinEditA0085.TextChanged, SpinEditA0056.TextChanged, SpinEditA0051.TextChanged, SpinEditA0086.TextChanged, SpinEditA0057.TextChanged, SpinEditA0052.TextChanged, SpinEditA0087.TextChanged, SpinEditA0058.TextChanged, SpinEditA0053.TextChanged, SpinEditA0088.TextChanged, SpinEditA0059.TextChanged, SpinEditA0054.TextChanged, SpinEditA0089.TextChanged, SpinEditA0120.TextChanged, SpinEditA0105.TextChanged, SpinEditA0100.TextChanged, SpinEditA0121.TextChanged, SpinEditA0106.TextChanged, SpinEditA0101.TextChanged, SpinEditA0122.TextChanged, SpinEditA0107.TextChanged, SpinEditA0102.TextChanged, SpinEditA0123.TextChanged, SpinEditA0108.TextChanged, SpinEditA0103.TextChanged, SpinEditA0124.TextChanged, SpinEditA0109.TextChanged, SpinEditA0104.TextChanged

        If DoingChangeChannels Then Exit Sub

        If DoingLoad Then Exit Sub

        NumBanksChan()

        NumBanksComp()

        NumBanksCond()

        SetCompDiff()

        SetCondDiff()

        SetLiquDiff()

    End Sub

    ''' <summary>
    ''' Commits a spin editor when the Enter key is pressed, and only while TempScanConA is set.
    ''' Leave, by contrast, saves even without that flag.
    ''' </summary>
    Private Sub SpinEditA0002_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SpinEditA0021.KeyPress, SpinEditA0020.KeyPress, SpinEditA0019.KeyPress, SpinEditA0018.KeyPress, SpinEditA0017.KeyPress, SpinEditA0016.KeyPress, SpinEditA0015.KeyPress, SpinEditA0014.KeyPress, SpinEditA0013.KeyPress, SpinEditA0012.KeyPress, SpinEditA0011.KeyPress, SpinEditA0010.KeyPress, SpinEditA0009.KeyPress, SpinEditA0008.KeyPress, SpinEditA0007.KeyPress, SpinEditA0006.KeyPress, SpinEditA0005.KeyPress, SpinEditA0004.KeyPress, SpinEditA0003.KeyPress, SpinEditA0002.KeyPress, SpinEditA0001.KeyPress, SpinEditA0141.KeyPress, SpinEditA0140.KeyPress, SpinEditA0139.KeyPress, SpinEditA0138.KeyPress, SpinEditA0137.KeyPress, SpinEditA0136.KeyPress, SpinEditA0033.KeyPress, SpinEditA0032.KeyPress, SpinEditA0031.KeyPress, SpinEditA0030.KeyPress, SpinEditA0029.KeyPress, SpinEditA0028.KeyPress, SpinEditA0036.KeyPress, SpinEditA0035.KeyPress, SpinEditA0034.KeyPress, SpinEditA0039.KeyPress, SpinEditA0038.KeyPress, SpinEditA0037.KeyPress, SpinEditA0042.KeyPress, SpinEditA0041.KeyPress, SpinEditA0040.KeyPress, SpinEditA0045.KeyPress, SpinEditA0044.KeyPress, SpinEditA0043.KeyPress, SpinEditA0048.KeyPress, SpinEditA0047.KeyPress, SpinEditA0046.KeyPress, SpinEditA0027.KeyPress, SpinEditA0049.KeyPress, SpinEditA0026.KeyPress, SpinEditA0025.KeyPress, SpinEditA0024.KeyPress, SpinEditA0023.KeyPress, SpinEditA0022.KeyPress, SpinEditA0134.KeyPress, SpinEditA0135.KeyPress, SpinEditA0050.KeyPress, SpinEditA0055.KeyPress, SpinEditA0065.KeyPress, SpinEditA0080.KeyPress, SpinEditA0060.KeyPress, SpinEditA0070.KeyPress, SpinEditA0075.KeyPress, SpinEditA0095.KeyPress, SpinEditA0090.KeyPress, SpinEditA0085.KeyPress, SpinEditA0056.KeyPress, SpinEditA0066.KeyPress, SpinEditA0081.KeyPress, SpinEditA0061.KeyPress, SpinEditA0071.KeyPress, SpinEditA0076.KeyPress, SpinEditA0051.KeyPress, SpinEditA0096.KeyPress, SpinEditA0091.KeyPress, SpinEditA0086.KeyPress, SpinEditA0057.KeyPress, SpinEditA0067.KeyPress, SpinEditA0082.KeyPress, SpinEditA0062.KeyPress, SpinEditA0072.KeyPress, SpinEditA0077.KeyPress, SpinEditA0052.KeyPress, SpinEditA0097.KeyPress, SpinEditA0092.KeyPress, SpinEditA0087.KeyPress, SpinEditA0058.KeyPress, SpinEditA0068.KeyPress, SpinEditA0083.KeyPress, SpinEditA0063.KeyPress, SpinEditA0073.KeyPress, SpinEditA0078.KeyPress, SpinEditA0053.KeyPress, SpinEditA0098.KeyPress, SpinEditA0093.KeyPress, SpinEditA0088.KeyPress, SpinEditA0059.KeyPress, SpinEditA0069.KeyPress, SpinEditA0084.KeyPress, SpinEditA0064.KeyPress, SpinEditA0074.KeyPress, SpinEditA0079.KeyPress, SpinEditA0054.KeyPress, SpinEditA0099.KeyPress, SpinEditA0094.KeyPress, SpinEditA0089.KeyPress, SpinEditA0120.KeyPress, SpinEditA0125.KeyPress, SpinEditA0105.KeyPress, SpinEditA0100.KeyPress, SpinEditA0115.KeyPress, SpinEditA0110.KeyPress, SpinEditA0121.KeyPress, SpinEditA0126.KeyPress, SpinEditA0106.KeyPress, SpinEditA0101.KeyPress, SpinEditA0116.KeyPress, SpinEditA0111.KeyPress, SpinEditA0122.KeyPress, SpinEditA0127.KeyPress, SpinEditA0107.KeyPress, SpinEditA0102.KeyPress, SpinEditA0117.KeyPress, SpinEditA0112.KeyPress, SpinEditA0123.KeyPress, SpinEditA0128.KeyPress, SpinEditA0108.KeyPress, SpinEditA0103.KeyPress, SpinEditA0118.KeyPress, SpinEditA0113.KeyPress, SpinEditA0124.KeyPress, SpinEditA0129.KeyPress, SpinEditA0109.KeyPress, SpinEditA0104.KeyPress, SpinEditA0119.KeyPress, SpinEditA0114.KeyPress, SpinEditA0133.KeyPress, SpinEditA0131.KeyPress, SpinEditA0132.KeyPress, SpinEditA0130.KeyPress

        ' Declared Decimal, but it only ever holds the whole number parsed from the control name.
        Dim SpinRow As Decimal

        Try

            ' While the colour timer's flag is set after a send, key presses do nothing, so a
            ' value cannot be sent again until StopBackColour is cleared.
            If StopBackColour Then Exit Sub

            If Not TempScanConA Then Exit Sub

            If StopBackColour Then Exit Sub

            ' CtlNameSpinLeave is shared with Control_Leave and is the control passed to
            ' SpinEditUpdate.
            CtlNameSpinLeave = sender
            ' Characters 10-13 of the name are the editor number: "SpinEditA0120" gives 120. A
            ' name without digits there makes the conversion throw, and the message box below is
            ' shown.
            SpinRow = Convert.ToInt16(Mid(sender.name, 10, 4))

            ' If the flag is still set from an earlier Enter key, it is cleared and nothing is
            ' saved. So after Enter, a second Enter pressed without leaving the field is ignored,
            ' and a third one saves.
            If HavePressedEnter Then
                HavePressedEnter = False
                Exit Sub
            End If

            ' Only the carriage return commits; other keys pass through to the editor unchanged.
            If e.KeyChar = ControlChars.Cr Then

                ' Editors 85-89 and 120-124 are re-ordered before the save, in the same way as
                ' Control_Leave does it.
                Select Case SpinRow
                    Case 85 To 89
                        CompOrder()
                    Case 120 To 124
                        CondOrder()
                End Select

                SpinEditUpdate(SpinRow, CtlNameSpinLeave)
                ' Set after the update so that the Leave fired when focus moves away returns early
                ' instead of saving the same value again.
                HavePressedEnter = True

            End If

        Catch ex As Exception
            ' Errors are shown with the handler name and the exception message and not rethrown,
            ' so a failure stops only the rest of this handler.
            DevExpress.XtraEditors.XtraMessageBox.Show("SpinEditA0002_KeyPress" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves focus to a spin editor as soon as the mouse is over it. Focus moving raises Leave on
    ''' the previous editor, which saves that editor, and Enter on this one, which records its
    ''' starting value.
    ''' </summary>
    Public Sub SpinEditA_MouseEnter(sender As Object, e As EventArgs) Handles SpinEditA0021.MouseEnter, SpinEditA0020.MouseEnter, SpinEditA0019.MouseEnter, SpinEditA0018.MouseEnter, SpinEditA0017.MouseEnter, SpinEditA0016.MouseEnter, SpinEditA0015.MouseEnter, SpinEditA0014.MouseEnter, SpinEditA0013.MouseEnter, SpinEditA0012.MouseEnter, SpinEditA0011.MouseEnter, SpinEditA0010.MouseEnter, SpinEditA0009.MouseEnter, SpinEditA0008.MouseEnter, SpinEditA0007.MouseEnter, SpinEditA0006.MouseEnter, SpinEditA0005.MouseEnter, SpinEditA0004.MouseEnter, SpinEditA0003.MouseEnter, SpinEditA0002.MouseEnter, SpinEditA0001.MouseEnter, SpinEditA0141.MouseEnter, SpinEditA0140.MouseEnter, SpinEditA0139.MouseEnter, SpinEditA0138.MouseEnter, SpinEditA0137.MouseEnter, SpinEditA0136.MouseEnter, SpinEditA0033.MouseEnter, SpinEditA0032.MouseEnter, SpinEditA0031.MouseEnter, SpinEditA0030.MouseEnter, SpinEditA0029.MouseEnter, SpinEditA0028.MouseEnter, SpinEditA0036.MouseEnter, SpinEditA0035.MouseEnter, SpinEditA0034.MouseEnter, SpinEditA0039.MouseEnter, SpinEditA0038.MouseEnter, SpinEditA0037.MouseEnter, SpinEditA0042.MouseEnter, SpinEditA0041.MouseEnter, SpinEditA0040.MouseEnter, SpinEditA0045.MouseEnter, SpinEditA0044.MouseEnter, SpinEditA0043.MouseEnter, SpinEditA0048.MouseEnter, SpinEditA0047.MouseEnter, SpinEditA0046.MouseEnter, SpinEditA0027.MouseEnter, SpinEditA0049.MouseEnter, SpinEditA0026.MouseEnter, SpinEditA0025.MouseEnter, SpinEditA0024.MouseEnter, SpinEditA0023.MouseEnter, SpinEditA0022.MouseEnter, SpinEditA0134.MouseEnter, SpinEditA0135.MouseEnter, SpinEditA0050.MouseEnter, SpinEditA0055.MouseEnter, SpinEditA0065.MouseEnter, SpinEditA0080.MouseEnter, SpinEditA0060.MouseEnter, SpinEditA0070.MouseEnter, SpinEditA0075.MouseEnter, SpinEditA0095.MouseEnter, SpinEditA0090.MouseEnter, SpinEditA0085.MouseEnter, SpinEditA0056.MouseEnter, SpinEditA0066.MouseEnter, SpinEditA0081.MouseEnter, SpinEditA0061.MouseEnter, SpinEditA0071.MouseEnter, SpinEditA0076.MouseEnter, SpinEditA0051.MouseEnter, SpinEditA0096.MouseEnter, SpinEditA0091.MouseEnter, SpinEditA0086.MouseEnter, SpinEditA0057.MouseEnter, SpinEditA0067.MouseEnter, SpinEditA0082.MouseEnter, SpinEditA0062.MouseEnter, SpinEditA0072.MouseEnter, SpinEditA0077.MouseEnter, SpinEditA0052.MouseEnter, SpinEditA0097.MouseEnter, SpinEditA0092.MouseEnter, SpinEditA0087.MouseEnter, SpinEditA0058.MouseEnter, SpinEditA0068.MouseEnter, SpinEditA0083.MouseEnter, SpinEditA0063.MouseEnter, SpinEditA0073.MouseEnter, SpinEditA0078.MouseEnter, SpinEditA0053.MouseEnter, SpinEditA0098.MouseEnter, SpinEditA0093.MouseEnter, SpinEditA0088.MouseEnter, SpinEditA0059.MouseEnter, SpinEditA0069.MouseEnter, SpinEditA0084.MouseEnter, SpinEditA0064.MouseEnter, SpinEditA0074.MouseEnter, SpinEditA0079.MouseEnter, SpinEditA0054.MouseEnter, SpinEditA0099.MouseEnter, SpinEditA0094.MouseEnter, SpinEditA0089.MouseEnter, SpinEditA0120.MouseEnter, SpinEditA0125.MouseEnter, SpinEditA0105.MouseEnter, SpinEditA0100.MouseEnter, SpinEditA0115.MouseEnter, SpinEditA0110.MouseEnter, SpinEditA0121.MouseEnter, SpinEditA0126.MouseEnter, SpinEditA0106.MouseEnter, SpinEditA0101.MouseEnter, SpinEditA0116.MouseEnter, SpinEditA0111.MouseEnter, SpinEditA0122.MouseEnter, SpinEditA0127.MouseEnter, SpinEditA0107.MouseEnter, SpinEditA0102.MouseEnter, SpinEditA0117.MouseEnter, SpinEditA0112.MouseEnter, SpinEditA0123.MouseEnter, SpinEditA0128.MouseEnter, SpinEditA0108.MouseEnter, SpinEditA0103.MouseEnter, SpinEditA0118.MouseEnter, SpinEditA0113.MouseEnter, SpinEditA0124.MouseEnter, SpinEditA0129.MouseEnter, SpinEditA0109.MouseEnter, SpinEditA0104.MouseEnter, SpinEditA0119.MouseEnter, SpinEditA0114.MouseEnter, SpinEditA0133.MouseEnter, SpinEditA0131.MouseEnter, SpinEditA0132.MouseEnter, SpinEditA0130.MouseEnter

        ' CtlNameSpinMouseEnter is kept as the hovered control; it is not used anywhere else in
        ' this code.
        CtlNameSpinMouseEnter = sender
        Try
            CtlNameSpinMouseEnter.Focus()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("SpinEditA_MouseEnter" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Records which spin editor gained focus and its text at that moment. SpinEditUpdate compares
    ''' against OldValue to skip unchanged values, and it colours CtlNameSpinEnter after a send.
    ''' </summary>
    Private Sub SpinEditA0001_Enter(sender As Object, e As EventArgs) Handles SpinEditA0021.Enter, SpinEditA0020.Enter, SpinEditA0019.Enter, SpinEditA0018.Enter, SpinEditA0017.Enter, SpinEditA0016.Enter, SpinEditA0015.Enter, SpinEditA0014.Enter, SpinEditA0013.Enter, SpinEditA0012.Enter, SpinEditA0011.Enter, SpinEditA0010.Enter, SpinEditA0009.Enter, SpinEditA0008.Enter, SpinEditA0007.Enter, SpinEditA0006.Enter, SpinEditA0005.Enter, SpinEditA0004.Enter, SpinEditA0003.Enter, SpinEditA0002.Enter, SpinEditA0001.Enter, SpinEditA0141.Enter, SpinEditA0140.Enter, SpinEditA0139.Enter, SpinEditA0138.Enter, SpinEditA0137.Enter, SpinEditA0136.Enter, SpinEditA0033.Enter, SpinEditA0032.Enter, SpinEditA0031.Enter, SpinEditA0030.Enter, SpinEditA0029.Enter, SpinEditA0028.Enter, SpinEditA0036.Enter, SpinEditA0035.Enter, SpinEditA0034.Enter, SpinEditA0039.Enter, SpinEditA0038.Enter, SpinEditA0037.Enter, SpinEditA0042.Enter, SpinEditA0041.Enter, SpinEditA0040.Enter, SpinEditA0045.Enter, SpinEditA0044.Enter, SpinEditA0043.Enter, SpinEditA0048.Enter, SpinEditA0047.Enter, SpinEditA0046.Enter, SpinEditA0027.Enter, SpinEditA0049.Enter, SpinEditA0026.Enter, SpinEditA0025.Enter, SpinEditA0024.Enter, SpinEditA0023.Enter, SpinEditA0022.Enter, SpinEditA0134.Enter, SpinEditA0135.Enter, SpinEditA0050.Enter, SpinEditA0055.Enter, SpinEditA0065.Enter, SpinEditA0080.Enter, SpinEditA0060.Enter, SpinEditA0070.Enter, SpinEditA0075.Enter, SpinEditA0095.Enter, SpinEditA0090.Enter, SpinEditA0085.Enter, SpinEditA0056.Enter, SpinEditA0066.Enter, SpinEditA0081.Enter, SpinEditA0061.Enter, SpinEditA0071.Enter, SpinEditA0076.Enter, SpinEditA0051.Enter, SpinEditA0096.Enter, SpinEditA0091.Enter, SpinEditA0086.Enter, SpinEditA0057.Enter, SpinEditA0067.Enter, SpinEditA0082.Enter, SpinEditA0062.Enter, SpinEditA0072.Enter, SpinEditA0077.Enter, SpinEditA0052.Enter, SpinEditA0097.Enter, SpinEditA0092.Enter, SpinEditA0087.Enter, SpinEditA0058.Enter, SpinEditA0068.Enter, SpinEditA0083.Enter, SpinEditA0063.Enter, SpinEditA0073.Enter, SpinEditA0078.Enter, SpinEditA0053.Enter, SpinEditA0098.Enter, SpinEditA0093.Enter, SpinEditA0088.Enter, SpinEditA0059.Enter, SpinEditA0069.Enter, SpinEditA0084.Enter, SpinEditA0064.Enter, SpinEditA0074.Enter, SpinEditA0079.Enter, SpinEditA0054.Enter, SpinEditA0099.Enter, SpinEditA0094.Enter, SpinEditA0089.Enter, SpinEditA0120.Enter, SpinEditA0125.Enter, SpinEditA0105.Enter, SpinEditA0100.Enter, SpinEditA0115.Enter, SpinEditA0110.Enter, SpinEditA0121.Enter, SpinEditA0126.Enter, SpinEditA0106.Enter, SpinEditA0101.Enter, SpinEditA0116.Enter, SpinEditA0111.Enter, SpinEditA0122.Enter, SpinEditA0127.Enter, SpinEditA0107.Enter, SpinEditA0102.Enter, SpinEditA0117.Enter, SpinEditA0112.Enter, SpinEditA0123.Enter, SpinEditA0128.Enter, SpinEditA0108.Enter, SpinEditA0103.Enter, SpinEditA0118.Enter, SpinEditA0113.Enter, SpinEditA0124.Enter, SpinEditA0129.Enter, SpinEditA0109.Enter, SpinEditA0104.Enter, SpinEditA0119.Enter, SpinEditA0114.Enter, SpinEditA0133.Enter, SpinEditA0131.Enter, SpinEditA0132.Enter, SpinEditA0130.Enter

        CtlNameSpinEnter = sender
        Dim RowNum As Integer
        RowNum = Convert.ToInt16(Mid(sender.name, 10, 4))
        ' The text is kept as it is, so the later comparison is a text comparison: "5" against
        ' "5.0" counts as a change.
        OldValue = CtlNameSpinEnter.Text

    End Sub

    ''' <summary>
    ''' Saves a spin editor when focus leaves it, unless an Enter key has just saved it. Unlike
    ''' KeyPress, it does not check TempScanConA, so the DataSet is still updated when TempScanConA
    ''' is not set; SpinEditUpdate then skips the serial send.
    ''' </summary>
    Private Sub Control_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles SpinEditA0021.Leave, SpinEditA0020.Leave, SpinEditA0019.Leave, SpinEditA0018.Leave, SpinEditA0017.Leave, SpinEditA0016.Leave, SpinEditA0015.Leave, SpinEditA0014.Leave, SpinEditA0013.Leave, SpinEditA0012.Leave, SpinEditA0011.Leave, SpinEditA0010.Leave, SpinEditA0009.Leave, SpinEditA0008.Leave, SpinEditA0007.Leave, SpinEditA0006.Leave, SpinEditA0005.Leave, SpinEditA0004.Leave, SpinEditA0003.Leave, SpinEditA0002.Leave, SpinEditA0001.Leave, SpinEditA0141.Leave, SpinEditA0140.Leave, SpinEditA0139.Leave, SpinEditA0138.Leave, SpinEditA0137.Leave, SpinEditA0136.Leave, SpinEditA0033.Leave, SpinEditA0032.Leave, SpinEditA0031.Leave, SpinEditA0030.Leave, SpinEditA0029.Leave, SpinEditA0028.Leave, SpinEditA0036.Leave, SpinEditA0035.Leave, SpinEditA0034.Leave, SpinEditA0039.Leave, SpinEditA0038.Leave, SpinEditA0037.Leave, SpinEditA0042.Leave, SpinEditA0041.Leave, SpinEditA0040.Leave, SpinEditA0045.Leave, SpinEditA0044.Leave, SpinEditA0043.Leave, SpinEditA0048.Leave, SpinEditA0047.Leave, SpinEditA0046.Leave, SpinEditA0027.Leave, SpinEditA0049.Leave, SpinEditA0026.Leave, SpinEditA0025.Leave, SpinEditA0024.Leave, SpinEditA0023.Leave, SpinEditA0022.Leave, SpinEditA0134.Leave, SpinEditA0135.Leave, SpinEditA0050.Leave, SpinEditA0055.Leave, SpinEditA0065.Leave, SpinEditA0080.Leave, SpinEditA0060.Leave, SpinEditA0070.Leave, SpinEditA0075.Leave, SpinEditA0095.Leave, SpinEditA0090.Leave, SpinEditA0085.Leave, SpinEditA0056.Leave, SpinEditA0066.Leave, SpinEditA0081.Leave, SpinEditA0061.Leave, SpinEditA0071.Leave, SpinEditA0076.Leave, SpinEditA0051.Leave, SpinEditA0096.Leave, SpinEditA0091.Leave, SpinEditA0086.Leave, SpinEditA0057.Leave, SpinEditA0067.Leave, SpinEditA0082.Leave, SpinEditA0062.Leave, SpinEditA0072.Leave, SpinEditA0077.Leave, SpinEditA0052.Leave, SpinEditA0097.Leave, SpinEditA0092.Leave, SpinEditA0087.Leave, SpinEditA0058.Leave, SpinEditA0068.Leave, SpinEditA0083.Leave, SpinEditA0063.Leave, SpinEditA0073.Leave, SpinEditA0078.Leave, SpinEditA0053.Leave, SpinEditA0098.Leave, SpinEditA0093.Leave, SpinEditA0088.Leave, SpinEditA0059.Leave, SpinEditA0069.Leave, SpinEditA0084.Leave, SpinEditA0064.Leave, SpinEditA0074.Leave, SpinEditA0079.Leave, SpinEditA0054.Leave, SpinEditA0099.Leave, SpinEditA0094.Leave, SpinEditA0089.Leave, SpinEditA0120.Leave, SpinEditA0125.Leave, SpinEditA0105.Leave, SpinEditA0100.Leave, SpinEditA0115.Leave, SpinEditA0110.Leave, SpinEditA0121.Leave, SpinEditA0126.Leave, SpinEditA0106.Leave, SpinEditA0101.Leave, SpinEditA0116.Leave, SpinEditA0111.Leave, SpinEditA0122.Leave, SpinEditA0127.Leave, SpinEditA0107.Leave, SpinEditA0102.Leave, SpinEditA0117.Leave, SpinEditA0112.Leave, SpinEditA0123.Leave, SpinEditA0128.Leave, SpinEditA0108.Leave, SpinEditA0103.Leave, SpinEditA0118.Leave, SpinEditA0113.Leave, SpinEditA0124.Leave, SpinEditA0129.Leave, SpinEditA0109.Leave, SpinEditA0104.Leave, SpinEditA0119.Leave, SpinEditA0114.Leave, SpinEditA0133.Leave, SpinEditA0131.Leave, SpinEditA0132.Leave, SpinEditA0130.Leave

        Dim SpinRow As Decimal

        Try

            ' During the colour period after a send, leaving an editor saves nothing.
            If StopBackColour Then Exit Sub

            ' Consumes the flag left by the Enter key handler: the value was already saved, so
            ' this Leave only resets the flag.
            If HavePressedEnter Then
                HavePressedEnter = False
                Exit Sub
            End If

            CtlNameSpinLeave = sender
            SpinRow = Convert.ToInt16(Mid(sender.name, 10, 4))

            If HavePressedEnter Then
                HavePressedEnter = False
                Exit Sub
            End If

            ' Editors 85-89 go through CompOrder and editors 120-124 through CondOrder before the
            ' value is stored.
            Select Case SpinRow
                Case 85 To 89
                    CompOrder()
                Case 120 To 124
                    CondOrder()
            End Select

            SpinEditUpdate(SpinRow, CtlNameSpinLeave)

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("SpinEditA_Leave" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores one spin editor's value and sends it out on the serial port. The Tag is split into
    ''' five fields: characters 1-3 give t1, 4 gives t2, 5 gives t3, 6-8 give t4 (the column
    ''' number), and 9 gives t5. For example, a Tag "012345678" gives t1=12, t2=3, t3=4, t4=567 and
    ''' t5=8. The value goes to the row of SetpChanSelA, or to row 0 for shared editors. It is saved
    ''' through the matching adapter, and when TempScanConA is set it is scaled if needed and
    ''' written to SPA as a comma-separated message.
    ''' </summary>
    Public Sub SpinEditUpdate(ByVal CtlIndex As Decimal, ByVal CtlSpin As Control)

        Dim TagVar1 As String
        TagVar1 = "0"

        Dim ChanGroup As Integer
        ' By default the row written, and the group number sent, is the currently selected
        ' channel.
        ChanGroup = SetpChanSelA

        Try

            ' NewValue is a shared field and is read from the editor passed in, while OldValue
            ' came from whichever editor last raised Enter.
            TagVar1 = Convert.ToString(CtlSpin.Tag)
            NewValue = CtlSpin.Text

            ' Set before the unchanged-value check, so it changes even when nothing is saved.
            ChangingChanConName = 2
            ' A Tag shorter than nine characters, or with non-digits in a slice, leaves an empty
            ' or bad piece. The conversion then throws and the message box is shown before
            ' anything is saved.
            t1 = Convert.ToInt16(Mid(TagVar1, 1, 3))
            t2 = Convert.ToInt16(Mid(TagVar1, 4, 1))
            t3 = Convert.ToInt16(Mid(TagVar1, 5, 1))
            t4 = Convert.ToInt16(Mid(TagVar1, 6, 3))
            t5 = Convert.ToInt16(Mid(TagVar1, 9, 1))

            ' Nothing is saved or sent when the text is the same as at Enter; the daily times are
            ' not recomputed either.
            If NewValue = OldValue Then
                Exit Sub
            End If

            ' Editors 28-129 and 136-141 always use row 0 and send group 0, whatever channel is
            ' selected. Editors 130-135 and 1-27 use the selected channel.
            Select Case CtlIndex
                Case 28 To 129
                    ChanGroup = 0
                Case 136 To 141
                    ChanGroup = 0
            End Select

            ' Column t4 is spread over three tables of up to 74 or 75 columns. Up to 74 goes
            ' straight into DsSetp1A. From 75 to 148 it goes to DsSetp2A at t4-74, so 75 gives
            ' column 1 and 148 gives column 74. Above 148 it goes to DsSetp3A at t4-148, so 150
            ' gives column 2. Each branch saves only its own table.
            Select Case t4
                Case Is < 75
                    DsSetp1A.Tables("setp").Rows(ChanGroup).Item(t4) = NewValue
                    DaSetp1A.Update(DsSetp1A, "setp")

                Case 75 To 148
                    DsSetp2A.Tables("setp").Rows(ChanGroup).Item(t4 - 74) = NewValue
                    DaSetp2A.Update(DsSetp2A, "setp")

                Case Is > 148
                    DsSetp3A.Tables("setp").Rows(ChanGroup).Item(t4 - 148) = NewValue
                    DaSetp3A.Update(DsSetp3A, "setp")

            End Select

            ' The daily times are recomputed after every save, whether or not TempScanConA is set.
            SetUpDailyTimes()

            ' When TempScanConA is not set, the change is kept only in the DataSet: no colour
            ' change and no serial message.
            If Not TempScanConA Then Exit Sub

            ' The editor that last raised Enter is coloured, and StopBackColour blocks further key
            ' and leave saves until it is cleared.
            CtlNameSpinEnter.BackColor = UpdateColourA
            StopBackColour = True
            StopBackColourTimer.Enabled = True

            ' Scaling is done after the DataSet save, so the stored value stays as typed and only
            ' the serial message carries the scaled number.
            Select Case CtlIndex
                Case 1 To 5, 7 To 15, 17 To 20

                    ' Editors 1-5, 7-15 and 17-20 are always sent times ten: "2.5" is sent as 25.
                    ' Editors 6 and 16 are sent as typed.
                    NewValue = CDbl(NewValue) * 10

                ' Editors 50, 55, 70 and 75 are multiplied by ten only when ComboBoxEditA0011 has
                ' index 1 selected. The four cases below follow the same pattern, each with its
                ' own combo box.
                Case 50, 55, 70, 75
                    If ComboBoxEditA0011.SelectedIndex = 1 Then
                        NewValue = CDbl(NewValue) * 10
                    End If

                Case 51, 56, 71, 76
                    If ComboBoxEditA0012.SelectedIndex = 1 Then
                        NewValue = CDbl(NewValue) * 10
                    End If

                Case 52, 57, 72, 77
                    If ComboBoxEditA0013.SelectedIndex = 1 Then
                        NewValue = CDbl(NewValue) * 10
                    End If

                Case 53, 58, 73, 78
                    If ComboBoxEditA0014.SelectedIndex = 1 Then
                        NewValue = CDbl(NewValue) * 10
                    End If

                Case 54, 59, 74, 79
                    If ComboBoxEditA0015.SelectedIndex = 1 Then
                        NewValue = CDbl(NewValue) * 10
                    End If

            End Select

            ' The message is zz, then "P", then t1, the group, t2, t3, the value and t5 separated
            ' by commas, then ee. For example, t1=12, group 0, t2=3, t3=4, value 25 and t5=8 give
            ' zz & "P12,0,3,4,25,8," & ee.
            SerialPortTxA = zz & "P" & t1 & "," & ChanGroup & "," & t2 & "," & t3 & "," & NewValue & "," & t5 & "," & ee

            ' The full message and a count of 3 are stored in shared fields before the write, so
            ' they are already set if the write throws.
            re_send_to_tempscan = SerialPortTxA
            re_send_count = 3

            ' The same fields are kept without zz and ee, ending in ",sret" instead.
            sent_to_tempscan = t1 & "," & ChanGroup & "," & t2 & "," & t3 & "," & NewValue & "," & t5 & ",sret"

            ' Writes every character of the message; a write failure goes to the message box after
            ' the DataSet has already been saved.
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)

            ' Only editors 28-33, 85-89 and 120-124 make the bank counts be recalculated after a
            ' send.
            Select Case CtlIndex
                Case 28 To 33, 85 To 89, 120 To 124

                    NumBanksChan()
                    NumBanksComp()
                    NumBanksCond()
            End Select

        Catch ex As Exception
            ' Failures here show "SpinEditUpdate" with the exception text, so a bad Tag, column or
            ' port error ends the update at that step.
            DevExpress.XtraEditors.XtraMessageBox.Show("SpinEditUpdate" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gives a time editor focus as soon as the mouse is over it, which raises Leave on the
    ''' previous editor and Enter on this one.
    ''' </summary>
    Private Sub TimeEditA_MouseEnter(sender As Object, e As EventArgs) Handles TimeEditA0004.MouseEnter, TimeEditA0003.MouseEnter, TimeEditA0002.MouseEnter, TimeEditA0001.MouseEnter, TimeEditA0016.MouseEnter, TimeEditA0014.MouseEnter, TimeEditA0015.MouseEnter, TimeEditA0013.MouseEnter, TimeEditA0020.MouseEnter, TimeEditA0018.MouseEnter, TimeEditA0019.MouseEnter, TimeEditA0017.MouseEnter, TimeEditA0012.MouseEnter, TimeEditA0011.MouseEnter, TimeEditA0010.MouseEnter, TimeEditA0009.MouseEnter, TimeEditA0008.MouseEnter, TimeEditA0007.MouseEnter, TimeEditA0006.MouseEnter, TimeEditA0005.MouseEnter

        Try
            sender.focus()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("TimeEditA_MouseEnter" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the focused time editor and clears TimeChanged. Only an EditValueChanged after this
    ''' point makes Leave or the Enter key call TimeEditUpdate.
    ''' </summary>
    Private Sub TimeEditA0001_Enter(sender As Object, e As EventArgs) Handles TimeEditA0004.Enter, TimeEditA0003.Enter, TimeEditA0002.Enter, TimeEditA0001.Enter, TimeEditA0016.Enter, TimeEditA0014.Enter, TimeEditA0015.Enter, TimeEditA0013.Enter, TimeEditA0020.Enter, TimeEditA0018.Enter, TimeEditA0019.Enter, TimeEditA0017.Enter, TimeEditA0012.Enter, TimeEditA0011.Enter, TimeEditA0010.Enter, TimeEditA0009.Enter, TimeEditA0008.Enter, TimeEditA0007.Enter, TimeEditA0006.Enter, TimeEditA0005.Enter

        Try

            CtlNameTimeEnter = sender

            TimeChanged = False

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("TimeEditA_Enter" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes a changed time editor to TimeEditUpdate when it loses focus, but only while
    ''' TempScanConA is set and no colour period is running.
    ''' </summary>
    Private Sub TimeEditA0001_Leave(sender As Object, e As EventArgs) Handles TimeEditA0004.Leave, TimeEditA0003.Leave, TimeEditA0002.Leave, TimeEditA0001.Leave, TimeEditA0016.Leave, TimeEditA0014.Leave, TimeEditA0015.Leave, TimeEditA0013.Leave, TimeEditA0020.Leave, TimeEditA0018.Leave, TimeEditA0019.Leave, TimeEditA0017.Leave, TimeEditA0012.Leave, TimeEditA0011.Leave, TimeEditA0010.Leave, TimeEditA0009.Leave, TimeEditA0008.Leave, TimeEditA0007.Leave, TimeEditA0006.Leave, TimeEditA0005.Leave

        Dim ActionRow As Decimal

        Try

            If Not TempScanConA Then Exit Sub

            If StopBackColour Then Exit Sub

            CtlNameTimeLeave = sender

            ' "TimeEditA0013" gives 13, the same name slice as the spin editors.
            ActionRow = Convert.ToInt16(Mid(sender.name, 10, 4))

            ' The flag is cleared before the update, so a second Leave or Enter key without a new
            ' edit does not send again.
            If TimeChanged Then
                TimeChanged = False
                TimeEditUpdate(ActionRow, CtlNameTimeLeave)

            End If

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("TimeEditA_Leave" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Enter key commits a changed time editor in the same way as Leave. It checks only
    ''' TempScanConA, so it still works while StopBackColour is set.
    ''' </summary>
    Private Sub TimeEditA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TimeEditA0004.KeyPress, TimeEditA0003.KeyPress, TimeEditA0002.KeyPress, TimeEditA0001.KeyPress, TimeEditA0016.KeyPress, TimeEditA0014.KeyPress, TimeEditA0015.KeyPress, TimeEditA0013.KeyPress, TimeEditA0020.KeyPress, TimeEditA0018.KeyPress, TimeEditA0019.KeyPress, TimeEditA0017.KeyPress, TimeEditA0012.KeyPress, TimeEditA0011.KeyPress, TimeEditA0010.KeyPress, TimeEditA0009.KeyPress, TimeEditA0008.KeyPress, TimeEditA0007.KeyPress, TimeEditA0006.KeyPress, TimeEditA0005.KeyPress

        Dim ActionRow As Decimal

        Try

            If Not TempScanConA Then Exit Sub

            If e.KeyChar = ControlChars.Cr Then

                CtlNameTimeLeave = sender

                ActionRow = Convert.ToDecimal(Mid(sender.name, 10, 4))

                If TimeChanged Then
                    TimeChanged = False
                    TimeEditUpdate(ActionRow, CtlNameTimeLeave)
                End If
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("TimeEditA_KeyPress" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' On every time change, forces each group of times to be non-decreasing and writes the group's
    ''' text into the DataSet. It then recomputes the daily times. Sending is left to Leave or the
    ''' Enter key through TimeChanged. Loads, channel changes and StopDoingTime skip all of this, so
    ''' filling the editors from code does not save anything or mark the editor as changed.
    ''' </summary>
    Private Sub TimeEditA_EditValueChanged(sender As Object, e As EventArgs) Handles TimeEditA0004.EditValueChanged, TimeEditA0003.EditValueChanged, TimeEditA0002.EditValueChanged, TimeEditA0001.EditValueChanged, TimeEditA0016.EditValueChanged, TimeEditA0014.EditValueChanged, TimeEditA0015.EditValueChanged, TimeEditA0013.EditValueChanged, TimeEditA0020.EditValueChanged, TimeEditA0018.EditValueChanged, TimeEditA0019.EditValueChanged, TimeEditA0017.EditValueChanged, TimeEditA0012.EditValueChanged, TimeEditA0011.EditValueChanged, TimeEditA0010.EditValueChanged, TimeEditA0009.EditValueChanged, TimeEditA0008.EditValueChanged, TimeEditA0007.EditValueChanged, TimeEditA0006.EditValueChanged, TimeEditA0005.EditValueChanged

        Try

            If StopDoingTime Then Exit Sub

            If DoingChangeChannels Then Exit Sub

            If DoingLoad Then Exit Sub

            Dim ActionRow As Decimal
            CtlNameTime = sender
            ' Characters 10-13 of the name choose the group: 1-4, 5-12, 13-16 or 17-20.
            ActionRow = Convert.ToDecimal(Mid(CtlNameTime.Name, 10, 4))

            TimeChanged = True

            ' Each later time in a group is raised to the earlier one when it is not later. The
            ' checks run from first to last, so one change can carry through the whole group. For
            ' example, with times 08:00, 07:30, 07:00 and 09:00, the second and third become 08:00
            ' and the fourth stays 09:00.
            Select Case ActionRow
                Case 1 To 4

                    If TimeEditA0001.Time >= TimeEditA0002.Time Then
                        TimeEditA0002.Time = TimeEditA0001.Time
                    End If

                    If TimeEditA0002.Time >= TimeEditA0003.Time Then
                        TimeEditA0003.Time = TimeEditA0002.Time
                    End If

                    If TimeEditA0003.Time >= TimeEditA0004.Time Then
                        TimeEditA0004.Time = TimeEditA0003.Time
                        TimeChanged = True
                    End If

                    ' Times 1-4 are stored as text in DsSetp1A columns 6-9 of the selected
                    ' channel's row, not in row 0 as the shared spin editors are.
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(6) = TimeEditA0001.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(7) = TimeEditA0002.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(8) = TimeEditA0003.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(9) = TimeEditA0004.Text
                    DaSetp1A.Update(DsSetp1A, "setp")
                    ' Called here and again after the Select, so this group recomputes the daily
                    ' times twice per change.
                    SetUpDailyTimes()

                Case 5 To 12

                    If TimeEditA0005.Time >= TimeEditA0006.Time Then
                        TimeEditA0006.Time = TimeEditA0005.Time
                    End If

                    If TimeEditA0006.Time >= TimeEditA0007.Time Then
                        TimeEditA0007.Time = TimeEditA0006.Time
                    End If

                    If TimeEditA0007.Time >= TimeEditA0008.Time Then
                        TimeEditA0008.Time = TimeEditA0007.Time
                    End If

                    If TimeEditA0008.Time >= TimeEditA0009.Time Then
                        TimeEditA0009.Time = TimeEditA0008.Time
                    End If

                    If TimeEditA0009.Time >= TimeEditA0010.Time Then
                        TimeEditA0010.Time = TimeEditA0009.Time
                    End If

                    If TimeEditA0010.Time >= TimeEditA0011.Time Then
                        TimeEditA0011.Time = TimeEditA0010.Time
                    End If

                    If TimeEditA0011.Time >= TimeEditA0012.Time Then
                        TimeEditA0012.Time = TimeEditA0011.Time
                    End If

                    ' Times 5-12 are stored in DsSetp1A columns 35-42.
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(35) = TimeEditA0005.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(36) = TimeEditA0006.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(37) = TimeEditA0007.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(38) = TimeEditA0008.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(39) = TimeEditA0009.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(40) = TimeEditA0010.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(41) = TimeEditA0011.Text
                    DsSetp1A.Tables("setp").Rows(SetpChanSelA).Item(42) = TimeEditA0012.Text
                    DaSetp1A.Update(DsSetp1A, "setp")

                Case 13 To 16
                    If TimeEditA0013.Time >= TimeEditA0014.Time Then
                        TimeEditA0014.Time = TimeEditA0013.Time
                    End If

                    If TimeEditA0014.Time >= TimeEditA0015.Time Then
                        TimeEditA0015.Time = TimeEditA0014.Time
                    End If

                    If TimeEditA0015.Time >= TimeEditA0016.Time Then
                        TimeEditA0016.Time = TimeEditA0015.Time
                    End If

                    ' Times 13-16 are stored in DsSetp2A columns 12-15.
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(12) = TimeEditA0013.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(13) = TimeEditA0014.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(14) = TimeEditA0015.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(15) = TimeEditA0016.Text
                    DaSetp2A.Update(DsSetp2A, "setp")

                Case 17 To 20
                    If TimeEditA0017.Time >= TimeEditA0018.Time Then
                        TimeEditA0018.Time = TimeEditA0017.Time
                    End If

                    If TimeEditA0018.Time >= TimeEditA0019.Time Then
                        TimeEditA0019.Time = TimeEditA0018.Time
                    End If


                    If TimeEditA0019.Time >= TimeEditA0020.Time Then
                        TimeEditA0020.Time = TimeEditA0019.Time
                    End If

                    ' Times 17-20 are stored in DsSetp2A columns 17-20, with the same number as
                    ' the editor.
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(17) = TimeEditA0017.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(18) = TimeEditA0018.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(19) = TimeEditA0019.Text
                    DsSetp2A.Tables("setp").Rows(SetpChanSelA).Item(20) = TimeEditA0020.Text
                    DaSetp2A.Update(DsSetp2A, "setp")
            End Select
            ' Runs for every group, so all four groups recompute the daily times after their save.
            SetUpDailyTimes()
        Catch ex As Exception
            ' An error stops the rest of the handler, but TimeChanged was already set, so a later
            ' Leave can still call TimeEditUpdate.
            DevExpress.XtraEditors.XtraMessageBox.Show("TimeEditA0001_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
