' Holds the program's shared state as public module fields that forms read and write directly: two
' serial ports, OLE DB connections, adapters and data sets, log folder paths, flags, counters and
' colours. A few routines copy or delete CSV files in the history and power folders.
' LoadHistoryFields builds the comma-separated list of history columns from two loaded tables.
' User32 cursor and mouse functions are declared for simulated pointer input. Because every member
' is public and shared, call order matters: LoadHistoryFields needs DsSetpFieldsA's "fields" table
' and DsInfoA's "info" table filled first.
Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Runtime.InteropServices
Module Module1
    Public SPA As New System.IO.Ports.SerialPort()
    Public SPP As New System.IO.Ports.SerialPort()

    Public CurrentTempScanA As String = ""

    ''' <summary>
    ''' Both connections start with no connection string, so one must be assigned before Open will
    ''' succeed.
    ''' </summary>
    Public DsConnectionTempNamesA As OleDbConnection = New OleDb.OleDbConnection
    Public DsConnectionTempCurrentA As OleDbConnection = New OleDb.OleDbConnection

    ''' <summary>
    ''' The ACE OLE DB provider opens Access .accdb files; this prefix is joined with a "Data Source
    ''' = ..." string to form a full connection string.
    ''' </summary>
    Public DbProvider As String = "Provider=Microsoft.ACE.OLEDB.12.0;"
    ''' <summary>
    ''' CurDir() is read once, when the module is first used, so this path does not follow later
    ''' changes to the working directory.
    ''' </summary>
    Public DbSourceTempSansA As String = "Data Source = " & CurDir() & "\tempscan.accdb"
    ''' <summary>
    ''' Holds only the current directory, with no file name after it.
    ''' </summary>
    Public DbSourceTempSanCurrentA As String = "Data Source = " & CurDir()

    Public Sql As String

    ''' <summary>
    ''' Each folder ends in a backslash so a bare name plus ".csv" can be appended directly, as the
    ''' Save and Remove routines do.
    ''' </summary>
    Public HisFileFolder As String = CurDir() & "\DataLogFiles\History\"
    Public PowFileFolder As String = CurDir() & "\DataLogFiles\Power\"
    Public AlmFileFolder As String = CurDir() & "\DataLogFiles\Alarm\"

    Public DsGenInfoA As DataSet = New DataSet
    ''' <summary>
    ''' Adapters declared without New stay Nothing until assigned.
    ''' </summary>
    Public DaGenInfoA As OleDbDataAdapter

    Public DsTempScanNamesA As DataSet = New DataSet
    Public DaTempScanNamesA As OleDbDataAdapter

    Public DsSetpFieldsA As DataSet = New DataSet
    Public DsHistory As OleDbConnection = New OleDb.OleDbConnection
    Public DaHistory As OleDbDataAdapter = New OleDb.OleDbDataAdapter
    Public DsGenHis As DataSet = New DataSet

    Public DsPower As OleDbConnection = New OleDb.OleDbConnection
    Public DaPower As OleDbDataAdapter = New OleDb.OleDbDataAdapter
    Public DsGenPow As DataSet = New DataSet

    Public DaSetpFieldsA As OleDbDataAdapter
    Public DaHisFieldsA As OleDbDataAdapter

    Public MaxRowsGenInfoA As Integer = 0
    Public MaxRowsTempScanNamesA As Integer = 0
    Public MaxRowsFieldsA As Integer = 0

    Public A_32_BarOpen As Integer = 0
    Public P_32_BarOpen As Integer = 0
    Public RibbonPageOpen As Integer = 0

    Public setpF1A As String = ""
    Public setpF2A As String = ""
    Public setpF3A As String = ""
    Public setpF4A As String = ""

    Public HisFieldsToDis As String = ""
    Public HisFileName As String = ""
    ''' <summary>
    ''' A fixed column list for power data, unlike HisFieldsToDis, which LoadHistoryFields builds at
    ''' run time.
    ''' </summary>
    Public PowFieldsToDis As String = "ID,TimeandDate,Xposition,TimeBase,Watts"
    Public PowFileName As String = ""
    Public WhichTableSave As Integer = 0
    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds four flags, indexes 0 to 3.
    ''' </summary>
    Public OnlyDisplay(3) As Boolean
    Public AlmFileName As String = ""
    Public SaveCsv As String = ""
    Public SaveCanel As Boolean = False

    Public zz As String = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZ"
    Public ee As String = ChrW(4)
    Public sent_to_tempscan As String = ""
    Public re_send_to_tempscan As String = ""
    Public re_send_count As Integer = 0
    Public doing_resend As Boolean = False
    Public MessageDone As Boolean = False
    Public StopBackColour As Boolean = False
    Public DoingChangeChannels As Boolean = False
    Public SettingCompOrder As Boolean = False
    Public SettingCondOrder As Boolean = False
    Public chan As Integer = 0
    Public StopLoad As Boolean = False
    Public ChangingChanConName As Integer = 0
    Public DoingLoadShed As Integer = 0
    Public CancelLoadShedPressed As Boolean = False
    Public DoingHistoryStart As Boolean = False
    Public HistoryChannelHeading As Integer = 0
    Public StatusRAChannelHeading As Integer = 0
    Public StatusGAChannelHeading As Integer = 0
    Public MultiRAChannelHeading As Integer = 0
    Public StatusPAChannelHeading As Integer = 0
    Public SettingupMulti As Integer = 0
    Public TempCompGraphic As Integer = 0
    Public DaysLeft As Long = 0
    Public UsesLeft As Long = 0
    ''' <summary>
    ''' Sixteen entries, indexes 0 to 15.
    ''' </summary>
    Public Features(15) As Integer
    Public LockedState As Long = 0
    Public DemoState As Boolean = False
    Public PanelsRoomStatus As Boolean = True
    Public ShapetoUse As Integer = 0
    Public DonePanelSetup As Boolean = False
    Public DiagramRightClick As Boolean = False
    Public ItemRightClick As Integer = 0
    Public ItemRightClickName As Integer = 0
    Public DiagramRightClickNumber As Integer = 1
    Public ShapeTag As String = ""
    Public ShapeEdit As String = ""
    Public SplashFirst As Boolean = True
    Public GotEnter As Boolean = False

    Public PanelsRoomStatusC As Boolean = True
    Public ShapetoUseC As Integer = 0
    Public DonePanelSetupC As Boolean = False
    Public DiagramRightClickC As Boolean = False
    Public ItemRightClickC As Integer = 0
    Public ItemRightClickNameC As Integer = 0
    Public DiagramRightClickNumberC As Integer = 1
    Public ShapeTagC As String = ""
    Public ShapeEditC As String = ""
    Public TabNamesRC As Boolean = False
    Public StopPanelRadio2 As Boolean = False
    Public LastChanSelected As Integer = 0
    Public LastChanDo As Boolean = False
    ''' <summary>
    ''' A 21 by 4 grid, indexes 0 to 20 and 0 to 3.
    ''' </summary>
    Public PidSplit(20, 3) As Decimal
    Public HistoryShowChart As Boolean = False
    Public HistoryGraphTypeRA As Integer = 2
    Public GridHistoryStart As Long = 0
    Public GridHistoryFinish As Long = 0
    Public AllNew As Boolean = False
    Public FirstDoing As Boolean = False
    Public Uploading As Integer = 0
    Public DoingUncounted As Boolean = False

    Public LogCount As Integer = 0
    Public HisFieldsNumber As Integer = 0
    Public linecount As Integer = 0
    Public Uploaded As Integer = 0
    Public NotLogged As String = "N - L"
    Public ResettoChan1 As Boolean = False
    ''' <summary>
    ''' Sixty-one column slots here and twenty-one in GridColAp, each indexed from 0.
    ''' </summary>
    Public GridColAt(60) As Integer
    Public GridColAp(20) As Integer
    Public StatusDelay As Integer = 10
    Public StatusToGetA As Integer = 0
    Public StatusDelayCount As Integer = 0
    Public DoingAlarmAllOld As Boolean = False
    Public DoingPowerStart As Boolean = False
    Public PowerShowChart As Boolean = False
    Public PowerShowChartRibbon As Boolean = False
    Public GridPowerStart As Long = 0
    Public GridPowerFinish As Long = 0

    Public LinecountPower As Integer = 0
    Public LinecountAlarm As Integer = 0

    Public upload_count As Integer = 0
    Public upload_all As Boolean = False
    Public downloading As Boolean = False
    Public download_all As Boolean = False
    Public download_count As Integer = 0
    Public download_data As String = ""
    Public download_chan As Integer = 0
    Public return_string As String = ""
    Public speed As Integer = 6
    Public ColourDaily1 As Color = Color.Pink
    Public ColourDaily2 As Color = Color.PaleGreen
    Public ColourDaily3 As Color = Color.LightYellow
    Public ColourDaily4 As Color = Color.PowderBlue
    Public ColourDaily5 As Color = Color.Aquamarine
    Public ColourDaily6 As Color = Color.LightSalmon
    Public Cwhite As Color = Color.White
    Public Cream As Color = Color.AntiqueWhite
    Public DarkYellow As Color = Color.Yellow
    Public DarkRed As Color = Color.Crimson
    Public BlackColor As Color = Color.Black
    Public DarkRed1 As Color = Color.DarkRed
    Public Coral As Color = Color.Coral
    ''' <summary>
    ''' FromArgb with three arguments sets alpha to 255, so this colour is fully opaque.
    ''' </summary>
    Public Green1 As Color = Color.FromArgb(198, 251, 197)
    Public DoingLoad As Boolean = False

    Public FirstStart As Boolean = False
    Public TempScanChange As Boolean = False
    ''' <summary>
    ''' Moves the mouse pointer to the given screen coordinates.
    ''' </summary>
    <DllImport("User32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Function SetCursorPos(ByVal X As Integer, ByVal Y As Integer) As Long
    End Function
    ''' <summary>
    ''' Fills lpPoint with the pointer's current screen position; System.Drawing.Point has the same
    ''' two-integer layout that the native call writes.
    ''' </summary>
    <DllImport("User32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Function GetCursorPos(ByRef lpPoint As Point) As Long
    End Function
    ''' <summary>
    ''' Button flags for mouse_event's dwFlags; press and release are separate bits, so a full left
    ''' click is LEFTDOWN followed by LEFTUP, or both combined as &amp;H6.
    ''' </summary>
    Public Const MOUSEEVENTF_LEFTDOWN = &H2
    Public Const MOUSEEVENTF_LEFTUP = &H4
    Public Const MOUSEEVENTF_MIDDLEDOWN = &H20
    Public Const MOUSEEVENTF_MIDDLEUP = &H40
    Public Const MOUSEEVENTF_RIGHTDOWN = &H8
    Public Const MOUSEEVENTF_RIGHTUP = &H10

    ''' <summary>
    ''' With only button flags set, the click lands wherever the pointer is, so SetCursorPos can
    ''' place it first; ExactSpelling makes the loader bind to this exact export name.
    ''' </summary>
    <DllImport("user32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)>
    Public Sub mouse_event(ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As Integer)
    End Sub
    ''' <summary>
    ''' Copies a history CSV to a new name in the same folder; both names are given without
    ''' extension. File.Copy does not overwrite, so an existing destination raises an error and only
    ''' the message box appears.
    ''' </summary>
    Public Sub SaveTableA(ByVal FileName As String, ByVal FromFile As String)
        Try
            File.Copy(HisFileFolder & FromFile & ".csv", HisFileFolder & FileName & ".csv")
        Catch ex As Exception
            XtraMessageBox.Show("SaveTableA" & vbCrLf & ex.Message)
            ' Close on an already-closed OleDbConnection does not throw, so this is harmless
            ' whatever state the shared connection is in.
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub
    Public Sub RemoveTableA(ByVal TableName As String)
        Try
            ' File.Delete does not fail when the file is absent, so the message appears only for
            ' errors such as a locked file, bad path or denied access.
            File.Delete(HisFileFolder & TableName & ".csv")
        Catch ex As Exception
            XtraMessageBox.Show("RemoveTableA" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as SaveTableA but in the power log folder.
    ''' </summary>
    Public Sub SaveTableAP(ByVal FileName As String, ByVal FromFile As String)
        Try
            File.Copy(PowFileFolder & FromFile & ".csv", PowFileFolder & FileName & ".csv")
        Catch ex As Exception
            XtraMessageBox.Show("SaveTableAP" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as RemoveTableA but in the power log folder.
    ''' </summary>
    Public Sub RemoveTableAP(ByVal TableName As String)
        Try
            File.Delete(PowFileFolder & TableName & ".csv")
        Catch ex As Exception
            XtraMessageBox.Show("RemoveTableAP" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Builds HisFieldsToDis as a comma-separated list of column names and counts the selected
    ''' channel columns in HisFieldsNumber. Both values are reset first, so repeated calls do not
    ''' accumulate.
    ''' </summary>
    Public Sub LoadHistoryFields()
        Try
            HisFieldsToDis = ""
            HisFieldsNumber = 2 ' id and datetime
            ' The first three rows of the fields table are always included, each followed by a
            ' comma, since A stays between 0 and 2.
            For A As Integer = 0 To 2
                HisFieldsToDis &= Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(A).Item(2))
                If A <> 218 Then ' last one
                    HisFieldsToDis &= ","
                End If
            Next
            ' Info row B drives fields row B + 3, because the three fixed rows come first.
            ' Example: if only info rows 0 and 5 have a nonzero item 28, fields rows 3 and 8 are
            ' added and HisFieldsNumber ends at 2 + 2 = 4.
            For B As Integer = 0 To 215
                If DsInfoA.Tables("info").Rows(B).Item(28) <> 0 Then
                    REM then use it
                    HisFieldsToDis &= Convert.ToString(DsSetpFieldsA.Tables("fields").Rows(B + 3).Item(2))
                    HisFieldsToDis &= ","
                    HisFieldsNumber = HisFieldsNumber + 1
                End If
            Next
            ' Removes the final character, the trailing comma, e.g. "ID,Time,X," becomes
            ' "ID,Time,X". If either table has too few rows, Rows(index) throws first, the catch
            ' below runs, and HisFieldsToDis is left holding only the names gathered so far.
            HisFieldsToDis = HisFieldsToDis.Trim.Remove(HisFieldsToDis.Length - 1)
        Catch ex As Exception
            XtraMessageBox.Show("LoadHistoryFields" & vbCrLf & ex.Message)
            DsConnectionTempCurrentA.Close()
        End Try
    End Sub
    Public AutoDisconnectA As Boolean = False
    Public CtlNameSpinMouseEnter As SpinEdit
    Public CtlNameSpinEnter As SpinEdit
    Public CtlNameSpinLeave As SpinEdit
    Public CtlNameCombo As ComboBoxEdit
    Public CtlNameCheck As CheckEdit
    Public CtlNameTimeEnter As TimeEdit
    Public CtlNameTimeLeave As TimeEdit
    Public CtlNameTime As TimeEdit
    Public CtlNameTextEdit As TextEdit
    ''' <summary>
    ''' Colour fields with no initializer hold Color.Empty until they are assigned.
    ''' </summary>
    Public SpinEditBackColour As Color
    Public CheckEditBackColour As Color
    Public ComboBoxEditBackColour As Color
    Public TimeEditBackcolour As Color
    Public TextEditBackcolour As Color
    Public t1 As Integer
    Public t2 As Integer
    Public t3 As Integer
    Public t4 As Integer
    Public t5 As Integer

    Public GotSetPoint As Boolean = False

    Public DisplayingA As Integer

    Public OldValue As String
    Public NewValue As String
    Public StrA As String

    Public TempScanVersion As Decimal
    Public TempScanConA As Boolean = False
    Public SiteCode As Long
    Public MachineID01 As Integer
    Public MachineID02 As Integer
    Public MachineID03 As Integer
    Public MachineID04 As Integer

    Public ApplicationStatus As Long
    Public ActivationCode As String
    Public GroupNum As Integer

    Public HistoryShowChartRibbon As Boolean
    Public IsTemperature1 As Boolean
    Public GridColAl As Integer

    Public HistoryBackColor As Color
    Public HistoryForeColor As Color
    Public PowerBackColor As Color
    Public PowerForeColor As Color
    Public TempscanDoing As Integer
    Public TempScanIDdoing As Integer
    Public SerialPortTxA As String
    Public SerialPortTxP As String
    Public SerialPortRxA As String
    Public SerialPortRxP As String
    Public SerialConnectTOutA As Integer
    Public SerialConnectTOutB As Integer
    Public SetpChanSelA As Integer
    Public MaxRowsAlmA As Integer
    Public MaxRowsEvapA As Integer
    Public MaxRowsHis1A As Integer
    Public MaxRowsHis2A As Integer
    Public MaxRowsHis3A As Integer
    Public MaxRowsHis4A As Integer
    Public MaxRowsInfoA As Integer
    Public MaxRowsPowA As Integer
    Public MaxRowsSetp1A As Integer
    Public MaxRowsSetp2A As Integer
    Public MaxRowsSetp3A As Integer
    Public MaxRowsSetp4A As Integer
    Public MaxRowsLoadShedA As Integer
    ''' <summary>
    ''' These data sets start empty; LoadHistoryFields expects DsInfoA to contain an "info" table
    ''' with at least 216 rows and 29 columns.
    ''' </summary>
    Public DsAlmA As DataSet = New DataSet
    Public DsEvapA As DataSet = New DataSet
    Public DsInfoA As DataSet = New DataSet
    Public DsPowA As DataSet = New DataSet
    Public DsSetp1A As DataSet = New DataSet
    Public DsSetp2A As DataSet = New DataSet
    Public DsSetp3A As DataSet = New DataSet
    Public DsSetp4A As DataSet = New DataSet
    Public DsLoadShedA As DataSet = New DataSet
    ''' <summary>
    ''' These adapters stay Nothing until assigned, so calling Fill or Update on them before then
    ''' raises a NullReferenceException.
    ''' </summary>
    Public DaAlmA As OleDbDataAdapter
    Public DaEvapA As OleDbDataAdapter
    Public DaInfoA As OleDbDataAdapter
    Public DaPowA As OleDbDataAdapter
    Public DaSetp1A As OleDbDataAdapter
    Public DaSetp2A As OleDbDataAdapter
    Public DaSetp3A As OleDbDataAdapter
    Public DaSetp4A As OleDbDataAdapter
    Public DaLoadShedA As OleDbDataAdapter
    Public UpdateColourA As Color
    Public GridViewColourToDo As Color
    ''' <summary>
    ''' Color.Transparent has alpha 0, so controls painted with it show what lies behind them.
    ''' </summary>
    Public TransColour As Color = Color.Transparent
End Module

''' <summary>
''' Keeps the single object passed to its constructor in a private field; nothing shown reads it
''' back.
''' </summary>
Class mydel
    Private _p1 As Object
    Sub New(p1 As Object)
        _p1 = p1
    End Sub
End Class
