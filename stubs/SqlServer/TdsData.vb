' Stand-in for Microsoft SQL Server: reading the client's TDS messages and writing the server's token stream
' (MS-TDS, version 7.4). Integers are little-endian unless the protocol says otherwise.

''' <summary>Reads one client message: headers, names, RPC parameters and their values.</summary>
Friend Class TdsReader
    Private ReadOnly data As Byte()
    Public Position As Integer

    Friend Sub New(data As Byte())
        Me.data = data
    End Sub

    Friend ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= data.Length
        End Get
    End Property

    Friend Function Byte1() As Byte
        Position += 1
        Return data(Position - 1)
    End Function

    Friend Function Bytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Friend Function UInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Friend Function Int32() As Integer
        Position += 4
        Return BitConverter.ToInt32(data, Position - 4)
    End Function

    Friend Function Int64() As Long
        Position += 8
        Return BitConverter.ToInt64(data, Position - 8)
    End Function

    Friend Function Unicode(characters As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(characters * 2))
    End Function

    Friend Function BVarChar() As String
        Return Unicode(Byte1())
    End Function

    ''' <summary>ALL_HEADERS (transaction descriptor and the like), which the stand-in does not need.</summary>
    Friend Sub SkipAllHeaders()
        Dim total As Integer = BitConverter.ToInt32(data, Position)
        Position += total
    End Sub

    ''' <summary>An RPC parameter's TYPE_INFO and value, as the value to bind in SQLite.</summary>
    Friend Function TypedValue() As Object
        Dim type As Byte = Byte1()
        Select Case type
            Case &H26 ' INTN
                Byte1()
                Dim length As Integer = Byte1()
                If length = 0 Then Return DBNull.Value
                Dim raw As Byte() = Bytes(length)
                Select Case length
                    Case 1 : Return CLng(raw(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(raw, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(raw, 0))
                    Case Else : Return BitConverter.ToInt64(raw, 0)
                End Select
            Case &H68 ' BITN
                Byte1()
                If Byte1() = 0 Then Return DBNull.Value
                Return CLng(Byte1())
            Case &H6D ' FLTN
                Byte1()
                Dim length As Integer = Byte1()
                If length = 0 Then Return DBNull.Value
                Return If(length = 4, CDbl(BitConverter.ToSingle(Bytes(4), 0)), BitConverter.ToDouble(Bytes(8), 0))
            Case &H24 ' GUID
                Byte1()
                If Byte1() = 0 Then Return DBNull.Value
                Return New Guid(Bytes(16)).ToString("D").ToUpperInvariant()
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                Byte1()
                Byte1()
                Dim scale As Byte = Byte1()
                Dim length As Integer = Byte1()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = Byte1() = 1
                Dim magnitude(15) As Byte
                Array.Copy(Bytes(length - 1), magnitude, length - 1)
                Dim number As New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale)
                Return number
            Case &H6F ' DATETIMN
                Byte1()
                Dim length As Integer = Byte1()
                If length = 0 Then Return DBNull.Value
                If length = 4 Then
                    Dim days As Integer = UInt16()
                    Return SqlText(New Date(1900, 1, 1).AddDays(days).AddMinutes(UInt16()), "yyyy-MM-dd HH:mm:ss.fff")
                End If
                Dim dayCount As Integer = Int32()
                Dim ticks300 As Integer = Int32()
                Return SqlText(New Date(1900, 1, 1).AddDays(dayCount).AddMilliseconds(Math.Round(ticks300 / 0.3)), "yyyy-MM-dd HH:mm:ss.fff")
            Case &H28 ' DATEN
                If Byte1() = 0 Then Return DBNull.Value
                Return SqlText(ReadDate(), "yyyy-MM-dd")
            Case &H2A ' DATETIME2N
                Dim scale As Byte = Byte1()
                If Byte1() = 0 Then Return DBNull.Value
                Dim time As TimeSpan = ReadTime(scale)
                Return SqlText(ReadDate().Add(time), "yyyy-MM-dd HH:mm:ss.fffffff")
            Case &H2B ' DATETIMEOFFSETN
                Dim scale As Byte = Byte1()
                If Byte1() = 0 Then Return DBNull.Value
                Dim time As TimeSpan = ReadTime(scale)
                Dim utc As Date = ReadDate().Add(time)
                Dim offset As TimeSpan = TimeSpan.FromMinutes(BitConverter.ToInt16(Bytes(2), 0))
                Return New DateTimeOffset(utc.Add(offset).Ticks, offset).ToString("yyyy-MM-dd HH:mm:ss.fffffff zzz", CultureInfo.InvariantCulture)
            Case &HA7, &HAF, &HE7, &HEF ' BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR
                Dim maxLength As Integer = UInt16()
                ' The parameter's collation is read but not used: char and varchar values are
                ' always decoded as code page 1252, unlike SQL Server, which decodes them by the
                ' collation the client sent.
                Dim collation As Byte() = Bytes(5)
                Dim raw As Byte() = VariableBytes(maxLength)
                If raw Is Nothing Then Return DBNull.Value
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(raw), Encoding.GetEncoding(1252).GetString(raw))
            Case &HA5, &HAD ' BIGVARBINARY, BIGBINARY
                Dim raw As Byte() = VariableBytes(UInt16())
                If raw Is Nothing Then Return DBNull.Value
                Return raw
            Case Else
                ' Parameter types not handled above, such as text, ntext, xml or table-valued, are
                ' rejected here, though SQL Server accepts them.
                Throw New NotSupportedException("The SQL Server stand-in does not read parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    ''' <summary>A USHORTLEN value, or a PLP value when the type's maximum length is 0xFFFF; Nothing for NULL.</summary>
    Private Function VariableBytes(maxLength As Integer) As Byte()
        If maxLength <> &HFFFF Then
            Dim length As Integer = UInt16()
            Return If(length = &HFFFF, Nothing, Bytes(length))
        End If
        If Int64() = -1 Then Return Nothing
        Dim result As New List(Of Byte)
        Do
            Dim chunk As Integer = Int32()
            If chunk = 0 Then Exit Do
            result.AddRange(Bytes(chunk))
        Loop
        Return result.ToArray()
    End Function

    Private Function ReadDate() As Date
        Dim raw As Byte() = Bytes(3)
        Return Date.MinValue.AddDays(raw(0) Or (CInt(raw(1)) << 8) Or (CInt(raw(2)) << 16))
    End Function

    Private Function ReadTime(scale As Byte) As TimeSpan
        Dim length As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
        Dim raw(7) As Byte
        Array.Copy(Bytes(length), raw, length)
        Return TimeSpan.FromTicks(BitConverter.ToInt64(raw, 0) * CLng(Math.Pow(10, 7 - scale)))
    End Function

    Private Shared Function SqlText(moment As Date, format As String) As String
        Return moment.ToString(format, CultureInfo.InvariantCulture)
    End Function

