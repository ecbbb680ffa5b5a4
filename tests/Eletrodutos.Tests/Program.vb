' The entry point xunit.v3 would generate, less the runner's wait for leftover threads: under Mono
' that wait starts while the runtime shuts down, and now and then crashes the process.
Module Program
    Function Main(args As String()) As Integer
        Using runner As New Xunit.Runner.InProc.SystemConsole.ConsoleRunner(args)
            Return runner.EntryPoint().GetAwaiter().GetResult()
        End Using
    End Function
End Module
