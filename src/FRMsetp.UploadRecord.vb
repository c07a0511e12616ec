Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.IO.Ports
Imports System
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.ViewInfo
Imports DevExpress.XtraCharts
Imports DevExpress.Utils

Partial Public Class FRMsetp
    Inherits DevExpress.XtraEditors.XtraForm
#Region "procedures"

#Region "Check_Upload"
    ''' <summary>
    ''' Parses one channel's fixed-width settings record from FRMmdi.TextInA, using 1-based
    ''' positions as read by Mid. Each value is checked, scaled and written to row chan of DsSetp1A,
    ''' DsSetp2A or DsSetp3A. The tables are then saved, and during a full upload the next channel
    ''' is requested. An invalid channel number goes to nchan, an invalid value goes to ncom, and a
    ''' conversion exception goes to the Catch block.
    ''' </summary>
    Public Sub sin_chan_up_load()
        ' The labels save_setp, nchan and ncom all sit inside this Try, so every GoTo stays within
        ' the block. An exception from any step, including one raised after a jump, lands in the
        ' single Catch below.
        Try
            ' StrAA is a local copy of the received text. The filler prepended for older
            ' controllers changes only this copy and leaves FRMmdi.TextInA as it was.
            Dim StrAA As String = FRMmdi.TextInA.Text
            ' Timer5 stays stopped while the record is processed; it is re-armed only when the
            ' next channel is requested.
            Timer5.Enabled = False

            ' cvm1 carries each raw field into check_upload by reference and comes back changed.
            ' Numeric text is rewritten without leading zeros, so "000085" becomes "85". An
            ' out-of-range value is replaced by the info default, and text that is not numeric is
            ' left as it is.
            Dim cvm1 As String
            ' gg receives check_upload's invalid flag. It is a Double while that parameter is a
            ' Long, so Visual Basic converts it on the way in and copies the 0 or 1 back after the
            ' call.
            Dim gg As Double = 0
            ' The first six characters hold the zero-based channel index. Text that is not a
            ' number throws here and reaches the Catch block.
            chan = Convert.ToInt16(Mid(StrAA, 1, 6))
            If IsNumeric(chan) = False Then
                GoTo nchan
            End If
            chan = Convert.ToInt16(chan / 1)
            ' Valid indexes are 0 to 215, giving 216 channels; messages and the progress label
            ' show chan + 1.
            If chan > 215 Then
                GoTo nchan
            End If
            If chan < 0 Then
                GoTo nchan
            End If
            ' Position 7 is field 1, a single character kept as a flag in DsSetp1A column 1. If
            ' the character is not a digit, check_upload writes it straight to the table. The
            ' numeric comparison with 1 then cannot convert it and throws, which ends the upload
            ' in the Catch block.
            cvm1 = Mid(StrAA, 7, 1)
            ' f is the 1-based field number that check_upload and ncom share. Row f - 1 of the
            ' info table holds the field's limits, default and name, and f also selects the setp
            ' table and column.
            Dim f As Integer = 1
            ' a holds the extra width of DProbe 3, either 0 or 5, and is added to every position
            ' read after that field.
            Dim a As Integer
            ' s is set to 18 on both version paths. It is added together with a to every position
            ' from Probe Digit 1 on.
            Dim s As Integer
            ' setp_name and def_value are filled only in the ncom section, from the info row of
            ' the field that failed.
            Dim setp_name As String
            Dim def_value As String
            ' check_upload validates each raw field for field number f. gg = 1 after the call
            ' marks the value invalid, and the callers then jump to ncom.
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' For single-character flags, only a value equal to 1 stores True; any other accepted
            ' value stores False.
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '******High Set Point   *********************
            cvm1 = Mid(StrAA, 8, 1)
            f = 85
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' Field 85 lives in DsSetp2A at column 85 - 74 = 11, stored as a whole number.
            DsSetp2A.Tables("setp").Rows(chan).Item(f - 74) = Format(cvm1 / 1, "####0")
            '******Print 1   *********************
            cvm1 = hhmm(CLng(Mid(StrAA, 9, 6)))
            f = 86
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            '******Print 2   *********************
            Dim itime As Object = DsSetp2A.Tables("setp").Rows(chan).Item(12)
            cvm1 = hhmm(CLng(Mid(StrAA, 15, 6)))
            f = 87
            check_upload(cvm1, f, gg)
            ' Column 13 is where check_upload put field 87. The test below compares two "hh:mm"
            ' texts as strings. With two-digit hours, text order matches time order, so "08:15" <
            ' "09:00" is true and Print 2 is raised to "09:00".
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(13))
            ' The value read back is compared with the stored Print 1 time in itime. An earlier
            ' time is replaced by itime and reported. Only when no correction is made does gg = 1
            ' lead to ncom.
            If cvm1 < itime Then
                XtraMessageBox.Show("Print time 2 was earlier than print time 1," + vbCrLf + "Print time 2 has been set to the same as print time 1," + vbCrLf + "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Only the table is corrected. Nothing is sent to the controller here, which is
                ' why the message asks for the time to be changed there.
                DsSetp2A.Tables("setp").Rows(chan).Item(13) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '******Print 3   *********************
            itime = DsSetp2A.Tables("setp").Rows(chan).Item(13)
            cvm1 = hhmm(CLng(Mid(StrAA, 21, 6)))
            ' Print 3 is field 88 in column 14, and Print 4 is field 89 in column 15. Each is
            ' checked against the column before it in the same way.
            f = 88
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(14))
            If cvm1 < itime Then
                XtraMessageBox.Show("Print time 3 was earlier than print time 2," + vbCrLf + "Print time 3 has been set to the same as print time 2," + vbCrLf + "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp2A.Tables("setp").Rows(chan).Item(14) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '******Print 4   *********************
            itime = DsSetp2A.Tables("setp").Rows(chan).Item(14)
            cvm1 = hhmm(CLng(Mid(StrAA, 27, 6)))
            f = 89
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(15))
            If cvm1 < itime Then
                XtraMessageBox.Show("Print time 4 was earlier than print time 3," + vbCrLf + "Print time 4 has been set to the same as print time 3," + vbCrLf + "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp2A.Tables("setp").Rows(chan).Item(15) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '******Print Interval   *********************
            DsSetp1A.Tables("setp").Rows(chan).Item(25) = Mid(StrAA, 33, 6)
            '******Print Unit   *********************
            cvm1 = Mid(StrAA, 39, 1)
            ' Field 90 maps to DsSetp2A column 16, which is the f - 74 written below.
            f = 90
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp2A.Tables("setp").Rows(chan).Item(f - 74) = Format(cvm1 / 1, "####0")
            '******Data Log  1 *********************
            cvm1 = hhmm(CLng(Mid(StrAA, 40, 6)))
            ' Field 91 lands in DsSetp2A column 17, the column read back as itime for data log 2.
            ' TimeEditUpdate's command 30 reads these four data log times from columns 17 to 20,
            ' and its command 53 reads the print times from columns 12 to 15.
            f = 91
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            '******Data Log  2 *********************

            itime = DsSetp2A.Tables("setp").Rows(chan).Item(17)
            cvm1 = hhmm(CLng(Mid(StrAA, 46, 6)))
            f = 92
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(18))
            If cvm1 < itime Then
                XtraMessageBox.Show("Data log time 2 was earlier than data log time 1" & vbCrLf & "Data log time 2 has been set to the same as data log time 1," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp2A.Tables("setp").Rows(chan).Item(18) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '******Data Log  3 *********************

            itime = DsSetp2A.Tables("setp").Rows(chan).Item(18)
            cvm1 = hhmm(CLng(Mid(StrAA, 52, 6)))
            f = 93
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(19))
            If cvm1 < itime Then
                XtraMessageBox.Show("Data log time 3 was earlier than data log time 2" & vbCrLf & "Data log time 3 has been set to the same as data log time 2," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp2A.Tables("setp").Rows(chan).Item(19) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '******Data Log  4 *********************

            itime = DsSetp2A.Tables("setp").Rows(chan).Item(19)
            cvm1 = hhmm(CLng(Mid(StrAA, 58, 6)))
            f = 94
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp2A.Tables("setp").Rows(chan).Item(20))
            If cvm1 < itime Then
                XtraMessageBox.Show("Data log time 4 was earlier than data log time 3" & vbCrLf & "Data log time 4 has been set to the same as data log time 3," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp2A.Tables("setp").Rows(chan).Item(20) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            ' Records for channels 200 to 215 end after data log time 4, and the tables are saved
            ' with what has been read.
            If chan > 199 Then GoTo save_setp
            '******CH Offset**************************
            cvm1 = Mid(StrAA, 64, 6)
            ' Limits are checked on the raw tenths before scaling. Raw "000125" reaches
            ' check_upload, becomes "125", and is compared with columns 3 and 4 of info row 13.
            ' Only after that is it divided by 10.
            f = 14
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' Offsets arrive in tenths: raw "000125" is stored as "12.5".
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******RH Offset**************************
            cvm1 = Mid(StrAA, 70, 6)
            f = 15
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******CS Offset**************************
            cvm1 = Mid(StrAA, 76, 6)
            f = 16
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******DS Offset**************************
            cvm1 = Mid(StrAA, 82, 6)
            f = 17
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******HS Offset*************************
            cvm1 = Mid(StrAA, 88, 6)
            f = 18
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' The HS offset is a whole number, unlike the other offsets, which are in tenths.
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '******Tlow alarm**************************
            cvm1 = Mid(StrAA, 94, 6)
            f = 19
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******Thigh alarm**************************
            cvm1 = Mid(StrAA, 100, 6)
            f = 20
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******RHlow alarm*************************
            cvm1 = Mid(StrAA, 106, 6)
            f = 21
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******RHhigh alarm*************************
            cvm1 = Mid(StrAA, 112, 6)
            f = 22
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '******HShigh alarm*************************
            cvm1 = Mid(StrAA, 118, 6)
            f = 23
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' HShigh is stored as a whole number, like the HS offset, with no division by 10.
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '******Defrost1   *********************
            cvm1 = hhmm(CLng(Mid(StrAA, 124, 6)))
            ' Defrost 1 to 4 are fields 6 to 9, which check_upload stores at DsSetp1A columns 6 to
            ' 9. These are the four times that TimeEditUpdate reads for command 17 and sends back
            ' as minutes.
            f = 6
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            '*******Defrost2************************
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(6)
            cvm1 = hhmm(CLng(Mid(StrAA, 130, 6)))
            f = 7
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(7))
            If cvm1 < itime Then
                XtraMessageBox.Show("Set point time 2 was earlier than set point time 1," & vbCrLf & "Set point time 2 has been set to the same as Set point time 1," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(7) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '*******Defrost3************************
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(7)
            cvm1 = hhmm(CLng(Mid(StrAA, 136, 6)))
            f = 8
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(8))
            If cvm1 < itime Then
                XtraMessageBox.Show("Set point time 3 was earlier than set point time 2," & vbCrLf & "Set point time 3 has been set to the same as Set point time 2," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(8) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            '*******Defrost4************************
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(8)
            cvm1 = hhmm(CLng(Mid(StrAA, 142, 6)))
            f = 9
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(9))
            If cvm1 < itime Then
                XtraMessageBox.Show("Set point time 4 was earlier than set point time 3," & vbCrLf & "Set point time 4 has been set to the same as Set point time 3," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(9) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(9)
            '*******RH1************************
            cvm1 = Mid(StrAA, 148, 6)
            ' RH1 to RH7 are fields 54 to 60 in DsSetp1A, and each is stored as a whole number.
            f = 54
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH2************************
            cvm1 = Mid(StrAA, 154, 6)
            f = 55
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH3************************
            cvm1 = Mid(StrAA, 160, 6)
            f = 56
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH4************************
            cvm1 = Mid(StrAA, 166, 6)
            f = 57
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH5************************
            cvm1 = Mid(StrAA, 172, 6)
            f = 58
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH6************************
            cvm1 = Mid(StrAA, 178, 6)
            f = 59
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******RH7************************
            cvm1 = Mid(StrAA, 184, 6)
            f = 60
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            ' Records for channels 100 and above end after RH7.
            If chan > 99 Then GoTo save_setp
            '*******Custom 1************************
            cvm1 = Mid(StrAA, 190, 1)
            ' The six 1-character flags at positions 190 to 195 map to fields 48, 49, 50, 44, 43
            ' and 52, which are not in field order.
            f = 48
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Custom 2************************
            cvm1 = Mid(StrAA, 191, 1)
            f = 49
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Custom 3************************
            cvm1 = Mid(StrAA, 192, 1)
            f = 50
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Array 1************************
            cvm1 = Mid(StrAA, 193, 1)
            f = 44
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Array 2************************
            cvm1 = Mid(StrAA, 194, 1)
            f = 43
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Array 3************************
            cvm1 = Mid(StrAA, 195, 1)
            f = 52
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Interior Temp Set up************************
            cvm1 = Mid(StrAA, 196, 6)
            f = 53
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******DProbe 1************************
            cvm1 = Mid(StrAA, 202, 6)
            f = 2
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' DProbe values arrive in tenths: raw "000085" is stored as "8.5".
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '*******DProbe 2************************
            cvm1 = Mid(StrAA, 208, 6)
            f = 3
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '*******DProbe 3************************
            cvm1 = Mid(StrAA, 214, 6)
            f = 4
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '*******DProbe 4************************
            cvm1 = Mid(StrAA, 220, 6)
            f = 5
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '*******Audible ALarm************************
            cvm1 = Mid(StrAA, 226, 6)
            f = 29
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Test Led************************
            cvm1 = Mid(StrAA, 232, 6)
            ' Test Led is six characters wide but is kept as a flag. check_upload has already
            ' turned "000001" into "1", so it compares equal to 1 and True is stored.
            f = 30
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Last Calibrate************************
            cvm1 = Mid(StrAA, 238, 6)
            f = 31
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Calibrate Counter************************
            cvm1 = Mid(StrAA, 244, 6)
            f = 32
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******high temp hour************************
            cvm1 = Mid(StrAA, 250, 6)
            f = 33
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******high temp day************************
            cvm1 = Mid(StrAA, 256, 6)
            f = 34
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Lights Off************************
            cvm1 = hhmm(CLng(Mid(StrAA, 262, 6)))
            ' Lights Off and the seven times after it are fields 35 to 42 in DsSetp1A. These are
            ' the eight times that TimeEditUpdate reads for command 19.
            f = 35
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            '*******Lights On************************
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(35)
            cvm1 = hhmm(CLng(Mid(StrAA, 268, 6)))
            f = 36
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(36))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 2 was earlier than defrost time 1," & vbCrLf & "Defrost time 2 has been set to the same as defrost time 1," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(36) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            ' The same chaining runs through fields 37 to 42. Each time is compared with the value
            ' stored in the column just before it, and an earlier value is raised to match.
            itime = DsSetp1A.Tables("setp").Rows(chan).Item(36)
            cvm1 = hhmm(CLng(Mid(StrAA, 274, 6)))
            f = 37
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(37))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 3 was earlier than defrost time 2," & vbCrLf & "Defrost time 3 has been set to the same as defrost time 2," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(37) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            itime = DsSetp1A.Tables("setp").Rows(chan).Item(37)
            cvm1 = hhmm(CLng(Mid(StrAA, 280, 6)))
            f = 38
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(38))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 4 was earlier than defrost time 3," & vbCrLf & "Defrost time 4 has been set to the same as defrost time 3," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(38) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            itime = DsSetp1A.Tables("setp").Rows(chan).Item(38)
            cvm1 = hhmm(CLng(Mid(StrAA, 286, 6)))
            f = 39
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(39))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 5 was earlier than defrost time 4," & vbCrLf & "Defrost time 5 has been set to the same as defrost time 4," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(39) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            itime = DsSetp1A.Tables("setp").Rows(chan).Item(39)
            cvm1 = hhmm(CLng(Mid(StrAA, 292, 6)))
            f = 40
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(40))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 6 was earlier than defrost time 5," & vbCrLf & "Defrost time 6 has been set to the same as defrost time 5," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(40) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            itime = DsSetp1A.Tables("setp").Rows(chan).Item(40)
            cvm1 = hhmm(CLng(Mid(StrAA, 298, 6)))
            f = 41
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(41))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 7 was earlier than defrost time 6," & vbCrLf & "Defrost time 7 has been set to the same as defrost time 6," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(41) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            itime = DsSetp1A.Tables("setp").Rows(chan).Item(41)
            cvm1 = hhmm(CLng(Mid(StrAA, 304, 6)))
            f = 42
            check_upload(cvm1, f, gg)
            cvm1 = CStr(DsSetp1A.Tables("setp").Rows(chan).Item(42))
            If cvm1 < itime Then
                XtraMessageBox.Show("Defrost time 8 was earlier than defrost time 7," & vbCrLf & "Defrost time 8 has been set to the same as defrost time 7," & vbCrLf & "The TempScan (Channel No. " & CStr(chan + 1) & ") must be updated and or changed to its correct time", "Wrong Time Value", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DsSetp1A.Tables("setp").Rows(chan).Item(42) = itime
            ElseIf gg = 1 Then
                GoTo ncom
            End If

            '*******Test Type************************
            cvm1 = Mid(StrAA, 310, 1)
            f = 51
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******DHumidity From************************
            cvm1 = Mid(StrAA, 311, 1)
            f = 209
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' Field 209 is stored in DsSetp3A at column 209 - 148 = 61.
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Response Time************************
            cvm1 = Mid(StrAA, 312, 6)
            f = 26
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Control After 1************************
            cvm1 = Mid(StrAA, 318, 6)
            f = 27
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Control After 2************************
            cvm1 = Mid(StrAA, 324, 6)
            f = 28
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******CH Offset 1************************
            cvm1 = Mid(StrAA, 330, 6)
            ' CH Offset 1 is field 10 and, like the other channel offsets, arrives in tenths.
            f = 10
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 10, "##0.0")
            '*******DataLog Interval************************
            cvm1 = Mid(StrAA, 336, 1)
            f = 11
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******Safe Battery************************
            cvm1 = Mid(StrAA, 337, 1)
            f = 45
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******DProbe 1************************
            cvm1 = Mid(StrAA, 338, 6)
            ' Field 95 goes to DsSetp2A column 21, stored as a whole number.
            f = 95
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp2A.Tables("setp").Rows(chan)(f - 74) = Format(cvm1 / 1, "####0")
            '*******Compressor LED************************
            cvm1 = Mid(StrAA, 344, 1)
            f = 46
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                DsSetp1A.Tables("setp").Rows(chan)(f) = True
            Else
                DsSetp1A.Tables("setp").Rows(chan)(f) = False
            End If
            '*******Fan On From Set1************************
            cvm1 = Mid(StrAA, 345, 1)
            f = 98
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            If cvm1 = 1 Then
                ' Field 98 is a flag stored as True or False in DsSetp2A column 24.
                DsSetp2A.Tables("setp").Rows(chan)(f - 74) = True
            Else
                DsSetp2A.Tables("setp").Rows(chan)(f - 74) = False
            End If
            '*******Defrost Frequency************************
            cvm1 = Mid(StrAA, 346, 6)
            f = 13
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
            '*******DHumidity to************************
            cvm1 = Mid(StrAA, 352, 6)
            ' Field 210 goes to DsSetp3A column 62, next to DHumidity From in column 61.
            f = 210
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******CH SP 1************************
            cvm1 = Mid(StrAA, 358, 6)
            f = 12
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            ' How far a record runs depends on the channel index. Indexes 200 to 215 end after
            ' data log 4, and 100 to 199 end after RH7. From version 14 on, 66 to 99 end after CH
            ' SP 1, 32 to 65 after CS set point 2, 27 to 31 after CS set point 5, 15 to 26 after
            ' Probe Digit 3, 12 to 14 after Probe Digit 7, and 1 to 11 after Defrosts Done. Only
            ' index 0 goes on to read the count block. Below version 14, indexes 27 to 99 end just
            ' before DProbe 2.
            If TempScanVersion >= 14 Then
                ' With version 14 or later, records for channels above 65 end after CH SP 1.
                If chan > 65 Then GoTo save_setp
                '*****CS Set Point define 1  96*******
                cvm1 = CStr(Mid(StrAA, 364, 6) / 1)
                ' Fields 223 to 227 map to DsSetp3A columns 75 to 79.
                f = 223
                ' The raw CS set point must be 0 to 100; these fields are range-checked here, not
                ' by check_upload. Outside that range 2.0 is stored and the record is abandoned
                ' through ncom. In range the value is in tenths: raw 55 is stored as "5.5".
                If CDbl(cvm1) < 0 Or CDbl(cvm1) > 100 Then
                    ' The fallback 2.0 is written before the jump, so the abandoned record keeps
                    ' that value in this field when the tables are saved in ncom.
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(CDbl(2), "##0.0")
                    GoTo ncom
                Else
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 10, "##0.0")
                End If
                '*****CS Set Point define 2*******  97
                cvm1 = CStr(Mid(StrAA, 370, 6) / 1)
                f = 224
                If CDbl(cvm1) < 0 Or CDbl(cvm1) > 100 Then
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(CDbl(2), "##0.0")
                    GoTo ncom
                Else
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 10, "##0.0")
                End If
                '*****CS Set Point define 3*******98
                If chan > 31 Then GoTo save_setp
                ' Indexes above 31 stop after CS set point 2, so set points 3 to 5 are read only
                ' for indexes 0 to 31.
                cvm1 = CStr(Mid(StrAA, 376, 6) / 1)
                f = 225
                If CDbl(cvm1) < 0 Or CDbl(cvm1) > 100 Then
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(CDbl(2), "##0.0")
                    GoTo ncom
                Else
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 10, "##0.0")
                End If
                '*****CS Set Point define 4*******99
                cvm1 = CStr(Mid(StrAA, 382, 6) / 1)
                f = 226
                If CDbl(cvm1) < 0 Or CDbl(cvm1) > 100 Then
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(CDbl(2), "##0.0")
                    GoTo ncom
                Else
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 10, "##0.0")
                End If
                '*****CS Set Point define 5*******100
                cvm1 = CStr(Mid(StrAA, 388, 6) / 1)
                f = 227
                If CDbl(cvm1) < 0 Or CDbl(cvm1) > 100 Then
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(CDbl(2), "##0.0")
                    GoTo ncom
                Else
                    DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 10, "##0.0")
                End If
                s = 18
            Else
                ' Controllers below version 14 do not send the five 6-character CS set point
                ' fields. Prepending 30 filler characters shifts every later field 30 places,
                ' which lines the record up with a version 14 record. For example, an old record's
                ' DProbe 2 at position 364 is read below at 394.
                StrAA = "111111222222333333444444555555" & StrAA
                s = 18
            End If
            '*******DProbe 2************************
            If chan > 26 Then GoTo save_setp
            ' Only indexes 0 to 26 reach this field. Position 394 is used unchanged on both
            ' version paths, because a and s are not added until Probe Digit 1.
            cvm1 = Mid(StrAA, 394, 6)
            f = 168
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            ' Version 8 and later, or exactly 6.5, send DProbe 3 as six characters; other versions
            ' send one. The width difference of 5 is carried in a and added to every later
            ' position.
            If TempScanVersion >= 8 Or CDbl(TempScanVersion) = 6.5 Then
                '*******DProbe 3************************
                cvm1 = Mid(StrAA, 400, 6)
                f = 165
                check_upload(cvm1, f, gg)
                If gg = 1 Then GoTo ncom
                DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                ' A six-character DProbe 3 fills positions 400 to 405, so a = 5 moves every later
                ' field on by five places.
                a = 5
            Else
                '*******DProbe 3************************
                cvm1 = Mid(StrAA, 400, 1)
                f = 165
                check_upload(cvm1, f, gg)
                If gg = 1 Then GoTo ncom
                DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                a = 0
            End If
            '*******Probe Digit1************************

            cvm1 = Mid(StrAA, 383 + a + s, 6)
            f = 166
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit2************************
            cvm1 = Mid(StrAA, 389 + a + s, 6)
            f = 207
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit3************************
            cvm1 = Mid(StrAA, 395 + a + s, 6)
            f = 167
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit4************************
            If chan > 14 Then GoTo save_setp
            ' Probe Digit 4 to 7 are read only for indexes 0 to 14.
            cvm1 = Mid(StrAA, 401 + a + s, 6)
            f = 202
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit5************************
            cvm1 = Mid(StrAA, 407 + a + s, 6)
            f = 203
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit6************************
            cvm1 = Mid(StrAA, 413 + a + s, 6)
            f = 204
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Digit7************************
            cvm1 = Mid(StrAA, 419 + a + s, 6)
            f = 205
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Customer1************************
            If chan > 11 Then GoTo save_setp
            ' Probe Customer 1 and 2 and Defrosts Done are read only for indexes 0 to 11.
            cvm1 = Mid(StrAA, 425 + a + s, 6)
            f = 170
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe Customer2************************
            cvm1 = Mid(StrAA, 431 + a + s, 6)
            f = 206
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Defrosts Done************************
            cvm1 = Mid(StrAA, 437 + a + s, 1)
            f = 169
            check_upload(cvm1, f, gg)
            If gg = 1 Then GoTo ncom
            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
            '*******Probe & Cal Counts**************************
            If chan < 1 Then
                ' Only channel index 0 carries this block. Each xx entry is the start of a
                ' 6-character field, and the yy entry at the same index is its field number. The
                ' two arrays must stay the same length and match the loop bound: 33 entries each,
                ' positions 438 to 630 in steps of 6.
                Dim xx As Integer() = {438, 444, 450, 456, 462, 468, 474, 480, 486, 492, 498, 504, 510, 516, 522, 528, 534, 540, 546, 552, 558, 564, 570, 576, 582, 588, 594, 600, 606, 612, 618, 624, 630}
                Dim yy As Integer() = {76, 77, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 78, 79, 80, 81, 82, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 84}
                Dim i As Integer
                For i = 0 To 32

                    ' The a + s offset applies here too. With a = 5 and s = 18, the first entry,
                    ' 438, is read at 461 and the last, 630, at 653.
                    cvm1 = Mid(StrAA, xx(i) + a + s, 6)
                    f = yy(i)
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    ' Field numbers below 75 go to DsSetp1A at the same column, 75 to 147 go to
                    ' DsSetp2A at f - 74, and above 147 go to DsSetp3A at f - 148. For example,
                    ' field 76 becomes DsSetp2A column 2, and field 155 becomes DsSetp3A column 7.
                    Select Case f
                        Case Is < 75
                            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
                        Case 75 To 147
                            DsSetp2A.Tables("setp").Rows(chan).Item(f - 74) = Format(cvm1 / 1, "####0")
                        Case Is > 147
                            DsSetp3A.Tables("setp").Rows(chan).Item(f - 148) = Format(cvm1 / 1, "####0")
                    End Select
                Next
                ' These are fifty 4-character fields at positions 636 to 832 in steps of 4. xxx
                ' and yyy are paired by index, and the loop runs 0 to 49.
                Dim xxx As Integer() = {636, 640, 644, 648, 652, 656, 660, 664, 668, 672, 676, 680, 684, 688, 692, 696, 700, 704, 708, 712, 716, 720, 724, 728, 732, 736, 740, 744, 748, 752, 756, 760, 764, 768, 772, 776, 780, 784, 788, 792, 796, 800, 804, 808, 812, 816, 820, 824, 828, 832}
                Dim yyy As Integer() = {110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 181, 182, 183, 184, 185, 186, 187, 188, 189, 190}
                For i = 0 To 49
                    ' These fields are four characters wide, so each xxx(i) + a + s gives the
                    ' start of a field and the next one begins four places later.
                    cvm1 = Mid(StrAA, xxx(i) + a + s, 4)
                    f = yyy(i)
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    Select Case f
                        Case Is < 75
                            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
                        Case 75 To 148
                            DsSetp2A.Tables("setp").Rows(chan)(f - 74) = Format(cvm1 / 1, "####0")
                        Case Is > 148
                            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                    End Select
                Next
                ' These are sixteen 1-character fields. Position 876 falls between the 6-character
                ' fields at 870 and 877, and 955 is read separately below.
                Dim x As Integer() = {836, 837, 838, 839, 840, 841, 842, 843, 844, 845, 876, 956, 957, 958, 959, 960}
                ' The eleventh pair maps position 876 to field 83, which goes to DsSetp2A column
                ' 9. The other pairs are fields 171 to 180 and 196 to 200, which go to DsSetp3A.
                Dim y As Integer() = {171, 172, 173, 174, 175, 176, 177, 178, 179, 180, 83, 196, 197, 198, 199, 200}

                For i = 0 To 15
                    cvm1 = Mid(StrAA, x(i) + a + s, 1)
                    f = y(i)
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    Select Case f
                        Case Is < 75
                            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
                        Case 75 To 148
                            DsSetp2A.Tables("setp").Rows(chan)(f - 74) = Format(cvm1 / 1, "####0")
                        Case Is > 148
                            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                    End Select
                Next
                ' These are twenty-four 6-character fields. The steps jump from 870 to 877 and
                ' from 949 to 961 to pass the 1-character fields at 876 and at 955 to 960.
                Dim xxxx As Integer() = {846, 852, 858, 864, 870, 877, 883, 889, 895, 901, 907, 913, 919, 925, 931, 937, 943, 949, 961, 967, 973, 979, 985, 991}
                Dim yyyy As Integer() = {130, 131, 132, 133, 134, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 96, 97, 208, 191, 192, 193, 194, 195, 99}
                For i = 0 To 23
                    ' The same a + s offset is added to each xxxx entry before the six characters
                    ' are read.
                    cvm1 = Mid(StrAA, xxxx(i) + a + s, 6)
                    f = yyyy(i)
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    ' In this loop the DsSetp2A range runs to 148, so field 148 from yyyy is
                    ' stored as DsSetp2A column 74.
                    Select Case f
                        Case Is < 75
                            DsSetp1A.Tables("setp").Rows(chan)(f) = Format(cvm1 / 1, "####0")
                        Case 75 To 148
                            DsSetp2A.Tables("setp").Rows(chan)(f - 74) = Format(cvm1 / 1, "####0")
                        Case Is > 148
                            DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                    End Select
                Next

                ' Position 955 lies between the six-character field at 949, which ends at 954, and
                ' the one-character fields at 956 to 960. All of these positions are shifted by a
                ' + s.
                cvm1 = Mid(StrAA, 955 + a + s, 1)
                f = 201
                check_upload(cvm1, f, gg)
                If gg = 1 Then GoTo ncom
                ' Field 201 is a flag stored as True or False in DsSetp3A column 53.
                If cvm1 = 1 Then
                    DsSetp3A.Tables("setp").Rows(chan)(f - 148) = True
                Else
                    DsSetp3A.Tables("setp").Rows(chan)(f - 148) = False
                End If
                ' Max and min RH alarm fields are read only above version 8.5. The sht and element
                ' alarm fields are read only from 8.7, one character each at 1009 to 1018 plus the
                ' a + s offset.
                If CDbl(TempScanVersion) > 8.5 Then
                    '******Max Rh alarm*************************
                    cvm1 = Mid(StrAA, 997 + a + s, 6)
                    ' Fields 211 and 212 map to DsSetp3A columns 63 and 64.
                    f = 211
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                    '******Min Rh alarm*************************
                    cvm1 = Mid(StrAA, 1003 + a + s, 6)
                    f = 212
                    check_upload(cvm1, f, gg)
                    If gg = 1 Then GoTo ncom
                    DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                    If CDbl(TempScanVersion) >= 8.7 Then
                        '******sht 1 alarm*************************
                        cvm1 = Mid(StrAA, 1009 + a + s, 1)
                        ' Fields 213 to 222 map to DsSetp3A columns 65 to 74, one character each.
                        f = 213
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 2 alarm*************************
                        cvm1 = Mid(StrAA, 1010 + a + s, 1)
                        f = 214
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 3 alarm*************************
                        cvm1 = Mid(StrAA, 1011 + a + s, 1)
                        f = 215
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 4 alarm*************************
                        cvm1 = Mid(StrAA, 1012 + a + s, 1)
                        f = 216
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 5 alarm*************************
                        cvm1 = Mid(StrAA, 1013 + a + s, 1)
                        f = 217
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 6 alarm*************************
                        cvm1 = Mid(StrAA, 1014 + a + s, 1)
                        f = 218
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 7 alarm*************************
                        cvm1 = Mid(StrAA, 1015 + a + s, 1)
                        f = 219
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******sht 8 alarm*************************
                        cvm1 = Mid(StrAA, 1016 + a + s, 1)
                        f = 220
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******Element 1  alarm*************************
                        cvm1 = Mid(StrAA, 1017 + a + s, 1)
                        f = 221
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")
                        '******Element 2  alarm*************************
                        cvm1 = Mid(StrAA, 1018 + a + s, 1)
                        f = 222
                        check_upload(cvm1, f, gg)
                        If gg = 1 Then GoTo ncom
                        DsSetp3A.Tables("setp").Rows(chan)(f - 148) = Format(cvm1 / 1, "####0")

                    End If
                End If
            End If
save_setp:
            ' This point is reached after the full record and from every early exit for shorter
            ' channel records; all three tables are saved each time.
            DaSetp1A.Update(DsSetp1A, "setp")
            DaSetp2A.Update(DsSetp2A, "setp")
            DaSetp3A.Update(DsSetp3A, "setp")

            ' A single-channel upload finishes here: the timers stop, SetupA refreshes the screen
            ' and progress is set to 1.
            If upload_all = False Then
                ' Stopping both timers here keeps Timer6_Tick from resending the "c" request after
                ' the single channel is done.
                Timer5.Enabled = False
                Timer6.Enabled = False
                SetupA()
                FRMload.ProgressLoadA.EditValue = 1

                FRMload.Hide()
                ' A single beep marks the end of a single-channel upload.
                Beep()
            ElseIf chan < 215 Then
                ' StopLoad ends the upload only after the current channel has been saved.
                If StopLoad Then
                    Timer5.Enabled = False
                    Timer6.Enabled = False
                    SetupA()
                    FRMload.Hide()
                    ' Exit Try jumps past End Try to the end of the method, so the nchan and ncom
                    ' sections below are not reached.
                    Exit Try
                End If
                Timer5.Enabled = False
                ' Both timers restart with intervals scaled by speed; speed 1 gives 4000 ms and
                ' 3000 ms.
                Timer5.Interval = 4000 * speed
                ' Disabling Timer5 before setting its interval and enabling it again restarts its
                ' countdown from the full 4000 × speed ms.
                Timer5.Enabled = True
                Timer6.Enabled = False
                Timer6.Interval = 3000 * speed
                ' If no reply comes, Timer6 fires first at 3000 × speed ms. Timer6_Tick resends
                ' "c" and restarts both timers, up to five times while upload_count stays below 6.
                ' After that Timer5 expires, and Timer5_Tick turns both timers off when
                ' downloading is not set.
                Timer6.Enabled = True

                ' upload_count is reset before each request.
                upload_count = 0
                ' The request frame is built the same way as Timer6_Tick's resend, zz & "c" & ee.
                SerialPortTxA = zz + "c" + ee
                SPA.Write(SerialPortTxA, 0, SerialPortTxA.Length)
                ' The progress bar takes the zero-based index, so it reads 0 after the first
                ' channel while the label below shows 1.
                FRMload.ProgressLoadA.EditValue = chan
                ' The label counts the channel just saved: after index 0 it reads "Up Loading 1 of
                ' 216".
                FRMload.LabelLoadA.Text = "Up Loading " & (chan + 1) & " of 216"
            Else
                ' Index 215 is the last channel, so saving it ends a full upload: the timers stop,
                ' SetupA runs and the load form is hidden.
                Timer5.Enabled = False
                Timer6.Enabled = False
                SetupA()
                FRMload.Hide()
                Exit Try
            End If
            ' Exit Sub keeps a successful record from falling through into the nchan and ncom
            ' sections.
            Exit Sub
' An invalid channel writes nothing to the tables. StrA and the input box are cleared so the next
' record starts empty.
nchan:
            XtraMessageBox.Show("The Channel number was invalid," & vbCrLf & "Re do the last command", "Comunications Failed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Timer5.Enabled = False
            Timer6.Enabled = False
            StrA = ""
            FRMmdi.TextInA.Text = ""
            ' Exit Sub keeps the invalid-channel path from running the ncom section below.
            Exit Sub
' The DsInfoA row of set point f (index f - 1) supplies the name and default shown in the message.
' The tables are saved with the fields read so far, and no further channel is requested, so a full
' upload stops at the first invalid value.
ncom:
            ' f still holds the field number of the check that failed, so its info row supplies
            ' the name. For a failure inside the count-block loops, that is the yy, yyy, y or yyyy
            ' entry being read.
            setp_name = Convert.ToString(DsInfoA.Tables("info").Rows(f - 1)(0))
            def_value = Convert.ToString(DsInfoA.Tables("info").Rows(f - 1)(1))
            XtraMessageBox.Show("The value was not valid from the Tempscan," & vbCrLf & "The channel number was " & CStr(chan + 1) & vbCrLf & "The set point was " & setp_name & "," & vbCrLf & "The Default value of " & def_value & " was placed in this setpoint on the computer" & vbCrLf & "Check the set point of this channel for its value, type or function " & vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Comunications Failed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Timer5.Enabled = False
            Timer6.Enabled = False
            ' Fields read before the failure stay in the tables and are saved. A record stopped
            ' partway therefore leaves earlier fields updated and later ones unchanged.
            DaSetp1A.Update(DsSetp1A, "setp")
            DaSetp2A.Update(DsSetp2A, "setp")
            DaSetp3A.Update(DsSetp3A, "setp")
            ' The grid focus moves to the first row before SetupA runs.
            GridView1.FocusedRowHandle = 0
            SetupA()
            FRMload.Hide()
        Catch ex As Exception
            ' Timer5 stays off from the start of the method and nothing further is sent, so an
            ' exception also ends a full upload.
            XtraMessageBox.Show("check_upload" & vbCrLf & ex.Message)
            Exit Sub
        End Try
    End Sub

#End Region

#End Region

End Class
