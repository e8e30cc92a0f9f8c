' Stand-in report server (not a report server): starts it (see ReportServer.vb) on the URL given as the only argument,
' for example http://127.0.0.1:8080/ReportServer/ReportService2010.asmx, and serves until killed.
Module Program
    Sub Main(args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono ReportServer.exe http://127.0.0.1:PORT/ReportServer/ReportService2010.asmx")
            Environment.Exit(2)
        End If
        Dim server As New ReportServer(args(0))
        server.Start()
        Console.WriteLine("Stand-in report server listening on " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
