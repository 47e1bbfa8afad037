' Stand-in for SQL Server: serves TariffDll's SQL from SQLite files over TDS on 127.0.0.1.
' SqlServer.exe [--port N] DATAFOLDER [CATALOG=script.sql ...]
Module Program

    Sub Main(args As String())
        Dim port As Integer = 1433
        Dim rest As New List(Of String)(args)
        If rest.Count >= 2 AndAlso rest(0) = "--port" Then
            port = CInt(rest(1))
            rest.RemoveRange(0, 2)
        End If
        If rest.Count = 0 Then
            Console.Error.WriteLine("SqlServer.exe [--port N] DATAFOLDER [CATALOG=script.sql ...]")
            Environment.Exit(2)
        End If
        Dim server As New SqlServerStandIn(rest(0))
        For Each arg As String In rest.Skip(1)
            Dim parts() As String = arg.Split("="c)
            server.RunScript(parts(0), File.ReadAllText(parts(1)))
        Next
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Start(port))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
