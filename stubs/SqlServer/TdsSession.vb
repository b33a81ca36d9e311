' Stand-in for Microsoft SQL Server: one client connection. It answers PRELOGIN (no encryption), LOGIN7 (any
' login), SQL batches, RPCs (sp_executesql and procedures by name), transaction-manager requests and attention.
Friend Class TdsSession

    Private Const PacketBatch As Byte = 1
    Private Const PacketRpc As Byte = 3
    Private Const PacketReply As Byte = 4
    Private Const PacketAttention As Byte = 6
    Private Const PacketTransaction As Byte = 14
    Private Const PacketLogin As Byte = 16
    Private Const PacketPrelogin As Byte = 18

    Private Shared lastTransaction As Long

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly database As StandInDatabase
    Private packetSize As Integer = 4096
    Private transaction As Byte() = Nothing
    Private holdsGate As Boolean

    Friend Sub New(client As TcpClient, database As StandInDatabase)
        Me.client = client
        Me.stream = client.GetStream()
        Me.database = database
    End Sub

    Friend Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case PacketPrelogin : Send(Prelogin())
                    Case PacketLogin : Send(Login(message))
                    Case PacketAttention
                        Dim reply As New TokenWriter()
                        reply.Done(&HFD, TokenWriter.DoneAttention, 0, 0)
                        Send(reply)
                    Case PacketBatch, PacketRpc, PacketTransaction
                        ' All sessions share the database's gate, so their batches, RPCs and
                        ' transaction requests run one at a time. A session that begins a
                        ' transaction keeps the gate until it commits or rolls back, whereas SQL
                        ' Server runs sessions side by side and locks only the data they use.
                        If Not holdsGate Then Monitor.Enter(database.Gate) : holdsGate = True
                        Try
                            Send(If(type = PacketBatch, Batch(message), If(type = PacketRpc, Rpc(message), TransactionRequest(message))))
                        Finally
                            If transaction Is Nothing Then Monitor.Exit(database.Gate) : holdsGate = False
                        End Try
                End Select
            Loop
        Catch ex As IOException
            ' The client went away.
        Finally
            If holdsGate Then
                database.RollbackTransaction()
                Monitor.Exit(database.Gate)
            End If
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim payload(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim offset As Integer = 0
        While offset < buffer.Length
            Dim count As Integer = stream.Read(buffer, offset, buffer.Length - offset)
            If count = 0 Then Return False
            offset += count
        End While
        Return True
    End Function

    ''' <summary>Sends a reply, split into packets of the negotiated size.</summary>
    Private Sub Send(reply As TokenWriter)
        Dim data As Byte() = reply.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            Dim packet(length + 7) As Byte
            packet(0) = PacketReply
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((length + 8) >> 8)
            packet(3) = CByte((length + 8) And &HFF)
            packet(6) = packetId
            Array.Copy(data, offset, packet, 8, length)
            stream.Write(packet, 0, packet.Length)
            offset += length
            packetId = CByte((packetId + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>PRELOGIN reply: version, encryption not supported (so no TLS is set up), no instance, no MARS.</summary>
    Private Function Prelogin() As TokenWriter
        Dim options As Byte()() = {
            New Byte() {0, 16, 0, 0, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {0}}
        Dim tokens As Byte() = {0, 1, 2, 4}
        Dim reply As New TokenWriter()
        Dim offset As Integer = tokens.Length * 5 + 1
        For index As Integer = 0 To tokens.Length - 1
            reply.Byte1(tokens(index))
            reply.Byte1(CByte(offset >> 8)) : reply.Byte1(CByte(offset And &HFF))
            reply.Byte1(0) : reply.Byte1(CByte(options(index).Length))
            offset += options(index).Length
        Next
        reply.Byte1(&HFF)
        For Each data As Byte() In options
            reply.Bytes(data)
        Next
        Return reply
    End Function

    ''' <summary>LOGIN7: any login is accepted; the client's packet size is kept.</summary>
    Private Function Login(message As Byte()) As TokenWriter
        Dim requested As Integer = BitConverter.ToInt32(message, 8)
        packetSize = Math.Max(512, Math.Min(32767, If(requested = 0, 4096, requested)))
        Dim reply As New TokenWriter()
        ' The database change always names master, whatever database the LOGIN7 message asked for,
        ' while SQL Server reports the database the login was actually put in.
        reply.EnvChange(1, "WIC", "master")
        reply.EnvChange(7, TokenWriter.Collation, New Byte() {})
        reply.LoginAck()
        reply.EnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        reply.Done(&HFD, 0, 0, 0)
        Return reply
    End Function

    Private Function Batch(message As Byte()) As TokenWriter
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim sql As String = reader.Unicode((message.Length - reader.Position) \ 2)
        Dim reply As New TokenWriter()
        Dim failed As Boolean = Not Run(reply, &HFD, Function(results)
                                                          database.Execute(sql, Nothing, results)
                                                          Return 0
                                                      End Function, Nothing)
        reply.Done(&HFD, If(failed, TokenWriter.DoneError, 0), 0, 0)
        Return reply
    End Function

    ''' <summary>RPC: sp_executesql (statement, declarations, then the named parameters) or a procedure by name.</summary>
    Private Function Rpc(message As Byte()) As TokenWriter
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim nameLength As Integer = reader.UInt16()
        Dim procedure As String
        If nameLength = &HFFFF Then
            Dim procedureId As Integer = reader.UInt16()
            ' Only id 10 runs as sp_executesql here; other procedure ids, which SQL Server runs as
            ' its built-in procedures such as sp_prepare, go on as a name made of # and the
            ' number.
            procedure = If(procedureId = 10, "sp_executesql", "#" & procedureId)
        Else
            procedure = reader.Unicode(nameLength)
        End If
        reader.UInt16() ' option flags
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        While Not reader.AtEnd
            Dim name As String = reader.BVarChar()
            ' The status flags are read past and ignored, so no RETURNVALUE token comes back for
            ' output parameters, which SQL Server sends for each of them.
            reader.Byte1() ' status flags
            parameters.Add(New KeyValuePair(Of String, Object)(name, reader.TypedValue()))
        End While

        Dim reply As New TokenWriter()
        Dim status As Integer = 0
        Dim failed As Boolean
        If String.Equals(procedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim sql As String = CStr(parameters(0).Value)
            failed = Not Run(reply, &HFF, Function(results)
                                              database.Execute(sql, parameters.Skip(2).ToList(), results)
                                              Return 0
                                          End Function, status)
        Else
            ' Brackets and any database or schema prefix are dropped, so differently qualified
            ' names come down to the same name here, unlike in SQL Server.
            Dim name As String = procedure.Replace("[", "").Replace("]", "")
            name = name.Substring(name.LastIndexOf("."c) + 1)
            failed = Not Run(reply, &HFF, Function(results) database.RunProcedure(name, parameters, results), status)
        End If
        If Not failed Then reply.ReturnStatus(status)
        reply.Done(&HFE, If(failed, TokenWriter.DoneError, 0), 0, 0)
        Return reply
    End Function

    ''' <summary>
    ''' Runs work against the database and writes what it produced: each result set with its DONE, the rows
    ''' affected in a DONE with a count, and an ERROR token if it failed. Returns False on failure.
    ''' </summary>
    Private Function Run(reply As TokenWriter, doneToken As Byte, work As Func(Of List(Of StatementResult), Integer), ByRef status As Integer) As Boolean
        Dim results As New List(Of StatementResult)
        Dim failure As Exception = Nothing
        Try
            status = work(results)
        Catch ex As Exception
            failure = ex
        End Try
        For Each result As StatementResult In results
            If result.Columns IsNot Nothing Then
                reply.ResultSet(result.Columns, result.Rows)
                reply.Done(doneToken, TokenWriter.DoneMore Or TokenWriter.DoneCount, TokenWriter.CommandSelect, result.Rows.Count)
            Else
                reply.Done(doneToken, TokenWriter.DoneMore Or TokenWriter.DoneCount, 0, result.RecordsAffected)
            End If
        Next
        If failure Is Nothing Then Return True
        reply.ErrorMessage(failure.Message)
        Return False
    End Function

    ''' <summary>Transaction-manager request: begin, commit or roll back the session's transaction.</summary>
    Private Function TransactionRequest(message As Byte()) As TokenWriter
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim request As Integer = reader.UInt16()
        Dim reply As New TokenWriter()
        Select Case request
            Case 5 ' TM_BEGIN_XACT
                database.BeginTransaction()
                transaction = BitConverter.GetBytes(Interlocked.Increment(lastTransaction))
                reply.EnvChange(8, transaction, New Byte() {})
            Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                If request = 7 Then database.CommitTransaction() Else database.RollbackTransaction()
                reply.EnvChange(If(request = 7, CByte(9), CByte(10)), New Byte() {}, If(transaction, New Byte(7) {}))
                transaction = Nothing
            Case Else
                reply.ErrorMessage("The SQL Server stand-in does not support transaction-manager request " & request & ".")
                reply.Done(&HFD, TokenWriter.DoneError, 0, 0)
                Return reply
        End Select
        reply.Done(&HFD, 0, 0, 0)
        Return reply
    End Function

End Class
