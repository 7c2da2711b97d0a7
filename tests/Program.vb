' The forms share Form1's default instance and the table files, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program
    Function Main(ByVal args As String()) As Integer
        Dim sonuc As Integer = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        ' xunit queues an exit watchdog as it returns; Mono 6.8 aborts (SIGABRT) when it shuts down
        ' while that work item is still starting its timer, so give it a moment first.
        Threading.Thread.Sleep(300)
        Return sonuc
    End Function
End Module
