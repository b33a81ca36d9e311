' Stand-in for Microsoft SQL Server. It listens on 127.0.0.1, speaks the part of the TDS 7.4 protocol that
' System.Data.SqlClient uses for this library's calls, and hands every statement to one SQLite database made from
' src/Schema.sql. Tests start it in-process; users start it with `dotnet run --project stubs/SqlServer`.
Public Class StandInServer
    Implements IDisposable

    ''' <summary>The port that the library's WICConnectionString setting names.</summary>
    Public Const DefaultPort As Integer = 14333

    Private ReadOnly listener As TcpListener
    Private ReadOnly database As StandInDatabase
    Private acceptThread As Thread

    Public Sub New(Optional port As Integer = DefaultPort, Optional databasePath As String = Nothing)
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        database = New StandInDatabase(databasePath)
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Start()
        listener.Start()
        acceptThread = New Thread(AddressOf AcceptClients) With {.IsBackground = True, .Name = "SQL Server stand-in"}
        acceptThread.Start()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim session As New TdsSession(client, database)
                Dim sessionThread As New Thread(AddressOf session.Run) With {.IsBackground = True}
                sessionThread.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        database.Dispose()
    End Sub

End Class
