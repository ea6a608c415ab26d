' Stand-in for Microsoft SQL Server: the T-SQL engine. Each database is a SQLite file in the data folder; each batch
' is parsed with ScriptDom and walked statement by statement; DML and DDL are rewritten to SQLite (EngineTranslator,
' EngineDdl) and run on the session's database.

Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>
''' Runs T-SQL batches for each client session by dispatching every parsed statement on its type.
''' DML is rewritten through SqlTranslator, and DDL is handed to TSqlDdl. Each batch, procedure,
''' dynamic string or scalar function call gets its own Frame of variables. RETURN, BREAK and
''' CONTINUE travel as exceptions up to the loop or call that handles them. SessionContext keeps one
''' SQLite connection per session and caches table shapes and routines, which are cleared when the
''' connection closes, a table variable is dropped or a transaction rolls back.
''' </summary>
Public Class VarSlot
    Public Type As TType
    Public Value As Object       ' SQLite-ready value, Nothing for NULL
End Class

''' <summary>Variables and status of one batch, procedure or function call.</summary>
Public Class Frame
    Public Vars As New Dictionary(Of String, VarSlot)(StringComparer.OrdinalIgnoreCase)
    Public RowCount As Long
    Public LastErrorNumber As Integer
    Public CatchMessage As String
    Public CatchNumber As Object
    Public CatchError As TSqlException
    Public Script As String
    Public TableVars As New List(Of String)
    Public ReturnValue As Object

    Public Function GetVar(name As String) As VarSlot
        Dim v As VarSlot = Nothing
        If Vars.TryGetValue(name, v) Then Return v
        Return Nothing
    End Function
End Class

Public Class TableInfo
    Public Name As String
    Public IsView As Boolean
    Public IsTemp As Boolean
    Public Columns As List(Of ColInfo)

    Public Function Find(col As String) As ColInfo
        Return Columns.FirstOrDefault(Function(c) String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase))
    End Function
End Class

Public Class UserRoutine
    Public Name As String
    Public Kind As String            ' P or FN
    Public Definition As String
    Public Body As ProcedureStatementBodyBase
    Public ReturnType As TType
    Public Params As New List(Of Tuple(Of String, TType, ScalarExpression, Boolean))   ' name, type, default, output
End Class

Friend Class ReturnSignal
    Inherits Exception
    Public Value As Object
    Public Sub New(v As Object)
        Value = v
    End Sub
End Class

Friend Class BreakSignal
    Inherits Exception
End Class

Friend Class ContinueSignal
    Inherits Exception
End Class

''' <summary>One client connection's engine state: its SQLite connection, transaction depth and caches.</summary>
Public Class SessionContext
    Public Engine As TSqlEngine
    Public Session As Session
    Public Database As String = "master"
    Public TranCount As Integer
    Public NoCount As Boolean
    Public Spid As Integer
    Public User As String
    Public RestoreMode As Boolean
    Private connection As SqliteConnection
    Private ReadOnly tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
    Private routines As Dictionary(Of String, UserRoutine)
    Private ReadOnly registeredUdfs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly UdfCache As New Dictionary(Of String, Object)

    Public ReadOnly Property Conn As SqliteConnection
        Get
            If connection Is Nothing Then
                connection = Engine.OpenConnection(Database)
                registeredUdfs.Clear()
            End If
            Return connection
        End Get
    End Property

    Public Sub CloseConnection()
        If connection IsNot Nothing Then
            Try
                connection.Dispose()
            Catch
            End Try
            connection = Nothing
        End If
        TranCount = 0
        InvalidateSchema()
        registeredUdfs.Clear()
    End Sub

    Public Sub InvalidateSchema()
        tables.Clear()
        routines = Nothing
        UdfCache.Clear()
    End Sub

    Public Function GetTable(name As String) As TableInfo
        Dim ti As TableInfo = Nothing
        If tables.TryGetValue(name, ti) Then Return ti
        Dim real As String = Nothing, kind As String = Nothing, isTemp = False
        For Each src In {"sqlite_temp_master", "sqlite_master"}
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "SELECT name, type FROM " & src & " WHERE name = @n COLLATE NOCASE AND type IN ('table','view')"
                cmd.Parameters.AddWithValue("@n", name)
                Using r = cmd.ExecuteReader()
                    If r.Read() Then
                        real = r.GetString(0) : kind = r.GetString(1) : isTemp = (src = "sqlite_temp_master")
                    End If
                End Using
            End Using
            If real IsNot Nothing Then Exit For
        Next
        If real Is Nothing Then Return Nothing
        ti = New TableInfo With {.Name = real, .IsView = (kind = "view"), .IsTemp = isTemp, .Columns = New List(Of ColInfo)}
        Dim meta As New Dictionary(Of String, Tuple(Of String, Boolean))(StringComparer.OrdinalIgnoreCase)
        If Not isTemp Then
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "SELECT col, type, is_identity FROM __tsql_coltypes WHERE tbl = @n COLLATE NOCASE"
                cmd.Parameters.AddWithValue("@n", real)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        meta(r.GetString(0)) = Tuple.Create(If(r.IsDBNull(1), Nothing, r.GetString(1)), Not r.IsDBNull(2) AndAlso r.GetInt64(2) <> 0)
                    End While
                End Using
            End Using
        End If
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "PRAGMA " & If(isTemp, "temp.", "main.") & "table_xinfo(" & SqlTranslator.Q(real) & ")"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim cname = r.GetString(1)
                    Dim decl = If(r.IsDBNull(2), "", r.GetString(2))
                    Dim hidden = r.GetInt64(6)
                    Dim c As New ColInfo(cname, Nothing)
                    c.NotNull = r.GetInt64(3) <> 0
                    Dim m As Tuple(Of String, Boolean) = Nothing
                    If meta.TryGetValue(cname, m) Then
                        c.Type = TType.Parse(m.Item1)
                        c.IsIdentity = m.Item2
                    End If
                    If decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) AndAlso r.GetInt64(5) = 1 Then
                        c.IsIdentity = True
                        If c.Type Is Nothing Then c.Type = TType.BigInt
                    End If
                    If c.Type Is Nothing AndAlso decl <> "" Then c.Type = TType.Parse(decl)
                    c.IsComputed = (hidden = 2 OrElse hidden = 3)
                    ti.Columns.Add(c)
                End While
            End Using
        End Using
        tables(name) = ti
        Return ti
    End Function

    Private Sub LoadRoutines()
        If routines IsNot Nothing Then Return
        routines = New Dictionary(Of String, UserRoutine)(StringComparer.OrdinalIgnoreCase)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name, type, definition FROM __tsql_objects WHERE type IN ('P','FN')"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    routines(r.GetString(0)) = New UserRoutine With {.Name = r.GetString(0), .Kind = r.GetString(1), .Definition = r.GetString(2)}
                End While
            End Using
        End Using
    End Sub

    Public Function HasUserFunction(name As String) As Boolean
        LoadRoutines()
        Dim r As UserRoutine = Nothing
        Return routines.TryGetValue(name, r) AndAlso r.Kind = "FN"
    End Function

    Public Function GetRoutine(name As String, kind As String) As UserRoutine
        LoadRoutines()
        Dim r As UserRoutine = Nothing
        If Not routines.TryGetValue(name, r) OrElse r.Kind <> kind Then Return Nothing
        If r.Body Is Nothing Then Engine.ParseRoutine(r)
        Return r
    End Function

    Public Function GetUserFunction(name As String) As UserRoutine
        Return GetRoutine(name, "FN")
    End Function

    ''' <summary>Registers the SQLite function that runs a T-SQL scalar function and gives its SQL name.</summary>
    Public Function EnsureUdf(fn As UserRoutine) As String
        Dim sqlName = "udf_" & fn.Name.ToLowerInvariant()
        If Not registeredUdfs.Contains(sqlName) Then
            Dim fname = fn.Name
            Conn.CreateFunction(Of Object)(sqlName, Function(args As Object())
                                                        Try
                                                            Dim v = Engine.InvokeFunction(Me, fname, args)
                                                            Return If(v Is Nothing, DBNull.Value, v)
                                                        Catch ex As TSqlException
                                                            TSqlFunctions.LastFunctionError = ex
                                                            Throw
                                                        End Try
                                                    End Function, False)
            registeredUdfs.Add(sqlName)
        End If
        Return sqlName
    End Function
End Class

