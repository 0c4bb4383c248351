' Stand-in for the ERP's Microsoft SQL Server: the console program (see ErpServer.vb).

Module Program

    ' SqlServer.exe [--port N] [--data DIR]: listens on 127.0.0.1:N (default 1433), databases in DIR (default "erpdata"
    ' beside the exe), runs until killed.
    Sub Main(args As String())
        Dim port As Integer = 1433
        Dim data As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "erpdata")
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--port"
                    i += 1
                    port = Integer.Parse(args(i))
                Case "--data"
                    i += 1
                    data = args(i)
                Case Else
                    Console.Error.WriteLine("usage: SqlServer.exe [--port N] [--data DIR]")
                    Environment.Exit(2)
            End Select
            i += 1
        End While
        Dim server As New ErpServer(port, data)
        server.Start()
        Console.WriteLine("ERP SQL Server stand-in listening on 127.0.0.1:" & server.Port & ", databases in " & server.DataFolder)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
