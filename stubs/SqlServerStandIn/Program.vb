' Starts the SQL Server stand-in (see TdsServer.vb) until the process is stopped.
' Usage: SqlServerStandIn <port> <schema script>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn <port> <schema script>")
            Return 2
        End If
        Dim server As New TdsServer(Integer.Parse(args(0), CultureInfo.InvariantCulture), args(1))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

End Module
