Imports System.Runtime.InteropServices

' The tests share the program's folder, its database and its photos, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests with xunit's console runner and leaves with its exit code. Mono 6.8 can abort
''' while it shuts down a thread pool that still holds the runner's timers, so the process ends
''' at once through the C library once the results are written.
''' </summary>
Module Program
    <DllImport("libc", EntryPoint:="_exit")>
    Private Sub ExitNow(ByVal status As Integer)
    End Sub

    Function Main(ByVal args As String()) As Integer
        Dim status As Integer = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Console.Out.Flush()
        ExitNow(status)
        Return status
    End Function
End Module
