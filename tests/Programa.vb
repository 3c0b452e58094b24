' The runner's own Main returns while its thread pool is still starting a timer, which Mono may abort on.
Module Programa
    Function Main(args As String()) As Integer
        Main = Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Threading.Thread.Sleep(500)
    End Function
End Module
