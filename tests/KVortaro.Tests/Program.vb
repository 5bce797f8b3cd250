''' <summary>
''' The runner's entry point. Under Mono the runner may still be starting a timer on a pool thread
''' when Main returns, and the runtime then aborts while shutting down; a short wait avoids it.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Dim Uitslag = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Threading.Thread.Sleep(300)
        Return Uitslag
    End Function
End Module
