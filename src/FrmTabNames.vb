' Lets the user rename five tabs and saves each name to the database as soon as it is typed. On
' load, five rows of the shared "info" table fill the five text boxes, reading column 42 when
' TabNamesRC is set and column 52 otherwise. Each box's change handler writes its text back to the
' matching row and calls DaInfoA.Update; text over 50 characters is cut to 50 first. The button
' copies the five texts onto the first five tab pages of FrmStatusRA or FrmStatusCA, chosen by the
' same flag, and then disposes the form.
Imports DevExpress.XtraEditors

Public Class FrmTabNames
    ''' <summary>
    ''' One flag per text box. It is set just before that box's text is trimmed, so the change event
    ''' raised by the trim returns at once, and that early return clears the flag again.
    ''' </summary>
    Private DoneToMany1 As Boolean = False
    Private DoneToMany2 As Boolean = False
    Private DoneToMany3 As Boolean = False
    Private DoneToMany4 As Boolean = False
    Private DoneToMany5 As Boolean = False

    Private Sub FrmTabNames_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'reads the names to use for the tabs stored in the database
        'and fills the text boxes.
        If TabNamesRC Then
            ' Row n holds the name for box n+1, so the table needs at least five rows or the
            ' indexer throws. Convert.ToString turns DBNull into an empty string. Each assignment
            ' that changes a box's text raises its change handler, which writes the value back
            ' through the same save path.
            TextEdit1.Text = Convert.ToString(DsInfoA.Tables("info").Rows(0).Item(42))
            TextEdit2.Text = Convert.ToString(DsInfoA.Tables("info").Rows(1).Item(42))
            TextEdit3.Text = Convert.ToString(DsInfoA.Tables("info").Rows(2).Item(42))
            TextEdit4.Text = Convert.ToString(DsInfoA.Tables("info").Rows(3).Item(42))
            TextEdit5.Text = Convert.ToString(DsInfoA.Tables("info").Rows(4).Item(42))
        Else
            TextEdit1.Text = Convert.ToString(DsInfoA.Tables("info").Rows(0).Item(52))
            TextEdit2.Text = Convert.ToString(DsInfoA.Tables("info").Rows(1).Item(52))
            TextEdit3.Text = Convert.ToString(DsInfoA.Tables("info").Rows(2).Item(52))
            TextEdit4.Text = Convert.ToString(DsInfoA.Tables("info").Rows(3).Item(52))
            TextEdit5.Text = Convert.ToString(DsInfoA.Tables("info").Rows(4).Item(52))
        End If
        ' Places the dialog's top-left corner at the mouse pointer.
        DesktopLocation = Control.MousePosition
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        'sets the names of the tab on the main form.
        If TabNamesRC Then
            ' Tab page n gets the text of box n+1, so the target form needs at least five pages.
            ' Only the captions change here; the database was already written by the change
            ' handlers.
            FrmStatusRA.XtraTabControl1.TabPages(0).Text = TextEdit1.Text
            FrmStatusRA.XtraTabControl1.TabPages(1).Text = TextEdit2.Text
            FrmStatusRA.XtraTabControl1.TabPages(2).Text = TextEdit3.Text
            FrmStatusRA.XtraTabControl1.TabPages(3).Text = TextEdit4.Text
            FrmStatusRA.XtraTabControl1.TabPages(4).Text = TextEdit5.Text
        Else
            FrmStatusCA.XtraTabControl1.TabPages(0).Text = TextEdit1.Text
            FrmStatusCA.XtraTabControl1.TabPages(1).Text = TextEdit2.Text
            FrmStatusCA.XtraTabControl1.TabPages(2).Text = TextEdit3.Text
            FrmStatusCA.XtraTabControl1.TabPages(3).Text = TextEdit4.Text
            FrmStatusCA.XtraTabControl1.TabPages(4).Text = TextEdit5.Text
        End If
        ' Captions are applied only through this button; closing the dialog any other way leaves
        ' the main form's tabs unchanged.
        Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every change to the box, so each edit is written to the database at once rather than
    ''' when the dialog closes.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        ' Setting the text below raises this event again. The flag makes that second call return
        ' at once; the shortened text is then saved by the branch that shortened it.
        If DoneToMany1 Then
            DoneToMany1 = False
            Exit Sub
        End If

        ' A 53-character name shows the message and is cut by Mid to its first 50 characters. That
        ' trimmed text is then saved to row 0 through SaveTabName.
        If Len(TextEdit1.Text) > 50 Then
            XtraMessageBox.Show("The maximum number of Characters allowed is 50." & vbNewLine & _
                                "Change the name for this Tab to only 50 characters.", _
                                "To many Characters.", MessageBoxButtons.OK)
            ' The flag must be set before the next line, because that assignment re-enters this
            ' handler immediately. If it were set later, the nested call would save as well, and
            ' the flag left behind would swallow the user's next edit.
            DoneToMany1 = True
            TextEdit1.Text = Mid(TextEdit1.Text, 1, 50)
            TextEdit1.Refresh()
            SaveTabName(0, TextEdit1.Text)
        Else
            ' Names of 50 characters or fewer, including empty ones, are saved as typed. The
            ' column is chosen by the same flag that SaveTabName checks.
            If TabNamesRC Then
                'saves tab names to database
                DsInfoA.Tables("info").Rows(0).Item(42) = TextEdit1.Text
                DaInfoA.Update(DsInfoA, "info")
            Else
                DsInfoA.Tables("info").Rows(0).Item(52) = TextEdit1.Text
                DaInfoA.Update(DsInfoA, "info")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the TextEdit1 handler, for row 1, using DoneToMany2.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        If DoneToMany2 Then
            DoneToMany2 = False
            Exit Sub
        End If

        If Len(TextEdit2.Text) > 50 Then
            XtraMessageBox.Show("The maximum number of Characters allowed is 50." & vbNewLine & _
                                "Change the name for this Tab to only 50 characters.", _
                                "To many Characters.", MessageBoxButtons.OK)
            DoneToMany2 = True
            TextEdit2.Text = Mid(TextEdit2.Text, 1, 50)
            TextEdit2.Refresh()
            SaveTabName(1, TextEdit2.Text)
        Else
            If TabNamesRC Then
                'saves tab names to database
                DsInfoA.Tables("info").Rows(1).Item(42) = TextEdit2.Text
                DaInfoA.Update(DsInfoA, "info")
            Else
                DsInfoA.Tables("info").Rows(1).Item(52) = TextEdit2.Text
                DaInfoA.Update(DsInfoA, "info")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the TextEdit1 handler, for row 2, using DoneToMany3.
    ''' </summary>
    Private Sub TextEdit3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit3.EditValueChanged
        If DoneToMany3 Then
            DoneToMany3 = False
            Exit Sub
        End If

        If Len(TextEdit3.Text) > 50 Then
            XtraMessageBox.Show("The maximum number of Characters allowed is 50." & vbNewLine & _
                                "Change the name for this Tab to only 50 characters.", _
                                "To many Characters.", MessageBoxButtons.OK)
            DoneToMany3 = True
            TextEdit3.Text = Mid(TextEdit3.Text, 1, 50)
            TextEdit3.Refresh()
            SaveTabName(2, TextEdit3.Text)
        Else
            If TabNamesRC Then
                'saves tab names to database
                DsInfoA.Tables("info").Rows(2).Item(42) = TextEdit3.Text
                DaInfoA.Update(DsInfoA, "info")
            Else
                DsInfoA.Tables("info").Rows(2).Item(52) = TextEdit3.Text
                DaInfoA.Update(DsInfoA, "info")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the TextEdit1 handler, for row 3, using DoneToMany4.
    ''' </summary>
    Private Sub TextEdit4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit4.EditValueChanged
        If DoneToMany4 Then
            DoneToMany4 = False
            Exit Sub
        End If

        If Len(TextEdit4.Text) > 50 Then
            XtraMessageBox.Show("The maximum number of Characters allowed is 50." & vbNewLine & _
                                "Change the name for this Tab to only 50 characters.", _
                                "To many Characters.", MessageBoxButtons.OK)
            DoneToMany4 = True
            TextEdit4.Text = Mid(TextEdit4.Text, 1, 50)
            TextEdit4.Refresh()
            SaveTabName(3, TextEdit4.Text)
        Else
            If TabNamesRC Then
                'saves tab names to database
                DsInfoA.Tables("info").Rows(3).Item(42) = TextEdit4.Text
                DaInfoA.Update(DsInfoA, "info")
            Else
                DsInfoA.Tables("info").Rows(3).Item(52) = TextEdit4.Text
                DaInfoA.Update(DsInfoA, "info")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the TextEdit1 handler, for row 4, using DoneToMany5.
    ''' </summary>
    Private Sub TextEdit5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit5.EditValueChanged
        If DoneToMany5 Then
            DoneToMany5 = False
            Exit Sub
        End If

        If Len(TextEdit5.Text) > 50 Then
            XtraMessageBox.Show("The maximum number of Characters allowed is 50." & vbNewLine & _
                                "Change the name for this Tab to only 50 characters.", _
                                "To many Characters.", MessageBoxButtons.OK)
            DoneToMany5 = True
            TextEdit5.Text = Mid(TextEdit5.Text, 1, 50)
            TextEdit5.Refresh()
            SaveTabName(4, TextEdit5.Text)
        Else
            If TabNamesRC Then
                'saves tab names to database
                DsInfoA.Tables("info").Rows(4).Item(42) = TextEdit5.Text
                DaInfoA.Update(DsInfoA, "info")
            Else
                DsInfoA.Tables("info").Rows(4).Item(52) = TextEdit5.Text
                DaInfoA.Update(DsInfoA, "info")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores a name in the given row of "info", in column 42 or 52 depending on TabNamesRC. The
    ''' row index is zero-based and matches the tab page index.
    ''' </summary>
    Private Sub SaveTabName(ByVal row As Integer, ByVal name As String)
        If TabNamesRC Then
            DsInfoA.Tables("info").Rows(row).Item(42) = name
        Else
            DsInfoA.Tables("info").Rows(row).Item(52) = name
        End If
        ' Update sends every pending change in the "info" table through DaInfoA, not only this
        ' row.
        DaInfoA.Update(DsInfoA, "info")
    End Sub

End Class
