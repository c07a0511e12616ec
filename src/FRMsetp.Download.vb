' Downloads channel data to a TempScan over the SPA serial port, either for the selected channel
' or for all 216 channels one after another. ChanDownload and ChanallDownload set the shared flags
' downloading, download_all and download_chan. They then build the frame zz & "d" & download_data
' & ee, record the expected reply in sent_to_tempscan, write the frame and show FRMload.
' down_check compares the text in FRMmdi.TextInA with that expected reply, answering "e" on a
' match and rearming Timer5 or resending otherwise. done_down ends a single download or, in
' all-channel mode, moves on to the next channel until all 216 are done or StopLoad is set.
Imports System.IO.Ports
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Card

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub ChanDownload()
        Try
            ' Without a connection, every download flag, StopLoad and Timer5 are cleared before
            ' leaving, so the form is left idle.
            If Not TempScanConA Then
                XtraMessageBox.Show("There is no TempScan connected." & vbNewLine _
                & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                downloading = False
                download_all = False
                Timer5.Enabled = False
                StopLoad = False
                Exit Sub
            End If
            downloading = True
            download_all = False
            ' Single mode downloads only the currently selected channel.
            download_chan = SetpChanSelA
            ' sin_chan_down_load must run first because it fills download_data, which both the
            ' outgoing frame and the expected reply are built from.
            sin_chan_down_load()
            SerialPortTxA = zz & "d" & download_data & ee
            ' The reply expected back is the payload followed by "downcheck", and down_check
            ' requires an exact match with it.
            sent_to_tempscan = download_data & "downcheck"
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            Uploading = 5
            ' ShowDialog is modal, so the Timer5 setup below runs only after FRMload closes.
            FRMload.ShowDialog()
            ' Channel 0 gets a longer wait than the others; with speed 1 that is 5000 ms against
            ' 4000 ms.
            If SetpChanSelA = 0 Then
                Timer5.Interval = 5000 * speed
            Else
                Timer5.Interval = 4000 * speed
            End If
            Timer5.Enabled = True
        Catch ex As Exception
            XtraMessageBox.Show("ChanDownload" & vbNewLine & ex.Message)
        End Try
    End Sub
    Public Sub ChanallDownload()
        Try
            If Not TempScanConA Then
                XtraMessageBox.Show("There is no TempScan connected." & vbNewLine _
                & "This operation will cease.", "No TempScan", MessageBoxButtons.OK)
                downloading = False
                download_all = False
                Timer5.Enabled = False
                StopLoad = False
                Exit Sub
            End If
            downloading = True
            download_all = True
            ' An all-channel run always starts at channel 0.
            download_chan = 0
            sin_chan_down_load()
            SerialPortTxA = zz & "d" & download_data & ee
            sent_to_tempscan = download_data & "downcheck"
            SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
            Timer5.Interval = 5000 * speed
            Uploading = 6
            FRMload.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show("ChanallDownload" & vbNewLine & ex.Message)
        End Try
    End Sub
    Public Sub down_check()
        Try
            return_string = FRMmdi.TextInA.Text

            ' In single mode a mismatch rearms Timer5 at a fixed 200 ms that is not scaled by
            ' speed.
            If download_all = False Then
                If sent_to_tempscan = return_string Then
                    SerialPortTxA = "e"
                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                    Beep()
                    Timer5.Enabled = False
                Else
                    Timer5.Interval = 200
                    Timer5.Enabled = True
                    Beep()
                End If
            Else
                If sent_to_tempscan = return_string Then
                    SerialPortTxA = "e"
                    SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                    ' Resetting the counter on a match gives each channel its own set of retries.
                    download_count = 0
                Else
                    ' download_count counts mismatches on the current channel: counts 1, 2 and 3
                    ' each resend the same channel, and the fourth mismatch reaches 4 and aborts
                    ' the whole run.
                    download_count = download_count + 1
                    If download_count < 4 Then
                        sin_chan_down_load()
                        SerialPortTxA = zz & "d" & download_data & ee
                        sent_to_tempscan = download_data & "downcheck"
                        SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                        ' Disabling Timer5 before changing Interval and enabling it again restarts
                        ' the countdown from the full new interval.
                        Timer5.Enabled = False
                        If download_chan = 0 Then
                            Timer5.Interval = 5000 * speed
                        Else
                            Timer5.Interval = 4000 * speed
                        End If
                        Timer5.Enabled = True
                    Else
                        Timer5.Enabled = False
                        FRMload.Hide()
                        download_all = False
                        downloading = False
                        XtraMessageBox.Show("The download comunication with the Tempscan was not successful,", _
                        "Comunications Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show("down_check" & vbNewLine & ex.Message)
        End Try
    End Sub
    Public Sub done_down()
        Try
            If download_all = False Then
                Timer5.Enabled = False
                download_all = False
                downloading = False
                ' In single mode the progress bar is set to 1 and every flag is cleared.
                FRMload.ProgressLoadA.EditValue = 1
                FRMload.Hide()
                StopLoad = False
                Beep()
            Else
                download_count = 0
                ' Channels are numbered from 0, so moving from 215 to 216 ends the run.
                download_chan = download_chan + 1
                If download_chan < 216 Then
                    ' StopLoad is only checked between channels, so a cancel takes effect after
                    ' the current channel completes.
                    If StopLoad = True Then
                        Timer5.Enabled = False
                        FRMload.Hide()
                        download_all = False
                        downloading = False
                        StopLoad = False
                    Else
                        sin_chan_down_load()
                        ' The label counts from 1 while the progress bar takes the 0-based value;
                        ' for download_chan 5 the label reads "Down Loading 6 of 216" and the bar
                        ' gets 5.
                        FRMload.LabelLoadA.Text = "Down Loading " & (download_chan + 1) & " of 216"
                        FRMload.ProgressLoadA.EditValue = download_chan
                        SerialPortTxA = zz & "d" & download_data & ee
                        sent_to_tempscan = download_data & "downcheck"
                        SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                        Timer5.Enabled = False
                        Timer5.Interval = 4000 * speed
                        Timer5.Enabled = True
                    End If
                Else
                    Timer5.Enabled = False
                    ' Finishing all channels also disables Timer6, which the single-channel path
                    ' does not touch.
                    Timer6.Enabled = False
                    FRMload.Hide()
                    download_all = False
                    downloading = False
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show("done_down" & vbNewLine & ex.Message)
        End Try
    End Sub

End Class