End Class

''' <summary>Builds the server's token stream for one reply.</summary>
Friend Class TokenWriter
    ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 1033, case-insensitive, sort order 52 (code page 1252).</summary>
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Const DoneMore As Integer = &H1
    Public Const DoneError As Integer = &H2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttention As Integer = &H20
    Public Const CommandSelect As Integer = &HC1

    Private ReadOnly buffer As New MemoryStream()

    Friend Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Friend Sub Byte1(value As Byte)
        buffer.WriteByte(value)
    End Sub

    Friend Sub Bytes(value As Byte())
        buffer.Write(value, 0, value.Length)
    End Sub

    Friend Sub UInt16(value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Friend Sub Int16(value As Short)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Friend Sub Int32(value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Friend Sub Int64(value As Long)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Friend Sub BVarChar(value As String)
        Byte1(CByte(value.Length))
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Friend Sub UsVarChar(value As String)
        UInt16(value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>A token whose body starts with its USHORT length.</summary>
    Friend Sub LengthPrefixed(token As Byte, body As TokenWriter)
        Byte1(token)
        Dim content As Byte() = body.ToArray()
        UInt16(content.Length)
        Bytes(content)
    End Sub

    Friend Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Dim body As New TokenWriter()
        body.Byte1(type) : body.BVarChar(newValue) : body.BVarChar(oldValue)
        LengthPrefixed(&HE3, body)
    End Sub

    ''' <summary>ENVCHANGE whose values are B_VARBYTE (collation, transaction descriptors).</summary>
    Friend Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Dim body As New TokenWriter()
        body.Byte1(type)
        body.Byte1(CByte(newValue.Length)) : body.Bytes(newValue)
        body.Byte1(CByte(oldValue.Length)) : body.Bytes(oldValue)
        LengthPrefixed(&HE3, body)
    End Sub

    Friend Sub LoginAck()
        Dim body As New TokenWriter()
        body.Byte1(1)
        body.Bytes({&H74, &H0, &H0, &H4})
        body.BVarChar("Microsoft SQL Server")
        body.Bytes({16, 0, 0, 0})
        LengthPrefixed(&HAD, body)
    End Sub

    Friend Sub ErrorMessage(message As String)
        Dim body As New TokenWriter()
        body.Int32(50000)
        body.Byte1(1)
        body.Byte1(16)
        body.UsVarChar(message)
        body.BVarChar("stand-in")
        body.BVarChar("")
        body.Int32(1)
        LengthPrefixed(&HAA, body)
    End Sub

    Friend Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Byte1(token)
        UInt16(status)
        UInt16(command)
        Int64(count)
    End Sub

    Friend Sub ReturnStatus(value As Integer)
        Byte1(&H79)
        Int32(value)
    End Sub

    Friend Sub ResultSet(columns As List(Of ColumnInfo), rows As List(Of Object()))
        Byte1(&H81)
        UInt16(columns.Count)
        For Each column As ColumnInfo In columns
            Int32(0)         ' UserType
            ' Every column is flagged nullable, unlike SQL Server, which reports each column's
            ' actual nullability.
            UInt16(&H1)      ' Flags: nullable
            column.WriteTypeInfo(Me)
            BVarChar(column.Name)
        Next
        For Each row As Object() In rows
            Byte1(&HD1)
            For ordinal As Integer = 0 To columns.Count - 1
                columns(ordinal).WriteValue(Me, row(ordinal))
            Next
        Next
    End Sub

End Class
