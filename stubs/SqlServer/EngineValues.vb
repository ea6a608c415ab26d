' Stand-in for Microsoft SQL Server: T-SQL data types and value conversions of the T-SQL engine.
' Values live in SQLite as INTEGER (int, bigint, bit), REAL (decimal, money, float), TEXT (strings, and dates as
' 'yyyy-MM-dd HH:mm:ss.fff') and BLOB (varbinary, image).

Imports System.Globalization
Imports System.Text

''' <summary>A T-SQL data type: base name (lower case) with length or precision and scale.</summary>
Public Class TType
    Public Name As String
    Public Length As Integer = 0          ' -1 for max
    Public Precision As Integer = 18
    Public Scale As Integer = 0

    Public Sub New(name As String, Optional length As Integer = 0, Optional precision As Integer = 18, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant()
        Me.Length = length
        Me.Precision = precision
        Me.Scale = scale
    End Sub

    Public Shared ReadOnly Int As New TType("int")
    Public Shared ReadOnly BigInt As New TType("bigint")
    Public Shared ReadOnly Bit As New TType("bit")
    Public Shared ReadOnly Float As New TType("float")
    Public Shared ReadOnly NVarChar As New TType("nvarchar", 4000)
    Public Shared ReadOnly VarChar As New TType("varchar", 8000)
    Public Shared ReadOnly DateTime As New TType("datetime")
    Public Shared ReadOnly [Date] As New TType("date")
    Public Shared ReadOnly VarBinary As New TType("varbinary", -1)

    Public ReadOnly Property IsString As Boolean
        Get
            Select Case Name
                ' This stub counts time, xml and uniqueidentifier as strings, unlike SQL Server,
                ' where time is a date and time type, and xml and uniqueidentifier are types of
                ' their own.
                Case "nvarchar", "varchar", "char", "nchar", "text", "ntext", "sysname", "xml", "uniqueidentifier", "time"
                    Return True
            End Select
            Return False
        End Get
    End Property

    Public ReadOnly Property IsInteger As Boolean
        Get
            Select Case Name
                Case "int", "bigint", "smallint", "tinyint", "bit"
                    Return True
            End Select
            Return False
        End Get
    End Property

    Public ReadOnly Property IsNumeric As Boolean
        Get
            Select Case Name
                Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                    Return True
            End Select
            Return IsInteger
        End Get
    End Property

    Public ReadOnly Property IsDate As Boolean
        Get
            Select Case Name
                Case "date", "datetime", "datetime2", "smalldatetime", "datetimeoffset"
                    Return True
            End Select
            Return False
        End Get
    End Property

    Public ReadOnly Property IsBinary As Boolean
        Get
            Return Name = "varbinary" OrElse Name = "binary" OrElse Name = "image" OrElse Name = "timestamp" OrElse Name = "rowversion"
        End Get
    End Property

    ''' <summary>Rank in SQL Server's data type precedence (higher wins).</summary>
    Public ReadOnly Property Rank As Integer
        Get
            ' Here xml, timestamp and rowversion fall through to 0. In SQL Server's precedence
            ' list, xml ranks above datetimeoffset, and timestamp ranks between image and
            ' uniqueidentifier.
            Select Case Name
                Case "datetimeoffset" : Return 30
                Case "datetime2" : Return 29
                Case "datetime" : Return 28
                Case "smalldatetime" : Return 27
                Case "date" : Return 26
                Case "time" : Return 25
                Case "float" : Return 24
                Case "real" : Return 23
                Case "decimal", "numeric" : Return 22
                Case "money" : Return 21
                Case "smallmoney" : Return 20
                Case "bigint" : Return 19
                Case "int" : Return 18
                Case "smallint" : Return 17
                Case "tinyint" : Return 16
                Case "bit" : Return 15
                Case "ntext" : Return 14
                Case "text" : Return 13
                Case "image" : Return 12
                Case "uniqueidentifier" : Return 10
                Case "nvarchar", "sysname" : Return 9
                Case "nchar" : Return 8
                Case "varchar" : Return 7
                Case "char" : Return 6
                Case "varbinary" : Return 5
                Case "binary" : Return 4
            End Select
            Return 0
        End Get
    End Property

    ''' <summary>The T-SQL spelling, e.g. decimal(18,3) or nvarchar(50).</summary>
    Public Function ToSql() As String
        Select Case Name
            Case "decimal", "numeric"
                Return Name & "(" & Precision & "," & Scale & ")"
            Case "nvarchar", "varchar", "char", "nchar", "varbinary", "binary"
                If Length = -1 Then Return Name & "(max)"
                If Length > 0 Then Return Name & "(" & Length & ")"
                Return Name
        End Select
        Return Name
    End Function

    ''' <summary>The column type as declared in SQLite: the T-SQL name followed by a word that gives the wanted affinity.</summary>
    Public Function ToSqliteDecl() As String
        Select Case Name
            Case "int", "bigint", "smallint", "tinyint"
                Return Name
            Case "bit"
                Return "bit int"
            Case "decimal", "numeric"
                Return Name & " real(" & Precision & "," & Scale & ")"
            Case "money", "smallmoney", "float", "real"
                Return Name & " real"
            Case "nvarchar", "varchar", "char", "nchar"
                If Length > 0 Then Return Name & "(" & Length & ")"
                Return Name & " text"
            Case "varbinary", "binary", "image", "timestamp", "rowversion"
                If Length > 0 Then Return Name & " blob(" & Length & ")"
                Return Name & " blob"
        End Select
        Return Name & " text"
    End Function

    ''' <summary>Reads a T-SQL type name (with arguments), or a SQLite declared type this engine wrote.</summary>
    Public Shared Function Parse(decl As String) As TType
        If String.IsNullOrWhiteSpace(decl) Then Return Nothing
        Dim s = decl.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
        Dim args As String = Nothing
        Dim p = s.IndexOf("("c)
        If p >= 0 Then
            Dim q = s.IndexOf(")"c, p)
            If q < 0 Then q = s.Length
            args = s.Substring(p + 1, q - p - 1)
            s = s.Substring(0, p).Trim()
        End If
        Dim words = s.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        If words.Length = 0 Then Return Nothing
        Dim name = words(0)
        If words.Length > 1 AndAlso name = "double" Then name = "float"
        If name = "integer" Then name = "int"
        If name = "dec" Then name = "decimal"
        Select Case name
            Case "character", "national" : name = "nvarchar"
        End Select
        Dim t As New TType(name)
        Select Case t.Name
            Case "decimal", "numeric"
                t.Precision = 18 : t.Scale = 0
                If args IsNot Nothing Then
                    Dim a = args.Split(","c)
                    Integer.TryParse(a(0).Trim(), t.Precision)
                    If a.Length > 1 Then Integer.TryParse(a(1).Trim(), t.Scale)
                End If
            Case "money", "smallmoney"
                t.Precision = 19 : t.Scale = 4
            Case "nvarchar", "varchar", "char", "nchar", "varbinary", "binary"
                If args Is Nothing Then
                    ' Here a varchar or nvarchar written without a length gets 0, which ConvertTo
                    ' reads as 30 and Coerce ignores. SQL Server gives it a length of 1 in
                    ' declarations and uses 30 only in CAST and CONVERT.
                    t.Length = If(t.Name = "varchar" OrElse t.Name = "nvarchar", 0, 1)
                ElseIf args.Trim() = "max" Then
                    t.Length = -1
                Else
                    Integer.TryParse(args.Trim(), t.Length)
                End If
            Case "sysname"
                t.Name = "nvarchar" : t.Length = 128
            Case "text", "ntext", "xml"
                t.Length = -1
        End Select
        Return t
    End Function

    Public Shared Function Higher(a As TType, b As TType) As TType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If b.Rank > a.Rank Then Return b
        If a.Rank = b.Rank AndAlso (a.Name = "decimal" OrElse a.Name = "numeric") Then
            Dim sc = Math.Max(a.Scale, b.Scale)
            Return New TType("decimal", 0, Math.Min(38, Math.Max(a.Precision - a.Scale, b.Precision - b.Scale) + sc), sc)
        End If
        Return a
    End Function

    ''' <summary>The type name the TDS front end sends (ResultColumn.SqlType).</summary>
    Public Function WireName() As String
        Select Case Name
            Case "int", "bigint", "smallint", "tinyint", "bit", "float", "money", "date", "datetime", "uniqueidentifier"
                Return Name
            Case "decimal", "numeric" : Return "decimal"
            Case "smallmoney" : Return "money"
            Case "real" : Return "float"
            Case "datetime2", "smalldatetime", "datetimeoffset" : Return "datetime"
            Case "varbinary", "binary", "image", "timestamp", "rowversion" : Return "varbinary"
        End Select
        Return "nvarchar"
    End Function
