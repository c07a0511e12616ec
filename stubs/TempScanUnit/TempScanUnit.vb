' Stand-in for the TempScan unit, a device: it plays the unit on a serial line for the TempScan
' program. Start: TempScanUnit.exe <port> <unit ID> [<seconds between log records, default 60>].
' It keeps its set points per channel in memory as P and d frames set them and renders them back
' for a and c, simulates its rooms' temperatures, alarms, pressures and power use, logs history,
' power and alarm records as it runs and hands them out one per EOT.
Module TempScanUnit
    Const Eot As Char = ChrW(4)
    ' The fields of a channel's record, in the order of the PC's d list and of the upload record.
    ' Block b belongs to the channels up to BlockLimits(b).
    ReadOnly Blocks As String() = {"1,85,86-89,25,90,91-94", "14-23,6-9,54-60",
        "48,49,50,44,43,52,53,2-5,29,30,31-34,35-42,51,209,26-28,10,11,45,95,46,98,13,210,12", "223,224", "225-227",
        "168,165,166,207,167", "202-205", "170,206,169",
        "76,77,61-75,78-82,155-164,84,110-129,100-109,135-144,181-190,171-180,130-134,83,145-154,96,97,208,201,196-200,191-195,99,211,212,213-222"}
    ReadOnly BlockLimits As Integer() = {215, 199, 99, 65, 32, 26, 14, 11, 0}
    ReadOnly OneChar As Integer() = Expand("1,85,90,48,49,50,44,43,52,51,209,11,45,46,98,169,171-180,83,201,196-200,213-222")
    ReadOnly FourChars As Integer() = Expand("100-129,135-144,181-190")
    ' A P frame's command number (t1) and the field it sets with t2 added. 17, 19, 30 and 53 carry
    ' a group of times from that field on; P0's t2 picks a check box; P65 and P90 give one field
    ' to each channel in turn.
    ReadOnly CommandField As Dictionary(Of Integer, Integer) = ("1:78,5:2,6:10,7:11,8:12,9:14,10:19,11:18,12:23,13:202,14:203,15:204,16:205,17:6,18:29,19:35,22:155,23:165," &
        "24:168,25:160,26:170,29:90,30:91,31:84,35:225,36:226,38:76,39:77,41:54,42:51,43:61,44:66,45:71,47:53,48:26,49:25,52:85,53:86,54:213,55:13,56:166," &
        "57:110,58:115,59:120,60:125,61:100,62:105,63:171,64:176,66:135,67:140,68:181,69:186,70:167,79:227,82:218,83:224,85:130,86:83,88:145,89:150," &
        "91:169,98:45,99:46,106:201,107:196,108:191,109:98,112:209,113:210,117:211,118:212,121:223").Split(","c).ToDictionary(Function(p) CInt(p.Split(":"c)(0)), Function(p) CInt(p.Split(":"c)(1)))
    ReadOnly CheckBoxField As String() = "1,,48,49,50,44,43,52".Split(","c)

    ' A log keeps records as a head and a tail; the count goes between them and the end flag after.
    Class LogBook
        Public ReadOnly Records As New List(Of String())
        Public NewFrom As Integer
        Public ReadOnly Keyword, More, Last As String
        Sub New(ByVal keyword As String, ByVal more As String, ByVal last As String)
            Me.Keyword = keyword : Me.More = more : Me.Last = last
        End Sub
    End Class

    ReadOnly Port As New SerialPort()
    ReadOnly Gate As New Object
    ReadOnly Started As Date = Now
    ReadOnly Settings(215) As Dictionary(Of Integer, String)
    ReadOnly Incoming As New Text.StringBuilder
    ReadOnly History As New LogBook("histy", "000000", "000001"), Power As New LogBook("power", "0", "1"), Alarms As New LogBook("almlog", "1", "0")
    ReadOnly InAlarm(199) As Boolean
    Dim UnitId, LogSeconds As Integer
    Dim LastLog As Date = Date.MinValue
    Dim PendingDownload As String = ""
    Dim UploadCursor As Integer
    Dim Sending As LogBook
    Dim SendingFrom, SendingAt As Integer
    Dim Ticker As Threading.Timer

    Sub Main(ByVal args As String())
        If args.Length < 2 Then
            Console.WriteLine("TempScanUnit <port> <unit ID> [<seconds between log records>]")
            Environment.Exit(1)
        End If
        UnitId = CInt(args(1))
        LogSeconds = If(args.Length > 2, CInt(args(2)), 60)
        For ch = 0 To 215
            Settings(ch) = New Dictionary(Of Integer, String)
            For Each f In ChannelFields(ch)
                Settings(ch)(f) = "0"
            Next
            Settings(ch)(1) = If(ch < 8, "1", "0")
            Settings(ch)(25) = "Ch" & (ch + 1)
            Settings(ch)(19) = If(ch Mod 2 = 0, "0", "-250")
            Settings(ch)(20) = If(ch Mod 2 = 0, "50", "-150")
        Next
        Port.PortName = args(0)
        AddHandler Port.DataReceived, AddressOf DataReceived
        Port.Open()
        Ticker = New Threading.Timer(AddressOf Tick, Nothing, 0, 1000)
        Console.WriteLine("TempScan unit " & UnitId & " on " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Function Expand(ByVal list As String) As Integer()
        Return list.Split(","c).SelectMany(Function(part) If(part.Contains("-"), Enumerable.Range(CInt(part.Split("-"c)(0)), CInt(part.Split("-"c)(1)) - CInt(part.Split("-"c)(0)) + 1), {CInt(part)})).ToArray()
    End Function

    Function ChannelFields(ByVal ch As Integer) As List(Of Integer)
        Dim fields As New List(Of Integer)
        For b = 0 To Blocks.Length - 1
            If ch > BlockLimits(b) Then Exit For
            fields.AddRange(Expand(Blocks(b)))
        Next
        Return fields
    End Function

    Sub DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)
        SyncLock Gate
            Do While Port.BytesToRead > 0
                Receive(ChrW(Port.ReadByte()))
            Loop
        End SyncLock
    End Sub

    ' A frame is a run of Z's, its body and an EOT; outside a frame, X accepts a set point echo,
    ' e a download echo, and a bare EOT asks for the next log record.
    Sub Receive(ByVal c As Char)
        If c = Eot Then
            Dim body = Incoming.ToString().TrimStart("Z"c)
            Incoming.Clear()
            If body = "" Then SendNextRecord() Else Answer(body)
        ElseIf Incoming.Length = 0 AndAlso c = "e"c Then
            If PendingDownload <> "" Then ApplyDownload(PendingDownload)
            PendingDownload = ""
        ElseIf Not (Incoming.Length = 0 AndAlso c = "X"c) Then
            Incoming.Append(c)
        End If
    End Sub

    Sub Reply(ByVal text As String)
        Port.Write(text.ToCharArray(), 0, text.Length)
    End Sub

    Sub Answer(ByVal body As String)
        Console.WriteLine("< " & If(body.Length > 60, body.Substring(0, 60) & "...", body))
        If body <> "c" Then UploadCursor = 0
        Select Case body(0)
            Case "C"c
                If body = "CONNECTK" Then Reply("015.000" & UnitId.ToString("00000") & "00001" & Now.ToString("MM/dd/yyyy HH:mm:ss").PadRight(22) & "TempScan")
            Case "P"c
                Reply(body.Substring(1) & "sret")
                Try
                    ApplySetPoint(body.Substring(1).Split(","c))
                Catch ex As Exception
                    Console.WriteLine("set point not applied: " & ex.Message)
                End Try
            Case "a"c
                Dim ch As Integer
                If Integer.TryParse(body.Substring(1).TrimEnd(","c), ch) AndAlso ch >= 0 AndAlso ch <= 215 Then Reply(ChannelRecord(ch))
            Case "c"c
                Reply(ChannelRecord(UploadCursor))
                UploadCursor = (UploadCursor + 1) Mod 216
            Case "d"c
                PendingDownload = body.Substring(1)
                Reply(PendingDownload & "downcheck")
            Case "F"c
                Reply(StatusRecord())
            Case "T"c
                Reply(PlantRecord())
                Reply(CompScanRecord())
            Case "S"c, "U"c
                StartSending(History, body = "U")
            Case "s"c, "u"c
                StartSending(Power, body = "u")
            Case "D"c, "b"c
                StartSending(Alarms, body = "b")
            Case "Q"c
                History.Records.Clear() : History.NewFrom = 0
                Reply("dlres")
            Case "q"c
                Power.Records.Clear() : Power.NewFrom = 0
                Reply("plres")
            Case "E"c
                Reply(If(Alarms.Records.Count > 0, "realarms", "noalarms"))
                Alarms.Records.Clear() : Alarms.NewFrom = 0
        End Select
    End Sub

    Sub ApplySetPoint(ByVal parts As String())
        Dim t1 = CInt(parts(0))
        If t1 = 65 OrElse t1 = 90 Then
            For ch = 0 To parts.Length - 2
                If parts(ch + 1) <> "" Then Settings(ch)(If(t1 = 65, 207, 206)) = parts(ch + 1)
            Next
            Exit Sub
        End If
        Dim ch1 = CInt(parts(1)), t2 = CInt(parts(2))
        If t1 = 0 Then
            Settings(ch1)(CInt(CheckBoxField(t2))) = parts(4)
        ElseIf t1 = 17 OrElse t1 = 19 OrElse t1 = 30 OrElse t1 = 53 Then
            Dim times = {parts(4)}.Concat(parts.Skip(6).Where(Function(p) p <> "")).ToArray()
            For i = 0 To times.Length - 1
                Settings(ch1)(CommandField(t1) + i) = times(i)
            Next
        ElseIf CommandField.ContainsKey(t1) Then
            Settings(ch1)(CommandField(t1) + t2) = parts(4)
        End If
    End Sub

    Sub ApplyDownload(ByVal list As String)
        Dim values = list.Split(","c)
        Dim ch = CInt(values(0))
        Dim fields = ChannelFields(ch)
        For i = 0 To Math.Min(fields.Count, values.Length - 1) - 1
            Settings(ch)(fields(i)) = values(i + 1)
        Next
        Reply(ch & "donedown")
    End Sub

    Function Number(ByVal ch As Integer, ByVal f As Integer) As Double
        Dim text = Settings(ch)(f), value As Double, flag As Boolean
        If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value) Then Return value
        If Boolean.TryParse(text, flag) Then Return If(flag, 1, 0)
        Return 0
    End Function

    ' Right-justified in width characters, e.g. -50 in six is "-00050".
    Function Field(ByVal value As Long, ByVal width As Integer) As String
        If value < 0 Then Return "-" & (-value).ToString().PadLeft(width - 1, "0"c)
        Return value.ToString().PadLeft(width, "0"c)
    End Function

    Function ChannelRecord(ByVal ch As Integer) As String
        Dim record As New Text.StringBuilder(ch.ToString("000000"))
        For Each f In ChannelFields(ch)
            Dim value = CLng(Math.Round(Number(ch, f)))
            If f = 25 Then
                record.Append(Settings(ch)(f).PadRight(6).Substring(0, 6))
            ElseIf OneChar.Contains(f) Then
                record.Append(If(value < 0, 1, Math.Min(value, 9)))
            Else
                record.Append(Field(value, If(FourChars.Contains(f), 4, 6)))
            End If
        Next
        Return record.ToString() & "schanupload"
    End Function

    ' The simulated rooms: a connected channel swings about the middle of its low and high alarm
    ' limits (fields 19 and 20, in tenths) and a little past them.
    Function Temperature(ByVal ch As Integer) As Integer
        If Number(ch, 1) = 0 Then Return -1000
        Dim low = Number(ch, 19), high = Number(ch, 20)
        Return CInt((low + high) / 2 + (high - low) * 0.65 * Math.Sin(2 * Math.PI * (Now - Started).TotalSeconds / (600 + 37 * ch) + ch))
    End Function

    Function Alarmed(ByVal ch As Integer) As Boolean
        Dim t = Temperature(ch)
        Return t <> -1000 AndAlso (t > Number(ch, 20) OrElse t < Number(ch, 19))
    End Function

    Function Cooling(ByVal ch As Integer) As Boolean
        Return Temperature(ch) <> -1000 AndAlso Temperature(ch) > (Number(ch, 19) + Number(ch, 20)) / 2
    End Function

    Function Percent(ByVal ch As Integer) As Integer
        Dim low = Number(ch, 19), high = Number(ch, 20)
        If Temperature(ch) = -1000 OrElse high <= low Then Return 0
        Return CInt(Math.Max(0, Math.Min(100, (Temperature(ch) - low) * 100 / (high - low))))
    End Function

    Function Pressure(ByVal i As Integer) As Integer
        Return CInt(350 + 40 * Math.Sin(2 * Math.PI * (Now - Started).TotalSeconds / 300 + i))
    End Function

    ' Defrosting for half an hour from each of the channel's defrost times (fields 6-9, minutes).
    Function Defrosting(ByVal ch As Integer) As Boolean
        Dim minute = Now.Hour * 60 + Now.Minute
        Return Enumerable.Range(6, 4).Any(Function(f) Number(ch, f) > 0 AndAlso minute >= Number(ch, f) AndAlso minute < Number(ch, f) + 30)
    End Function

    Function StatusRecord() As String
        Dim record As New Text.StringBuilder(Now.ToString("MM/dd/yyyy HH:mm:ss"))
        For ch = 0 To 199
            record.Append(Field(Temperature(ch), 6)).Append(If(Alarmed(ch), 1, 0))
        Next
        For ch = 0 To 99
            Dim connected = Number(ch, 1) <> 0
            record.Append(If(Cooling(ch), 1, 0)).Append(If(connected, 1, 0)).Append(If(connected AndAlso Defrosting(ch), 1, 0)).Append(If(Cooling(ch), 1, 0))
        Next
        For i = 0 To 15
            record.Append(Field(Pressure(i), 6))
        Next
        For ch = 0 To 65
            record.Append(Field(Percent(ch), 6))
        Next
        For ch = 0 To 31
            record.Append(Field(Percent(ch), 6))
        Next
        For ch = 0 To 31
            record.Append(Field(If(Number(ch, 1) <> 0, 100, 0), 6))
        Next
        Return record.ToString() & "status"
    End Function

    ' The plant: one more compressor stage (and one condenser for every two) runs for each room
    ' that is cooling.
    Function Running() As Integer
        Return Enumerable.Range(0, 200).Count(Function(ch) Cooling(ch))
    End Function

    Function PlantRecord() As String
        Dim record As New Text.StringBuilder(Now.ToString("MM/dd/yyyy HH:mm:ss")), stages = Running()
        For n = 0 To 26
            record.Append(If(n < stages, "11000000", "00000000")).Append(Field(If(n < stages, 100, 0), 6)).Append("0")
        Next
        For n = 0 To 11
            record.Append(If(n < (stages + 1) \ 2, "1100", "0000")).Append(Field(Math.Min(100, Pressure(0) \ 5), 6)).Append("0")
        Next
        For i = 0 To 15
            record.Append(Field(Pressure(i), 6))
        Next
        Return record.ToString() & "presss"
    End Function

    Function CompScanRecord() As String
        Dim record As New Text.StringBuilder(Now.ToString("MM/dd/yyyy HH:mm:ss")), stages = Running()
        For n = 0 To 26
            record.Append(Field(Pressure(0), 6)).Append(Field(Pressure(0) * 3, 6)).Append(Field(Pressure(0) + 150, 6)).Append(Field(If(n < stages, 850, 250), 6)).Append("0")
        Next
        Return record.ToString() & "compsc"
    End Function

    ' Month first, as the program writes the dates of its own log files.
    Function DateHead(ByVal time As Date) As String
        Return time.ToString("MM/dd/") & time.Year.ToString("000000") & time.ToString("HH:mm")
    End Function

    ' Every second: an alarm record for each room that has just gone into alarm, and every
    ' LogSeconds a history and a power record.
    Sub Tick(ByVal state As Object)
        SyncLock Gate
            Dim time = Now
            For ch = 0 To 199
                Dim alarm = Alarmed(ch)
                If alarm AndAlso Not InAlarm(ch) Then
                    Alarms.Records.Add({(ch + 1).ToString("000000") & Settings(ch)(25).PadRight(6).Substring(0, 6),
                        time.Year.ToString("000000") & time.Day.ToString("000000") & time.Month.ToString("000000") & time.Hour.ToString("000000") & time.Minute.ToString("000000") & Field(Temperature(ch), 6)})
                End If
                InAlarm(ch) = alarm
            Next
            If (time - LastLog).TotalSeconds < LogSeconds Then Exit Sub
            LastLog = time
            Dim flags As New Text.StringBuilder, readings As New Text.StringBuilder
            For ch = 0 To 223
                Dim reading = If(ch < 200, Temperature(ch), If(ch < 216, Pressure(ch - 200), -1000))
                flags.Append(If(reading = -1000, 0, 1))
                If reading <> -1000 Then readings.Append(Field(reading, 6))
            Next
            History.Records.Add({DateHead(time), flags.ToString() & readings.ToString()})
            Power.Records.Add({DateHead(time), Field(LogSeconds, 6) & Field(1500 + 400 * Running(), 9)})
        End SyncLock
    End Sub

    Sub StartSending(ByVal book As LogBook, ByVal onlyNew As Boolean)
        Sending = book
        SendingFrom = If(onlyNew, book.NewFrom, 0)
        SendingAt = SendingFrom
        If SendingFrom >= book.Records.Count Then
            Sending = Nothing
            Reply("no data log " & book.Keyword)
        Else
            SendNextRecord()
        End If
    End Sub

    Sub SendNextRecord()
        If Sending Is Nothing Then Exit Sub
        Dim book = Sending, record = book.Records(SendingAt), last = SendingAt = book.Records.Count - 1
        SendingAt += 1
        If last Then
            Sending = Nothing
            book.NewFrom = book.Records.Count
        End If
        Reply(record(0) & (book.Records.Count - SendingFrom).ToString("000000") & record(1) & If(last, book.Last, book.More) & book.Keyword)
    End Sub
End Module
