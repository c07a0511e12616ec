' Configures a progress dialog when it loads, based on the shared Uploading mode code. The mode
' sets the caption, the label text, the progress maximum and step, and whether Cancel is visible.
' Pressing Cancel asks for confirmation. On Yes it sets DialogResult to Cancel, hides the form and
' sets the shared StopLoad flag, but it stops no work directly.
Imports DevExpress.XtraEditors

Public Class FRMload

    Private Sub OK_Button_Click(sender As Object, e As EventArgs)
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub FRMload_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Uploading must be set before the form loads. A value outside 0 to 9 matches no case, so
        ' the designer defaults stay in place.
        Select Case Uploading
            Case 0
                CancelLoadA.Visible = False
                ProgressLoadA.Properties.Step = 1
            ' Mode 1 is the only mode that shows Cancel, and it advances the bar ten units per
            ' step instead of one.
            Case 1
                Text = "Uploading Data Logged"
                CancelLoadA.Visible = True
                ProgressLoadA.Properties.Step = 10
            Case 2
                CancelLoadA.Visible = False
                Text = "Deleting Rows"
                ProgressLoadA.Properties.Step = 1
                ProgressLoadA.EditValue = 0
                ProgressLoadA.Visible = True
                ProgressLoadA.BringToFront()
                ' DeletingRows runs inside Load, before the form is first shown, so the bar is
                ' reset and brought to the front before it is called.
                DeletingRows()
            Case 3
                LabelLoadA.Text = "Up Loading 1 of 1"
                ProgressLoadA.EditValue = 1
                ProgressLoadA.Properties.Maximum = 1
                Me.Text = "Up Loading a single Channel from TempScan to Computer"
                ProgressLoadA.EditValue = 0
            Case 4
                ' Modes 4, 6 and 7 use 216 as the maximum for all channels. The single-channel
                ' modes 3 and 5 use a maximum of 1.
                LabelLoadA.Text = "Up Loading 1 of 216"
                ProgressLoadA.Properties.Maximum = 216
                Me.Text = "Up Loading all Channels from TempScan to Computer"
                ProgressLoadA.EditValue = 0
            Case 5
                LabelLoadA.Text = "Down Loading 1 of 1"
                ProgressLoadA.Properties.Maximum = 1
                Me.Text = "Down Loading 1 Channel from Computer to TempScan"
                ProgressLoadA.EditValue = 0
            Case 6
                LabelLoadA.Text = "Down Loading 1 of 216"
                ProgressLoadA.Properties.Maximum = 216
                Me.Text = "Down Loading all Channels from Computer to TempScan"
                ProgressLoadA.EditValue = 0
            Case 7
                LabelLoadA.Text = "Setting up the database for Data Logged"
                ProgressLoadA.Properties.Maximum = 216
                Me.Text = "Deleting the old file and writting a new one"
                ProgressLoadA.EditValue = 0
                ProgressLoadA.Properties.Step = 1
                CancelLoadA.Visible = False
            ' Modes 8 and 9 leave the maximum as it was and change only the text, the position and
            ' a step of 1.
            Case 8
                LabelLoadA.Text = "Uploading Data Logged"
                Me.Text = "Uploading "
                ProgressLoadA.EditValue = 0
                ProgressLoadA.Properties.Step = 1
                CancelLoadA.Visible = False
            Case 9
                LabelLoadA.Text = "Uploading Alarms Logged"
                Me.Text = "Uploading "
                ProgressLoadA.EditValue = 0
                ProgressLoadA.Properties.Step = 1
                CancelLoadA.Visible = False


        End Select

    End Sub

#Region "Cancel"
    Private Sub CancelLoadA_Click(sender As Object, e As EventArgs) Handles CancelLoadA.Click
        Try
            Dim ans As DialogResult

            ' The downloading flag only chooses the wording of the prompt. Both branches do the
            ' same thing when the user answers Yes.
            If downloading = False Then
                ans = XtraMessageBox.Show("Are you sure, This will stop the Up Loading." & vbCrLf & "Cancel", "Cancel Up Load Operations", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If ans = Windows.Forms.DialogResult.Yes Then
                    DialogResult = System.Windows.Forms.DialogResult.Cancel
                    ' Hide rather than Close keeps the instance undisposed. Answering No changes
                    ' nothing, and the form stays up.
                    Hide()
                    StopLoad = True
                End If
            Else
                ans = XtraMessageBox.Show("Are you sure, This will stop the Down Loading." & vbCrLf & "Cancel", "Cancel Down Load Operations", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If ans = Windows.Forms.DialogResult.Yes Then
                    DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Hide()
                    StopLoad = True
                End If

            End If


        Catch ex As Exception
            XtraMessageBox.Show("SetupChanGridA" & vbCrLf & ex.Message)
        End Try

    End Sub

#End Region

#Region "Deleteing Rows"
    Private Sub DeletingRows()
    End Sub
#End Region
End Class
