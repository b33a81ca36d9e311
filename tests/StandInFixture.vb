Imports SqlServerStandIn

''' <summary>Starts the SQL Server stand-in once, in-process, at the port the library's setting names.</summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly server As New StandInServer()

    Public Sub New()
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Dispose()
    End Sub

End Class

''' <summary>Every test class joins this collection, so tests run one at a time against the one stand-in.</summary>
<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

''' <summary>Plain SQL over a SqlConnection, for rows a test makes or reads back.</summary>
Public Module Sql

    Public ReadOnly Property ConnectionString As String
        Get
            Return Global.TALMEBEX.Services.SystemAdministration.Datasets.My.MySettings.Default.WICConnectionString
        End Get
    End Property

    ''' <summary>Runs sql with parameters @p0, @p1, … taken from values; returns the rows affected.</summary>
    Public Function Execute(sql As String, ParamArray values As Object()) As Integer
        Using connection As New SqlConnection(ConnectionString), command As SqlCommand = Prepare(connection, sql, values)
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using connection As New SqlConnection(ConnectionString), command As SqlCommand = Prepare(connection, sql, values)
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A new clinic row, for rows that refer to a clinic.</summary>
    Public Function NewClinic() As Guid
        Dim id As Guid = Guid.NewGuid()
        Execute("INSERT INTO Clinic (ID) VALUES (@p0)", id)
        Return id
    End Function

    Private Function Prepare(connection As SqlConnection, sql As String, values As Object()) As SqlCommand
        connection.Open()
        Dim command As SqlCommand = connection.CreateCommand()
        command.CommandText = sql
        For index As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & index, values(index))
        Next
        Return command
    End Function

End Module
