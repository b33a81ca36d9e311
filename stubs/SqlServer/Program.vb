' Stand-in for Microsoft SQL Server (see StandInServer.vb): the console program that runs it.
' Usage: SqlServerStandIn [port] [database-file]   (defaults: the port of WICConnectionString, an in-memory database)
Module Program

    Sub Main(args As String())
        Dim port As Integer = StandInServer.DefaultPort
        If args.Length > 0 Then port = Integer.Parse(args(0), CultureInfo.InvariantCulture)
        Dim databasePath As String = If(args.Length > 1, args(1), Nothing)

        Using server As New StandInServer(port, databasePath)
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0} ({1}). Press Ctrl+C to stop.", port, If(databasePath, "in-memory database"))
            Dim stopped As New ManualResetEvent(False)
            AddHandler Console.CancelKeyPress, Sub(sender, e)
                                                   e.Cancel = True
                                                   stopped.Set()
                                               End Sub
            stopped.WaitOne()
        End Using
    End Sub

End Module