Public Class TSqlEngine
    Private ReadOnly dataFolder As String
    Private ReadOnly contexts As New List(Of SessionContext)
    Private nextSpid As Integer = 51
    Private ReadOnly parseCache As New Dictionary(Of String, ProcedureStatementBodyBase)

    Public Sub New(dataFolder As String)
        Me.dataFolder = Path.GetFullPath(dataFolder)
        Directory.CreateDirectory(Me.dataFolder)
        Using c = OpenConnection("master")
        End Using
    End Sub

    ' ---------------------------------------------------------------- databases

    Friend Function DbPath(name As String) As String
        For Each f In Directory.GetFiles(dataFolder, "*.db")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Path.Combine(dataFolder, name & ".db")
    End Function

    Public Function DatabaseExists(name As String) As Boolean
        If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then Return True
        Return File.Exists(DbPath(name))
    End Function

    Public Function ListDatabases() As List(Of String)
        ' The list holds master plus the .db files in the data folder. SQL Server also reports
        ' tempdb, model and msdb. This stub neither lists them nor accepts them in DatabaseExists,
        ' so USE tempdb fails here with error 911.
        Dim r As New List(Of String) From {"master"}
        For Each f In Directory.GetFiles(dataFolder, "*.db").OrderBy(Function(x) File.GetCreationTimeUtc(x))
            Dim n = Path.GetFileNameWithoutExtension(f)
            If Not n.Equals("master", StringComparison.OrdinalIgnoreCase) Then r.Add(n)
        Next
        Return r
    End Function

    Friend Function OpenConnection(name As String) As SqliteConnection
        Dim cs As New SqliteConnectionStringBuilder With {.DataSource = DbPath(name), .Mode = SqliteOpenMode.ReadWriteCreate, .Pooling = False, .DefaultTimeout = 30}
        Dim conn As New SqliteConnection(cs.ToString())
        conn.Open()
        TSqlFunctions.Register(conn)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 10000;" &
                "CREATE TABLE IF NOT EXISTS __tsql_coltypes (tbl TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT, is_identity INTEGER DEFAULT 0, expr TEXT, PRIMARY KEY (tbl, col));" &
                "CREATE TABLE IF NOT EXISTS __tsql_objects (name TEXT COLLATE NOCASE PRIMARY KEY, type TEXT, definition TEXT);"
            cmd.ExecuteNonQuery()
        End Using
        Return conn
    End Function

    ''' <summary>Closes every session's connection to a database (before it is replaced or dropped).</summary>
    Friend Sub CloseDatabaseEverywhere(name As String)
        SyncLock contexts
            For Each c In contexts
                If String.Equals(c.Database, name, StringComparison.OrdinalIgnoreCase) Then c.CloseConnection()
            Next
        End SyncLock
    End Sub

    Private Function GetContext(session As Session) As SessionContext
        Dim o As Object = Nothing
        If session.State.TryGetValue("tsql.context", o) Then
            Dim c = CType(o, SessionContext)
            If Not String.Equals(c.Database, session.Database, StringComparison.OrdinalIgnoreCase) Then
                c.CloseConnection()
                c.Database = session.Database
            End If
            Return c
        End If
        Dim ctx As New SessionContext With {.Engine = Me, .Session = session, .Database = If(session.Database, "master"), .User = session.User}
        SyncLock contexts
            ctx.Spid = nextSpid
            nextSpid += 1
            contexts.Add(ctx)
        End SyncLock
        session.State("tsql.context") = ctx
        Return ctx
    End Function

    Public Function OpenDatabase(session As Session, name As String) As TSqlException
        If String.IsNullOrEmpty(name) Then name = "master"
        If Not DatabaseExists(name) Then
            Return New TSqlException("Cannot open database """ & name & """ requested by the login. The login failed.", 4060, 11)
        End If
        Dim ctx = GetContext(session)
        SyncLock ctx
            ctx.CloseConnection()
            ctx.Database = RealDbName(name)
            session.Database = ctx.Database
        End SyncLock
        Return Nothing
    End Function

    Private Function RealDbName(name As String) As String
        If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then Return "master"
        Dim p = DbPath(name)
        If File.Exists(p) Then Return Path.GetFileNameWithoutExtension(p)
        Return name
    End Function

    Public Sub Close(session As Session)
        Dim o As Object = Nothing
        If Not session.State.TryGetValue("tsql.context", o) Then Return
        Dim ctx = CType(o, SessionContext)
        SyncLock ctx
            ctx.CloseConnection()
        End SyncLock
        SyncLock contexts
            contexts.Remove(ctx)
        End SyncLock
        session.State.Remove("tsql.context")
    End Sub

    ' ---------------------------------------------------------------- batches

    Friend Shared Function Parse(sql As String) As TSqlScript
        Dim parser As New TSql160Parser(True)
        Dim errors As IList(Of ParseError) = Nothing
        Dim frag = parser.Parse(New StringReader(sql), errors)
        If errors IsNot Nothing AndAlso errors.Count > 0 Then
            Dim e = errors(0)
            ' Every parse error becomes number 102, severity 15, with ScriptDom's wording of the
            ' first error. SQL Server gives other numbers for some syntax errors, such as 156 for
            ' a misplaced keyword.
            Throw New TSqlException(e.Message, 102, 15)
        End If
        Return CType(frag, TSqlScript)
    End Function

    Public Function Execute(session As Session, sql As String, parameters As IList(Of SqlParam)) As BatchOutcome
        Dim outcome As New BatchOutcome()
        Dim ctx = GetContext(session)
        SyncLock ctx
            ctx.UdfCache.Clear()
            Dim fr As New Frame With {.Script = sql}
            Try
                If parameters IsNot Nothing Then
                    For Each p In parameters
                        Dim t = TType.Parse(If(p.SqlType, "nvarchar"))
                        If t Is Nothing Then t = TType.NVarChar
                        Dim nm = If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)
                        fr.Vars(nm) = New VarSlot With {.Type = t, .Value = If(IsNull(p.Value), Nothing, ToSqliteValue(p.Value))}
                    Next
                End If
                Dim script = Parse(sql)
                For Each b In script.Batches
                    RunList(ctx, b.Statements, fr, outcome)
                Next
            Catch ex As ReturnSignal
            Catch ex As TSqlException
                outcome.Error = ex
            Catch ex As SqliteException
                outcome.Error = MapError(ex)
            Catch ex As BreakSignal
            Catch ex As ContinueSignal
            Catch ex As Exception
                outcome.Error = New TSqlException(ex.Message, 50000, 16)
            Finally
                DropTableVars(ctx, fr)
            End Try
            session.Database = ctx.Database
        End SyncLock
        Return outcome
    End Function

    Private Sub DropTableVars(ctx As SessionContext, fr As Frame)
        For Each t In fr.TableVars
            Try
                Using cmd = ctx.Conn.CreateCommand()
                    cmd.CommandText = "DROP TABLE IF EXISTS temp." & SqlTranslator.Q(t)
                    cmd.ExecuteNonQuery()
                End Using
            Catch
            End Try
        Next
        If fr.TableVars.Count > 0 Then ctx.InvalidateSchema()
        fr.TableVars.Clear()
    End Sub

    Friend Function MapError(ex As SqliteException) As TSqlException
        Dim msg = ex.Message
        Dim m = Regex.Match(msg, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
        If m.Success Then msg = m.Groups(1).Value
        Dim fe = TSqlFunctions.LastFunctionError
        If fe IsNot Nothing Then
            TSqlFunctions.LastFunctionError = Nothing
            If msg.Contains(fe.Message) Then Return fe
        End If
        Dim g As Match
        g = Regex.Match(msg, "^no such table: (?:\w+\.)?(.+)$")
        If g.Success Then Return New TSqlException("Invalid object name '" & g.Groups(1).Value & "'.", 208)
        g = Regex.Match(msg, "^no such column: (.+)$")
        If g.Success Then
            Dim c = g.Groups(1).Value
            If c.Contains(".") Then Return New TSqlException("The multi-part identifier """ & c & """ could not be bound.", 4104)
            Return New TSqlException("Invalid column name '" & c & "'.", 207)
        End If
        g = Regex.Match(msg, "^UNIQUE constraint failed: ([^.]+)\.")
        ' Any SQLite UNIQUE failure is reported as error 2627 on a constraint named PK_ plus the
        ' table name. SQL Server names the actual constraint, and it raises 2601 instead when a
        ' unique index, not a constraint, is violated.
        If g.Success Then Return New TSqlException("Violation of PRIMARY KEY constraint 'PK_" & g.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & g.Groups(1).Value & "'.", 2627, 14)
        g = Regex.Match(msg, "^NOT NULL constraint failed: ([^.]+)\.(.+)$")
        If g.Success Then Return New TSqlException("Cannot insert the value NULL into column '" & g.Groups(2).Value & "', table 'dbo." & g.Groups(1).Value & "'; column does not allow nulls. INSERT fails.", 515)
        g = Regex.Match(msg, "^ambiguous column name: (?:.+\.)?(.+)$")
        If g.Success Then Return New TSqlException("Ambiguous column name '" & g.Groups(1).Value & "'.", 209)
        g = Regex.Match(msg, "^(?:table|view) (.+) already exists$")
        If g.Success Then Return New TSqlException("There is already an object named '" & g.Groups(1).Value.Trim(""""c, "["c, "]"c) & "' in the database.", 2714)
        g = Regex.Match(msg, "^duplicate column name: (.+)$")
        If g.Success Then Return New TSqlException("Column names in each table must be unique. Column name '" & g.Groups(1).Value & "' is specified more than once.", 2705)
        If msg.Contains("syntax error") Then Return New TSqlException("Incorrect syntax (" & msg & ").", 102, 15)
        If msg.StartsWith("no such function") Then Return New TSqlException(msg, 195, 15)
        Return New TSqlException(msg, 50000, 16)
    End Function

    Friend Sub RunList(ctx As SessionContext, stmts As IList(Of TSqlStatement), fr As Frame, outcome As BatchOutcome)
        For Each s In stmts
            RunStatement(ctx, s, fr, outcome)
        Next
    End Sub

    Private Sub RunStatement(ctx As SessionContext, s As TSqlStatement, fr As Frame, outcome As BatchOutcome)
        Try
            RunStatementCore(ctx, s, fr, outcome)
            fr.LastErrorNumber = 0
        Catch ex As SqliteException
            Dim te = MapError(ex)
            fr.LastErrorNumber = te.Number
            Throw te
        Catch ex As TSqlException
            fr.LastErrorNumber = ex.Number
            Throw
        End Try
    End Sub

    Private Sub RunStatementCore(ctx As SessionContext, s As TSqlStatement, fr As Frame, outcome As BatchOutcome)
        Select Case True
            Case TypeOf s Is SelectStatement
                RunSelect(ctx, CType(s, SelectStatement), fr, outcome)
            Case TypeOf s Is InsertStatement
                RunInsert(ctx, CType(s, InsertStatement), fr, outcome)
            Case TypeOf s Is UpdateStatement
                RunUpdate(ctx, CType(s, UpdateStatement), fr, outcome)
            Case TypeOf s Is DeleteStatement
                RunDelete(ctx, CType(s, DeleteStatement), fr, outcome)
            Case TypeOf s Is DeclareVariableStatement
                For Each d In CType(s, DeclareVariableStatement).Declarations
                    Dim t = SqlTranslator.DataType(d.DataType)
                    Dim slot As New VarSlot With {.Type = t}
                    fr.Vars(d.VariableName.Value) = slot
                    If d.Value IsNot Nothing Then
                        Dim vt As TType = Nothing
                        slot.Value = Coerce(EvalScalar(ctx, d.Value, fr, vt), t)
                    End If
                Next
            Case TypeOf s Is DeclareTableVariableStatement
                Dim body = CType(s, DeclareTableVariableStatement).Body
                TSqlDdl.CreateTable(ctx, fr, body.VariableName.Value, body.Definition, True)
                fr.Vars(body.VariableName.Value) = New VarSlot With {.Type = New TType("table")}
                fr.TableVars.Add(body.VariableName.Value)
            Case TypeOf s Is SetVariableStatement
                Dim sv = CType(s, SetVariableStatement)
                Dim slot = fr.GetVar(sv.Variable.Name)
                If slot Is Nothing Then Throw New TSqlException("Must declare the scalar variable """ & sv.Variable.Name & """.", 137, 15)
                Dim vt As TType = Nothing
                Dim v = EvalScalar(ctx, sv.Expression, fr, vt)
                If sv.AssignmentKind <> AssignmentKind.Equals Then
                    v = CombineValues(sv.AssignmentKind, slot.Value, v)
                End If
                slot.Value = Coerce(v, slot.Type)
            Case TypeOf s Is IfStatement
                Dim ifs = CType(s, IfStatement)
                If EvalBool(ctx, ifs.Predicate, fr) Then
                    RunStatement(ctx, ifs.ThenStatement, fr, outcome)
                ElseIf ifs.ElseStatement IsNot Nothing Then
                    RunStatement(ctx, ifs.ElseStatement, fr, outcome)
                End If
            Case TypeOf s Is WhileStatement
                Dim ws = CType(s, WhileStatement)
                While EvalBool(ctx, ws.Predicate, fr)
                    Try
                        RunStatement(ctx, ws.Statement, fr, outcome)
                    Catch ex As BreakSignal
                        Exit While
                    Catch ex As ContinueSignal
                    End Try
                End While
            Case TypeOf s Is BreakStatement
                Throw New BreakSignal()
            Case TypeOf s Is ContinueStatement
                Throw New ContinueSignal()
            Case TypeOf s Is BeginEndBlockStatement
                RunList(ctx, CType(s, BeginEndBlockStatement).StatementList.Statements, fr, outcome)
            Case TypeOf s Is TryCatchStatement
                Dim tc = CType(s, TryCatchStatement)
                Try
                    RunList(ctx, tc.TryStatements.Statements, fr, outcome)
                Catch ex As TSqlException
                    fr.CatchMessage = ex.Message
                    fr.CatchNumber = ex.Number
                    fr.CatchError = ex
                    RunList(ctx, tc.CatchStatements.Statements, fr, outcome)
                End Try
            Case TypeOf s Is ReturnStatement
                Dim rs = CType(s, ReturnStatement)
                Dim v As Object = Nothing
                If rs.Expression IsNot Nothing Then
                    Dim vt As TType = Nothing
                    v = EvalScalar(ctx, rs.Expression, fr, vt)
                End If
                Throw New ReturnSignal(v)
            Case TypeOf s Is PrintStatement
                Dim vt As TType = Nothing
                ' PRINT only evaluates its expression, so nothing reaches the client. SQL Server
                ' sends the text to the client as an informational message.
                EvalScalar(ctx, CType(s, PrintStatement).Expression, fr, vt)
            Case TypeOf s Is RaiseErrorStatement
                Dim re = CType(s, RaiseErrorStatement)
                Dim vt As TType = Nothing
                Dim msg = ToText(EvalScalar(ctx, re.FirstParameter, fr, vt))
                Dim sev = Convert.ToInt32(ToNumber(EvalScalar(ctx, re.SecondParameter, fr, vt)))
                Dim args As New List(Of Object)
                For Each p In re.OptionalParameters
                    args.Add(EvalScalar(ctx, p, fr, vt))
                Next
                For Each a In args
                    Dim m = Regex.Match(msg, "%[-+ 0#]*\d*(?:\.\d+)?[sdiuxXo]")
                    If Not m.Success Then Exit For
                    msg = msg.Substring(0, m.Index) & ToText(a) & msg.Substring(m.Index + m.Length)
                Next
                ' Severities below 11 are dropped silently and the state argument is never read.
                ' Each %-placeholder is replaced by the plain text of the next argument, ignoring
                ' width and precision. SQL Server sends low severities as informational messages
                ' and formats the placeholders printf-style.
                If sev >= 11 Then Throw New TSqlException(msg, 50000, CByte(Math.Min(sev, 25)))
            Case TypeOf s Is ThrowStatement
                Dim th = CType(s, ThrowStatement)
                If th.ErrorNumber Is Nothing Then
                    ' CatchError is never cleared, so a bare THROW anywhere after an earlier CATCH
                    ' in this frame re-raises that old error. SQL Server accepts a bare THROW only
                    ' inside a CATCH block.
                    If fr.CatchError IsNot Nothing Then Throw fr.CatchError
                    Throw New TSqlException("THROW without parameters should be inside a CATCH block.", 10704)
                End If
                Dim vt As TType = Nothing
                Dim num = Convert.ToInt32(ToNumber(EvalScalar(ctx, th.ErrorNumber, fr, vt)))
                Dim msg = ToText(EvalScalar(ctx, th.Message, fr, vt))
                Throw New TSqlException(msg, num, 16)
            Case TypeOf s Is PredicateSetStatement
                Dim ps = CType(s, PredicateSetStatement)
                ' NOCOUNT is the only predicate option honoured. For example, SET XACT_ABORT ON
                ' has no effect here, whereas SQL Server would roll back the whole transaction
                ' when an error occurs.
                If (ps.Options And SetOptions.NoCount) <> 0 Then ctx.NoCount = ps.IsOn
            Case TypeOf s Is SetOnOffStatement, TypeOf s Is SetCommandStatement, TypeOf s Is SetTransactionIsolationLevelStatement,
                 TypeOf s Is SetRowCountStatement, TypeOf s Is SetTextSizeStatement, TypeOf s Is SetErrorLevelStatement
                ' session options with no effect here
            Case TypeOf s Is BeginTransactionStatement
                If ctx.TranCount = 0 Then ExecRaw(ctx, "BEGIN")
                ctx.TranCount += 1
            Case TypeOf s Is CommitTransactionStatement
                If ctx.TranCount = 0 Then Throw New TSqlException("The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3902)
                ctx.TranCount -= 1
                If ctx.TranCount = 0 Then ExecRaw(ctx, "COMMIT")
            Case TypeOf s Is RollbackTransactionStatement
                If ctx.TranCount = 0 Then Throw New TSqlException("The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3903)
                ' A ROLLBACK that names a savepoint still undoes the whole transaction and sets
                ' the count to zero here. SQL Server undoes only back to the savepoint and leaves
                ' @@TRANCOUNT unchanged.
                ctx.TranCount = 0
                ExecRaw(ctx, "ROLLBACK")
                ctx.InvalidateSchema()
            Case TypeOf s Is SaveTransactionStatement
                ' savepoints are not used by the program
            Case TypeOf s Is UseStatement
                If ctx.RestoreMode Then Return
                Dim name = CType(s, UseStatement).DatabaseName.Value
                If Not DatabaseExists(name) Then Throw New TSqlException("Database '" & name & "' does not exist. Make sure that the name is entered correctly.", 911)
                ctx.CloseConnection()
                ctx.Database = RealDbName(name)
                ctx.Session.Database = ctx.Database
            Case TypeOf s Is ExecuteStatement
                RunExecute(ctx, CType(s, ExecuteStatement), fr, outcome)
            Case TypeOf s Is CreateTableStatement
                Dim ct = CType(s, CreateTableStatement)
                If ct.SelectStatement IsNot Nothing Then Throw New TSqlException("CREATE TABLE AS SELECT is not supported.", 102)
                TSqlDdl.CreateTable(ctx, fr, ct.SchemaObjectName.BaseIdentifier.Value, ct.Definition, ct.SchemaObjectName.BaseIdentifier.Value.StartsWith("#"))
            Case TypeOf s Is AlterTableAddTableElementStatement
                TSqlDdl.AlterAdd(ctx, fr, CType(s, AlterTableAddTableElementStatement))
            Case TypeOf s Is AlterTableDropTableElementStatement
                TSqlDdl.AlterDrop(ctx, fr, CType(s, AlterTableDropTableElementStatement))
            Case TypeOf s Is AlterTableAlterColumnStatement
                TSqlDdl.AlterColumn(ctx, fr, CType(s, AlterTableAlterColumnStatement))
            ' CHECK or NOCHECK CONSTRAINT, ALTER TABLE SET and ENABLE or DISABLE TRIGGER only
            ' verify that the table exists and then change nothing. SQL Server would validate or
            ' switch the constraint, apply the option or toggle the trigger.
            Case TypeOf s Is AlterTableConstraintModificationStatement, TypeOf s Is AlterTableSetStatement, TypeOf s Is AlterTableTriggerModificationStatement
                Dim at = CType(s, AlterTableStatement)
                If ctx.GetTable(at.SchemaObjectName.BaseIdentifier.Value) Is Nothing Then Throw New TSqlException("Cannot find the object """ & at.SchemaObjectName.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.", 4902)
            Case TypeOf s Is DropTableStatement
                TSqlDdl.DropObjects(ctx, CType(s, DropTableStatement), "table")
            Case TypeOf s Is DropViewStatement
                TSqlDdl.DropObjects(ctx, CType(s, DropViewStatement), "view")
            Case TypeOf s Is DropProcedureStatement
                TSqlDdl.DropRoutines(ctx, CType(s, DropProcedureStatement), "P")
            Case TypeOf s Is DropFunctionStatement
                TSqlDdl.DropRoutines(ctx, CType(s, DropFunctionStatement), "FN")
            Case TypeOf s Is ViewStatementBody
                TSqlDdl.CreateView(ctx, fr, CType(s, ViewStatementBody))
            Case TypeOf s Is ProcedureStatementBody
                TSqlDdl.CreateRoutine(ctx, fr, CType(s, ProcedureStatementBody), CType(s, ProcedureStatementBody).ProcedureReference.Name.BaseIdentifier.Value, "P")
            Case TypeOf s Is FunctionStatementBody
                TSqlDdl.CreateRoutine(ctx, fr, CType(s, FunctionStatementBody), CType(s, FunctionStatementBody).Name.BaseIdentifier.Value, "FN")
            Case TypeOf s Is CreateIndexStatement
                TSqlDdl.CreateIndex(ctx, CType(s, CreateIndexStatement))
            Case TypeOf s Is DropIndexStatement
                TSqlDdl.DropIndex(ctx, CType(s, DropIndexStatement))
            Case TypeOf s Is TruncateTableStatement
                Dim name = CType(s, TruncateTableStatement).TableName.BaseIdentifier.Value
                Dim ti = ctx.GetTable(name)
                If ti Is Nothing Then Throw New TSqlException("Cannot find the object """ & name & """ because it does not exist or you do not have permissions.", 4701)
                ExecRaw(ctx, "DELETE FROM " & SqlTranslator.Q(ti.Name) & "; DELETE FROM sqlite_sequence WHERE name = " & SqlTranslator.Lit(ti.Name))
            Case TypeOf s Is BackupDatabaseStatement
                TSqlDdl.Backup(ctx, fr, CType(s, BackupDatabaseStatement))
            Case TypeOf s Is RestoreStatement
                TSqlDdl.Restore(ctx, fr, CType(s, RestoreStatement), outcome)
            Case TypeOf s Is CreateDatabaseStatement
                If ctx.RestoreMode Then Return
                Dim name = CType(s, CreateDatabaseStatement).DatabaseName.Value
                If DatabaseExists(name) Then Throw New TSqlException("Database '" & name & "' already exists. Choose a different database name.", 1801)
                Using c = OpenConnection(name)
                End Using
            Case TypeOf s Is DropDatabaseStatement
                For Each d In CType(s, DropDatabaseStatement).Databases
                    Dim name = d.Value
                    If Not DatabaseExists(name) OrElse name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                        If CType(s, DropDatabaseStatement).IsIfExists Then Continue For
                        Throw New TSqlException("Cannot drop the database '" & name & "', because it does not exist or you do not have permission.", 3701)
                    End If
                    ' The database file is deleted after every session's connection to it is
                    ' closed, even sessions still using it. SQL Server refuses with error 3702
                    ' while another session is in the database.
                    CloseDatabaseEverywhere(name)
                    File.Delete(DbPath(name))
                Next
            ' Besides administration, this list also swallows GOTO, labels, WAITFOR and triggers.
            ' GOTO falls through to the next statement, WAITFOR returns at once, and a trigger
            ' created here never fires. In SQL Server these jump, wait and fire.
            Case TypeOf s Is AlterDatabaseStatement, TypeOf s Is CheckpointStatement, TypeOf s Is DbccStatement, TypeOf s Is GoToStatement,
                 TypeOf s Is LabelStatement, TypeOf s Is WaitForStatement, TypeOf s Is UpdateStatisticsStatement, TypeOf s Is CreateStatisticsStatement,
                 TypeOf s Is GrantStatement, TypeOf s Is DenyStatement, TypeOf s Is RevokeStatement, TypeOf s Is CreateLoginStatement, TypeOf s Is CreateUserStatement,
                 TypeOf s Is AlterLoginStatement, TypeOf s Is AlterUserStatement, TypeOf s Is CreateSchemaStatement, TypeOf s Is AlterAuthorizationStatement,
                 TypeOf s Is CreateTriggerStatement, TypeOf s Is AlterTriggerStatement, TypeOf s Is DropTriggerStatement, TypeOf s Is EnableDisableTriggerStatement
                ' server administration with no effect on the data here
            Case Else
                Throw New TSqlException("The statement " & s.GetType().Name & " is not supported by this server.", 40000, 16)
        End Select
    End Sub

    Private Shared Function CombineValues(kind As AssignmentKind, cur As Object, v As Object) As Object
        If cur Is Nothing OrElse v Is Nothing Then Return Nothing
        Select Case kind
            Case AssignmentKind.AddEquals, AssignmentKind.ConcatEquals
                If TypeOf cur Is String AndAlso TypeOf v Is String Then Return CStr(cur) & CStr(v)
                Dim a = ToNumber(cur), b = ToNumber(v)
                If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
                Return Convert.ToDouble(a) + Convert.ToDouble(b)
            Case AssignmentKind.SubtractEquals
                Return Convert.ToDouble(ToNumber(cur)) - Convert.ToDouble(ToNumber(v))
            Case AssignmentKind.MultiplyEquals
                Return Convert.ToDouble(ToNumber(cur)) * Convert.ToDouble(ToNumber(v))
            Case AssignmentKind.DivideEquals
                Return Convert.ToDouble(ToNumber(cur)) / Convert.ToDouble(ToNumber(v))
        End Select
        Return v
    End Function

    ' ---------------------------------------------------------------- running SQL

    Friend Sub ExecRaw(ctx As SessionContext, sql As String)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Function NewCommand(ctx As SessionContext, tr As SqlTranslator, sql As String) As SqliteCommand
        Dim cmd = ctx.Conn.CreateCommand()
        cmd.CommandText = sql
        If Debug Then Console.Error.WriteLine("SQLITE: " & sql)
        For Each kv In tr.UsedParams
            cmd.Parameters.AddWithValue(kv.Key, If(kv.Value, DBNull.Value))
        Next
        Return cmd
    End Function

    Friend Function ExecNonQuery(ctx As SessionContext, tr As SqlTranslator, sql As String) As Integer
        Using cmd = NewCommand(ctx, tr, sql)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Friend Function EvalScalar(ctx As SessionContext, e As ScalarExpression, fr As Frame, ByRef t As TType) As Object
        If e Is Nothing Then Return Nothing
        Dim tr As New SqlTranslator(ctx, fr)
        Dim sql = "SELECT " & tr.ExprSql(e, t)
        Using cmd = NewCommand(ctx, tr, sql)
            Dim v = cmd.ExecuteScalar()
            If IsNull(v) Then Return Nothing
            Return v
        End Using
    End Function

    Friend Function EvalBool(ctx As SessionContext, b As BooleanExpression, fr As Frame) As Boolean
        Dim tr As New SqlTranslator(ctx, fr)
        Dim sql = "SELECT CASE WHEN " & tr.PredSql(b) & " THEN 1 ELSE 0 END"
        Using cmd = NewCommand(ctx, tr, sql)
            Return Convert.ToInt64(cmd.ExecuteScalar()) = 1
        End Using
    End Function

    ''' <summary>Runs a query and gives its rows as .NET values with T-SQL column types.</summary>
    Friend Function RunQuery(ctx As SessionContext, tr As SqlTranslator, sql As String, cols As List(Of ColInfo)) As StatementResult
        Dim res As New StatementResult()
        Dim raw As New List(Of Object())
        Dim names As New List(Of String)
        Dim types As New List(Of TType)
        Using cmd = NewCommand(ctx, tr, sql)
            Using r = cmd.ExecuteReader()
                Dim n = r.FieldCount
                For i = 0 To n - 1
                    If cols IsNot Nothing AndAlso cols.Count = n Then
                        names.Add(cols(i).Name)
                        types.Add(cols(i).Type)
                    Else
                        Dim nm = r.GetName(i)
                        names.Add(If(nm.StartsWith("__c"), "", nm))
                        types.Add(Nothing)
                    End If
                Next
                Dim first = True
                While r.Read()
                    If first Then
                        For i = 0 To n - 1
                            If types(i) Is Nothing Then
                                Dim decl As String = Nothing
                                Try
                                    decl = r.GetDataTypeName(i)
                                Catch
                                End Try
                                If decl IsNot Nothing AndAlso Not {"INTEGER", "REAL", "TEXT", "BLOB", ""}.Contains(decl.ToUpperInvariant()) Then types(i) = TType.Parse(decl)
                            End If
                        Next
                        first = False
                    End If
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1
                        row(i) = r.GetValue(i)
                    Next
                    raw.Add(row)
                End While
            End Using
        End Using
        res.Columns = New List(Of ResultColumn)
        For i = 0 To names.Count - 1
            Dim t = types(i)
            If t Is Nothing Then
                For Each row In raw
                    If Not IsNull(row(i)) Then
                        Dim vt = TypeOfValue(row(i))
                        t = If(t Is Nothing, vt, If(t.Name = "int" AndAlso vt.Name = "bigint", vt, If(t.Name <> vt.Name AndAlso Not (t.IsInteger AndAlso vt.IsInteger), If(vt.Name = "float" AndAlso t.IsInteger, vt, If(t.Name = "float" AndAlso vt.IsInteger, t, TType.NVarChar)), t)))
                    End If
                Next
                If t Is Nothing Then t = TType.Int
            End If
            ' a column whose values do not fit its type is sent as text
            Dim ok = True
            For Each row In raw
                Dim o As Object = Nothing
                If Not TryOut(row(i), t, o) Then ok = False : Exit For
            Next
            If Not ok Then t = New TType("nvarchar", 4000)
            For Each row In raw
                Dim o As Object = Nothing
                If Not TryOut(row(i), t, o) Then o = If(IsNull(row(i)), DBNull.Value, CObj(ToText(row(i))))
                row(i) = o
            Next
            Dim rc As New ResultColumn With {.Name = If(names(i).StartsWith("__c") OrElse names(i).StartsWith("__v"), "", names(i)), .SqlType = t.WireName()}
            If rc.SqlType = "decimal" Then
                rc.Precision = CByte(Math.Min(38, Math.Max(1, t.Precision)))
                rc.Scale = CByte(Math.Min(rc.Precision, Math.Max(0, t.Scale)))
            ElseIf rc.SqlType = "money" Then
                rc.Precision = 19 : rc.Scale = 4
            End If
            res.Columns.Add(rc)
        Next
        res.Rows = raw
        Return res
    End Function

    ' ---------------------------------------------------------------- DML

    Private Sub RunSelect(ctx As SessionContext, st As SelectStatement, fr As Frame, outcome As BatchOutcome)
        Dim tr As New SqlTranslator(ctx, fr)
        Dim cols As List(Of ColInfo) = Nothing
        Dim assigns As New List(Of SelectSetVariable)
        If st.Into IsNot Nothing Then
            Dim selectSql = tr.SelectStatementSql(st, cols)
            Dim name = st.Into.BaseIdentifier.Value
            If cols Is Nothing Then Throw New TSqlException("SELECT INTO needs known columns.", 1038)
            TSqlDdl.CreateTableFromColumns(ctx, name, cols)
            Dim n = ExecNonQuery(ctx, tr, "INSERT INTO " & SqlTranslator.Q(name) & " (" & String.Join(", ", cols.Select(Function(c) SqlTranslator.Q(c.Name))) & ") " & selectSql)
            fr.RowCount = n
            If Not ctx.NoCount Then outcome.Results.Add(New StatementResult With {.RowsAffected = n})
            Return
        End If
        Dim sql = tr.SelectStatementSql(st, cols, assigns)
        If assigns.Count > 0 Then
            Using cmd = NewCommand(ctx, tr, sql)
                Using r = cmd.ExecuteReader()
                    Dim count = 0
                    While r.Read()
                        count += 1
                        For i = 0 To assigns.Count - 1
                            Dim slot = fr.GetVar(assigns(i).Variable.Name)
                            If slot Is Nothing Then Throw New TSqlException("Must declare the scalar variable """ & assigns(i).Variable.Name & """.", 137, 15)
                            Dim v = r.GetValue(i)
                            slot.Value = Coerce(If(IsNull(v), Nothing, v), slot.Type)
                        Next
                    End While
                    fr.RowCount = count
                End Using
            End Using
            Return
        End If
        Dim res = RunQuery(ctx, tr, sql, cols)
        fr.RowCount = res.Rows.Count
        res.RowsAffected = If(ctx.NoCount, -1, res.Rows.Count)
        outcome.Results.Add(res)
    End Sub

    Private Function TargetName(target As TableReference) As String
        If TypeOf target Is NamedTableReference Then Return CType(target, NamedTableReference).SchemaObject.BaseIdentifier.Value
        If TypeOf target Is VariableTableReference Then Return CType(target, VariableTableReference).Variable.Name
        Throw New TSqlException("Unsupported target " & target.GetType().Name, 102)
    End Function

    Private Sub AddCount(ctx As SessionContext, fr As Frame, outcome As BatchOutcome, n As Integer)
        fr.RowCount = n
        If outcome IsNot Nothing AndAlso Not ctx.NoCount Then outcome.Results.Add(New StatementResult With {.RowsAffected = n})
    End Sub

    Private Sub RunInsert(ctx As SessionContext, st As InsertStatement, fr As Frame, outcome As BatchOutcome)
        Dim spec = st.InsertSpecification
        Dim tr As New SqlTranslator(ctx, fr)
        Dim prefix = tr.CtesSql(st.WithCtesAndXmlNamespaces)
        Dim name = TargetName(spec.Target)
        Dim ti = ctx.GetTable(name)
        If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & name & "'.", 208)
        ' Every view is refused for INSERT, and RunUpdate and RunDelete apply the same check. SQL
        ' Server accepts changes made through a view when they touch only one base table.
        If ti.IsView Then Throw New TSqlException("View or function '" & ti.Name & "' is not updatable because the modification affects multiple base tables.", 4405)
        Dim cols As New List(Of ColInfo)
        If spec.Columns.Count > 0 Then
            For Each c In spec.Columns
                Dim cn = c.MultiPartIdentifier.Identifiers(c.MultiPartIdentifier.Identifiers.Count - 1).Value
                Dim ci = ti.Find(cn)
                If ci Is Nothing Then Throw New TSqlException("Invalid column name '" & cn & "'.", 207)
                If ci.IsComputed Then Throw New TSqlException("The column """ & ci.Name & """ cannot be modified because it is either a computed column or is the result of a UNION operator.", 271)
                cols.Add(ci)
            Next
        Else
            cols = ti.Columns.Where(Function(c) Not c.IsIdentity AndAlso Not c.IsComputed).ToList()
        End If
        Dim sql As String
        Dim src = spec.InsertSource
        If TypeOf src Is ValuesInsertSource Then
            Dim vs = CType(src, ValuesInsertSource)
            If vs.IsDefaultValues Then
                sql = prefix & "INSERT INTO " & SqlTranslator.Q(ti.Name) & " DEFAULT VALUES"
            Else
                Dim rows As New List(Of String)
                Dim useCols = cols
                If vs.RowValues.Count = 1 Then
                    ' DEFAULT in the values list: leave the column out
                    Dim rv = vs.RowValues(0)
                    If rv.ColumnValues.Count = cols.Count Then
                        useCols = New List(Of ColInfo)
                        For i = 0 To cols.Count - 1
                            If TypeOf rv.ColumnValues(i) IsNot DefaultLiteral Then useCols.Add(cols(i))
                        Next
                    End If
                End If
                For Each rv In vs.RowValues
                    If rv.ColumnValues.Count <> cols.Count Then
                        If rv.ColumnValues.Count > cols.Count Then Throw New TSqlException("There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.".Replace("more columns", "fewer columns").Replace("than values", "than values"), 110)
                        Throw New TSqlException("There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.", 109)
                    End If
                    Dim vals As New List(Of String)
                    For i = 0 To cols.Count - 1
                        If TypeOf rv.ColumnValues(i) Is DefaultLiteral AndAlso useCols IsNot cols Then Continue For
                        Dim vt As TType = Nothing
                        Dim e = tr.ExprSql(rv.ColumnValues(i), vt)
                        vals.Add(SqlTranslator.CoerceSql(e, cols(i).Type, vt))
                    Next
                    rows.Add("(" & String.Join(", ", vals) & ")")
                Next
                If useCols.Count = 0 Then
                    sql = prefix & "INSERT INTO " & SqlTranslator.Q(ti.Name) & " DEFAULT VALUES"
                Else
                    sql = prefix & "INSERT INTO " & SqlTranslator.Q(ti.Name) & " (" & String.Join(", ", useCols.Select(Function(c) SqlTranslator.Q(c.Name))) & ") VALUES " & String.Join(", ", rows)
                End If
            End If
        ElseIf TypeOf src Is SelectInsertSource Then
            Dim qcols As List(Of ColInfo) = Nothing
            Dim q = tr.QuerySql(CType(src, SelectInsertSource).Select, qcols, cols.Select(Function(c) c.Type).ToList())
            If qcols IsNot Nothing AndAlso qcols.Count <> cols.Count Then
                Throw New TSqlException("The select list for the INSERT statement contains " & If(qcols.Count < cols.Count, "fewer", "more") & " items than the insert list. The number of SELECT values must match the number of INSERT columns.", If(qcols.Count < cols.Count, 120, 121))
            End If
            sql = prefix & "INSERT INTO " & SqlTranslator.Q(ti.Name) & " (" & String.Join(", ", cols.Select(Function(c) SqlTranslator.Q(c.Name))) & ") " & q
        ElseIf TypeOf src Is ExecuteInsertSource Then
            Dim inner As New BatchOutcome()
            RunExecuteSpec(ctx, CType(src, ExecuteInsertSource).Execute, fr, inner)
            Dim total = 0
            For Each r In inner.Results
                If r.Columns Is Nothing Then Continue For
                For Each row In r.Rows
                    Dim tr2 As New SqlTranslator(ctx, fr)
                    Dim vals As New List(Of String)
                    For i = 0 To cols.Count - 1
                        vals.Add(SqlTranslator.CoerceSql(tr2.Param("x", If(i < row.Length, row(i), Nothing)), cols(i).Type, Nothing))
                    Next
                    total += ExecNonQuery(ctx, tr2, "INSERT INTO " & SqlTranslator.Q(ti.Name) & " (" & String.Join(", ", cols.Select(Function(c) SqlTranslator.Q(c.Name))) & ") VALUES (" & String.Join(", ", vals) & ")")
                Next
            Next
            AddCount(ctx, fr, outcome, total)
            Return
        Else
            Throw New TSqlException("Unsupported INSERT source.", 102)
        End If
        Dim n = ExecNonQuery(ctx, tr, sql)
        AddCount(ctx, fr, outcome, n)
    End Sub

    ''' <summary>Finds the FROM-clause table that an UPDATE/DELETE target names, giving its alias and table name.</summary>
    Private Function FindTarget(tr As TableReference, name As String, ByRef aliasName As String, ByRef table As String) As Boolean
        If TypeOf tr Is NamedTableReference Then
            Dim nt = CType(tr, NamedTableReference)
            Dim bn = nt.SchemaObject.BaseIdentifier.Value
            Dim al = If(nt.Alias IsNot Nothing, nt.Alias.Value, Nothing)
            If (al IsNot Nothing AndAlso String.Equals(al, name, StringComparison.OrdinalIgnoreCase)) OrElse (al Is Nothing AndAlso String.Equals(bn, name, StringComparison.OrdinalIgnoreCase)) Then
                aliasName = If(al, bn)
                table = bn
                Return True
            End If
            Return False
        End If
        If TypeOf tr Is JoinTableReference Then
            Dim j = CType(tr, JoinTableReference)
            Return FindTarget(j.FirstTableReference, name, aliasName, table) OrElse FindTarget(j.SecondTableReference, name, aliasName, table)
        End If
        If TypeOf tr Is JoinParenthesisTableReference Then Return FindTarget(CType(tr, JoinParenthesisTableReference).Join, name, aliasName, table)
        If TypeOf tr Is VariableTableReference Then
            Dim vt = CType(tr, VariableTableReference)
            Dim al = If(vt.Alias IsNot Nothing, vt.Alias.Value, vt.Variable.Name)
            If String.Equals(al, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(vt.Variable.Name, name, StringComparison.OrdinalIgnoreCase) Then
                aliasName = al : table = vt.Variable.Name : Return True
            End If
        End If
        Return False
    End Function

    Private Sub RunUpdate(ctx As SessionContext, st As UpdateStatement, fr As Frame, outcome As BatchOutcome)
        Dim spec = st.UpdateSpecification
        Dim tr As New SqlTranslator(ctx, fr)
        Dim prefix = tr.CtesSql(st.WithCtesAndXmlNamespaces)
        Dim name = TargetName(spec.Target)
        Dim sql As String
        If spec.FromClause Is Nothing Then
            Dim ti = ctx.GetTable(name)
            If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & name & "'.", 208)
            If ti.IsView Then Throw New TSqlException("View or function '" & ti.Name & "' is not updatable because the modification affects multiple base tables.", 4405)
            Dim al = If(TypeOf spec.Target Is NamedTableReference AndAlso CType(spec.Target, NamedTableReference).Alias IsNot Nothing, CType(spec.Target, NamedTableReference).Alias.Value, name)
            tr.AddScopeTable(al, ti.Name, ti.Columns)
            Dim sets = SetList(tr, ti, spec.SetClauses)
            Dim where = If(spec.WhereClause IsNot Nothing AndAlso spec.WhereClause.SearchCondition IsNot Nothing, tr.PredSql(spec.WhereClause.SearchCondition), Nothing)
            Dim tname = SqlTranslator.Q(ti.Name) & If(Not String.Equals(al, ti.Name, StringComparison.Ordinal), " AS " & SqlTranslator.Q(al), "")
            ' The PERCENT and WITH TIES flags of TOP are never read here or in RunDelete. So
            ' UPDATE TOP (10) PERCENT changes at most ten rows, where SQL Server would take ten
            ' percent of them.
            If spec.TopRowFilter IsNot Nothing Then
                Dim tt As TType = Nothing
                Dim lim = tr.ExprSql(spec.TopRowFilter.Expression, tt)
                sql = prefix & "UPDATE " & tname & " SET " & sets & " WHERE rowid IN (SELECT rowid FROM " & SqlTranslator.Q(ti.Name) & " AS " & SqlTranslator.Q(al) & If(where IsNot Nothing, " WHERE " & where, "") & " LIMIT (" & lim & "))"
            Else
                sql = prefix & "UPDATE " & tname & " SET " & sets & If(where IsNot Nothing, " WHERE " & where, "")
            End If
        Else
            Dim aliasName As String = Nothing, table As String = Nothing
            Dim found = False
            For Each t In spec.FromClause.TableReferences
                If FindTarget(t, name, aliasName, table) Then found = True : Exit For
            Next
            Dim fromParts As New List(Of String)
            If Not found Then
                ' target not named in FROM: it joins the FROM tables as an extra table
                Dim ti0 = ctx.GetTable(name)
                If ti0 Is Nothing Then Throw New TSqlException("Invalid object name '" & name & "'.", 208)
                aliasName = name : table = name
                fromParts.Add(SqlTranslator.Q(ti0.Name) & " AS " & SqlTranslator.Q(name))
                tr.AddScopeTable(name, ti0.Name, ti0.Columns)
            End If
            Dim ti = ctx.GetTable(table)
            If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & table & "'.", 208)
            For Each t In spec.FromClause.TableReferences
                fromParts.Add(tr.TableSql(t))
            Next
            Dim where = If(spec.WhereClause IsNot Nothing AndAlso spec.WhereClause.SearchCondition IsNot Nothing, " WHERE " & tr.PredSql(spec.WhereClause.SearchCondition), "")
            Dim sel As New List(Of String) From {SqlTranslator.Q(aliasName) & ".rowid AS __rid"}
            Dim sets As New List(Of String)
            Dim i = 0
            For Each sc In spec.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a Is Nothing OrElse a.Column Is Nothing Then Throw New TSqlException("Unsupported SET clause.", 102)
                Dim cn = a.Column.MultiPartIdentifier.Identifiers(a.Column.MultiPartIdentifier.Identifiers.Count - 1).Value
                Dim ci = ti.Find(cn)
                If ci Is Nothing Then Throw New TSqlException("Invalid column name '" & cn & "'.", 207)
                Dim vt As TType = Nothing
                Dim e = tr.ExprSql(a.NewValue, vt)
                If a.AssignmentKind <> AssignmentKind.Equals Then e = "t_add(" & SqlTranslator.Q(aliasName) & "." & SqlTranslator.Q(ci.Name) & ", " & e & ")"
                sel.Add(e & " AS __v" & i)
                sets.Add(SqlTranslator.Q(ci.Name) & " = " & SqlTranslator.CoerceSql("__src.__v" & i, ci.Type, vt))
                i += 1
            Next
            Dim top = ""
            If spec.TopRowFilter IsNot Nothing Then
                Dim tt As TType = Nothing
                top = " LIMIT (" & tr.ExprSql(spec.TopRowFilter.Expression, tt) & ")"
            End If
            sql = prefix & "UPDATE " & SqlTranslator.Q(ti.Name) & " SET " & String.Join(", ", sets) & " FROM (SELECT " & String.Join(", ", sel) & " FROM " & String.Join(", ", fromParts) & where & top & ") AS __src WHERE " & SqlTranslator.Q(ti.Name) & ".rowid = __src.__rid"
        End If
        Dim n = ExecNonQuery(ctx, tr, sql)
        AddCount(ctx, fr, outcome, n)
    End Sub

    Private Function SetList(tr As SqlTranslator, ti As TableInfo, clauses As IList(Of SetClause)) As String
        Dim sets As New List(Of String)
        For Each sc In clauses
            Dim a = TryCast(sc, AssignmentSetClause)
            If a Is Nothing OrElse a.Column Is Nothing Then Throw New TSqlException("Unsupported SET clause.", 102)
            Dim cn = a.Column.MultiPartIdentifier.Identifiers(a.Column.MultiPartIdentifier.Identifiers.Count - 1).Value
            Dim ci = ti.Find(cn)
            If ci Is Nothing Then Throw New TSqlException("Invalid column name '" & cn & "'.", 207)
            If ci.IsComputed Then Throw New TSqlException("The column """ & ci.Name & """ cannot be modified because it is either a computed column or is the result of a UNION operator.", 271)
            Dim vt As TType = Nothing
            Dim e = tr.ExprSql(a.NewValue, vt)
            If a.AssignmentKind <> AssignmentKind.Equals Then
                Select Case a.AssignmentKind
                    Case AssignmentKind.AddEquals : e = "t_add(" & SqlTranslator.Q(ci.Name) & ", " & e & ")"
                    Case AssignmentKind.SubtractEquals : e = "(" & SqlTranslator.Q(ci.Name) & " - " & e & ")"
                    Case AssignmentKind.MultiplyEquals : e = "(" & SqlTranslator.Q(ci.Name) & " * " & e & ")"
                    Case AssignmentKind.DivideEquals : e = "(" & SqlTranslator.Q(ci.Name) & " / " & e & ")"
                End Select
                vt = Nothing
            End If
            sets.Add(SqlTranslator.Q(ci.Name) & " = " & SqlTranslator.CoerceSql(e, ci.Type, vt))
        Next
        Return String.Join(", ", sets)
    End Function

    Private Sub RunDelete(ctx As SessionContext, st As DeleteStatement, fr As Frame, outcome As BatchOutcome)
        Dim spec = st.DeleteSpecification
        Dim tr As New SqlTranslator(ctx, fr)
        Dim prefix = tr.CtesSql(st.WithCtesAndXmlNamespaces)
        Dim name = TargetName(spec.Target)
        Dim sql As String
        If spec.FromClause Is Nothing Then
            Dim ti = ctx.GetTable(name)
            If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & name & "'.", 208)
            If ti.IsView Then Throw New TSqlException("View or function '" & ti.Name & "' is not updatable because the modification affects multiple base tables.", 4405)
            tr.AddScopeTable(name, ti.Name, ti.Columns)
            Dim where = If(spec.WhereClause IsNot Nothing AndAlso spec.WhereClause.SearchCondition IsNot Nothing, tr.PredSql(spec.WhereClause.SearchCondition), Nothing)
            Dim tname = SqlTranslator.Q(ti.Name) & If(Not String.Equals(name, ti.Name, StringComparison.Ordinal), " AS " & SqlTranslator.Q(name), "")
            If spec.TopRowFilter IsNot Nothing Then
                Dim tt As TType = Nothing
                Dim lim = tr.ExprSql(spec.TopRowFilter.Expression, tt)
                sql = prefix & "DELETE FROM " & SqlTranslator.Q(ti.Name) & " WHERE rowid IN (SELECT rowid FROM " & tname & If(where IsNot Nothing, " WHERE " & where, "") & " LIMIT (" & lim & "))"
            Else
                sql = prefix & "DELETE FROM " & tname & If(where IsNot Nothing, " WHERE " & where, "")
            End If
        Else
            Dim aliasName As String = Nothing, table As String = Nothing
            Dim found = False
            For Each t In spec.FromClause.TableReferences
                If FindTarget(t, name, aliasName, table) Then found = True : Exit For
            Next
            If Not found Then Throw New TSqlException("The object '" & name & "' is not in the FROM clause.", 4104)
            Dim ti = ctx.GetTable(table)
            If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & table & "'.", 208)
            Dim fromParts As New List(Of String)
            For Each t In spec.FromClause.TableReferences
                fromParts.Add(tr.TableSql(t))
            Next
            Dim where = If(spec.WhereClause IsNot Nothing AndAlso spec.WhereClause.SearchCondition IsNot Nothing, " WHERE " & tr.PredSql(spec.WhereClause.SearchCondition), "")
            Dim top = ""
            If spec.TopRowFilter IsNot Nothing Then
                Dim tt As TType = Nothing
                top = " LIMIT (" & tr.ExprSql(spec.TopRowFilter.Expression, tt) & ")"
            End If
            sql = prefix & "DELETE FROM " & SqlTranslator.Q(ti.Name) & " WHERE rowid IN (SELECT " & SqlTranslator.Q(aliasName) & ".rowid FROM " & String.Join(", ", fromParts) & where & top & ")"
        End If
        Dim n = ExecNonQuery(ctx, tr, sql)
        AddCount(ctx, fr, outcome, n)
    End Sub

    ' ---------------------------------------------------------------- procedures and functions

    Friend Sub ParseRoutine(r As UserRoutine)
        Dim body As ProcedureStatementBodyBase = Nothing
        SyncLock parseCache
            parseCache.TryGetValue(r.Definition, body)
        End SyncLock
        If body Is Nothing Then
            Dim script = Parse(r.Definition)
            body = CType(script.Batches(0).Statements(0), ProcedureStatementBodyBase)
            SyncLock parseCache
                parseCache(r.Definition) = body
            End SyncLock
        End If
        r.Body = body
        r.Params.Clear()
        For Each p In body.Parameters
            r.Params.Add(Tuple.Create(p.VariableName.Value, SqlTranslator.DataType(p.DataType), p.Value, p.Modifier = ParameterModifier.Output))
        Next
        If TypeOf body Is FunctionStatementBody Then
            Dim rt = TryCast(CType(body, FunctionStatementBody).ReturnType, ScalarFunctionReturnType)
            If rt IsNot Nothing Then r.ReturnType = SqlTranslator.DataType(rt.DataType)
        End If
    End Sub

    ''' <summary>Runs a T-SQL scalar function for one call from SQLite.</summary>
    Friend Function InvokeFunction(ctx As SessionContext, name As String, args As Object()) As Object
        Dim fn = ctx.GetUserFunction(name)
        If fn Is Nothing Then Throw New TSqlException("Cannot find the function " & name & ".", 4121)
        Dim key = name & ChrW(1) & String.Join(ChrW(2), args.Select(Function(a) If(IsNull(a), ChrW(3).ToString(), a.GetType().Name & ":" & ToText(a))))
        Dim cached As Object = Nothing
        If ctx.UdfCache.TryGetValue(key, cached) Then Return cached
        Dim fr As New Frame With {.Script = fn.Definition}
        For i = 0 To fn.Params.Count - 1
            Dim p = fn.Params(i)
            Dim v As Object = If(i < args.Length AndAlso Not IsNull(args(i)), args(i), Nothing)
            fr.Vars(p.Item1) = New VarSlot With {.Type = p.Item2, .Value = Coerce(v, p.Item2)}
        Next
        Dim result As Object = Nothing
        Try
            RunList(ctx, fn.Body.StatementList.Statements, fr, New BatchOutcome())
        Catch rs As ReturnSignal
            result = Coerce(rs.Value, fn.ReturnType)
        End Try
        ctx.UdfCache(key) = result
        Return result
    End Function

    Private Sub RunExecute(ctx As SessionContext, st As ExecuteStatement, fr As Frame, outcome As BatchOutcome)
        RunExecuteSpec(ctx, st.ExecuteSpecification, fr, outcome)
    End Sub

    Private Function ParamValue(ctx As SessionContext, e As ScalarExpression, fr As Frame, ByRef t As TType) As Object
        ' EXEC proc @p = [name] passes an identifier as text
        If TypeOf e Is ColumnReferenceExpression Then
            Dim cr = CType(e, ColumnReferenceExpression)
            If cr.MultiPartIdentifier IsNot Nothing AndAlso cr.MultiPartIdentifier.Identifiers.Count = 1 Then
                t = TType.NVarChar
                Return cr.MultiPartIdentifier.Identifiers(0).Value
            End If
        End If
        Return EvalScalar(ctx, e, fr, t)
    End Function

    Friend Sub RunExecuteSpec(ctx As SessionContext, spec As ExecuteSpecification, fr As Frame, outcome As BatchOutcome)
        Dim ent = spec.ExecutableEntity
        If TypeOf ent Is ExecutableStringList Then
            Dim sb As New StringBuilder()
            For Each s In CType(ent, ExecutableStringList).Strings
                Dim t As TType = Nothing
                sb.Append(ToText(EvalScalar(ctx, s, fr, t)))
            Next
            RunDynamic(ctx, sb.ToString(), New Frame(), outcome)
            Return
        End If
        Dim pr = CType(ent, ExecutableProcedureReference)
        If pr.ProcedureReference.ProcedureReference Is Nothing Then Throw New TSqlException("EXEC of a procedure variable is not supported.", 102)
        Dim pname = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value
        Dim args As New List(Of Tuple(Of String, Object, TType, ExecuteParameter))
        For Each p In ent.Parameters
            Dim t As TType = Nothing
            Dim v As Object = Nothing
            If TypeOf p.ParameterValue Is DefaultLiteral Then
                v = ParamDefault
            Else
                v = ParamValue(ctx, p.ParameterValue, fr, t)
            End If
            args.Add(Tuple.Create(If(p.Variable IsNot Nothing, p.Variable.Name, Nothing), v, t, p))
        Next
        Select Case pname.ToLowerInvariant()
            Case "sp_executesql"
                Dim stmtText = ToText(args(0).Item2)
                Dim inner As New Frame()
                If args.Count > 1 Then
                    Dim defs = TSqlDdl.ParseParamDefs(ToText(args(1).Item2))
                    Dim pos = 0
                    For i = 2 To args.Count - 1
                        Dim a = args(i)
                        Dim def As Tuple(Of String, TType) = Nothing
                        If a.Item1 IsNot Nothing Then
                            def = defs.FirstOrDefault(Function(d) String.Equals(d.Item1, a.Item1, StringComparison.OrdinalIgnoreCase))
                        ElseIf pos < defs.Count Then
                            def = defs(pos)
                        End If
                        pos += 1
                        If def Is Nothing Then Continue For
                        inner.Vars(def.Item1) = New VarSlot With {.Type = def.Item2, .Value = Coerce(a.Item2, def.Item2)}
                    Next
                    For Each d In defs
                        If Not inner.Vars.ContainsKey(d.Item1) Then inner.Vars(d.Item1) = New VarSlot With {.Type = d.Item2}
                    Next
                End If
                RunDynamic(ctx, stmtText, inner, outcome)
                Return
            Case "sp_rename"
                TSqlDdl.Rename(ctx, ToText(args(0).Item2), ToText(args(1).Item2), If(args.Count > 2, ToText(args(2).Item2), ""))
                Return
            Case "sp_helptext"
                Dim r = ctx.GetRoutine(ToText(args(0).Item2), "P")
                If r Is Nothing Then r = ctx.GetRoutine(ToText(args(0).Item2), "FN")
                If r Is Nothing Then Throw New TSqlException("The object '" & ToText(args(0).Item2) & "' does not exist in database '" & ctx.Database & "' or is invalid for this operation.", 15009)
                Dim res As New StatementResult With {.Columns = New List(Of ResultColumn) From {New ResultColumn With {.Name = "Text", .SqlType = "nvarchar"}}}
                For Each line In r.Definition.Split(ControlChars.Lf)
                    res.Rows.Add(New Object() {line.TrimEnd(ControlChars.Cr) & vbCrLf})
                Next
                outcome.Results.Add(res)
                Return
        End Select
        Dim proc = ctx.GetRoutine(pname, "P")
        If proc Is Nothing Then Throw New TSqlException("Could not find stored procedure '" & pname & "'.", 2812)
        Dim pf As New Frame With {.Script = proc.Definition}
        Dim posi = 0
        Dim outputs As New List(Of Tuple(Of String, String))   ' proc param, caller variable
        For Each a In args
            Dim def As Tuple(Of String, TType, ScalarExpression, Boolean)
            If a.Item1 IsNot Nothing Then
                def = proc.Params.FirstOrDefault(Function(d) String.Equals(d.Item1, a.Item1, StringComparison.OrdinalIgnoreCase))
                If def Is Nothing Then Throw New TSqlException("@" & a.Item1.TrimStart("@"c) & " is not a parameter for procedure " & pname & ".", 8145)
            Else
                If posi >= proc.Params.Count Then Throw New TSqlException("Procedure or function " & pname & " has too many arguments specified.", 8144)
                def = proc.Params(posi)
            End If
            posi += 1
            If a.Item2 Is ParamDefault Then Continue For
            pf.Vars(def.Item1) = New VarSlot With {.Type = def.Item2, .Value = Coerce(a.Item2, def.Item2)}
            If a.Item4.IsOutput AndAlso TypeOf a.Item4.ParameterValue Is VariableReference Then
                outputs.Add(Tuple.Create(def.Item1, CType(a.Item4.ParameterValue, VariableReference).Name))
            End If
        Next
        For Each d In proc.Params
            If Not pf.Vars.ContainsKey(d.Item1) Then
                ' An OUTPUT parameter that has no default may be left out here, and it starts as
                ' NULL. SQL Server raises error 201 for any omitted parameter without a default,
                ' output or not.
                If d.Item3 Is Nothing AndAlso Not d.Item4 Then Throw New TSqlException("Procedure or function '" & pname & "' expects parameter '" & d.Item1 & "', which was not supplied.", 201)
                Dim t As TType = Nothing
                pf.Vars(d.Item1) = New VarSlot With {.Type = d.Item2, .Value = Coerce(If(d.Item3 Is Nothing, Nothing, EvalScalar(ctx, d.Item3, pf, t)), d.Item2)}
            End If
        Next
        Dim rv As Object = 0L
        Try
            RunList(ctx, proc.Body.StatementList.Statements, pf, outcome)
        Catch rs As ReturnSignal
            rv = If(rs.Value, 0L)
        Finally
            DropTableVars(ctx, pf)
        End Try
        For Each o In outputs
            Dim slot = fr.GetVar(o.Item2)
            If slot IsNot Nothing Then slot.Value = Coerce(pf.GetVar(o.Item1).Value, slot.Type)
        Next
        If spec.Variable IsNot Nothing Then
            Dim slot = fr.GetVar(spec.Variable.Name)
            If slot IsNot Nothing Then slot.Value = Coerce(rv, slot.Type)
        End If
    End Sub

    Private Shared ReadOnly ParamDefault As New Object()
    Friend Shared ReadOnly Debug As Boolean = Environment.GetEnvironmentVariable("TSQL_DEBUG") = "1"

    Private Sub RunDynamic(ctx As SessionContext, sql As String, inner As Frame, outcome As BatchOutcome)
        inner.Script = sql
        Dim script = Parse(sql)
        Try
            For Each b In script.Batches
                RunList(ctx, b.Statements, inner, outcome)
            Next
        Catch rs As ReturnSignal
        Finally
            DropTableVars(ctx, inner)
        End Try
    End Sub

    ''' <summary>Runs a T-SQL script (GO-separated batches) against a database; gives the errors met.</summary>
    Friend Function RunScript(dbName As String, text As String) As List(Of String)
        Dim errors As New List(Of String)
        Dim s As New Session With {.Database = dbName, .User = "sa"}
        Dim ctx = GetContext(s)
        ctx.RestoreMode = True
        Try
            Dim batches As New List(Of String)
            Dim sb As New StringBuilder()
            For Each line In text.Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
                If Regex.IsMatch(line, "^\s*GO\s*(--.*)?$", RegexOptions.IgnoreCase) Then
                    batches.Add(sb.ToString())
                    sb.Clear()
                Else
                    sb.Append(line).Append(ControlChars.Lf)
                End If
            Next
            batches.Add(sb.ToString())
            Dim no = 0
            For Each b In batches
                no += 1
                If b.Trim() = "" Then Continue For
                Dim o = Execute(s, b, Nothing)
                If o.Error IsNot Nothing Then
                    Dim first = b.Trim()
                    If first.Length > 120 Then first = first.Substring(0, 120)
                    errors.Add("batch " & no & ": " & o.Error.Message & " [" & first.Replace(ControlChars.Lf, " ") & "]")
                End If
            Next
        Finally
            Close(s)
        End Try
        Return errors
    End Function
End Class
