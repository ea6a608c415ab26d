' Stand-in for Microsoft SQL Server: TDS data types. Reads RPC parameter values (TYPE_INFO and value, [MS-TDS] 2.2.5)
' and writes result sets (COLMETADATA and ROW tokens) with the column types the engine names.

Imports System.Globalization
Imports System.Numerics
Imports System.Text

''' <summary>How a result column is sent.</summary>
Friend Enum TdsColumnKind
    TinyInt
    SmallInt
    Int
    BigInt
    Bit
    [Decimal]
    Money
    Float
    Real
    DateTime
    [Date]
    DateTime2
    Time
    Guid
    Binary
    Text
End Enum

Friend Class TdsColumn
    Public Name As String
    Public Kind As TdsColumnKind
    Public Precision As Integer
    Public Scale As Integer
    Public IsMax As Boolean
End Class

Friend Module TdsValues
    Private ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly BaseDate1900 As New DateTime(1900, 1, 1)

    ' ================= RPC parameters =================

    ''' <summary>Reads one parameter's TYPE_INFO and value; sets SqlType and Value.</summary>
    Public Sub ReadParameterValue(reader As TdsReader, param As SqlParam)
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &H1F ' NULLTYPE
                param.SqlType = "nvarchar"
                param.Value = DBNull.Value
            Case &H30 ' INT1
                param.SqlType = "tinyint"
                param.Value = reader.ReadByte()
            Case &H32 ' BIT
                param.SqlType = "bit"
                param.Value = reader.ReadByte() <> 0
            Case &H34 ' INT2
                param.SqlType = "smallint"
                param.Value = reader.ReadInt16()
            Case &H38 ' INT4
                param.SqlType = "int"
                param.Value = reader.ReadInt32()
            Case &H7F ' INT8
                param.SqlType = "bigint"
                param.Value = reader.ReadInt64()
            Case &H3B ' FLT4
                param.SqlType = "real"
                param.Value = BitConverter.ToSingle(reader.ReadBytes(4), 0)
            Case &H3E ' FLT8
                param.SqlType = "float"
                param.Value = BitConverter.ToDouble(reader.ReadBytes(8), 0)
            Case &H3C ' MONEY
                param.SqlType = "money"
                param.Value = ReadMoney(reader, 8)
            Case &H7A ' MONEY4
                param.SqlType = "smallmoney"
                param.Value = ReadMoney(reader, 4)
            Case &H3D ' DATETIME
                param.SqlType = "datetime"
                param.Value = ReadDateTime(reader, 8)
            Case &H3A ' DATETIM4
                param.SqlType = "smalldatetime"
                param.Value = ReadDateTime(reader, 4)
            Case &H26 ' INTN
                reader.ReadByte()
                Dim length As Integer = reader.ReadByte()
                Select Case length
                    Case 0
                        param.SqlType = "int"
                        param.Value = DBNull.Value
                    Case 1
                        param.SqlType = "tinyint"
                        param.Value = reader.ReadByte()
                    Case 2
                        param.SqlType = "smallint"
                        param.Value = reader.ReadInt16()
                    Case 4
                        param.SqlType = "int"
                        param.Value = reader.ReadInt32()
                    Case Else
                        param.SqlType = "bigint"
                        param.Value = reader.ReadInt64()
                End Select
            Case &H68 ' BITN
                reader.ReadByte()
                param.SqlType = "bit"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(reader.ReadByte() <> 0))
            Case &H6D ' FLTN
                Dim maxLength As Integer = reader.ReadByte()
                param.SqlType = If(maxLength = 4, "real", "float")
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then
                    param.Value = DBNull.Value
                ElseIf length = 4 Then
                    param.Value = BitConverter.ToSingle(reader.ReadBytes(4), 0)
                Else
                    param.Value = BitConverter.ToDouble(reader.ReadBytes(8), 0)
                End If
            Case &H6E ' MONEYN
                reader.ReadByte()
                param.SqlType = "money"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(ReadMoney(reader, length)))
            Case &H6F ' DATETIMN
                Dim maxLength As Integer = reader.ReadByte()
                param.SqlType = If(maxLength = 4, "smalldatetime", "datetime")
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(ReadDateTime(reader, length)))
            Case &H24 ' GUIDN
                reader.ReadByte()
                param.SqlType = "uniqueidentifier"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(New Guid(reader.ReadBytes(16))))
            Case &H6A, &H6C, &H37, &H3F ' DECIMALN, NUMERICN, DECIMAL, NUMERIC
                reader.ReadByte()
                reader.ReadByte() ' precision
                Dim scale As Integer = reader.ReadByte()
                param.SqlType = "decimal"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(ReadDecimal(reader, length, scale)))
            Case &H28 ' DATEN
                param.SqlType = "date"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(New DateTime(0).AddDays(ReadUInt24(reader))))
            Case &H29 ' TIMEN
                Dim scale As Integer = reader.ReadByte()
                param.SqlType = "time"
                Dim length As Integer = reader.ReadByte()
                param.Value = If(length = 0, DBNull.Value, CObj(ReadTime(reader, length, scale)))
            Case &H2A ' DATETIME2N
                Dim scale As Integer = reader.ReadByte()
                param.SqlType = "datetime2"
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then
                    param.Value = DBNull.Value
                Else
                    Dim time As TimeSpan = ReadTime(reader, length - 3, scale)
                    param.Value = New DateTime(0).AddDays(ReadUInt24(reader)).Add(time)
                End If
            Case &H2B ' DATETIMEOFFSETN
                Dim scale As Integer = reader.ReadByte()
                param.SqlType = "datetimeoffset"
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then
                    param.Value = DBNull.Value
                Else
                    Dim time As TimeSpan = ReadTime(reader, length - 5, scale)
                    Dim utc As DateTime = New DateTime(0).AddDays(ReadUInt24(reader)).Add(time)
                    Dim offset As TimeSpan = TimeSpan.FromMinutes(reader.ReadInt16())
                    param.Value = New DateTimeOffset(utc.Add(offset).Ticks, offset)
                End If
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, BIGVARCHAR, BIGCHAR
                Dim maxLength As Integer = reader.ReadUInt16()
                ' The collation is skipped, so non-Unicode text below is always decoded as Latin-1
                ' whatever collation the client sent, whereas SQL Server decodes varchar data with
                ' the collation's code page.
                reader.Skip(5) ' collation
                Dim unicode As Boolean = (type = &HE7 OrElse type = &HEF)
                Select Case type
                    Case &HE7 : param.SqlType = "nvarchar"
                    Case &HEF : param.SqlType = "nchar"
                    Case &HA7 : param.SqlType = "varchar"
                    Case Else : param.SqlType = "char"
                End Select
                Dim bytes As Byte() = If(maxLength = &HFFFF, ReadPlp(reader), ReadShortLength(reader))
                param.Value = If(bytes Is Nothing, DBNull.Value, CObj(DecodeText(bytes, unicode)))
            Case &HA5, &HAD ' BIGVARBINARY, BIGBINARY
                Dim maxLength As Integer = reader.ReadUInt16()
                param.SqlType = If(type = &HA5, "varbinary", "binary")
                Dim bytes As Byte() = If(maxLength = &HFFFF, ReadPlp(reader), ReadShortLength(reader))
                param.Value = If(bytes Is Nothing, DBNull.Value, CObj(bytes))
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                reader.ReadInt32()
                If type <> &H22 Then reader.Skip(5)
                Dim length As Integer = reader.ReadInt32()
                Dim bytes As Byte() = If(length < 0, Nothing, reader.ReadBytes(length))
                Select Case type
                    Case &H23
                        param.SqlType = "text"
                        param.Value = If(bytes Is Nothing, DBNull.Value, CObj(DecodeText(bytes, False)))
                    Case &H63
                        param.SqlType = "ntext"
                        param.Value = If(bytes Is Nothing, DBNull.Value, CObj(DecodeText(bytes, True)))
                    Case Else
                        param.SqlType = "image"
                        param.Value = If(bytes Is Nothing, DBNull.Value, CObj(bytes))
                End Select
            Case &HF1 ' XML
                ' Any XML schema collection named here is read and discarded, so the value is
                ' never validated, unlike SQL Server, which checks typed XML against its schema
                ' collection.
                If reader.ReadByte() <> 0 Then
                    reader.ReadBVarChar()
                    reader.ReadBVarChar()
                    reader.ReadUSVarChar()
                End If
                param.SqlType = "xml"
                Dim bytes As Byte() = ReadPlp(reader)
                param.Value = If(bytes Is Nothing, DBNull.Value, CObj(DecodeText(bytes, True)))
            ' Types not listed above, such as sql_variant or table-valued parameters, fail here
            ' with error 8016, while SQL Server accepts them.
            Case Else
                Throw New TSqlException("The parameter " & param.Name & " has a data type (0x" & type.ToString("X2") &
                                        ") that this server does not support.", 8016)
        End Select
    End Sub

    Private Function ReadShortLength(reader As TdsReader) As Byte()
        Dim length As Integer = reader.ReadUInt16()
        If length = &HFFFF Then Return Nothing
        Return reader.ReadBytes(length)
    End Function

    ''' <summary>PLP value: total length (all ones for NULL), then chunks each with a 4-byte length, ending with 0.</summary>
    Private Function ReadPlp(reader As TdsReader) As Byte()
        Dim total As ULong = reader.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim buffer As New IO.MemoryStream()
        Do
            Dim chunk As Integer = CInt(reader.ReadUInt32())
            If chunk = 0 Then Exit Do
            Dim bytes As Byte() = reader.ReadBytes(chunk)
            buffer.Write(bytes, 0, bytes.Length)
        Loop
        Return buffer.ToArray()
    End Function

    Private Function DecodeText(bytes As Byte(), unicode As Boolean) As String
        If unicode Then Return Encoding.Unicode.GetString(bytes)
        Return Encoding.Latin1.GetString(bytes)
    End Function

    Private Function ReadMoney(reader As TdsReader, length As Integer) As Decimal
        If length = 4 Then Return reader.ReadInt32() / 10000D
        Dim high As Long = reader.ReadInt32()
        Dim low As Long = reader.ReadUInt32()
        Return ((high << 32) Or low) / 10000D
    End Function

    Private Function ReadDateTime(reader As TdsReader, length As Integer) As DateTime
        If length = 4 Then
            Dim days As Integer = reader.ReadUInt16()
            Dim minutes As Integer = reader.ReadUInt16()
            Return BaseDate1900.AddDays(days).AddMinutes(minutes)
        End If
        Dim dayCount As Integer = reader.ReadInt32()
        Dim ticks As UInteger = reader.ReadUInt32()
        Return BaseDate1900.AddDays(dayCount).AddMilliseconds(Math.Round(ticks * 10.0R / 3.0R))
    End Function

    Private Function ReadUInt24(reader As TdsReader) As Integer
        Dim b As Byte() = reader.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function ReadTime(reader As TdsReader, length As Integer, scale As Integer) As TimeSpan
        Dim b As Byte() = reader.ReadBytes(length)
        Dim units As Long = 0
        For i As Integer = length - 1 To 0 Step -1
            units = (units << 8) Or b(i)
        Next
        For i As Integer = scale To 6
            units *= 10
        Next
        Return TimeSpan.FromTicks(units)
    End Function

    Private Function ReadDecimal(reader As TdsReader, length As Integer, scale As Integer) As Object
        Dim positive As Boolean = reader.ReadByte() <> 0
        Dim bytes As Byte() = reader.ReadBytes(length - 1)
        Dim unsigned(bytes.Length) As Byte
        Buffer.BlockCopy(bytes, 0, unsigned, 0, bytes.Length)
        Dim mantissa As New BigInteger(unsigned)
        If mantissa <= New BigInteger(Decimal.MaxValue) AndAlso scale <= 28 Then
            Dim parts As Byte() = mantissa.ToByteArray()
            Dim full(11) As Byte
            Buffer.BlockCopy(parts, 0, full, 0, Math.Min(12, parts.Length))
            Return New Decimal(BitConverter.ToInt32(full, 0), BitConverter.ToInt32(full, 4), BitConverter.ToInt32(full, 8),
                               Not positive, CByte(scale))
        End If
        ' A mantissa beyond the .NET Decimal range comes back as a Double here and loses digits,
        ' whereas SQL Server keeps all 38 digits exact.
        Dim value As Double = CDbl(mantissa) / Math.Pow(10, scale)
        Return If(positive, value, -value)
    End Function

    ' ================= result sets =================

    Public Function PlanColumn(column As ResultColumn) As TdsColumn
        Dim plan As New TdsColumn()
        plan.Name = If(column.Name, "")
        If plan.Name.Length > 128 Then plan.Name = plan.Name.Substring(0, 128)
        Dim type As String = If(column.SqlType, "").Trim().ToLowerInvariant()
        Dim paren As Integer = type.IndexOf("("c)
        If paren >= 0 Then type = type.Substring(0, paren).Trim()
        Select Case type
            Case "int", "integer" : plan.Kind = TdsColumnKind.Int
            Case "bigint" : plan.Kind = TdsColumnKind.BigInt
            Case "smallint" : plan.Kind = TdsColumnKind.SmallInt
            Case "tinyint" : plan.Kind = TdsColumnKind.TinyInt
            Case "bit" : plan.Kind = TdsColumnKind.Bit
            Case "decimal", "numeric" : plan.Kind = TdsColumnKind.Decimal
            ' smallmoney shares the money kind, so its columns are sent as 8-byte money and only
            ' the money range is checked, whereas SQL Server sends smallmoney as 4 bytes and
            ' rejects values beyond 214,748.3648 either way.
            Case "money", "smallmoney" : plan.Kind = TdsColumnKind.Money
            Case "float" : plan.Kind = TdsColumnKind.Float
            Case "real" : plan.Kind = TdsColumnKind.Real
            ' Likewise smalldatetime columns go out as 8-byte datetime here, unlike SQL Server,
            ' which sends them as 4-byte smalldatetime.
            Case "datetime", "smalldatetime" : plan.Kind = TdsColumnKind.DateTime
            Case "date" : plan.Kind = TdsColumnKind.Date
            Case "datetime2" : plan.Kind = TdsColumnKind.DateTime2
            Case "time" : plan.Kind = TdsColumnKind.Time
            Case "uniqueidentifier" : plan.Kind = TdsColumnKind.Guid
            ' timestamp and rowversion columns go out as varbinary here, whereas SQL Server sends
            ' them as binary(8).
            Case "varbinary", "binary", "image", "timestamp", "rowversion" : plan.Kind = TdsColumnKind.Binary
            ' Every other type name, including varchar, char and datetimeoffset, is sent as
            ' nvarchar text in this stub, unlike SQL Server, which keeps each column's own type.
            Case Else : plan.Kind = TdsColumnKind.Text
        End Select
        plan.Precision = Math.Max(1, Math.Min(38, CInt(column.Precision)))
        plan.Scale = Math.Max(0, Math.Min(plan.Precision, CInt(column.Scale)))
        Return plan
    End Function

    ''' <summary>Converts a value the engine gave to the column's .NET type (Nothing for NULL), as SQL Server would.</summary>
    Public Function ConvertValue(plan As TdsColumn, value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
        Try
            Select Case plan.Kind
                Case TdsColumnKind.TinyInt
                    Return CByte(ToWhole(value, 0, 255, "tinyint"))
                Case TdsColumnKind.SmallInt
                    Return CShort(ToWhole(value, Short.MinValue, Short.MaxValue, "smallint"))
                Case TdsColumnKind.Int
                    Return CInt(ToWhole(value, Integer.MinValue, Integer.MaxValue, "int"))
                Case TdsColumnKind.BigInt
                    Return ToWhole(value, Long.MinValue, Long.MaxValue, "bigint")
                Case TdsColumnKind.Bit
                    Return ToBit(value)
                Case TdsColumnKind.Decimal
                    Return ToDecimal(value)
                Case TdsColumnKind.Money
                    Dim money As Decimal = ToDecimal(value)
                    ' The bound here is 922337203685477, so a value such as 922337203685477.5
                    ' overflows, although SQL Server's money range reaches
                    ' 922,337,203,685,477.5807.
                    If Math.Abs(money) > 922337203685477D Then Throw Overflow("money")
                    Return money
                Case TdsColumnKind.Float
                    Return ToDouble(value)
                Case TdsColumnKind.Real
                    Return CSng(ToDouble(value))
                ' No range check is made here, so datetime values before 1753-01-01 are accepted,
                ' whereas SQL Server rejects them with an out-of-range error.
                Case TdsColumnKind.DateTime, TdsColumnKind.Date, TdsColumnKind.DateTime2
                    Dim d As DateTime = ToDateTime(value)
                    Return If(plan.Kind = TdsColumnKind.Date, d.Date, d)
                Case TdsColumnKind.Time
                    If TypeOf value Is TimeSpan Then Return value
                    Dim s As String = TryCast(value, String)
                    Dim span As TimeSpan
                    If s IsNot Nothing AndAlso TimeSpan.TryParse(s.Trim(), Invariant, span) Then Return span
                    Return ToDateTime(value).TimeOfDay
                Case TdsColumnKind.Guid
                    If TypeOf value Is Guid Then Return value
                    If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length = 16 Then Return New Guid(CType(value, Byte()))
                    Return Guid.Parse(Convert.ToString(value, Invariant).Trim())
                Case TdsColumnKind.Binary
                    If TypeOf value Is Byte() Then Return value
                    If TypeOf value Is String Then Return Encoding.Unicode.GetBytes(CStr(value))
                    If TypeOf value Is Guid Then Return CType(value, Guid).ToByteArray()
                    If TypeOf value Is Integer Then Return ReverseBytes(BitConverter.GetBytes(CInt(value)))
                    If TypeOf value Is Long Then Return ReverseBytes(BitConverter.GetBytes(CLng(value)))
                    Throw New FormatException()
                Case Else
                    Return ValueText(value)
            End Select
        Catch ex As TSqlException
            Throw
        Catch ex As Exception
            Throw New TSqlException("Conversion failed when converting the value '" & ValueText(value) &
                                    "' to data type " & KindName(plan.Kind) & ".", 245)
        End Try
    End Function

    Private Function ReverseBytes(bytes As Byte()) As Byte()
        Array.Reverse(bytes)
        Return bytes
    End Function

    Private Function KindName(kind As TdsColumnKind) As String
        Select Case kind
            Case TdsColumnKind.Guid : Return "uniqueidentifier"
            Case TdsColumnKind.Binary : Return "varbinary"
            Case TdsColumnKind.Text : Return "nvarchar"
            Case Else : Return kind.ToString().ToLowerInvariant()
        End Select
    End Function

    Private Function ToWhole(value As Object, min As Long, max As Long, typeName As String) As Long
        Dim result As Long
        If TypeOf value Is Boolean Then
            result = If(CBool(value), 1L, 0L)
        ElseIf TypeOf value Is String Then
            Dim s As String = CStr(value).Trim()
            If s.Length = 0 Then
                result = 0
            ElseIf Not Long.TryParse(s, NumberStyles.AllowLeadingSign, Invariant, result) Then
                ' A string with a fraction, such as '1.5', is truncated to 1 here, whereas SQL
                ' Server fails to convert it to an integer type.
                result = CLng(Math.Truncate(Decimal.Parse(s, NumberStyles.Float, Invariant)))
            End If
        ElseIf TypeOf value Is Double OrElse TypeOf value Is Single Then
            Dim d As Double = Math.Truncate(Convert.ToDouble(value, Invariant))
            If d < min OrElse d > max Then Throw Overflow(typeName)
            result = CLng(d)
        ElseIf TypeOf value Is Decimal Then
            Dim d As Decimal = Math.Truncate(CDec(value))
            If d < min OrElse d > max Then Throw Overflow(typeName)
            result = CLng(d)
        ElseIf TypeOf value Is ULong Then
            If CULng(value) > CULng(Long.MaxValue) Then Throw Overflow(typeName)
            result = CLng(CULng(value))
        Else
            result = Convert.ToInt64(value, Invariant)
        End If
        If result < min OrElse result > max Then Throw Overflow(typeName)
        Return result
    End Function

    Private Function Overflow(typeName As String) As TSqlException
        Return New TSqlException("Arithmetic overflow error converting expression to data type " & typeName & ".", 8115)
    End Function

    Private Function ToBit(value As Object) As Boolean
        If TypeOf value Is Boolean Then Return CBool(value)
        If TypeOf value Is String Then
            Dim s As String = CStr(value).Trim()
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s.Length = 0 Then Return False
            Return Decimal.Parse(s, NumberStyles.Float, Invariant) <> 0D
        End If
        Return Convert.ToDouble(value, Invariant) <> 0R
    End Function

    Private Function ToDecimal(value As Object) As Decimal
        If TypeOf value Is Decimal Then Return CDec(value)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1D, 0D)
        If TypeOf value Is String Then
            Dim s As String = CStr(value).Trim()
            ' An empty string gives 0 here, so a decimal column accepts it, whereas SQL Server
            ' raises an error converting an empty string to decimal or numeric.
            If s.Length = 0 Then Return 0D
            Return Decimal.Parse(s, NumberStyles.Float, Invariant)
        End If
        If TypeOf value Is Double OrElse TypeOf value Is Single Then
            Dim d As Double = Convert.ToDouble(value, Invariant)
            If Double.IsNaN(d) OrElse Double.IsInfinity(d) OrElse Math.Abs(d) > 7.9E+28 Then Throw Overflow("numeric")
            Return CDec(d)
        End If
        Return Convert.ToDecimal(value, Invariant)
    End Function

    Private Function ToDouble(value As Object) As Double
        If TypeOf value Is Boolean Then Return If(CBool(value), 1.0R, 0.0R)
        If TypeOf value Is String Then
            Dim s As String = CStr(value).Trim()
            If s.Length = 0 Then Return 0R
            Return Double.Parse(s, NumberStyles.Float, Invariant)
        End If
        Return Convert.ToDouble(value, Invariant)
    End Function

    Private Function ToDateTime(value As Object) As DateTime
        If TypeOf value Is DateTime Then Return CDate(value)
        If TypeOf value Is DateTimeOffset Then Return CType(value, DateTimeOffset).DateTime
        If TypeOf value Is DateOnly Then Return CType(value, DateOnly).ToDateTime(TimeOnly.MinValue)
        If TypeOf value Is String Then
            Dim s As String = CStr(value).Trim()
            If s.Length = 0 Then Return BaseDate1900
            Dim result As DateTime
            ' Strings are parsed with invariant-culture rules here, ignoring the session's SET
            ' DATEFORMAT and language, which SQL Server applies to ambiguous dates such as
            ' '01/02/2020'.
            If DateTime.TryParse(s, Invariant, DateTimeStyles.AllowWhiteSpaces, result) Then Return result
            If DateTime.TryParseExact(s, {"yyyyMMdd", "yyyyMMdd HH:mm:ss", "dd/MM/yyyy", "dd-MM-yyyy", "dd/MM/yyyy HH:mm:ss"},
                                      Invariant, DateTimeStyles.AllowWhiteSpaces, result) Then Return result
            Throw New TSqlException("Conversion failed when converting date and/or time from character string.", 241)
        End If
        ' a number counts days from 1900-01-01, as in SQL Server
        Return BaseDate1900.AddDays(Convert.ToDouble(value, Invariant))
    End Function

    Public Function ValueText(value As Object) As String
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
        If TypeOf value Is String Then Return CStr(value)
        ' DateTime text uses yyyy-MM-dd HH:mm:ss.fff here, whereas SQL Server's default conversion
        ' of datetime to character data gives a form such as 'Jan  1 1900 12:00AM'.
        If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", Invariant)
        If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
        ' Floats keep round-trip digits here, whereas SQL Server's default float-to-character
        ' conversion shows at most six significant digits.
        If TypeOf value Is Double Then Return CDbl(value).ToString("R", Invariant)
        If TypeOf value Is Single Then Return CSng(value).ToString("R", Invariant)
        If TypeOf value Is Guid Then Return CType(value, Guid).ToString().ToUpperInvariant()
        If TypeOf value Is Byte() Then Return "0x" & Convert.ToHexString(CType(value, Byte()))
        Return Convert.ToString(value, Invariant)
    End Function

    ''' <summary>Writes COLMETADATA for the planned columns; values are the converted rows (to size text/binary).</summary>
    Public Sub WriteColMetadata(writer As TdsWriter, plans As List(Of TdsColumn), values As List(Of Object()))
        ' text longer than 4000 characters or binary longer than 8000 bytes goes as (MAX);
        ' decimals get the precision their values need
        For c As Integer = 0 To plans.Count - 1
            Dim plan As TdsColumn = plans(c)
            For Each row As Object() In values
                Dim v As Object = row(c)
                If v Is Nothing Then Continue For
                Select Case plan.Kind
                    Case TdsColumnKind.Text
                        If CStr(v).Length > 4000 Then plan.IsMax = True
                    Case TdsColumnKind.Binary
                        If CType(v, Byte()).Length > 8000 Then plan.IsMax = True
                    Case TdsColumnKind.Decimal
                        Dim digits As Integer = BigInteger.Abs(ScaledMantissa(CDec(v), plan.Scale)).ToString().Length
                        ' Precision grows to fit the values here, so a decimal(5,2) column holding
                        ' 12345.67 (scaled mantissa 1234567, seven digits) is sent as precision 7,
                        ' whereas SQL Server keeps the declared precision and raises arithmetic
                        ' overflow instead.
                        If digits > plan.Precision Then plan.Precision = Math.Min(38, digits)
                End Select
            Next
        Next

        writer.WriteByte(TokenColMetadata)
        writer.WriteUInt16(CUShort(plans.Count))
        For Each plan As TdsColumn In plans
            writer.WriteUInt32(0)        ' user type
            ' Every column is flagged nullable here, whereas SQL Server reports each column's real
            ' nullability.
            writer.WriteUInt16(&H1)      ' nullable
            Select Case plan.Kind
                Case TdsColumnKind.TinyInt
                    writer.WriteByte(&H26) : writer.WriteByte(1)
                Case TdsColumnKind.SmallInt
                    writer.WriteByte(&H26) : writer.WriteByte(2)
                Case TdsColumnKind.Int
                    writer.WriteByte(&H26) : writer.WriteByte(4)
                Case TdsColumnKind.BigInt
                    writer.WriteByte(&H26) : writer.WriteByte(8)
                Case TdsColumnKind.Bit
                    writer.WriteByte(&H68) : writer.WriteByte(1)
                Case TdsColumnKind.Decimal
                    writer.WriteByte(&H6A)
                    writer.WriteByte(CByte(DecimalLength(plan.Precision)))
                    writer.WriteByte(CByte(plan.Precision))
                    writer.WriteByte(CByte(plan.Scale))
                Case TdsColumnKind.Money
                    writer.WriteByte(&H6E) : writer.WriteByte(8)
                Case TdsColumnKind.Float
                    writer.WriteByte(&H6D) : writer.WriteByte(8)
                Case TdsColumnKind.Real
                    writer.WriteByte(&H6D) : writer.WriteByte(4)
                Case TdsColumnKind.DateTime
                    writer.WriteByte(&H6F) : writer.WriteByte(8)
                Case TdsColumnKind.Date
                    writer.WriteByte(&H28)
                Case TdsColumnKind.DateTime2
                    ' datetime2 and time always go out with scale 7 here, whatever scale the
                    ' column declared, whereas SQL Server sends the declared scale.
                    writer.WriteByte(&H2A) : writer.WriteByte(7)
                Case TdsColumnKind.Time
                    writer.WriteByte(&H29) : writer.WriteByte(7)
                Case TdsColumnKind.Guid
                    writer.WriteByte(&H24) : writer.WriteByte(16)
                Case TdsColumnKind.Binary
                    writer.WriteByte(&HA5)
                    writer.WriteUInt16(If(plan.IsMax, CUShort(&HFFFF), CUShort(8000)))
                Case Else
                    writer.WriteByte(&HE7)
                    ' Text columns without a long value are declared as 8000 bytes, that is
                    ' nvarchar(4000), in this stub, whereas SQL Server reports each column's
                    ' declared type and length.
                    writer.WriteUInt16(If(plan.IsMax, CUShort(&HFFFF), CUShort(8000)))
                    writer.WriteBytes(Tds.Collation)
            End Select
            writer.WriteBVarChar(plan.Name)
        Next
    End Sub

    Private Function DecimalLength(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    ''' <summary>The value times 10^scale, rounded half away from zero, as a whole number.</summary>
    Private Function ScaledMantissa(value As Decimal, scale As Integer) As BigInteger
        Dim rounded As Decimal = Math.Round(value, Math.Min(scale, 28), MidpointRounding.AwayFromZero)
        Dim bits As Integer() = Decimal.GetBits(rounded)
        Dim valueScale As Integer = (bits(3) >> 16) And &HFF
        Dim raw(12) As Byte
        Buffer.BlockCopy(BitConverter.GetBytes(bits(0)), 0, raw, 0, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(bits(1)), 0, raw, 4, 4)
        Buffer.BlockCopy(BitConverter.GetBytes(bits(2)), 0, raw, 8, 4)
        Dim mantissa As New BigInteger(raw)
        If valueScale < scale Then
            mantissa *= BigInteger.Pow(10, scale - valueScale)
        ElseIf valueScale > scale Then
            mantissa /= BigInteger.Pow(10, valueScale - scale)
        End If
        If rounded < 0D Then mantissa = -mantissa
        Return mantissa
    End Function

    ''' <summary>Writes one ROW token of converted values.</summary>
    Public Sub WriteRow(writer As TdsWriter, plans As List(Of TdsColumn), row As Object())
        writer.WriteByte(TokenRow)
        For c As Integer = 0 To plans.Count - 1
            Dim plan As TdsColumn = plans(c)
            Dim v As Object = row(c)
            Select Case plan.Kind
                Case TdsColumnKind.TinyInt, TdsColumnKind.SmallInt, TdsColumnKind.Int, TdsColumnKind.BigInt
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    ElseIf plan.Kind = TdsColumnKind.TinyInt Then
                        writer.WriteByte(1) : writer.WriteByte(CByte(v))
                    ElseIf plan.Kind = TdsColumnKind.SmallInt Then
                        writer.WriteByte(2) : writer.WriteInt16(CShort(v))
                    ElseIf plan.Kind = TdsColumnKind.Int Then
                        writer.WriteByte(4) : writer.WriteInt32(CInt(v))
                    Else
                        writer.WriteByte(8) : writer.WriteInt64(CLng(v))
                    End If
                Case TdsColumnKind.Bit
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(1) : writer.WriteByte(If(CBool(v), CByte(1), CByte(0)))
                    End If
                Case TdsColumnKind.Decimal
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        Dim length As Integer = DecimalLength(plan.Precision)
                        Dim mantissa As BigInteger = ScaledMantissa(CDec(v), plan.Scale)
                        writer.WriteByte(CByte(length))
                        writer.WriteByte(If(mantissa.Sign < 0, CByte(0), CByte(1)))
                        Dim raw As Byte() = BigInteger.Abs(mantissa).ToByteArray()
                        Dim fixed(length - 2) As Byte
                        Buffer.BlockCopy(raw, 0, fixed, 0, Math.Min(raw.Length, fixed.Length))
                        writer.WriteBytes(fixed)
                    End If
                Case TdsColumnKind.Money
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        Dim units As Long = CLng(Math.Round(CDec(v) * 10000D, MidpointRounding.AwayFromZero))
                        writer.WriteByte(8)
                        writer.WriteInt32(CInt(units >> 32))
                        writer.WriteUInt32(CUInt(units And &HFFFFFFFFL))
                    End If
                Case TdsColumnKind.Float
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(8) : writer.WriteBytes(BitConverter.GetBytes(CDbl(v)))
                    End If
                Case TdsColumnKind.Real
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(4) : writer.WriteBytes(BitConverter.GetBytes(CSng(v)))
                    End If
                Case TdsColumnKind.DateTime
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        Dim d As DateTime = CDate(v)
                        Dim days As Integer = CInt(Math.Floor((d.Date - BaseDate1900).TotalDays))
                        Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks / TimeSpan.TicksPerMillisecond * 0.3R))
                        If ticks >= 25920000L Then
                            days += 1
                            ticks = 0
                        End If
                        writer.WriteByte(8)
                        writer.WriteInt32(days)
                        writer.WriteUInt32(CUInt(ticks))
                    End If
                Case TdsColumnKind.Date
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(3)
                        WriteUInt24(writer, CInt(CDate(v).Ticks \ TimeSpan.TicksPerDay))
                    End If
                Case TdsColumnKind.DateTime2
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        Dim d As DateTime = CDate(v)
                        writer.WriteByte(8)
                        WriteTime7(writer, d.TimeOfDay)
                        WriteUInt24(writer, CInt(d.Ticks \ TimeSpan.TicksPerDay))
                    End If
                Case TdsColumnKind.Time
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(5)
                        WriteTime7(writer, CType(v, TimeSpan))
                    End If
                Case TdsColumnKind.Guid
                    If v Is Nothing Then
                        writer.WriteByte(0)
                    Else
                        writer.WriteByte(16) : writer.WriteBytes(CType(v, Guid).ToByteArray())
                    End If
                Case TdsColumnKind.Binary
                    WriteVariableBytes(writer, plan.IsMax, If(v Is Nothing, Nothing, CType(v, Byte())))
                Case Else
                    WriteVariableBytes(writer, plan.IsMax, If(v Is Nothing, Nothing, Encoding.Unicode.GetBytes(CStr(v))))
            End Select
        Next
    End Sub

    Private Sub WriteUInt24(writer As TdsWriter, value As Integer)
        writer.WriteByte(CByte(value And &HFF))
        writer.WriteByte(CByte((value >> 8) And &HFF))
        writer.WriteByte(CByte((value >> 16) And &HFF))
    End Sub

    Private Sub WriteTime7(writer As TdsWriter, time As TimeSpan)
        Dim units As Long = time.Ticks Mod TimeSpan.TicksPerDay
        If units < 0 Then units += TimeSpan.TicksPerDay
        For i As Integer = 0 To 4
            writer.WriteByte(CByte(units And &HFF))
            units >>= 8
        Next
    End Sub

    ''' <summary>A text or binary value: two-byte length (all ones for NULL), or PLP for (MAX) columns.</summary>
    Private Sub WriteVariableBytes(writer As TdsWriter, isMax As Boolean, bytes As Byte())
        If isMax Then
            If bytes Is Nothing Then
                writer.WriteUInt64(&HFFFFFFFFFFFFFFFFUL)
                Return
            End If
            writer.WriteUInt64(CULng(bytes.Length))
            If bytes.Length > 0 Then
                writer.WriteUInt32(CUInt(bytes.Length))
                writer.WriteBytes(bytes)
            End If
            writer.WriteUInt32(0)
        Else
            If bytes Is Nothing Then
                writer.WriteUInt16(&HFFFF)
                Return
            End If
            writer.WriteUInt16(CUShort(bytes.Length))
            writer.WriteBytes(bytes)
        End If
    End Sub
End Module