End Class

''' <summary>Value conversions with SQL Server's meaning, shared by the SQLite functions and the statement runner.</summary>
Public Module TSqlValues

    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Public ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Public Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Function DateText(d As DateTime) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.ff", "yyyy-MM-dd HH:mm:ss.f", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm",
        "yyyy-MM-dd", "yyyy-M-d", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-ddTHH:mm:ss.fffffff",
        "yyyy-MM-dd HH:mm:ss.fffffff", "yyyy-M-d h:m:s tt", "yyyy-M-d h:m tt", "yyyy-M-d hh:mm:ss tt", "yyyy-MM-dd hh:mm:ss tt",
        "yyyy-MM-dd h:mm:ss tt", "yyyy-MM-dd hh:mm tt", "yyyy-MM-dd h:mm tt", "yyyy-MM-dd hh:mm:ss.fff tt",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/MM/dd", "yyyy/M/d", "yyyy/MM/dd HH:mm:ss", "yyyy.MM.dd",
        "M/d/yyyy", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt", "M/d/yyyy hh:mm:ss tt", "MM/dd/yyyy", "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy hh:mm:ss tt",
        "M-d-yyyy", "MMM d yyyy", "MMM d yyyy h:mmtt", "MMM dd yyyy hh:mmtt", "d MMM yyyy", "dd MMM yyyy", "d MMM yyyy HH:mm:ss", "dd-MMM-yyyy", "d-MMM-yyyy",
        "MMMM d, yyyy", "MMMM d yyyy", "d MMMM yyyy", "dd-MMM-yy", "HH:mm:ss", "HH:mm", "h:mm tt", "hh:mm:ss tt", "h:mm:ss tt"}

    ''' <summary>Reads a date the way SQL Server reads a string into datetime (default language us_english, mdy).</summary>
    Public Function TryDate(v As Object, ByRef d As DateTime) As Boolean
        If IsNull(v) Then Return False
        If TypeOf v Is DateTime Then d = CType(v, DateTime) : Return True
        If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
            d = BaseDate.AddDays(Convert.ToDouble(v, Inv)) : Return True
        End If
        Dim s = Convert.ToString(v, Inv).Trim()
        If s = "" Then d = BaseDate : Return True
        If DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then
            If s.Length <= 11 AndAlso s.Contains(":") AndAlso Not s.Contains("-") AndAlso Not s.Contains("/") Then d = BaseDate.Add(d.TimeOfDay)
            Return True
        End If
        Return DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Public Function ToDate(v As Object, Optional style As Integer = 0) As DateTime
        Dim d As DateTime
        If style <> 0 AndAlso Not IsNull(v) AndAlso TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Dim fmts As String() = Nothing
            Select Case style
                Case 103, 3 : fmts = {"d/M/yyyy", "d/M/yy", "d/M/yyyy H:m:s", "d/M/yyyy H:m"}
                Case 104, 4 : fmts = {"d.M.yyyy", "d.M.yy"}
                Case 105, 5 : fmts = {"d-M-yyyy", "d-M-yy"}
                Case 101, 1 : fmts = {"M/d/yyyy", "M/d/yy"}
                Case 112 : fmts = {"yyyyMMdd"}
            End Select
            If fmts IsNot Nothing AndAlso DateTime.TryParseExact(s, fmts, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        End If
        If TryDate(v, d) Then Return d
        Throw New TSqlException("Conversion failed when converting date and/or time from character string.", 241)
    End Function

    Private Function NumText(v As Object) As String
        Return Convert.ToString(v, Inv).Trim()
    End Function

    Public Function TryNumber(v As Object, ByRef d As Double) As Boolean
        If IsNull(v) Then Return False
        Select Case True
            Case TypeOf v Is Long, TypeOf v Is Integer, TypeOf v Is Double, TypeOf v Is Decimal, TypeOf v Is Short, TypeOf v Is Byte, TypeOf v Is Single
                d = Convert.ToDouble(v, Inv) : Return True
            Case TypeOf v Is Boolean
                d = If(CBool(v), 1, 0) : Return True
        End Select
        Dim s = NumText(v)
        If s = "" Then d = 0 : Return True
        Return Double.TryParse(s, NumberStyles.Float, Inv, d)
    End Function

    ''' <summary>Makes a value numeric the way SQL Server converts nvarchar to a number ('' is 0); Long stays Long.</summary>
    Public Function ToNumber(v As Object, Optional target As String = "numeric") As Object
        If IsNull(v) Then Return Nothing
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Dim s = NumText(v)
        ' Here an empty string becomes 0 for every target, and 'true' or 'false' become 1 or 0. In
        ' SQL Server, '' gives 0 only for integer and float targets and fails for decimal, and
        ' 'true' and 'false' are accepted only when converting to bit.
        If s = "" Then Return 0L
        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
        Dim l As Long
        If Long.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, Inv, l) Then Return l
        Dim d As Double
        ' Here a decimal string such as '1.5' comes back as a Double even when the target is int,
        ' and Coerce then truncates it to 1. SQL Server rejects '1.5' for int with error 245.
        If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
        If target = "int" OrElse target = "bigint" OrElse target = "smallint" OrElse target = "tinyint" Then
            Throw New TSqlException("Conversion failed when converting the nvarchar value '" & s & "' to data type " & target & ".", 245)
        End If
        Throw New TSqlException("Error converting data type nvarchar to " & target & ".", 8114)
    End Function

    Public Function RoundHalfAway(d As Double, scale As Integer) As Double
        If Double.IsNaN(d) OrElse Double.IsInfinity(d) Then Return d
        Try
            Dim m = CDec(d)
            If scale >= 0 Then Return CDbl(Math.Round(m, Math.Min(scale, 28), MidpointRounding.AwayFromZero))
            Dim f = CDec(Math.Pow(10, -scale))
            Return CDbl(Math.Round(m / f, 0, MidpointRounding.AwayFromZero) * f)
        Catch ex As OverflowException
            Return d
        End Try
    End Function

    ''' <summary>Value stored into a column of type t (implicit conversion on INSERT/UPDATE and in comparisons).</summary>
    Public Function Coerce(v As Object, t As TType) As Object
        If IsNull(v) OrElse t Is Nothing Then Return If(IsNull(v), Nothing, v)
        If t.Name = "bit" Then
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
                If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
            End If
            Dim n = ToNumber(v, "bit")
            Return If(Convert.ToDouble(n, Inv) <> 0, 1L, 0L)
        End If
        If t.IsInteger Then
            If TypeOf v Is Byte() Then Return v
            ' No range check is made for the integer types here, so 300 into tinyint or 3000000000
            ' into int stays as given. SQL Server raises an arithmetic overflow error instead.
            Dim n = ToNumber(v, t.Name)
            If TypeOf n Is Double Then
                Return CLng(Math.Truncate(CDbl(n)))
            End If
            Return n
        End If
        If t.IsNumeric Then
            If TypeOf v Is Byte() Then Return v
            Dim n = Convert.ToDouble(ToNumber(v, If(t.Name = "float" OrElse t.Name = "real", "float", "numeric")), Inv)
            ' The value stays a Double rounded to the scale, with no check against the declared
            ' precision. SQL Server raises an arithmetic overflow error when a value needs more
            ' digits than the precision allows. Digits beyond about 15 significant figures are
            ' also lost here.
            If t.Name = "decimal" OrElse t.Name = "numeric" Then Return RoundHalfAway(n, t.Scale)
            If t.Name = "money" OrElse t.Name = "smallmoney" Then Return RoundHalfAway(n, 4)
            Return n
        End If
        If t.IsDate Then
            If TypeOf v Is Byte() Then Return v
            Dim d = ToDate(v)
            If t.Name = "date" Then d = d.Date
            ' Seconds are cut off here, unlike SQL Server, which rounds smalldatetime to the
            ' nearest minute. Plain datetime also keeps whole milliseconds here, where SQL Server
            ' rounds them to .000, .003 or .007.
            If t.Name = "smalldatetime" Then d = New DateTime(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0)
            Return DateText(d)
        End If
        If t.IsString Then
            ' No length check is made here. With default settings, SQL Server refuses an INSERT or
            ' UPDATE whose string is longer than the column, with a truncation error.
            Return ToText(v)
        End If
        Return v
    End Function

    ''' <summary>A value shown as text the way SQL Server converts it to nvarchar (without a style).</summary>
    Public Function ToText(v As Object) As String
        If IsNull(v) Then Return Nothing
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Double Then
            Dim d = CDbl(v)
            ' Here a Double prints in plain digits with up to 12 decimals. SQL Server converts
            ' float to nvarchar with at most six significant digits, so 1234567.0 gives 1234567
            ' here but 1.23457e+006 there.
            If d = Math.Floor(d) AndAlso Math.Abs(d) < 1.0E+15 Then Return CLng(d).ToString(Inv)
            Return d.ToString("0.############", Inv)
        End If
        If TypeOf v Is Decimal Then Return CDec(v).ToString(Inv)
        ' Here dates print as yyyy-MM-dd HH:mm:ss.fff, unlike SQL Server's default conversion of
        ' datetime to nvarchar, which gives the form 'Jan  1 1900 12:00AM'.
        If TypeOf v Is DateTime Then Return DateText(CType(v, DateTime))
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
        Return Convert.ToString(v, Inv)
    End Function

    Private ReadOnly MonthShort As String() = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    ''' <summary>A date shown as text with a CONVERT style.</summary>
    Public Function DateToText(d As DateTime, style As Integer, isDateOnly As Boolean) As String
        Select Case style
            Case 1 : Return d.ToString("MM/dd/yy", Inv)
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 2 : Return d.ToString("yy.MM.dd", Inv)
            Case 102 : Return d.ToString("yyyy.MM.dd", Inv)
            Case 3 : Return d.ToString("dd/MM/yy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 4 : Return d.ToString("dd.MM.yy", Inv)
            Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
            Case 5 : Return d.ToString("dd-MM-yy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 6 : Return d.ToString("dd ", Inv) & MonthShort(d.Month - 1) & d.ToString(" yy", Inv)
            Case 106 : Return d.ToString("dd ", Inv) & MonthShort(d.Month - 1) & d.ToString(" yyyy", Inv)
            Case 7 : Return MonthShort(d.Month - 1) & d.ToString(" dd, yy", Inv)
            Case 107 : Return MonthShort(d.Month - 1) & d.ToString(" dd, yyyy", Inv)
            Case 8, 108, 24 : Return d.ToString("HH:mm:ss", Inv)
            Case 10 : Return d.ToString("MM-dd-yy", Inv)
            Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
            Case 11 : Return d.ToString("yy/MM/dd", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 12 : Return d.ToString("yyMMdd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 20, 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 21, 121, 25 : Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            ' Milliseconds always print here, whereas SQL Server leaves out the fraction in styles
            ' 126 and 127 when it is zero.
            Case 126, 127 : Return d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
            Case 9, 109 : Return MonthShort(d.Month - 1) & " " & d.Day.ToString(Inv).PadLeft(2) & d.ToString(" yyyy h:mm:ss:ffftt", Inv)
            Case 13, 113 : Return d.ToString("dd ", Inv) & MonthShort(d.Month - 1) & d.ToString(" yyyy HH:mm:ss:fff", Inv)
            Case 14, 114 : Return d.ToString("HH:mm:ss:fff", Inv)
        End Select
        If isDateOnly Then Return d.ToString("yyyy-MM-dd", Inv)
        Return MonthShort(d.Month - 1) & " " & d.Day.ToString(Inv).PadLeft(2) & " " & d.ToString("yyyy", Inv) & " " & d.ToString("h:mmtt", Inv).PadLeft(7)
    End Function

    ''' <summary>CONVERT(target, value, style), the source having type source (or Nothing when unknown).</summary>
    Public Function ConvertTo(v As Object, target As TType, source As TType, style As Integer) As Object
        If IsNull(v) Then Return Nothing
        If target.IsString Then
            Dim s As String
            If source IsNot Nothing AndAlso source.IsDate Then
                s = DateToText(ToDate(v), style, source.Name = "date")
            ElseIf source IsNot Nothing AndAlso (source.Name = "decimal" OrElse source.Name = "numeric") AndAlso Not TypeOf v Is String Then
                s = RoundHalfAway(Convert.ToDouble(v, Inv), source.Scale).ToString("F" & source.Scale, Inv)
            ElseIf source IsNot Nothing AndAlso (source.Name = "money" OrElse source.Name = "smallmoney") AndAlso Not TypeOf v Is String Then
                s = Convert.ToDouble(v, Inv).ToString("F2", Inv)
            ElseIf source IsNot Nothing AndAlso source.Name = "float" AndAlso TypeOf v Is Double Then
                s = CDbl(v).ToString("G6", Inv)
            Else
                s = ToText(v)
            End If
            Dim len = target.Length
            If len = 0 Then len = 30
            ' Every result is cut to the target length here. SQL Server does that for strings and
            ' dates, but a number that does not fit gives '*' for char or varchar and an error for
            ' nchar or nvarchar.
            If len > 0 AndAlso s.Length > len Then s = s.Substring(0, len)
            Return s
        End If
        If target.IsDate Then
            Dim d = ToDate(v, style)
            If target.Name = "date" Then d = d.Date
            Return DateText(d)
        End If
        If target.Name = "decimal" OrElse target.Name = "numeric" Then
            Dim d As Double
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If Not Double.TryParse(s, NumberStyles.Float, Inv, d) Then Throw New TSqlException("Error converting data type nvarchar to numeric.", 8114)
            Else
                d = Convert.ToDouble(ToNumber(v), Inv)
            End If
            Return RoundHalfAway(d, target.Scale)
        End If
        If target.IsInteger Then
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If target.Name = "bit" Then Return Coerce(v, target)
                If s = "" Then Return 0L
                Dim l As Long
                If Long.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, Inv, l) Then Return l
                Throw New TSqlException("Conversion failed when converting the " & If(source IsNot Nothing AndAlso source.IsString, source.Name, "nvarchar") & " value '" & s & "' to data type " & target.Name & ".", 245)
            End If
            If target.Name = "bit" Then Return Coerce(v, target)
            If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
            Return Convert.ToInt64(ToNumber(v), Inv)
        End If
        If target.IsNumeric Then
            Return Coerce(v, target)
        End If
        If target.IsBinary Then
            ' Here strings always become UTF-16 bytes. In SQL Server, a varchar string converts to
            ' its single-byte code-page bytes, and only nvarchar gives UTF-16.
            If TypeOf v Is String Then Return Encoding.Unicode.GetBytes(CStr(v))
            Return v
        End If
        Return v
    End Function

    ''' <summary>A value read from SQLite given back as the .NET value of the T-SQL type; False when it does not fit.</summary>
    Public Function TryOut(v As Object, t As TType, ByRef result As Object) As Boolean
        If IsNull(v) Then result = DBNull.Value : Return True
        Try
            Select Case t.WireName()
                Case "int"
                    Dim d As Double
                    If Not TryNumber(v, d) OrElse d < Integer.MinValue OrElse d > Integer.MaxValue Then Return False
                    result = CInt(Math.Truncate(d)) : Return True
                Case "bigint"
                    If TypeOf v Is Long Then result = v : Return True
                    Dim d As Double
                    If Not TryNumber(v, d) Then Return False
                    result = CLng(Math.Truncate(d)) : Return True
                Case "smallint"
                    Dim d As Double
                    If Not TryNumber(v, d) OrElse d < Short.MinValue OrElse d > Short.MaxValue Then Return False
                    result = CShort(Math.Truncate(d)) : Return True
                Case "tinyint"
                    Dim d As Double
                    If Not TryNumber(v, d) OrElse d < 0 OrElse d > 255 Then Return False
                    result = CByte(Math.Truncate(d)) : Return True
                Case "bit"
                    If TypeOf v Is String Then
                        Dim s = CStr(v).Trim()
                        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then result = True : Return True
                        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then result = False : Return True
                    End If
                    Dim d As Double
                    If Not TryNumber(v, d) Then Return False
                    result = (d <> 0) : Return True
                Case "decimal", "money"
                    Dim d As Double
                    If Not TryNumber(v, d) Then Return False
                    If Double.IsNaN(d) OrElse Double.IsInfinity(d) OrElse Math.Abs(d) > 7.9E+27 Then Return False
                    Dim sc = If(t.WireName() = "money", 4, t.Scale)
                    result = Math.Round(CDec(d), Math.Min(sc, 28), MidpointRounding.AwayFromZero) : Return True
                Case "float"
                    Dim d As Double
                    If Not TryNumber(v, d) Then Return False
                    result = d : Return True
                Case "date", "datetime"
                    Dim d As DateTime
                    If TypeOf v Is String Then
                        If Not TryDate(v, d) Then Return False
                    ElseIf TypeOf v Is Long OrElse TypeOf v Is Double Then
                        d = BaseDate.AddDays(Convert.ToDouble(v, Inv))
                    Else
                        Return False
                    End If
                    result = If(t.WireName() = "date", d.Date, d) : Return True
                Case "varbinary"
                    If TypeOf v Is Byte() Then result = v : Return True
                    If TypeOf v Is String Then result = Encoding.Unicode.GetBytes(CStr(v)) : Return True
                    Return False
                Case "uniqueidentifier"
                    Dim g As Guid
                    If Guid.TryParse(ToText(v), g) Then result = g : Return True
                    Return False
            End Select
            If TypeOf v Is Byte() Then Return False
            result = ToText(v) : Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>A .NET value (parameter or variable) made ready to bind to SQLite.</summary>
    Public Function ToSqliteValue(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        Select Case True
            Case TypeOf v Is DateTime : Return DateText(CType(v, DateTime))
            Case TypeOf v Is Boolean : Return If(CBool(v), 1L, 0L)
            Case TypeOf v Is Decimal : Return CDbl(CDec(v))
            Case TypeOf v Is Single : Return CDbl(CSng(v))
            Case TypeOf v Is Integer, TypeOf v Is Short, TypeOf v Is Byte, TypeOf v Is SByte, TypeOf v Is UShort, TypeOf v Is UInteger : Return Convert.ToInt64(v)
            Case TypeOf v Is Guid : Return v.ToString().ToUpperInvariant()
            Case TypeOf v Is TimeSpan : Return CType(v, TimeSpan).ToString()
            Case TypeOf v Is DateTimeOffset : Return DateText(CType(v, DateTimeOffset).DateTime)
        End Select
        Return v
    End Function

    ''' <summary>T-SQL type of a .NET value, used for SELECT columns of unknown type.</summary>
    Public Function TypeOfValue(v As Object) As TType
        If TypeOf v Is Long Then
            Dim l = CLng(v)
            If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return TType.Int
            Return TType.BigInt
        End If
        If TypeOf v Is Double Then Return TType.Float
        If TypeOf v Is Byte() Then Return TType.VarBinary
        Return TType.NVarChar
    End Function

    ''' <summary>Turns a T-SQL LIKE pattern into a .NET regular expression.</summary>
    Public Function LikeToRegex(pattern As String, Optional escape As Char = ControlChars.NullChar) As String
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < pattern.Length
            Dim c = pattern(i)
            If escape <> ControlChars.NullChar AndAlso c = escape AndAlso i + 1 < pattern.Length Then
                sb.Append(Text.RegularExpressions.Regex.Escape(pattern(i + 1).ToString()))
                i += 2
                Continue While
            End If
            Select Case c
                Case "%"c : sb.Append(".*")
                Case "_"c : sb.Append(".")
                Case "["c
                    Dim j = pattern.IndexOf("]"c, i + 1)
                    If j < 0 Then
                        sb.Append("\[")
                    Else
                        Dim body = pattern.Substring(i + 1, j - i - 1)
                        Dim neg = body.StartsWith("^")
                        If neg Then body = body.Substring(1)
                        sb.Append("[").Append(If(neg, "^", "")).Append(body.Replace("\", "\\")).Append("]")
                        i = j
                    End If
                Case Else
                    sb.Append(Text.RegularExpressions.Regex.Escape(c.ToString()))
            End Select
            i += 1
        End While
        Return sb.ToString()
    End Function
End Module
