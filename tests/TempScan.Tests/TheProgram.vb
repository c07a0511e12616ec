Imports System.Reflection

' The program as it starts: its main window (FRMmdi, the application framework's main form) on an
' STA thread of its own, in a folder of its own holding copies of the shipped databases. Default
' form instances belong to their thread and Module1 is set up afresh, so each test class that takes
' this fixture gets a program of its own. Message boxes are answered Yes and their captions and texts
' kept; the progress dialog FRMload is left to the program.
Public Class TheProgram
    Implements IDisposable
    Public Mdi As TempScan.FRMmdi
    Public ReadOnly Boxes As New Concurrent.ConcurrentQueue(Of String)
    Public ReadOnly Texts As New Concurrent.ConcurrentQueue(Of String)
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "ts-" & Guid.NewGuid().ToString("N"))
    Private answer As Timer
    Private program As Threading.Thread

    Public Sub New()
        Me.New(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ''' <summary>A start on copies of the databases in the given folder: another program's, for a restart.</summary>
    Friend Sub New(databases As String)
        Directory.CreateDirectory(Folder)
        For Each db In Directory.GetFiles(databases, "*.accdb")
            File.Copy(db, Path.Combine(Folder, Path.GetFileName(db)))
        Next
        For Each log In {"History", "Power", "Alarm"}
            Directory.CreateDirectory(Path.Combine(Folder, "DataLogFiles", log))
        Next
        Dim ready As New Threading.ManualResetEventSlim(), failure As Exception = Nothing
        program = New Threading.Thread(
            Sub()
                Try
                    Directory.SetCurrentDirectory(Folder)
                    ResetModule1()
                    answer = New Timer With {.Interval = 100}
                    AddHandler answer.Tick, Sub()
                                                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso TypeOf f IsNot TempScan.FRMload).ToList()
                                                    Boxes.Enqueue(dialog.Text)
                                                    Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                    If text IsNot Nothing Then Texts.Enqueue(CStr(text.GetValue(dialog)))
                                                    dialog.DialogResult = DialogResult.Yes
                                                Next
                                            End Sub
                    answer.Start()
                    Mdi = TempScan.My.MyProject.Forms.FRMmdi
                    AddHandler Mdi.Shown, Sub() ready.Set()
                    Application.Run(Mdi)
                Catch ex As Exception
                    failure = ex
                    ready.Set()
                End Try
            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        If Not ready.Wait(120000) Then Throw New TimeoutException("The main window did not open.")
        If failure IsNot Nothing Then Throw New InvalidOperationException("The main window did not open.", failure)
        Do While Boxes.TryDequeue(Nothing) OrElse Texts.TryDequeue(Nothing)
        Loop
    End Sub

    ' Module1 is set up afresh, as at a first start (FRMmdi_Load adds to its column lists, other tests
    ' fill its tables): its initializer runs again.
    Private Shared Sub ResetModule1()
        GetType(TempScan.Module1).TypeInitializer.Invoke(Nothing, Nothing)
        TempScan.Module1.DbSourceTempSansA = "Data Source = " & CurDir() & "\tempscan.accdb"
        TempScan.Module1.DbSourceTempSanCurrentA = "Data Source = " & CurDir()
        TempScan.Module1.HisFileFolder = CurDir() & "\DataLogFiles\History\"
        TempScan.Module1.PowFileFolder = CurDir() & "\DataLogFiles\Power\"
        TempScan.Module1.AlmFileFolder = CurDir() & "\DataLogFiles\Alarm\"
    End Sub

    ''' <summary>Runs steps on the program's own thread, as a user's clicks run.</summary>
    Public Sub Ui(steps As Action)
        Mdi.Invoke(steps)
    End Sub

    Public Function Ui(Of T)(value As Func(Of T)) As T
        Return DirectCast(Mdi.Invoke(value), T)
    End Function

    ''' <summary>Waits while the program runs, asking on its own thread.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until Ui(condition)
            If Now > until Then Return False
            Threading.Thread.Sleep(100)
        Loop
        Return True
    End Function

    ''' <summary>FRMmdi's own FRMConnect and FRMsetp (private fields), the ones it shows.</summary>
    Public Function Part(Of T)(name As String) As T
        Return CType(GetType(TempScan.FRMmdi).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Mdi), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub()
               answer.Dispose()
               If TempScan.Module1.SPA.IsOpen Then TempScan.Module1.SPA.Close()
               TempScan.Module1.DsConnectionTempCurrentA.Close()
               TempScan.Module1.DsConnectionTempNamesA.Close()
               Application.ExitThread()
           End Sub)
        ' A thread left running would take the display's events from the tests that follow.
        If Not program.Join(20000) Then Throw New TimeoutException("The program's thread did not end.")
    End Sub
End Class
