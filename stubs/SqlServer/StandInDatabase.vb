' Stand-in for Microsoft SQL Server: the SQLite database behind it. Every statement a client sends runs here as
' given; stored procedures are the SQLite scripts in Procedures/, one file per procedure.
Imports System.Text.RegularExpressions

Friend Class StandInDatabase
    Implements IDisposable

    ''' <summary>Held by a session for one request, or for the whole of its open transaction.</summary>
    Friend ReadOnly Gate As New Object()

    Private ReadOnly connection As SqliteConnection

    Friend Sub New(databasePath As String)
        Dim builder As New SqliteConnectionStringBuilder With {.DataSource = If(databasePath, ":memory:"), .ForeignKeys = True}
        connection = New SqliteConnection(builder.ToString())
        connection.Open()
        If CInt(Scalar("SELECT count(*) FROM sqlite_master")) = 0 Then
            Run(WithSqlServerCollation(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Schema.sql"))))
        End If
    End Sub

    ''' <summary>
    ''' SQL Server's default collation compares text, and uniqueidentifiers written as text, without regard to case.
    ''' </summary>
    Private Shared Function WithSqlServerCollation(schema As String) As String
        Return Regex.Replace(schema, "\b(uniqueidentifier|n?(?:var)?char\s*\(\s*(?:\d+|max)\s*\))", "$1 COLLATE NOCASE", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' Runs a batch of statements with the given parameters. Each result set, and the rows affected by the batch's
    ''' inserts, updates and deletes, is added to results as it completes, so that what ran before a failing
    ''' statement is still reported when the failure is thrown.
    ''' </summary>
    Friend Sub Execute(sql As String, parameters As IList(Of KeyValuePair(Of String, Object)), results As List(Of StatementResult))
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            If parameters IsNot Nothing Then
                For Each parameter As KeyValuePair(Of String, Object) In parameters
                    command.Parameters.AddWithValue(parameter.Key, If(parameter.Value, DBNull.Value))
                Next
            End If
            Using reader As SqliteDataReader = command.ExecuteReader()
                Do
                    If reader.FieldCount > 0 Then results.Add(ReadResultSet(reader))
                Loop While reader.NextResult()
                If reader.RecordsAffected >= 0 Then results.Add(New StatementResult With {.RecordsAffected = reader.RecordsAffected})
            End Using
        End Using
    End Sub

    Private Function ReadResultSet(reader As SqliteDataReader) As StatementResult
        Dim result As New StatementResult With {.Rows = New List(Of Object())}
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            result.Rows.Add(values)
        End While
        result.Columns = New List(Of ColumnInfo)
        Dim schema As DataTable = reader.GetSchemaTable()
        For ordinal As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = Nothing
            Dim origin As DataRow = schema.Rows(ordinal)
            If Not IsDBNull(origin("BaseTableName")) AndAlso Not IsDBNull(origin("BaseColumnName")) Then
                declared = DeclaredType(origin("BaseTableName").ToString(), origin("BaseColumnName").ToString())
            End If
            result.Columns.Add(ColumnInfo.Describe(reader.GetName(ordinal), declared, result.Rows, ordinal))
        Next
        Return result
    End Function

    ''' <summary>The type a table's column was declared with, as written in its CREATE TABLE.</summary>
    Private Function DeclaredType(table As String, column As String) As String
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = "SELECT type FROM pragma_table_info(@table) WHERE name = @column COLLATE NOCASE"
            command.Parameters.AddWithValue("@table", table)
            command.Parameters.AddWithValue("@column", column)
            Return TryCast(command.ExecuteScalar(), String)
        End Using
    End Function

    ''' <summary>
    ''' Runs Procedures/name.sql. A last line "RETURN expression" gives the procedure's return status, as in T-SQL;
    ''' without one the status is 0.
    ''' </summary>
    Friend Function RunProcedure(name As String, parameters As IList(Of KeyValuePair(Of String, Object)), results As List(Of StatementResult)) As Integer
        Dim file As String = Path.Combine(AppContext.BaseDirectory, "Procedures", name & ".sql")
        If Not IO.File.Exists(file) Then Throw New InvalidOperationException("Could not find stored procedure '" & name & "'.")
        Dim script As String = IO.File.ReadAllText(file)
        Dim returnLine As Match = Regex.Match(script, "^\s*RETURN\s+(.+?);?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase Or RegexOptions.RightToLeft)
        If Not returnLine.Success Then
            Execute(script, parameters, results)
            Return 0
        End If
        Execute(script.Substring(0, returnLine.Index), parameters, results)
        Dim status As New List(Of StatementResult)
        Execute("SELECT " & returnLine.Groups(1).Value, parameters, status)
        Return Convert.ToInt32(status(0).Rows(0)(0))
    End Function

    Friend Sub BeginTransaction()
        Run("BEGIN")
    End Sub

    Friend Sub CommitTransaction()
        Run("COMMIT")
    End Sub

    Friend Sub RollbackTransaction()
        If SQLitePCL.raw.sqlite3_get_autocommit(connection.Handle) = 0 Then Run("ROLLBACK")
    End Sub

    Private Sub Run(sql As String)
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Scalar(sql As String) As Object
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        connection.Dispose()
    End Sub

End Class

''' <summary>One result set (Columns and Rows), or the rows affected by a batch's inserts, updates and deletes.</summary>
Friend Class StatementResult
    Public Columns As List(Of ColumnInfo)
    Public Rows As List(Of Object())
    Public RecordsAffected As Integer
End Class
