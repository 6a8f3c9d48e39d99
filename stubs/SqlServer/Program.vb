' Stand-in for SQL Server: starts the stand-in on this machine's loopback and serves until stopped.
' Arguments: [port (default 1433)] [schema script (default WIC.sql beside the program)].
Module Program

    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim schema = If(args.Length > 1, args(1), Path.Combine(AppContext.BaseDirectory, "WIC.sql"))
        Using server As New SqlServerStandIn(File.ReadAllText(schema), port)
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on localhost:" & port)
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub

End Module
