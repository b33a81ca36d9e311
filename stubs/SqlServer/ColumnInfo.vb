' Stand-in for Microsoft SQL Server: the SQL Server type of a result column, and its values as TDS writes them.

Friend Enum ColumnKind
    UniqueIdentifier
    Bit
    Int
    [Decimal]
    Float
    DateTime
    [Date]
    DateTime2
    DateTimeOffset
    NVarChar
    VarBinary
End Enum

Friend Class ColumnInfo
    Public Name As String
    Public Kind As ColumnKind
    ''' <summary>Bytes of an int or float; for NVarChar and VarBinary, -1 for (max).</summary>
    Public Size As Integer
    Public Precision As Byte
    Public Scale As Byte

    ''' <summary>
    ''' A column read from a table takes the SQL Server type it was declared with; an expression column takes the
    ''' type of its values.
    ''' </summary>
    Friend Shared Function Describe(name As String, declared As String, rows As List(Of Object()), ordinal As Integer) As ColumnInfo
        Dim info As New ColumnInfo With {.Name = name}
        Dim type As String = If(declared, "").ToLowerInvariant().Replace(" ", "")
        Dim baseType As String = type.Split("("c)(0)
        Dim arguments As String() = If(type.Contains("("), type.Substring(type.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c), New String() {})
        Select Case baseType
            Case "uniqueidentifier" : info.Kind = ColumnKind.UniqueIdentifier
            Case "bit" : info.Kind = ColumnKind.Bit
            Case "tinyint" : info.Kind = ColumnKind.Int : info.Size = 1
            Case "smallint" : info.Kind = ColumnKind.Int : info.Size = 2
            Case "int", "integer" : info.Kind = ColumnKind.Int : info.Size = 4
            Case "bigint" : info.Kind = ColumnKind.Int : info.Size = 8
            Case "decimal", "numeric"
                info.Kind = ColumnKind.Decimal
                info.Precision = If(arguments.Length > 0, Byte.Parse(arguments(0)), CByte(18))
                info.Scale = If(arguments.Length > 1, Byte.Parse(arguments(1)), CByte(0))
            Case "float" : info.Kind = ColumnKind.Float : info.Size = 8
            Case "real" : info.Kind = ColumnKind.Float : info.Size = 4
            ' A smalldatetime column is sent as the 8-byte datetime, unlike SQL Server, which
            ' sends smalldatetime values in 4 bytes.
            Case "datetime", "smalldatetime" : info.Kind = ColumnKind.DateTime
            Case "date" : info.Kind = ColumnKind.Date
            Case "datetime2" : info.Kind = ColumnKind.DateTime2
            Case "datetimeoffset" : info.Kind = ColumnKind.DateTimeOffset
            ' Every char, varchar, nchar, text and ntext column is reported as nvarchar. Any
            ' declared length up to 4000 is sent as nvarchar(4000), and a longer one as
            ' nvarchar(max). SQL Server, in contrast, reports each column's declared type and
            ' length.
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext"
                info.Kind = ColumnKind.NVarChar
                info.Size = If(arguments.Length = 0 OrElse arguments(0) = "max" OrElse CInt(arguments(0)) > 4000, -1, 4000)
            ' Binary, varbinary and image columns likewise become varbinary(8000) or
            ' varbinary(max), not the declared type and length as in SQL Server.
            Case "binary", "varbinary", "image"
                info.Kind = ColumnKind.VarBinary
                info.Size = If(arguments.Length = 0 OrElse arguments(0) = "max" OrElse CInt(arguments(0)) > 8000, -1, 8000)
            Case Else
                ' A column that no table declares is typed from the values SQLite returned, not by
                ' SQL Server's rules for expression types. A column with no non-null values
                ' becomes nvarchar(max).
                DescribeByValues(info, rows, ordinal)
        End Select
        Return info
    End Function

    Private Shared Sub DescribeByValues(info As ColumnInfo, rows As List(Of Object()), ordinal As Integer)
        Dim values = rows.Select(Function(row) row(ordinal)).Where(Function(value) Not IsDBNull(value)).ToList()
        If values.Count > 0 AndAlso values.All(Function(value) TypeOf value Is Long) Then
            info.Kind = ColumnKind.Int
            info.Size = If(values.All(Function(value) CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue), 4, 8)
        ElseIf values.Count > 0 AndAlso values.All(Function(value) TypeOf value Is Long OrElse TypeOf value Is Double) Then
            info.Kind = ColumnKind.Float : info.Size = 8
        ElseIf values.Count > 0 AndAlso values.All(Function(value) TypeOf value Is Byte()) Then
            info.Kind = ColumnKind.VarBinary : info.Size = -1
        Else
            info.Kind = ColumnKind.NVarChar : info.Size = -1
        End If
    End Sub

    ''' <summary>TYPE_INFO of the column in COLMETADATA.</summary>
    Friend Sub WriteTypeInfo(writer As TokenWriter)
        Select Case Kind
            Case ColumnKind.UniqueIdentifier : writer.Byte1(&H24) : writer.Byte1(16)
            Case ColumnKind.Bit : writer.Byte1(&H68) : writer.Byte1(1)
            Case ColumnKind.Int : writer.Byte1(&H26) : writer.Byte1(CByte(Size))
            Case ColumnKind.Decimal : writer.Byte1(&H6A) : writer.Byte1(DecimalLength()) : writer.Byte1(Precision) : writer.Byte1(Scale)
            Case ColumnKind.Float : writer.Byte1(&H6D) : writer.Byte1(CByte(Size))
            Case ColumnKind.DateTime : writer.Byte1(&H6F) : writer.Byte1(8)
            Case ColumnKind.Date : writer.Byte1(&H28)
            ' Any scale declared for datetime2 or datetimeoffset is ignored and 7 is always sent,
            ' whereas SQL Server sends the declared scale.
            Case ColumnKind.DateTime2 : writer.Byte1(&H2A) : writer.Byte1(7)
            Case ColumnKind.DateTimeOffset : writer.Byte1(&H2B) : writer.Byte1(7)
            Case ColumnKind.NVarChar
                writer.Byte1(&HE7) : writer.UInt16(If(Size < 0, &HFFFF, Size * 2)) : writer.Bytes(TokenWriter.Collation)
            Case ColumnKind.VarBinary
                writer.Byte1(&HA5) : writer.UInt16(If(Size < 0, &HFFFF, Size))
        End Select
    End Sub

    Private Function DecimalLength() As Byte
        Return If(Precision <= 9, CByte(5), If(Precision <= 19, CByte(9), If(Precision <= 28, CByte(13), CByte(17))))
    End Function

    ''' <summary>One value of the column in a ROW token, converted from what SQLite stored.</summary>
    Friend Sub WriteValue(writer As TokenWriter, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse IsDBNull(value)
        Select Case Kind
            Case ColumnKind.NVarChar
                WriteVariable(writer, If(isNull, Nothing, Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))))
                Return
            Case ColumnKind.VarBinary
                WriteVariable(writer, If(isNull, Nothing, If(TryCast(value, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture)))))
                Return
        End Select
        If isNull Then
            writer.Byte1(0)
            Return
        End If
        Select Case Kind
            Case ColumnKind.UniqueIdentifier
                Dim bytes As Byte() = TryCast(value, Byte())
                writer.Byte1(16) : writer.Bytes(If(bytes IsNot Nothing AndAlso bytes.Length = 16, bytes, Guid.Parse(value.ToString()).ToByteArray()))
            Case ColumnKind.Bit
                writer.Byte1(1) : writer.Byte1(If(ToBoolean(value), CByte(1), CByte(0)))
            Case ColumnKind.Int
                Dim number As Long = Convert.ToInt64(value, CultureInfo.InvariantCulture)
                writer.Byte1(CByte(Size))
                writer.Bytes(BitConverter.GetBytes(number).Take(Size).ToArray())
            Case ColumnKind.Decimal
                WriteDecimal(writer, Convert.ToDecimal(value, CultureInfo.InvariantCulture))
            Case ColumnKind.Float
                Dim number As Double = Convert.ToDouble(value, CultureInfo.InvariantCulture)
                writer.Byte1(CByte(Size))
                writer.Bytes(If(Size = 4, BitConverter.GetBytes(CSng(number)), BitConverter.GetBytes(number)))
            Case ColumnKind.DateTime
                Dim moment As Date = ToDate(value)
                Dim ticks As Long = CLng(Math.Round(moment.TimeOfDay.TotalMilliseconds * 0.3))
                writer.Byte1(8)
                writer.Int32(CInt((moment.Date - New Date(1900, 1, 1)).TotalDays))
                writer.Int32(CInt(ticks))
            Case ColumnKind.Date
                writer.Byte1(3) : writer.Bytes(DateBytes(ToDate(value)))
            Case ColumnKind.DateTime2
                Dim moment As Date = ToDate(value)
                writer.Byte1(8) : writer.Bytes(TimeBytes(moment)) : writer.Bytes(DateBytes(moment))
            Case ColumnKind.DateTimeOffset
                Dim moment As DateTimeOffset = If(TypeOf value Is String, DateTimeOffset.Parse(CStr(value), CultureInfo.InvariantCulture), New DateTimeOffset(ToDate(value)))
                writer.Byte1(10) : writer.Bytes(TimeBytes(moment.UtcDateTime)) : writer.Bytes(DateBytes(moment.UtcDateTime))
                writer.Int16(CShort(moment.Offset.TotalMinutes))
        End Select
    End Sub

    Private Sub WriteVariable(writer As TokenWriter, bytes As Byte())
        If Size >= 0 Then
            writer.UInt16(If(bytes Is Nothing, &HFFFF, bytes.Length))
            If bytes IsNot Nothing Then writer.Bytes(bytes)
        ElseIf bytes Is Nothing Then
            writer.Int64(-1)
        Else
            ' PLP: total length, one chunk, terminator.
            writer.Int64(bytes.Length)
            If bytes.Length > 0 Then writer.Int32(bytes.Length) : writer.Bytes(bytes)
            writer.Int32(0)
        End If
    End Sub

    Private Sub WriteDecimal(writer As TokenWriter, number As Decimal)
        Dim magnitude As Decimal = Decimal.Truncate(Decimal.Round(Math.Abs(number) * CDec(Math.Pow(10, Scale)), 0, MidpointRounding.AwayFromZero))
        Dim bits As Integer() = Decimal.GetBits(magnitude)
        Dim length As Byte = DecimalLength()
        writer.Byte1(length)
        writer.Byte1(If(number < 0, CByte(0), CByte(1)))
        Dim integerBytes As New List(Of Byte)
        For part As Integer = 0 To 2
            integerBytes.AddRange(BitConverter.GetBytes(bits(part)))
        Next
        integerBytes.Add(0) : integerBytes.Add(0) : integerBytes.Add(0) : integerBytes.Add(0)
        writer.Bytes(integerBytes.Take(length - 1).ToArray())
    End Sub

    Private Shared Function ToBoolean(value As Object) As Boolean
        If TypeOf value Is String Then
            Dim text As String = CStr(value)
            Return text = "1" OrElse String.Equals(text, "true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToInt64(value, CultureInfo.InvariantCulture) <> 0
    End Function

    Private Shared Function ToDate(value As Object) As Date
        If TypeOf value Is String Then Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
        Return Convert.ToDateTime(value, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function DateBytes(moment As Date) As Byte()
        Dim days As Integer = CInt((moment.Date - Date.MinValue).TotalDays)
        Return BitConverter.GetBytes(days).Take(3).ToArray()
    End Function

    ''' <summary>Time of day in units of 100 ns (scale 7), five bytes.</summary>
    Private Shared Function TimeBytes(moment As Date) As Byte()
        Return BitConverter.GetBytes(moment.TimeOfDay.Ticks).Take(5).ToArray()
    End Function

End Class
