' Adjusts which input editors and captions the status form shows according to the control type
' held in TypeofCtl, and saves one check box setting back to the database. SetupTypeofControl
' reads TypeofCtl and, in case 5, the current text of TextEdit006, so both must be loaded before
' it is called; it only changes visibility and the LabelControl005 caption, never data. The
' CheckEdit1 handler writes into the shared DsGenInfoA data set and pushes it through DaGenInfoA.
' Both methods catch every exception and report it in a message box named after the method instead
' of passing it on.
Partial Public Class FrmStatusRA
    Inherits DevExpress.XtraEditors.XtraForm

    Sub SetupTypeofControl()

        ' Any exception stops the switching where it happened, so controls handled before the
        ' failing call keep their new state and later ones keep their old state; the handler at
        ' the end only reports it.
        Try


            ' Every case sets the same list of editors and labels, so the visible layout depends
            ' only on TypeofCtl and not on what an earlier call left. A value matching no case,
            ' such as -1 or 8, changes nothing. Cases 0, 1 to 3 and 7 hide LabelControl005 without
            ' touching its text, so it keeps whatever caption an earlier case 4, 5 or 6 gave it.
            Select Case TypeofCtl
                ' Base layout: editors 001 to 004, 012 and 013 with their labels, plus the label
                ' block 014 to 027, 155 and 200 to 205, are shown; editors 006 to 011, 014 and 015
                ' and labels 005 to 011, 152, 153 and 156 are hidden.
                Case 0
                TextEdit001.Show()
                TextEdit002.Show()
                TextEdit003.Show()
                TextEdit004.Show()
                TextEdit006.Hide()
                TextEdit007.Hide()
                TextEdit008.Hide()
                TextEdit009.Hide()
                TextEdit010.Hide()
                TextEdit011.Hide()
                TextEdit012.Show()
                TextEdit013.Show()
                TextEdit014.Hide()
                TextEdit015.Hide()
                LabelControl001.Show()
                LabelControl002.Show()
                LabelControl003.Show()
                LabelControl004.Show()
                LabelControl005.Hide()
                LabelControl006.Hide()
                LabelControl007.Hide()
                LabelControl009.Hide()
                LabelControl010.Hide()
                LabelControl011.Hide()
                LabelControl012.Show()
                LabelControl013.Show()
                LabelControl014.Show()
                LabelControl015.Show()
                LabelControl156.Hide()
                LabelControl155.Show()
                LabelControl200.Show()
                LabelControl014.Show()
                LabelControl201.Show()
                LabelControl015.Show()
                LabelControl202.Show()
                LabelControl016.Show()
                LabelControl203.Show()
                LabelControl017.Show()
                LabelControl204.Show()
                LabelControl018.Show()
                LabelControl205.Show()
                LabelControl019.Show()
                LabelControl020.Show()
                LabelControl021.Show()
                LabelControl022.Show()
                LabelControl023.Show()
                LabelControl024.Show()
                LabelControl025.Show()
                LabelControl026.Show()
                LabelControl027.Show()
                LabelControl152.Hide()
                LabelControl153.Hide()

                ' Matches 1, 2 and 3 alike. Hides everything in the list except TextEdit002 and
                ' LabelControl002, the only pair left visible in this case.
                Case 1 To 3
                TextEdit001.Hide()
                TextEdit002.Show()
                TextEdit003.Hide()
                TextEdit004.Hide()
                TextEdit006.Hide()
                TextEdit007.Hide()
                TextEdit008.Hide()
                TextEdit009.Hide()
                TextEdit010.Hide()
                TextEdit011.Hide()
                TextEdit012.Hide()
                TextEdit013.Hide()
                TextEdit014.Hide()
                TextEdit015.Hide()
                LabelControl001.Hide()
                LabelControl002.Show()
                LabelControl003.Hide()
                LabelControl004.Hide()
                LabelControl005.Hide()
                LabelControl006.Hide()
                LabelControl007.Hide()
                LabelControl009.Hide()
                LabelControl010.Hide()
                LabelControl011.Hide()
                LabelControl012.Hide()
                LabelControl013.Hide()
                LabelControl014.Hide()
                LabelControl015.Hide()
                LabelControl156.Hide()
                LabelControl155.Hide()
                LabelControl200.Hide()
                LabelControl014.Hide()
                LabelControl201.Hide()
                LabelControl015.Hide()
                LabelControl202.Hide()
                LabelControl016.Hide()
                LabelControl203.Hide()
                LabelControl017.Hide()
                LabelControl204.Hide()
                LabelControl018.Hide()
                LabelControl205.Hide()
                LabelControl019.Hide()
                LabelControl020.Hide()
                LabelControl021.Hide()
                LabelControl022.Hide()
                LabelControl023.Hide()
                LabelControl024.Hide()
                LabelControl025.Hide()
                LabelControl026.Hide()
                LabelControl027.Hide()
                LabelControl152.Hide()
                LabelControl153.Hide()

            ' Case 0's layout plus editors 006, 010 and 011 and labels 005, 010 and 011.
            Case 4
                TextEdit001.Show()
                TextEdit002.Show()
                TextEdit003.Show()
                TextEdit004.Show()
                TextEdit006.Show()
                TextEdit007.Hide()
                TextEdit008.Hide()
                TextEdit009.Hide()
                TextEdit010.Show()
                TextEdit011.Show()
                TextEdit012.Show()
                TextEdit013.Show()
                TextEdit014.Hide()
                TextEdit015.Hide()
                LabelControl001.Show()
                LabelControl002.Show()
                LabelControl003.Show()
                LabelControl004.Show()
                LabelControl005.Show()
                LabelControl006.Hide()
                LabelControl007.Hide()
                LabelControl009.Hide()
                LabelControl010.Show()
                LabelControl011.Show()
                LabelControl012.Show()
                LabelControl013.Show()
                LabelControl014.Show()
                LabelControl015.Show()
                LabelControl156.Hide()
                LabelControl155.Show()
                LabelControl200.Show()
                LabelControl014.Show()
                LabelControl201.Show()
                LabelControl015.Show()
                LabelControl202.Show()
                LabelControl016.Show()
                LabelControl203.Show()
                LabelControl017.Show()
                LabelControl204.Show()
                LabelControl018.Show()
                LabelControl205.Show()
                LabelControl019.Show()
                LabelControl020.Show()
                LabelControl021.Show()
                LabelControl022.Show()
                LabelControl023.Show()
                LabelControl024.Show()
                LabelControl025.Show()
                LabelControl026.Show()
                LabelControl027.Show()
                LabelControl152.Hide()
                LabelControl153.Hide()
                ' Fixed caption here; unlike case 5, the text of TextEdit006 is not consulted.
                LabelControl005.Text = "Check Delay Sec."


            ' Widest layout: adds editors 006 to 009, 014 and 015 and labels 005, 006, 007, 009,
            ' 152 and 153 to case 0's layout, but keeps editors and labels 010 and 011 hidden.
            Case 5
                TextEdit001.Show()
                TextEdit002.Show()
                TextEdit003.Show()
                TextEdit004.Show()
                TextEdit006.Show()
                TextEdit007.Show()
                TextEdit008.Show()
                TextEdit009.Show()
                TextEdit010.Hide()
                TextEdit011.Hide()
                TextEdit012.Show()
                TextEdit013.Show()
                TextEdit014.Show()
                TextEdit015.Show()
                LabelControl001.Show()
                LabelControl002.Show()
                LabelControl003.Show()
                LabelControl004.Show()
                LabelControl005.Show()
                LabelControl006.Show()
                LabelControl007.Show()
                LabelControl009.Show()
                LabelControl010.Hide()
                LabelControl011.Hide()
                LabelControl012.Show()
                LabelControl013.Show()
                LabelControl014.Show()
                LabelControl015.Show()
                LabelControl156.Hide()
                LabelControl155.Show()
                LabelControl200.Show()
                LabelControl014.Show()
                LabelControl201.Show()
                LabelControl015.Show()
                LabelControl202.Show()
                LabelControl016.Show()
                LabelControl203.Show()
                LabelControl017.Show()
                LabelControl204.Show()
                LabelControl018.Show()
                LabelControl205.Show()
                LabelControl019.Show()
                LabelControl020.Show()
                LabelControl021.Show()
                LabelControl022.Show()
                LabelControl023.Show()
                LabelControl024.Show()
                LabelControl025.Show()
                LabelControl026.Show()
                LabelControl027.Show()
                LabelControl152.Show()
                LabelControl153.Show()

                ' TextEdit006.Text is parsed as a number first. Text that is empty or not numeric,
                ' and values other than 0 to 3, fall through to the "Check Delay Sec." caption. The
                ' caption is chosen only when this method runs, so later edits to TextEdit006 do
                ' not relabel it.
                Dim ctlValue As Double
                ' Only this first test parses; the later branches reuse ctlValue. A failed parse
                ' sets ctlValue to 0, which none of the tests for 1, 2 or 3 match, so it reaches
                ' the Else. Example: text "2" parses to 2, fails the = 0 test, passes the = 2 test
                ' and sets the 75% caption; "2.0" gives the same result, while "2.5" ends in the
                ' Else. Parsing follows the current culture's number format.
                If Double.TryParse(TextEdit006.Text, ctlValue) AndAlso ctlValue = 0 Then
                LabelControl005.Text = "25% Full ON/OFF"
                ElseIf ctlValue = 1 Then
                LabelControl005.Text = "50% Full ON/OFF"
                ElseIf ctlValue = 2 Then
                LabelControl005.Text = "75% Full ON/OFF"
                ElseIf ctlValue = 3 Then
                LabelControl005.Text = "100% Full ON/OFF"
                Else
                LabelControl005.Text = "Check Delay Sec."
                    End If

                ' Same as case 5 except that TextEdit007 and LabelControl006 stay hidden, and the
                ' caption is always the delay one whatever TextEdit006 holds.
                Case 6
                TextEdit001.Show()
                TextEdit002.Show()
                TextEdit003.Show()
                TextEdit004.Show()
                TextEdit006.Show()
                TextEdit007.Hide()
                TextEdit008.Show()
                TextEdit009.Show()
                TextEdit010.Hide()
                TextEdit011.Hide()
                TextEdit012.Show()
                TextEdit013.Show()
                TextEdit014.Show()
                TextEdit015.Show()
                LabelControl001.Show()
                LabelControl002.Show()
                LabelControl003.Show()
                LabelControl004.Show()
                LabelControl005.Show()
                LabelControl006.Hide()
                LabelControl007.Show()
                LabelControl009.Show()
                LabelControl010.Hide()
                LabelControl011.Hide()
                LabelControl012.Show()
                LabelControl013.Show()
                LabelControl014.Show()
                LabelControl015.Show()
                LabelControl156.Hide()
                LabelControl155.Show()
                LabelControl200.Show()
                LabelControl014.Show()
                LabelControl201.Show()
                LabelControl015.Show()
                LabelControl202.Show()
                LabelControl016.Show()
                LabelControl203.Show()
                LabelControl017.Show()
                LabelControl204.Show()
                LabelControl018.Show()
                LabelControl205.Show()
                LabelControl019.Show()
                LabelControl020.Show()
                LabelControl021.Show()
                LabelControl022.Show()
                LabelControl023.Show()
                LabelControl024.Show()
                LabelControl025.Show()
                LabelControl026.Show()
                LabelControl027.Show()
                LabelControl152.Show()
                LabelControl153.Show()
                LabelControl005.Text = "Check Delay Sec."

            ' Produces exactly the layout of case 0.
            Case 7
                TextEdit001.Show()
                TextEdit002.Show()
                TextEdit003.Show()
                TextEdit004.Show()
                TextEdit006.Hide()
                TextEdit007.Hide()
                TextEdit008.Hide()
                TextEdit009.Hide()
                TextEdit010.Hide()
                TextEdit011.Hide()
                TextEdit012.Show()
                TextEdit013.Show()
                TextEdit014.Hide()
                TextEdit015.Hide()
                LabelControl001.Show()
                LabelControl002.Show()
                LabelControl003.Show()
                LabelControl004.Show()
                LabelControl005.Hide()
                LabelControl006.Hide()
                LabelControl007.Hide()
                LabelControl009.Hide()
                LabelControl010.Hide()
                LabelControl011.Hide()
                LabelControl012.Show()
                LabelControl013.Show()
                LabelControl014.Show()
                LabelControl015.Show()
                LabelControl156.Hide()
                LabelControl155.Show()
                LabelControl200.Show()
                LabelControl014.Show()
                LabelControl201.Show()
                LabelControl015.Show()
                LabelControl202.Show()
                LabelControl016.Show()
                LabelControl203.Show()
                LabelControl017.Show()
                LabelControl204.Show()
                LabelControl018.Show()
                LabelControl205.Show()
                LabelControl019.Show()
                LabelControl020.Show()
                LabelControl021.Show()
                LabelControl022.Show()
                LabelControl023.Show()
                LabelControl024.Show()
                LabelControl025.Show()
                LabelControl026.Show()
                LabelControl027.Show()
                LabelControl152.Hide()
                LabelControl153.Hide()

        End Select
        Catch ex As Exception
            ' The exception is not rethrown, so the caller carries on after a possibly partial
            ' layout change.
            DevExpress.XtraEditors.XtraMessageBox.Show("SetupTypeofControl" & vbCrLf & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Saves the check box state straight to the database on every change. CheckedChanged fires
    ''' whether the change comes from the user or from code, so setting CheckEdit1 while loading the
    ''' form also triggers a write.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Try

            ' Writes into the eleventh row (index 10) and 31st column (index 30) of GenInfo; if
            ' the table has fewer rows or columns, or the column cannot hold the value, the
            ' assignment throws and the message below is shown with nothing changed.
            DsGenInfoA.Tables("GenInfo").Rows(10).Item(30) = CheckEdit1.EditValue
            ' Update sends every pending insert, update and delete in the GenInfo table through
            ' DaGenInfoA, not just this cell, so any other unsaved edits to that table are written
            ' at this point too.
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        Catch ex As Exception
            ' The failure is reported and swallowed. If it came from Update, the row keeps its
            ' pending change in the data set, so a later Update on the table will try to send it
            ' again.
            DevExpress.XtraEditors.XtraMessageBox.Show("CheckEdit1" & vbCrLf & ex.Message)

        End Try
    End Sub
End Class
