' Stand-in for System.IO.Ports.SerialPort (Mono's never raises DataReceived and cannot open a
' pseudo-terminal). It opens PortName as a file (a socat pseudo-terminal or a real tty, set to the
' port settings through stty), reads it on a background thread and raises DataReceived. Only the
' members TempScan calls.
Namespace Global.System.IO.Ports

    Public Delegate Sub SerialDataReceivedEventHandler(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

    ''' <summary>
    ''' Unlike the .NET class, these arguments carry no EventType, so a handler cannot tell received
    ''' characters from an end-of-file mark.
    ''' </summary>
    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property DataBits As Integer = 8
        Public Property StopBits As StopBits = StopBits.One
        Public Property Parity As Parity = Parity.None
        Public Property Handshake As Handshake = Handshake.None
        Public Property Encoding As Text.Encoding = New Text.ASCIIEncoding()
        Public Property ReadTimeout As Integer = -1
        Public Event DataReceived As SerialDataReceivedEventHandler

        Private Structure PollFd
            Public Fd As Integer
            Public Events As Short
            Public REvents As Short
        End Structure
        Private Declare Function PosixOpen Lib "libc" Alias "open" (ByVal path As String, ByVal flags As Integer) As Integer
        Private Declare Function PosixClose Lib "libc" Alias "close" (ByVal fd As Integer) As Integer
        Private Declare Function PosixRead Lib "libc" Alias "read" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function PosixWrite Lib "libc" Alias "write" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function PosixPoll Lib "libc" Alias "poll" (ByRef fds As PollFd, ByVal nfds As UIntPtr, ByVal timeout As Integer) As Integer

        Private fd As Integer = -1
        Private reader As Threading.Thread
        Private ReadOnly received As New Queue(Of Byte)

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return fd >= 0
            End Get
        End Property

        ''' <summary>
        ''' This answers on a closed port too, with zero once Close has emptied the queue, where the
        ''' .NET property throws InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock received
                    Return received.Count
                End SyncLock
            End Get
        End Property

        Public Shared Function GetPortNames() As String()
            Dim names As New List(Of String)
            For Each pattern In {"ttyS*", "ttyUSB*", "ttyACM*"}
                names.AddRange(Directory.GetFiles("/dev", pattern).OrderBy(Function(name) name))
            Next
            Return names.ToArray()
        End Function

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            Dim handle = PosixOpen(PortName, &H2 Or &H100) ' O_RDWR Or O_NOCTTY
            ' Every failure to open, a denied access included, comes out as this IOException; the
            ' .NET class throws UnauthorizedAccessException when access is denied.
            If handle < 0 Then Throw New IOException("The port '" & PortName & "' does not exist.")
            Dim parityWord = If(Parity = Parity.Even, "parenb -parodd", If(Parity = Parity.Odd, "parenb parodd", "-parenb"))
            Using stty = Process.Start(New ProcessStartInfo("stty", "-F " & PortName & " " & BaudRate & " cs" & DataBits & " " & parityWord &
                                      If(StopBits = StopBits.Two, " cstopb", " -cstopb") & If(Handshake = Handshake.XOnXOff, " ixon ixoff", " -ixon -ixoff") &
                                      If(Handshake = Handshake.None OrElse Handshake = Handshake.XOnXOff, " -crtscts", " crtscts") & " raw -echo") With {.UseShellExecute = False})
                ' The stty exit code is not checked, and the properties take any value, whereas
                ' the .NET setters reject, say, a BaudRate of zero.
                stty.WaitForExit()
            End Using
            fd = handle
            reader = New Threading.Thread(AddressOf ReadLoop) With {.IsBackground = True}
            reader.Start(handle)
        End Sub

        Public Sub Close()
            If Not IsOpen Then Exit Sub
            Dim handle = fd
            fd = -1
            If Threading.Thread.CurrentThread IsNot reader Then reader.Join()
            PosixClose(handle)
            SyncLock received
                received.Clear()
            End SyncLock
        End Sub

        Public Sub Write(ByVal buffer As Char(), ByVal offset As Integer, ByVal count As Integer)
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim bytes = Encoding.GetBytes(buffer, offset, count)
            Dim done = 0
            Do While done < bytes.Length
                Dim part = bytes.Skip(done).ToArray()
                Dim n = PosixWrite(fd, part, New IntPtr(part.Length)).ToInt32()
                If n < 0 Then Throw New IOException("Writing to " & PortName & " failed.")
                done += n
            Loop
        End Sub

        Public Function ReadByte() As Integer
            SyncLock received
                Do While received.Count = 0
                    If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
                    If Not Threading.Monitor.Wait(received, ReadTimeout) Then Throw New TimeoutException("The operation has timed out.")
                Loop
                Return received.Dequeue()
            End SyncLock
        End Function

        ' Waits for bytes a tenth of a second at a time, so Close can stop it between waits.
        Private Sub ReadLoop(ByVal handle As Object)
            Dim buffer(4095) As Byte
            Do While fd = CInt(handle)
                Dim wait As New PollFd With {.Fd = CInt(handle), .Events = 1} ' POLLIN
                If PosixPoll(wait, New UIntPtr(1), 100) > 0 AndAlso (wait.REvents And 1) <> 0 Then
                    Dim n = PosixRead(CInt(handle), buffer, New IntPtr(buffer.Length)).ToInt32()
                    If n > 0 Then
                        SyncLock received
                            For i = 0 To n - 1
                                received.Enqueue(buffer(i))
                            Next
                            Threading.Monitor.PulseAll(received)
                        End SyncLock
                        RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
                        Continue Do
                    End If
                End If
                If wait.REvents <> 0 Then Threading.Thread.Sleep(100) ' the other end is gone for now
            Loop
        End Sub
    End Class

End Namespace
