' Stand-in for SQL Server: serves TariffDll's SQL from SQLite files over TDS on 127.0.0.1.
' SqlServer.exe DATAFOLDER [CATALOG=script.sql ...], on port 1433, where TariffDll's settings look.
Module Program

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("SqlServer.exe DATAFOLDER [CATALOG=script.sql ...]")
            Environment.Exit(2)
        End If
        Dim server As New SqlServerStandIn(args(0))
        For Each arg As String In args.Skip(1)
            Dim parts() As String = arg.Split("="c)
            server.RunScript(parts(0), File.ReadAllText(parts(1)))
        Next
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Start(1433))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
