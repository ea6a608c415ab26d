' Stand-in for Microsoft SQL Server: the T-SQL built-in functions, registered as SQLite functions (t_*) with
' SQL Server's meaning.

Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Registers SQLite scalar functions named t_* on a connection, each carrying a T-SQL built-in's
''' meaning. Every function goes through Reg, which turns a Nothing result into DBNull. Reg also
''' stores any TSqlException in the thread-static LastFunctionError before rethrowing it. Date,
''' type-name and format work is shared through NormPart, DatePart, TypeFromText (cached per type
''' text) and the Fn* routines.
''' </summary>
Public Module TSqlFunctions

    Private Function Arg(a As Object(), i As Integer) As Object
        If i >= a.Length OrElse TypeOf a(i) Is DBNull Then Return Nothing
        Return a(i)
    End Function

    Private Function Str(v As Object) As String
        Return ToText(v)
    End Function

    Private Function Int(v As Object) As Integer
        Return CInt(Convert.ToDouble(ToNumber(v), Inv))
    End Function

    Private Function Res(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        Return v
    End Function

    ''' <summary>Registers every t_* function on a new connection.</summary>
    Public Sub Register(conn As SqliteConnection)
        Reg(conn, "t_cv", True, Function(a) Coerce(Arg(a, 0), TypeFromText(Arg(a, 1))))
        Reg(conn, "t_num", True, Function(a) ToNumber(Arg(a, 0)))
        Reg(conn, "t_convert", True, AddressOf FnConvert)
        Reg(conn, "t_tryconvert", True, Function(a)
                                             Try
                                                 Return FnConvert(a)
                                             Catch ex As TSqlException
                                                 Return Nothing
                                             End Try
                                         End Function)
        Reg(conn, "t_add", True, AddressOf FnAdd)
        Reg(conn, "t_len", True, Function(a)
                                     Dim v = Arg(a, 0)
                                     If v Is Nothing Then Return Nothing
                                     Return CLng(Str(v).TrimEnd(" "c).Length)
                                 End Function)
        Reg(conn, "t_datalength", True, Function(a)
                                            Dim v = Arg(a, 0)
                                            If v Is Nothing Then Return Nothing
                                            If TypeOf v Is Byte() Then Return CLng(CType(v, Byte()).Length)
                                            If TypeOf v Is Long Then Return 8L
                                            If TypeOf v Is Double Then Return 8L
                                            ' Every text value counts two bytes per character
                                            ' here, as nvarchar does, while SQL Server gives one
                                            ' byte per character for varchar under single-byte
                                            ' collations.
                                            Return CLng(Str(v).Length * 2)
                                        End Function)
        Reg(conn, "t_replace", True, Function(a)
                                         Dim s = Arg(a, 0), f = Arg(a, 1), r = Arg(a, 2)
                                         If s Is Nothing OrElse f Is Nothing OrElse r Is Nothing Then Return Nothing
                                         Dim fs = Str(f)
                                         If fs = "" Then Return Str(s)
                                         Return Str(s).Replace(fs, Str(r), StringComparison.OrdinalIgnoreCase)
                                     End Function)
        Reg(conn, "t_charindex", True, Function(a)
                                           Dim f = Arg(a, 0), s = Arg(a, 1)
                                           If f Is Nothing OrElse s Is Nothing Then Return Nothing
                                           Dim start = If(Arg(a, 2) Is Nothing, 1, Math.Max(1, Int(Arg(a, 2))))
                                           Dim ss = Str(s)
                                           If start > ss.Length Then Return 0L
                                           ' An empty search string gives the start position here,
                                           ' because .NET IndexOf matches an empty string at
                                           ' startIndex, whereas SQL Server's CHARINDEX returns 0
                                           ' for an empty expression to find.
                                           Return CLng(ss.IndexOf(Str(f), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
                                       End Function)
        Reg(conn, "t_patindex", True, Function(a)
                                          Dim p = Arg(a, 0), s = Arg(a, 1)
                                          If p Is Nothing OrElse s Is Nothing Then Return Nothing
                                          Dim pat = Str(p)
                                          Dim anchoredStart = Not pat.StartsWith("%")
                                          Dim anchoredEnd = Not pat.EndsWith("%")
                                          Dim core = pat.Trim("%"c)
                                          Dim rx = LikeToRegex(core)
                                          If anchoredStart Then rx = "^" & rx
                                          If anchoredEnd Then rx &= "$"
                                          Dim m = Regex.Match(Str(s), rx, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                                          Return If(m.Success, CLng(m.Index + 1), 0L)
                                      End Function)
        Reg(conn, "t_like", True, Function(a)
                                      Dim s = Arg(a, 0), p = Arg(a, 1)
                                      If s Is Nothing OrElse p Is Nothing Then Return Nothing
                                      Dim esc = If(Arg(a, 2) Is Nothing, ControlChars.NullChar, Str(Arg(a, 2))(0))
                                      Return If(Regex.IsMatch(Str(s), "^" & LikeToRegex(Str(p), esc) & "$", RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1L, 0L)
                                  End Function)
        Reg(conn, "t_substring", True, Function(a)
                                           Dim s = Arg(a, 0)
                                           If s Is Nothing OrElse Arg(a, 1) Is Nothing OrElse Arg(a, 2) Is Nothing Then Return Nothing
                                           Dim ss = Str(s)
                                           Dim st = Int(Arg(a, 1)), ln = Int(Arg(a, 2))
                                           If ln < 0 Then Throw New TSqlException("Invalid length parameter passed to the substring function.", 537)
                                           Dim e = st + ln - 1
                                           If st < 1 Then st = 1
                                           If e > ss.Length Then e = ss.Length
                                           If e < st Then Return ""
                                           Return ss.Substring(st - 1, e - st + 1)
                                       End Function)
        Reg(conn, "t_left", True, Function(a)
                                      Dim s = Arg(a, 0)
                                      If s Is Nothing OrElse Arg(a, 1) Is Nothing Then Return Nothing
                                      Dim ss = Str(s), n = Int(Arg(a, 1))
                                      If n < 0 Then Throw New TSqlException("Invalid length parameter passed to the left function.", 536)
                                      Return If(n >= ss.Length, ss, ss.Substring(0, n))
                                  End Function)
        Reg(conn, "t_right", True, Function(a)
                                       Dim s = Arg(a, 0)
                                       If s Is Nothing OrElse Arg(a, 1) Is Nothing Then Return Nothing
                                       Dim ss = Str(s), n = Int(Arg(a, 1))
                                       If n < 0 Then Throw New TSqlException("Invalid length parameter passed to the right function.", 536)
                                       Return If(n >= ss.Length, ss, ss.Substring(ss.Length - n))
                                   End Function)
        Reg(conn, "t_replicate", True, Function(a)
                                           Dim s = Arg(a, 0)
                                           If s Is Nothing OrElse Arg(a, 1) Is Nothing Then Return Nothing
                                           Dim n = Int(Arg(a, 1))
                                           If n < 0 Then Return Nothing
                                           Return String.Concat(Enumerable.Repeat(Str(s), n))
                                       End Function)
        ' A negative count gives an empty string here, unlike SQL Server, where SPACE returns NULL
        ' for a negative argument.
        Reg(conn, "t_space", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, New String(" "c, Math.Max(0, Int(Arg(a, 0))))))
        Reg(conn, "t_reverse", True, Function(a)
                                         If Arg(a, 0) Is Nothing Then Return Nothing
                                         Dim c = Str(Arg(a, 0)).ToCharArray()
                                         Array.Reverse(c)
                                         Return New String(c)
                                     End Function)
        Reg(conn, "t_stuff", True, Function(a)
                                       Dim s = Arg(a, 0)
                                       If s Is Nothing OrElse Arg(a, 1) Is Nothing OrElse Arg(a, 2) Is Nothing Then Return Nothing
                                       Dim ss = Str(s), st = Int(Arg(a, 1)), ln = Int(Arg(a, 2))
                                       If st < 1 OrElse st > ss.Length OrElse ln < 0 Then Return Nothing
                                       Dim r = If(Arg(a, 3) Is Nothing, "", Str(Arg(a, 3)))
                                       Return ss.Substring(0, st - 1) & r & If(st - 1 + ln >= ss.Length, "", ss.Substring(st - 1 + ln))
                                   End Function)
        Reg(conn, "t_upper", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, Str(Arg(a, 0)).ToUpperInvariant()))
        Reg(conn, "t_lower", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, Str(Arg(a, 0)).ToLowerInvariant()))
        Reg(conn, "t_ltrim", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, Str(Arg(a, 0)).TrimStart(" "c)))
        Reg(conn, "t_rtrim", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, Str(Arg(a, 0)).TrimEnd(" "c)))
        Reg(conn, "t_trim", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, Str(Arg(a, 0)).Trim(" "c)))
        Reg(conn, "t_concat", True, Function(a)
                                        Dim sb As New StringBuilder()
                                        For i = 0 To a.Length - 1
                                            If Arg(a, i) IsNot Nothing Then sb.Append(Str(Arg(a, i)))
                                        Next
                                        Return sb.ToString()
                                    End Function)
        Reg(conn, "t_str", True, Function(a)
                                     If Arg(a, 0) Is Nothing Then Return Nothing
                                     Dim d = Convert.ToDouble(ToNumber(Arg(a, 0)), Inv)
                                     Dim ln = If(Arg(a, 1) Is Nothing, 10, Int(Arg(a, 1)))
                                     Dim dc = If(Arg(a, 2) Is Nothing, 0, Int(Arg(a, 2)))
                                     Dim s = RoundHalfAway(d, dc).ToString("F" & dc, Inv)
                                     If s.Length > ln Then Return New String("*"c, ln)
                                     Return s.PadLeft(ln)
                                 End Function)
        Reg(conn, "t_isnumeric", True, Function(a)
                                           Dim v = Arg(a, 0)
                                           If v Is Nothing Then Return 0L
                                           If TypeOf v Is Long OrElse TypeOf v Is Double Then Return 1L
                                           Dim s = Str(v).Trim()
                                           If s = "" Then Return 0L
                                           Dim d As Decimal
                                           Return If(Decimal.TryParse(s, NumberStyles.Number Or NumberStyles.AllowCurrencySymbol Or NumberStyles.AllowExponent, Inv, d) OrElse s = "$" OrElse s = "+" OrElse s = "-", 1L, 0L)
                                       End Function)
        Reg(conn, "t_isdate", True, Function(a)
                                        Dim v = Arg(a, 0)
                                        If v Is Nothing OrElse TypeOf v Is Long OrElse TypeOf v Is Double Then Return 0L
                                        Dim d As DateTime
                                        Return If(Str(v).Trim() <> "" AndAlso TryDate(v, d), 1L, 0L)
                                    End Function)
        Reg(conn, "t_round", True, Function(a)
                                       Dim v = Arg(a, 0)
                                       If v Is Nothing OrElse Arg(a, 1) Is Nothing Then Return Nothing
                                       Dim n = ToNumber(v)
                                       Dim places = Int(Arg(a, 1))
                                       Dim trunc = Arg(a, 2) IsNot Nothing AndAlso Int(Arg(a, 2)) <> 0
                                       ' For integer input the third (truncate) argument is
                                       ' ignored, so ROUND(750, -2, 1) gives 800 here, while SQL
                                       ' Server truncates to 700.
                                       If TypeOf n Is Long Then
                                           If places >= 0 Then Return n
                                           Return CLng(RoundHalfAway(CDbl(CLng(n)), places))
                                       End If
                                       Dim d = CDbl(n)
                                       If trunc Then
                                           Dim f = Math.Pow(10, places)
                                           Return Math.Truncate(d * f) / f
                                       End If
                                       Return RoundHalfAway(d, places)
                                   End Function)
        Reg(conn, "t_ceiling", True, Function(a)
                                         Dim n = ToNumber(Arg(a, 0))
                                         If n Is Nothing OrElse TypeOf n Is Long Then Return n
                                         Return Math.Ceiling(CDbl(n))
                                     End Function)
        Reg(conn, "t_floor", True, Function(a)
                                       Dim n = ToNumber(Arg(a, 0))
                                       If n Is Nothing OrElse TypeOf n Is Long Then Return n
                                       Return Math.Floor(CDbl(n))
                                   End Function)
        Reg(conn, "t_abs", True, Function(a)
                                     Dim n = ToNumber(Arg(a, 0))
                                     If n Is Nothing Then Return Nothing
                                     If TypeOf n Is Long Then Return Math.Abs(CLng(n))
                                     Return Math.Abs(CDbl(n))
                                 End Function)
        Reg(conn, "t_power", True, Function(a)
                                       Dim x = ToNumber(Arg(a, 0)), y = ToNumber(Arg(a, 1))
                                       If x Is Nothing OrElse y Is Nothing Then Return Nothing
                                       Dim r = Math.Pow(Convert.ToDouble(x), Convert.ToDouble(y))
                                       If TypeOf x Is Long Then Return CLng(Math.Truncate(r))
                                       Return r
                                   End Function)
        Reg(conn, "t_sqrt", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, CObj(Math.Sqrt(Convert.ToDouble(ToNumber(Arg(a, 0)))))))
        ' The result is always an integer here, whereas SQL Server's SIGN returns the argument's
        ' own type, for example float for a float argument.
        Reg(conn, "t_sign", True, Function(a) If(Arg(a, 0) Is Nothing, Nothing, CObj(CLng(Math.Sign(Convert.ToDouble(ToNumber(Arg(a, 0))))))))
        Reg(conn, "t_getdate", False, Function(a) DateText(DateTime.Now))
        Reg(conn, "t_getutcdate", False, Function(a) DateText(DateTime.UtcNow))
        Reg(conn, "t_newid", False, Function(a) Guid.NewGuid().ToString().ToUpperInvariant())
        Reg(conn, "t_dateadd", True, AddressOf FnDateAdd)
        Reg(conn, "t_datediff", True, AddressOf FnDateDiff)
        Reg(conn, "t_datepart", True, Function(a)
                                          If Arg(a, 1) Is Nothing Then Return Nothing
                                          Return CLng(DatePart(Str(Arg(a, 0)), ToDate(Arg(a, 1))))
                                      End Function)
        Reg(conn, "t_datename", True, Function(a)
                                          If Arg(a, 1) Is Nothing Then Return Nothing
                                          Dim d = ToDate(Arg(a, 1))
                                          Select Case NormPart(Str(Arg(a, 0)))
                                              ' Names always come out in English here, while SQL
                                              ' Server's DATENAME follows the session language.
                                              Case "month" : Return d.ToString("MMMM", Inv)
                                              Case "weekday" : Return d.ToString("dddd", Inv)
                                          End Select
                                          Return DatePart(Str(Arg(a, 0)), d).ToString(Inv)
                                      End Function)
        Reg(conn, "t_eomonth", True, Function(a)
                                         If Arg(a, 0) Is Nothing Then Return Nothing
                                         Dim d = ToDate(Arg(a, 0)).Date
                                         If Arg(a, 1) IsNot Nothing Then d = d.AddMonths(Int(Arg(a, 1)))
                                         Return DateText(New DateTime(d.Year, d.Month, DateTime.DaysInMonth(d.Year, d.Month)))
                                     End Function)
        Reg(conn, "t_datefromparts", True, Function(a)
                                               If Arg(a, 0) Is Nothing OrElse Arg(a, 1) Is Nothing OrElse Arg(a, 2) Is Nothing Then Return Nothing
                                               ' Out-of-range parts make DateTime throw a .NET
                                               ' ArgumentOutOfRangeException rather than a
                                               ' TSqlException, so LastFunctionError is not set and
                                               ' TRY_CONVERT-style catching does not apply. SQL
                                               ' Server raises its own error instead.
                                               Return DateText(New DateTime(Int(Arg(a, 0)), Int(Arg(a, 1)), Int(Arg(a, 2))))
                                           End Function)
        Reg(conn, "t_format", True, AddressOf FnFormat)
        Reg(conn, "t_objname", True, Function(a)
                                         Dim v = Arg(a, 0)
                                         If v Is Nothing Then Return Nothing
                                         Dim s = Str(v)
                                         Dim parts = s.Split("."c)
                                         Return parts(parts.Length - 1).Trim().Trim("["c, "]"c, """"c)
                                     End Function)
        Reg(conn, "t_typename", True, Function(a)
                                          Dim t = TypeFromText(Arg(a, 0))
                                          Return If(t Is Nothing, "nvarchar", t.Name)
                                      End Function)
        Reg(conn, "t_typelen", True, Function(a)
                                         Dim t = TypeFromText(Arg(a, 0))
                                         If t Is Nothing OrElse Not (t.IsString OrElse t.IsBinary) Then Return Nothing
                                         Return CLng(t.Length)
                                     End Function)
        Reg(conn, "t_typebytes", True, Function(a)
                                           Dim t = TypeFromText(Arg(a, 0))
                                           If t Is Nothing Then Return 0L
                                           Select Case t.Name
                                               Case "int" : Return 4L
                                               Case "bigint", "float", "datetime", "money" : Return 8L
                                               Case "smallint" : Return 2L
                                               Case "tinyint", "bit" : Return 1L
                                               Case "date" : Return 3L
                                               ' Decimal and numeric always report 9 bytes here,
                                               ' whereas SQL Server stores 5, 9, 13 or 17 bytes
                                               ' depending on precision.
                                               Case "decimal", "numeric" : Return 9L
                                               Case "nvarchar", "nchar" : Return If(t.Length <= 0, -1L, CLng(t.Length * 2))
                                           End Select
                                           Return If(t.Length <= 0, -1L, CLng(t.Length))
                                       End Function)
        Reg(conn, "t_typeprec", True, Function(a)
                                          Dim t = TypeFromText(Arg(a, 0))
                                          If t Is Nothing Then Return Nothing
                                          Select Case t.Name
                                              Case "decimal", "numeric", "money" : Return CLng(t.Precision)
                                              Case "int" : Return 10L
                                              Case "bigint" : Return 19L
                                              Case "smallint" : Return 5L
                                              Case "tinyint" : Return 3L
                                              Case "float" : Return 53L
                                          End Select
                                          Return Nothing
                                      End Function)
        Reg(conn, "t_typescale", True, Function(a)
                                           Dim t = TypeFromText(Arg(a, 0))
                                           If t Is Nothing OrElse Not t.IsNumeric Then Return Nothing
                                           Return CLng(If(t.IsInteger, 0, t.Scale))
                                       End Function)
        Reg(conn, "t_typeid", True, Function(a)
                                        Dim t = TypeFromText(Arg(a, 0))
                                        If t Is Nothing Then Return 231L
                                        Select Case t.Name
                                            Case "int" : Return 56L
                                            Case "bigint" : Return 127L
                                            Case "smallint" : Return 52L
                                            Case "tinyint" : Return 48L
                                            Case "bit" : Return 104L
                                            Case "decimal" : Return 106L
                                            Case "numeric" : Return 108L
                                            Case "money" : Return 60L
                                            Case "float" : Return 62L
                                            Case "real" : Return 59L
                                            Case "date" : Return 40L
                                            Case "datetime" : Return 61L
                                            Case "datetime2" : Return 42L
                                            Case "varchar" : Return 167L
                                            Case "char" : Return 175L
                                            Case "nchar" : Return 239L
                                            Case "text" : Return 35L
                                            Case "ntext" : Return 99L
                                            Case "image" : Return 34L
                                            Case "varbinary" : Return 165L
                                            Case "uniqueidentifier" : Return 36L
                                        End Select
                                        Return 231L
                                    End Function)
    End Sub

    Private ReadOnly TypeCache As New Concurrent.ConcurrentDictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)

    Public Function TypeFromText(v As Object) As TType
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Dim s = CStr(v)
        Return TypeCache.GetOrAdd(s, Function(k) TType.Parse(k))
    End Function

    <ThreadStatic> Public LastFunctionError As TSqlException

    Private Sub Reg(conn As SqliteConnection, name As String, deterministic As Boolean, f As Func(Of Object(), Object))
        conn.CreateFunction(Of Object)(name, Function(a As Object())
                                                 Try
                                                     Return Res(f(a))
                                                 Catch ex As TSqlException
                                                     LastFunctionError = ex
                                                     Throw
                                                 End Try
                                             End Function, deterministic)
    End Sub

    Private Function FnConvert(a As Object()) As Object
        ' t_convert(targetType, value, style, sourceType)
        Dim t = TypeFromText(Arg(a, 0))
        Dim style = If(Arg(a, 2) Is Nothing, 0, Int(Arg(a, 2)))
        Return ConvertTo(Arg(a, 1), t, TypeFromText(Arg(a, 3)), style)
    End Function

    ''' <summary>T-SQL + on values whose types were not known when the statement was translated.</summary>
    Private Function FnAdd(a As Object()) As Object
        Dim x = Arg(a, 0), y = Arg(a, 1)
        If x Is Nothing OrElse y Is Nothing Then Return Nothing
        If TypeOf x Is String AndAlso TypeOf y Is String Then Return CStr(x) & CStr(y)
        If TypeOf x Is Byte() OrElse TypeOf y Is Byte() Then Return Nothing
        Dim nx = ToNumber(x), ny = ToNumber(y)
        If TypeOf nx Is Long AndAlso TypeOf ny Is Long Then Return CLng(nx) + CLng(ny)
        Return Convert.ToDouble(nx, Inv) + Convert.ToDouble(ny, Inv)
    End Function

    Public Function NormPart(p As String) As String
        Select Case p.Trim().ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
        End Select
        ' Parts such as microsecond, nanosecond and iso_week, which SQL Server accepts, end here
        ' with error 155.
        Throw New TSqlException("'" & p & "' is not a recognized datepart option.", 155, 15)
    End Function

    Public Function DatePart(p As String, d As DateTime) As Integer
        Select Case NormPart(p)
            Case "year" : Return d.Year
            Case "quarter" : Return (d.Month - 1) \ 3 + 1
            Case "month" : Return d.Month
            Case "dayofyear" : Return d.DayOfYear
            Case "day" : Return d.Day
            ' Weeks start on Sunday and weekday 1 is Sunday, as under SQL Server's default
            ' DATEFIRST 7. A session SET DATEFIRST, which SQL Server honours, has no effect here.
            Case "week" : Return (d.DayOfYear + CInt(New DateTime(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1
            Case "weekday" : Return CInt(d.DayOfWeek) + 1
            Case "hour" : Return d.Hour
            Case "minute" : Return d.Minute
            Case "second" : Return d.Second
            Case "millisecond" : Return d.Millisecond
        End Select
        Return 0
    End Function

    Private Function FnDateAdd(a As Object()) As Object
        If Arg(a, 1) Is Nothing OrElse Arg(a, 2) Is Nothing Then Return Nothing
        Dim d = ToDate(Arg(a, 2))
        Dim n = Convert.ToDouble(ToNumber(Arg(a, 1)), Inv)
        Dim k = CInt(Math.Truncate(n))
        Select Case NormPart(Str(Arg(a, 0)))
            Case "year" : d = d.AddYears(k)
            Case "quarter" : d = d.AddMonths(3 * k)
            Case "month" : d = d.AddMonths(k)
            Case "day", "dayofyear", "weekday" : d = d.AddDays(k)
            Case "week" : d = d.AddDays(7 * k)
            Case "hour" : d = d.AddHours(k)
            Case "minute" : d = d.AddMinutes(k)
            Case "second" : d = d.AddSeconds(k)
            Case "millisecond" : d = d.AddMilliseconds(k)
        End Select
        Return DateText(d)
    End Function

    Private Function FnDateDiff(a As Object()) As Object
        If Arg(a, 1) Is Nothing OrElse Arg(a, 2) Is Nothing Then Return Nothing
        Dim x = ToDate(Arg(a, 1)), y = ToDate(Arg(a, 2))
        Select Case NormPart(Str(Arg(a, 0)))
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year - x.Year) * 4 + ((y.Month - 1) \ 3 - (x.Month - 1) \ 3))
            Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "day", "dayofyear", "weekday" : Return CLng((y.Date - x.Date).TotalDays)
            Case "week"
                Dim sx = x.Date.AddDays(-CInt(x.DayOfWeek)), sy = y.Date.AddDays(-CInt(y.DayOfWeek))
                Return CLng((sy - sx).TotalDays / 7)
            Case "hour" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerHour) - Trunc(x, TimeSpan.TicksPerHour)) / CDbl(TimeSpan.TicksPerHour)))
            Case "minute" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerMinute) - Trunc(x, TimeSpan.TicksPerMinute)) / CDbl(TimeSpan.TicksPerMinute)))
            Case "second" : Return CLng(Math.Floor((Trunc(y, TimeSpan.TicksPerSecond) - Trunc(x, TimeSpan.TicksPerSecond)) / CDbl(TimeSpan.TicksPerSecond)))
            Case "millisecond" : Return CLng((y - x).TotalMilliseconds)
        End Select
        Return Nothing
    End Function

    Private Function Trunc(d As DateTime, unit As Long) As Long
        Return d.Ticks - d.Ticks Mod unit
    End Function

    Private Function FnFormat(a As Object()) As Object
        ' t_format(value, format, culture, sourceType)
        Dim v = Arg(a, 0)
        If v Is Nothing OrElse Arg(a, 1) Is Nothing Then Return Nothing
        Dim fmt = Str(Arg(a, 1))
        Dim culture As CultureInfo = Inv
        If Arg(a, 2) IsNot Nothing Then
            Try
                culture = CultureInfo.GetCultureInfo(Str(Arg(a, 2)))
            Catch ex As Exception
                Return Nothing
            End Try
        End If
        Dim src = TypeFromText(Arg(a, 3))
        Try
            If (src IsNot Nothing AndAlso src.IsDate) OrElse (src Is Nothing AndAlso TypeOf v Is String) Then
                Dim d As DateTime
                If TryDate(v, d) Then Return d.ToString(fmt, culture)
                Return Nothing
            End If
            Dim n = ToNumber(v)
            If TypeOf n Is Long Then Return CLng(n).ToString(fmt, culture)
            Return CDec(CDbl(n)).ToString(fmt, culture)
        Catch ex As FormatException
            Return Nothing
        End Try
    End Function
End Module
