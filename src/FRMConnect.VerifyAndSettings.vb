' Handlers on the connection form check a set-point database against per-row limits and store a
' few general settings. DatabaseVerifyA_Click walks the 222 rows of the "info" table, reading each
' row's name, default, lower limit, upper limit and table number. It then checks one column in one
' of the three "setp" tables across its 216 rows, writing the default back through the matching
' data adapter for each bad cell. Other handlers write a colour and a status delay into fixed rows
' of the "GenInfo" table and save them at once. Several buttons pass fixed table names to
' SaveTableA and RemoveTableA. All of these handlers index rows of DataSets that are already
' filled, so those DataSets must be loaded before any handler runs.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.Data

Imports System.Runtime.InteropServices

Partial Public Class FRMConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Value type with only public fields: application and user text, machine IDs, activation,
    ''' serial-number, demo, limited-licence, network and update-policy values. Each array field is
    ''' declared without a size, so it stays Nothing until it is given an array. Long fields here
    ''' are 64-bit and Integer fields are 32-bit.
    ''' </summary>
    Public Structure PCG_INTERFACE_STRUCT
        Public PCGI_Size As Long
        Public PCGI_ApplicationName As String
        Public PCGI_UserName As String
        Public PCGI_UserAddress As String
        Public PCGI_UserCompany As String
        Public PCGI_UserCustomInfo1 As String
        Public PCGI_UserCustomInfo2 As String
        Public PCGI_UserCustomInfo3 As String
        Public PCGI_ProtectionMethod As Long
        Public PCGI_SiteCode As Long
        Public PCGI_MachineID01 As Integer
        Public PCGI_MachineID02 As Integer
        Public PCGI_MachineID03 As Integer
        Public PCGI_MachineID04 As Integer
        Public PCGI_NextSiteCode As Long
        Public PCGI_NextMachineID() As Integer
        Public PCGI_ApplicationStatus As Long
        Public PCGI_ActivationCode As String
        Public PCGI_SerialNumbersEnabled As Long
        Public PCGI_SerialNumberSet As Long
        Public PCGI_SerialNumber() As Byte
        Public PCGI_SerialNumberFeatures() As Byte
        Public PCGI_Features() As Byte
        Public PCGI_Counters() As Long
        Public PCGI_LockedState As Long
        Public PCGI_DemoDaysLeft As Long
        Public PCGI_DemoUsesLeft As Long
        Public PCGI_DemoFixedStartDate() As Byte
        Public PCGI_DemoFixedExpDate() As Byte
        Public PCGI_LimitedLicenseActive As Long
        Public PCGI_LimitedLicenseDaysLeft As Long
        Public PCGI_LimitedLicenseUsesLeft As Long
        Public PCGI_LimLicFixedStartDate() As Byte
        Public PCGI_LimLicFixedExpDate() As Byte
        Public PCGI_MaxAppInstances As Long
        Public PCGI_MaxNetworkSeats As Long
        Public PCGI_NetCfgFileLoaded As Long
        Public PCGI_NetCfgStartDate() As Byte
        Public PCGI_NetCfgExpDate() As Byte
        Public PCGI_UpdateID As Long
        Public PCGI_UpdatesPolicyDays As Long
        Public PCGI_UpdatesPolicyStart() As Byte
        Public PCGI_UpdatesPolicyEnd() As Byte
        Public PCGI_DemoTimer As Long
        Public PCGI_DemoTimerLimit As Long
        Public PCGI_LicenseTransfers As Long
        Public PCGI_UpdatesPolicyRangeStart As Long
        Public PCGI_UpdatesPolicyRangeEnd As Long
        Public PCGI_UpdatesPolicyRangeFromStart As Long
        Public PCGI_UpdatesPolicyRangeFromEnd As Long
        Public PCGI_UpdatesPolicyError As Long
        Public PCGI_FailedUpdateID As Long
        Public PCGI_Reserved() As Byte
    End Structure

    ''' <summary>
    ''' Checks every info row against one column of a set-point table and replaces bad cells as it
    ''' goes. Each replacement is saved right away and announced in its own message box. A summary
    ''' box then reports how many replacements were made.
    ''' </summary>
    Private Sub DatabaseVerifyA_Click(sender As Object, e As EventArgs) Handles DatabaseVerifyA.Click
        Try
            ' LoopChanAA indexes info rows and LoopSetpAA indexes channel rows. ColumnSetpAA is
            ' the setp column paired with the current info row and starts at 1, so info row 0 is
            ' checked in column 1 and info row 5 in column 6, unless a table 2 or 3 reset has
            ' moved it.
            Dim LoopChanAA As Integer = 0
            Dim LoopSetpAA As Integer = 0
            Dim LowerA As Double = 0
            Dim UpperA As Double = 0
            Dim SetpValueA As Double = 0
            Dim SetPointValueAA As Double
            Dim SetPointFunctionAA As Double
            Dim ConcernAA As Boolean = False
            ' Counts replaced cells, not info rows. One info row with three bad channels adds 3.
            Dim ErrorCountAA As Double = 0
            Dim SerialSetpAA As Integer = 1
            Dim ColumnSetpAA As Integer = 1
            Dim MultiTableSetpAA As Integer = 1

            ' These controls stay off for the whole pass. They are switched back on at the normal
            ' end and again in Catch, so a failure does not leave them disabled.
            GroupControl2.Enabled = False
            LineShapeA.Enabled = False
            ' The loop relies on the info table having at least 222 rows. With fewer rows, the
            ' indexer throws and the pass ends in Catch without a summary.
            While LoopChanAA < 222
                ' A DBNull in any of columns 0 to 6 or 24 skips the row by falling through to
                ' NoError. The column counter still advances, so later rows keep their pairing.
                If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(0)) Then   'the name of the setpoint to be to low or high        
                Else
                    If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(1)) Then   'default value        
                    Else
                        If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(2)) Then   'the minimum value setting
                        Else
                            If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(3)) Then   'the minimum value        
                            Else
                                If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(4)) Then   'the maximum value        
                                Else
                                    If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(5)) Then   'hide this setp         
                                    Else
                                        If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(6)) Then   'hide this setp         
                                        Else
                                            If IsDBNull(DsInfoA.Tables("info").Rows(LoopChanAA)(24)) Then   'see if the multitable is in use        
                                            Else
                                                ' Convert.ToInt16 rounds a Double to the nearest
                                                ' whole number, with halves going to even, so a
                                                ' lower limit of 2.5 becomes 2. A numeric string
                                                ' with a fraction, or a value outside -32768 to
                                                ' 32767, throws and ends the whole pass in Catch.
                                                If IsNumeric(DsInfoA.Tables("info").Rows(LoopChanAA)(3)) Then
                                                    LowerA = (Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(3)))  'setp lower limit
                                                Else
                                                    ' Jumping to NoError skips only this row. The column
                                                    ' still moves on and LoopSetpAA is reset there.
                                                    GoTo NoError
                                                End If
                                                If IsNumeric(DsInfoA.Tables("info").Rows(LoopChanAA)(4)) Then
                                                    UpperA = (Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(4))) 'setp upper limit
                                                Else
                                                    GoTo NoError
                                                End If
                                                If IsNumeric(DsInfoA.Tables("info").Rows(LoopChanAA)(24)) Then
                                                    MultiTableSetpAA = (Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(24))) 'multitable number
                                                Else
                                                    GoTo NoError
                                                End If

                                                ' Only table numbers 1, 2 and 3 are handled. For any
                                                ' other number, no cells are checked for this info
                                                ' row.
                                                Select Case MultiTableSetpAA
                                                    Case 1
                                                        ' The channel shown in the messages is this row
                                                        ' index plus 1, so row 0 is reported as channel 1.
                                                        While LoopSetpAA < 216
                                                            ' DBNull cells are left as they are and are not
                                                            ' counted as errors.
                                                            If IsDBNull(DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then
                                                            Else
                                                                ' Only info row 0 in table 1 gets the true/false
                                                                ' test instead of the range test. Tables 2 and 3
                                                                ' range-check row 0 like any other row.
                                                                If LoopChanAA = 0 Then 'see if channel 1 to be null becasue it is the backup store 
                                                                    If DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = True Or DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = False Then 'only accept and save null or true and false
                                                                    Else
                                                                        ' A value that compares equal to neither True nor
                                                                        ' False is overwritten with False. A numeric 0
                                                                        ' compares equal to False and is kept.
                                                                        DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = False
                                                                        ' Each corrected cell is saved before its message
                                                                        ' appears. If a later Update throws, the corrections
                                                                        ' saved so far remain in the database.
                                                                        DaSetp1A.Update(DsSetp1A, "setp")
                                                                        XtraMessageBox.Show("The value was not valid," & vbCrLf & "The channel number was " & (LoopSetpAA + 1) & vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(LoopChanAA)(0)) & "," & vbCrLf & "The Default value of " & Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1)) & " was placed in for this setpoint" & vbCrLf & "Check the set point of this channel for its value, type or function " & vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                        ConcernAA = True
                                                                        ErrorCountAA = ErrorCountAA + 1
                                                                    End If
                                                                Else
                                                                    ' Non-numeric, non-null values are skipped without a
                                                                    ' message and are not counted.
                                                                    If IsNumeric(DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then        ' if numeric    
                                                                        SetpValueA = DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)
                                                                        ' Both bounds are inclusive. With lower 10 and upper
                                                                        ' 90, the values 10 and 90 pass, while 9 and 91 are
                                                                        ' replaced by the column 1 default converted to
                                                                        ' Int16.
                                                                        If SetpValueA < LowerA Or SetpValueA > UpperA Then 'if out of range
                                                                            DsSetp1A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1))
                                                                            DaSetp1A.Update(DsSetp1A, "setp")
                                                                            XtraMessageBox.Show("The value was not valid," & vbCrLf & "The channel number was " & (LoopSetpAA + 1) & vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(LoopChanAA)(0)) & "," & vbCrLf & "The Default value of " & Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1)) & " was placed in for this setpoint" & vbCrLf & "Check the set point of this channel for its value, type or function " & vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                            ConcernAA = True
                                                                            ErrorCountAA = ErrorCountAA + 1
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                            LoopSetpAA = LoopSetpAA + 1
                                                            SerialSetpAA = SerialSetpAA + 1
                                                        End While
                                                    Case 2
                                                        ' The reset is kept, because ColumnSetpAA is never
                                                        ' restored afterwards. If info row 80 uses table 2,
                                                        ' its column 81 becomes 1, and row 81 then uses
                                                        ' column 2 whichever table it names. Tables 2 and 3
                                                        ' are therefore only read in columns 1 to 74.
                                                        If ColumnSetpAA > 74 Then ColumnSetpAA = 1
                                                        While LoopSetpAA < 216
                                                            If IsDBNull(DsSetp2A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then
                                                            Else
                                                                If IsNumeric(DsSetp2A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then        ' if numeric    
                                                                    SetpValueA = DsSetp2A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)
                                                                    If SetpValueA < LowerA Or SetpValueA > UpperA Then 'if out of range
                                                                        DsSetp2A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1))
                                                                        DaSetp2A.Update(DsSetp2A, "setp")
                                                                        XtraMessageBox.Show("The value was not valid," & vbCrLf & "The channel number was " & (LoopSetpAA + 1) & vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(LoopChanAA)(0)) & "," & vbCrLf & "The Default value of " & Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1)) & " was placed in for this setpoint" & vbCrLf & "Check the set point of this channel for its value, type or function " & vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                        ConcernAA = True
                                                                        ErrorCountAA = ErrorCountAA + 1
                                                                    End If
                                                                End If
                                                            End If
                                                            LoopSetpAA = LoopSetpAA + 1
                                                            SerialSetpAA = SerialSetpAA + 1
                                                        End While
                                                    Case 3
                                                        ' Same column reset as for table 2, with the same
                                                        ' lasting effect on the info rows that follow.
                                                        If ColumnSetpAA > 74 Then ColumnSetpAA = 1
                                                        While LoopSetpAA < 216
                                                            If IsDBNull(DsSetp3A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then
                                                            Else
                                                                If IsNumeric(DsSetp3A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)) Then        ' if numeric    
                                                                    SetpValueA = DsSetp3A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA)
                                                                    If SetpValueA < LowerA Or SetpValueA > UpperA Then 'if out of range
                                                                        DsSetp3A.Tables("setp").Rows(LoopSetpAA)(ColumnSetpAA) = Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1))
                                                                        DaSetp3A.Update(DsSetp3A, "setp")
                                                                        XtraMessageBox.Show("The value was not valid," & vbCrLf & "The channel number was " & (LoopSetpAA + 1) & vbCrLf & "The set point was " & Convert.ToString(DsInfoA.Tables("info").Rows(LoopChanAA)(0)) & "," & vbCrLf & "The Default value of " & Convert.ToInt16(DsInfoA.Tables("info").Rows(LoopChanAA)(1)) & " was placed in for this setpoint" & vbCrLf & "Check the set point of this channel for its value, type or function " & vbCrLf & "YOU MUST CHANGE THIS SET POINT ON THE TEMPSCAN OR THE COMPUTER SO THAT THE TEMPSCAN HAS A VALID VALUE FOR THAT SET POINT." & vbCrLf & "If changing on the computer the set point may have to be done twice if the default value is the required value" & vbCrLf & "ie. place any value into the tempscan then place the required value into the tempscan", "Data Base Corrupt", MessageBoxButtons.OK)
                                                                        ConcernAA = True
                                                                        ErrorCountAA = ErrorCountAA + 1
                                                                    End If
                                                                End If
                                                            End If
                                                            LoopSetpAA = LoopSetpAA + 1
                                                            SerialSetpAA = SerialSetpAA + 1
                                                        End While
                                                End Select
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
' Every info row ends here, whether it was checked, skipped by a null or left by a GoTo.
NoError:
                ' ColumnSetpAA advances even for skipped rows, keeping it one ahead of LoopChanAA
                ' until a table 2 or 3 reset shifts it.
                ColumnSetpAA = ColumnSetpAA + 1
                LoopChanAA = LoopChanAA + 1
                ' The inner loops leave LoopSetpAA at 216. Without this reset, every later info
                ' row would check no cells.
                LoopSetpAA = 0
                SerialSetpAA = 1
            End While
            ' The connection is closed before the summary is shown. Catch closes it too, so both
            ' exits release it.
            DsConnectionTempCurrentA.Close()
            ' ConcernAA is set by any replacement in any table, so a single bad cell selects the
            ' error summary.
            If ConcernAA = False Then
                ' Mid with start 2 drops the first character of CurrentTempScanA before it is
                ' shown in the message.
                XtraMessageBox.Show("The database " & Mid(CurrentTempScanA, 2) & " was verified without errors.", "Verified OK", MessageBoxButtons.OK)
            Else
                XtraMessageBox.Show("The database " & Mid(CurrentTempScanA, 2) & " was verified with " & ErrorCountAA & " errors." & vbCrLf & "Default set points were placed into the channels that were in error." & vbCrLf & "Check each channel number and place the required set point for each channel in error.", "Verified with errors", MessageBoxButtons.OK)
            End If
            GroupControl2.Enabled = True
            LineShapeA.Enabled = True
        Catch ex As Exception
            ' An exception ends the pass with no summary. Cells already corrected and saved stay
            ' changed.
            XtraMessageBox.Show("DatabaseVerifyA_Click" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
            GroupControl2.Enabled = True
            LineShapeA.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the colour in UpdateColourA and also stores the editor's text in GenInfo row 2, column
    ''' 1, saving it at once.
    ''' </summary>
    Private Sub ColorUpdateEditA_EditValueChanged(sender As Object, e As EventArgs) Handles ColorUpdateEditA.EditValueChanged
        Try
            ' While DoingLoad is True, the change comes from filling the form, so nothing is
            ' written back to GenInfo.
            If DoingLoad = True Then : Exit Sub : End If
            UpdateColourA = ColorUpdateEditA.Color
            ' UpdateColourA is set before this write, so the colour in memory changes even if the
            ' write or the Update throws.
            DsGenInfoA.Tables("GenInfo").Rows(2)(1) = ColorUpdateEditA.Text
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        Catch ex As Exception
            XtraMessageBox.Show("ColorUpdateEditA_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub

    Private Sub TimerStartA_Tick(sender As Object, e As EventArgs) Handles TimerStartA.Tick
        Try
            ' The timer switches itself off on its first tick, so it fires once each time it is
            ' enabled.
            TimerStartA.Enabled = False
        Catch ex As Exception
            XtraMessageBox.Show("TimerStartA" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Passes the table name and a short label to SaveTableA. SimpleButton3 does the same for
        ' the second table.
        SaveTableA("draranixhis", "his")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SaveTableA("draranixpow", "pow")
    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' RemoveTableA is given the same table names that the save buttons use.
        RemoveTableA("draranixhis")
    End Sub

    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        RemoveTableA("draranixpow")
    End Sub

    Private Sub StatusUpdateA_EditValueChanged(sender As Object, e As EventArgs) Handles StatusUpdateA.EditValueChanged

        ' StatusDelay is set first, so it is already changed even if writing to
        ' GenInfo row 10 or the update fails; that error is shown to the user.
        Try
            StatusDelay = StatusUpdateA.Value
            ' Unlike the colour handler, this one has no DoingLoad check, so a value set on
            ' StatusUpdateA while the form loads is also written to GenInfo row 10.
            DsGenInfoA.Tables("GenInfo").Rows(10)(1) = StatusUpdateA.Value
            DaGenInfoA.Update(DsGenInfoA, "GenInfo")
        Catch ex As Exception
            XtraMessageBox.Show("StatusUpdateA_EditValueChanged" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub GroupControl80_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl80.Paint

    End Sub

    ''' <summary>
    ''' Signature for a Sub that takes one Int32 and returns nothing.
    ''' </summary>
    Delegate Sub mydel(ByVal i As Int32)

End Class
