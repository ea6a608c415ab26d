' Stand-in for Microsoft SQL Server: one client connection. Answers PRELOGIN (no encryption), LOGIN7 (SQL login),
' SQL batches, RPCs (sp_executesql, stored procedures by name, sp_reset_connection), transaction manager requests
' and attention, handing the T-SQL to the engine and sending its results back as TDS tokens.

Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Friend Class TdsConnection
    Private Const ServerVersionMajor As Byte = 16
    Private Const HighestTdsVersion As UInteger = &H74000004UI

    Private ReadOnly client As TcpClient
    Private ReadOnly channel As TdsChannel
    Private ReadOnly engine As TSqlEngine
    Private ReadOnly expectedUser As String
    Private ReadOnly expectedPassword As String
    Private ReadOnly spid As Integer
    Private ReadOnly verbose As Boolean
    Private ReadOnly serverName As String = Environment.MachineName

    Private session As Session
    Private loginDatabase As String
    Private tdsVersion As UInteger = HighestTdsVersion
    Private transactionId As Long
    Private Shared lastTransactionId As Long

    Private Class RpcCall
        Public Name As String
        Public ProcId As Integer
        Public Parameters As New List(Of SqlParam)
    End Class

    Public Sub New(client As TcpClient, engine As TSqlEngine, userName As String, password As String, spid As Integer,
                   verbose As Boolean)
        Me.client = client
        Me.engine = engine
        Me.expectedUser = userName
        Me.expectedPassword = password
        Me.spid = spid
        Me.verbose = verbose
        Me.channel = New TdsChannel(client.GetStream(), spid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim message As TdsMessage = channel.ReadMessage()
                If message Is Nothing Then Exit Do
                If Not Handle(message) Then Exit Do
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection " & spid & ": " & ex.ToString())
        Finally
            If session IsNot Nothing Then
                Try
                    engine.Close(session)
                Catch ex As Exception
                    Console.Error.WriteLine("connection " & spid & " close: " & ex.Message)
                End Try
            End If
            client.Close()
        End Try
    End Sub

    ''' <summary>Answers one request; False ends the connection.</summary>
    Private Function Handle(message As TdsMessage) As Boolean
        Select Case message.PacketType
            Case PacketPrelogin
                SendPrelogin()
                Return True
            Case PacketLogin7
                Return Login(message.Data)
        End Select

        If session Is Nothing Then Return False

        If (message.FirstStatus And (StatusResetConnection Or StatusResetConnectionSkipTran)) <> 0 Then
            ResetSession((message.FirstStatus And StatusResetConnectionSkipTran) <> 0)
        End If

        Select Case message.PacketType
            Case PacketSqlBatch
                RunBatch(message.Data)
            Case PacketRpc
                RunRpc(message.Data)
            Case PacketTransaction
                RunTransactionRequest(message.Data)
            Case PacketAttention
                If verbose Then Console.WriteLine("[" & spid & "] attention")
                ' Attention is acknowledged at once without cancelling anything, because each
                ' request has already run to completion before the next message is read; SQL
                ' Server first stops the batch that is running.
                Dim writer As New TdsWriter()
                writer.WriteDone(TokenDone, DoneAttention, 0, 0)
                channel.Send(PacketReply, writer.ToArray())
            Case Else
                SendError(New TSqlException("TDS packet type " & message.PacketType & " is not supported.", 4002))
        End Select
        Return True
    End Function

    ' ================= pre-login and login =================

    Private Sub SendPrelogin()
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID (empty), MARS (off)
        Dim options As New List(Of KeyValuePair(Of Byte, Byte()))
        options.Add(New KeyValuePair(Of Byte, Byte())(0, New Byte() {ServerVersionMajor, 0, &H3, &HE8, 0, 0}))
        ' Encryption is always refused here, the value the comment above calls not supported, so
        ' no TLS handshake follows; SQL Server can negotiate encryption at this step.
        options.Add(New KeyValuePair(Of Byte, Byte())(1, New Byte() {2}))
        options.Add(New KeyValuePair(Of Byte, Byte())(2, New Byte() {0}))
        options.Add(New KeyValuePair(Of Byte, Byte())(3, New Byte() {}))
        ' MARS is always reported off, so clients get one request stream per connection; SQL
        ' Server can turn it on when the client asks.
        options.Add(New KeyValuePair(Of Byte, Byte())(4, New Byte() {0}))
        Dim writer As New TdsWriter()
        Dim offset As Integer = options.Count * 5 + 1
        For Each opt In options
            writer.WriteByte(opt.Key)
            writer.WriteByte(CByte(offset >> 8))
            writer.WriteByte(CByte(offset And &HFF))
            writer.WriteByte(CByte(opt.Value.Length >> 8))
            writer.WriteByte(CByte(opt.Value.Length And &HFF))
            offset += opt.Value.Length
        Next
        writer.WriteByte(&HFF)
        For Each opt In options
            writer.WriteBytes(opt.Value)
        Next
        channel.Send(PacketReply, writer.ToArray())
    End Sub

    Private Function Login(data As Byte()) As Boolean
        Dim reader As New TdsReader(data)
        Dim clientVersion As UInteger = BitConverter.ToUInt32(data, 4)
        Dim requestedPacketSize As Integer = BitConverter.ToInt32(data, 8)
        Dim userName As String = LoginText(reader, data, 40)
        Dim password As String = DecodePassword(reader.BytesAt(BitConverter.ToUInt16(data, 44), BitConverter.ToUInt16(data, 46) * 2))
        Dim database As String = LoginText(reader, data, 68)

        tdsVersion = If(clientVersion >= &H72000000UI AndAlso clientVersion < HighestTdsVersion, clientVersion, HighestTdsVersion)
        Dim packetSize As Integer = If(requestedPacketSize < 512 OrElse requestedPacketSize > 32767, 4096, requestedPacketSize)

        If verbose Then Console.WriteLine("[" & spid & "] login user=" & userName & " database=" & database)

        Dim writer As New TdsWriter()
        ' Only the one user and password given on the command line are accepted, the name ignoring
        ' case and the password exactly; SQL Server checks the login against its own logins
        ' instead.
        If Not (String.Equals(userName, expectedUser, StringComparison.OrdinalIgnoreCase) AndAlso
                String.Equals(password, expectedPassword, StringComparison.Ordinal)) Then
            writer.WriteMessage(18456, 1, 14, "Login failed for user '" & userName & "'.", serverName, "", 1)
            writer.WriteDone(TokenDone, DoneError, 0, 0)
            channel.Send(PacketReply, writer.ToArray())
            Return False
        End If

        Dim newSession As New Session()
        newSession.User = userName
        If String.IsNullOrEmpty(database) Then database = "master"
        Dim failure As TSqlException
        Try
            failure = engine.OpenDatabase(newSession, database)
        Catch ex As TSqlException
            failure = ex
        Catch ex As Exception
            failure = New TSqlException(ex.Message, 4060, 11)
        End Try
        If failure IsNot Nothing Then
            writer.WriteMessage(failure.Number, 1, Math.Max(CByte(11), failure.Severity), failure.Message, serverName, "", 1)
            writer.WriteMessage(18456, 1, 14, "Login failed for user '" & userName & "'.", serverName, "", 1)
            writer.WriteDone(TokenDone, DoneError, 0, 0)
            channel.Send(PacketReply, writer.ToArray())
            Return False
        End If

        ' the engine names the database in the session; if it left it unset, the requested name stands
        If String.Equals(newSession.Database, "master", StringComparison.OrdinalIgnoreCase) AndAlso
           Not String.Equals(database, "master", StringComparison.OrdinalIgnoreCase) Then
            newSession.Database = database
        End If
        session = newSession
        loginDatabase = session.Database
        writer.WriteEnvChange(1, session.Database, "master")
        writer.WriteEnvChange(7, Tds.Collation, New Byte() {})
        writer.WriteEnvChange(2, "us_english", "")
        writer.WriteLoginAck(tdsVersion, "Microsoft SQL Server")
        writer.WriteEnvChange(4, packetSize.ToString(), channel.PacketSize.ToString())
        writer.WriteDone(TokenDone, DoneFinal, 0, 0)
        channel.Send(PacketReply, writer.ToArray())
        channel.PacketSize = packetSize
        Return True
    End Function

    ''' <summary>A LOGIN7 text field, from the offset/length pair at the given place of the fixed part.</summary>
    Private Function LoginText(reader As TdsReader, data As Byte(), place As Integer) As String
        Return reader.UnicodeAt(BitConverter.ToUInt16(data, place), BitConverter.ToUInt16(data, place + 2))
    End Function

    ''' <summary>Undoes the LOGIN7 password scramble: each byte XOR A5, then its two halves swapped.</summary>
    Private Function DecodePassword(bytes As Byte()) As String
        Dim plain(bytes.Length - 1) As Byte
        For i As Integer = 0 To bytes.Length - 1
            Dim b As Integer = bytes(i) Xor &HA5
            plain(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Return Encoding.Unicode.GetString(plain)
    End Function

    ''' <summary>A pooled connection is being reused: roll back its transaction and return to the login's database.</summary>
    Private Sub ResetSession(keepTransaction As Boolean)
        If verbose Then Console.WriteLine("[" & spid & "] reset connection")
        ' Only the open transaction and the current database are reset here; SQL Server's
        ' connection reset also clears other session state, such as temporary tables and SET
        ' options.
        If transactionId <> 0 AndAlso Not keepTransaction Then
            Execute("ROLLBACK", Nothing)
            transactionId = 0
        End If
        If Not String.Equals(session.Database, loginDatabase, StringComparison.OrdinalIgnoreCase) Then
            Try
                engine.OpenDatabase(session, loginDatabase)
            Catch ex As Exception
                Console.Error.WriteLine("connection " & spid & " reset: " & ex.Message)
            End Try
        End If
    End Sub

    ' ================= requests =================

    ''' <summary>Skips the ALL_HEADERS block (transaction descriptor, ...) at the start of a request.</summary>
    Private Sub SkipAllHeaders(reader As TdsReader)
        Dim remaining As Integer = reader.Length - reader.Position
        If remaining < 4 Then Return
        Dim total As Long = BitConverter.ToUInt32(reader.BytesAt(reader.Position, 4), 0)
        If total >= 4 AndAlso total <= remaining Then reader.Skip(CInt(total))
    End Sub

    Private Sub RunBatch(data As Byte())
        Dim reader As New TdsReader(data)
        SkipAllHeaders(reader)
        Dim sql As String = Encoding.Unicode.GetString(reader.ReadRest())
        Dim writer As New TdsWriter()
        Dim outcome As BatchOutcome = Execute(sql, New List(Of SqlParam)(), writer)
        WriteOutcome(writer, outcome, False, False)
        channel.Send(PacketReply, writer.ToArray())
    End Sub

    Private Sub RunRpc(data As Byte())
        Dim calls As List(Of RpcCall)
        Try
            calls = ReadRpcCalls(data)
        Catch ex As TSqlException
            SendError(ex)
            Return
        Catch ex As InvalidDataException
            SendError(New TSqlException("The incoming RPC request is incorrect: " & ex.Message, 8009))
            Return
        End Try

        Dim writer As New TdsWriter()
        For i As Integer = 0 To calls.Count - 1
            Dim more As Boolean = i < calls.Count - 1
            Dim rpc As RpcCall = calls(i)
            Dim name As String = If(rpc.Name, "").Trim()
            Dim shortName As String = name.Replace("[", "").Replace("]", "")
            If shortName.Contains("."c) Then shortName = shortName.Substring(shortName.LastIndexOf("."c) + 1)

            If rpc.ProcId = 10 OrElse shortName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim sql As String = ""
                Dim values As New List(Of SqlParam)()
                For p As Integer = 0 To rpc.Parameters.Count - 1
                    Dim param As SqlParam = rpc.Parameters(p)
                    If p = 0 Then
                        sql = If(TypeOf param.Value Is String, CStr(param.Value), "")
                    ElseIf p = 1 AndAlso (param.Name = "@" OrElse param.Name.Equals("@params", StringComparison.OrdinalIgnoreCase)) Then
                        ' the declaration of the parameters; their types come with the values
                    Else
                        values.Add(param)
                    End If
                Next
                WriteOutcome(writer, Execute(sql, values, writer), True, more)
            ElseIf shortName.Equals("sp_reset_connection", StringComparison.OrdinalIgnoreCase) Then
                ResetSession(False)
                writer.WriteDone(TokenDoneProc, If(more, DoneMore, DoneFinal), CmdExecute, 0)
            ElseIf rpc.ProcId <> 0 Then
                ' Of the numbered procedures, only 10 (sp_executesql) is handled; SQL Server also
                ' answers the other numbered system procedures, such as the prepare and cursor
                ' ones, which get error 2812 here.
                WriteOutcome(writer, ErrorOutcome(New TSqlException("Procedure id " & rpc.ProcId & " is not supported by this server.", 2812)), True, more)
            Else
                ' a stored procedure called by name (CommandType.StoredProcedure)
                Dim sql As New StringBuilder("EXEC " & name)
                For p As Integer = 0 To rpc.Parameters.Count - 1
                    sql.Append(If(p = 0, " ", ", ")).Append(rpc.Parameters(p).Name).Append(" = ").Append(rpc.Parameters(p).Name)
                Next
                WriteOutcome(writer, Execute(sql.ToString(), rpc.Parameters, writer), True, more)
            End If
        Next
        channel.Send(PacketReply, writer.ToArray())
    End Sub

    Private Function ReadRpcCalls(data As Byte()) As List(Of RpcCall)
        Dim reader As New TdsReader(data)
        SkipAllHeaders(reader)
        Dim calls As New List(Of RpcCall)()
        While Not reader.AtEnd
            Dim rpc As New RpcCall()
            Dim nameLength As Integer = reader.ReadUInt16()
            If nameLength = &HFFFF Then
                rpc.ProcId = reader.ReadUInt16()
            Else
                rpc.Name = reader.ReadUnicode(nameLength)
            End If
            reader.ReadUInt16() ' option flags
            While Not reader.AtEnd
                Dim nextByte As Byte = reader.PeekByte()
                If nextByte = &H80 OrElse nextByte = &HFE OrElse nextByte = &HFF Then
                    reader.ReadByte() ' another RPC follows
                    Exit While
                End If
                Dim param As New SqlParam()
                param.Name = reader.ReadBVarChar()
                If Not param.Name.StartsWith("@") Then param.Name = "@" & param.Name
                ' Parameter status flags are dropped, so output parameters never come back to the
                ' client, unlike SQL Server, which returns their values after the call.
                reader.ReadByte() ' status flags (output, default)
                TdsValues.ReadParameterValue(reader, param)
                rpc.Parameters.Add(param)
            End While
            calls.Add(rpc)
        End While
        Return calls
    End Function

    ''' <summary>Transaction manager request (SqlTransaction): begin, commit, rollback, save.</summary>
    Private Sub RunTransactionRequest(data As Byte())
        Dim reader As New TdsReader(data)
        SkipAllHeaders(reader)
        Dim request As Integer = reader.ReadUInt16()
        Dim writer As New TdsWriter()
        Dim outcome As BatchOutcome
        Select Case request
            Case 5 ' TM_BEGIN_XACT
                ' The requested isolation level is read and ignored; SQL Server applies it to the
                ' new transaction.
                reader.ReadByte() ' isolation level
                ReadTransactionName(reader)
                outcome = Execute("BEGIN TRANSACTION", Nothing)
                If outcome.Error Is Nothing Then BeginTransactionEnv(writer)
            Case 7 ' TM_COMMIT_XACT
                ReadTransactionName(reader)
                Dim flags As Byte = If(reader.AtEnd, CByte(0), reader.ReadByte())
                outcome = Execute("COMMIT", Nothing)
                EndTransactionEnv(writer, 9)
                If (flags And 1) <> 0 AndAlso outcome.Error Is Nothing Then
                    outcome = Execute("BEGIN TRANSACTION", Nothing)
                    If outcome.Error Is Nothing Then BeginTransactionEnv(writer)
                End If
            Case 8 ' TM_ROLLBACK_XACT
                Dim name As String = ReadTransactionName(reader)
                Dim flags As Byte = If(reader.AtEnd, CByte(0), reader.ReadByte())
                If name.Length > 0 Then
                    outcome = Execute("ROLLBACK TRANSACTION [" & name & "]", Nothing)
                Else
                    outcome = Execute("ROLLBACK", Nothing)
                    EndTransactionEnv(writer, 10)
                    If (flags And 1) <> 0 AndAlso outcome.Error Is Nothing Then
                        outcome = Execute("BEGIN TRANSACTION", Nothing)
                        If outcome.Error Is Nothing Then BeginTransactionEnv(writer)
                    End If
                End If
            Case 9 ' TM_SAVE_XACT
                Dim name As String = ReadTransactionName(reader)
                outcome = Execute("SAVE TRANSACTION [" & name & "]", Nothing)
            Case Else
                outcome = ErrorOutcome(New TSqlException("Transaction manager request " & request & " is not supported.", 8525))
        End Select
        outcome.Results.Clear()
        WriteOutcome(writer, outcome, False, False)
        channel.Send(PacketReply, writer.ToArray())
    End Sub

    ''' <summary>The name in a transaction manager request: a byte count, then UTF-16.</summary>
    Private Function ReadTransactionName(reader As TdsReader) As String
        If reader.AtEnd Then Return ""
        Dim count As Integer = reader.ReadByte()
        Return Encoding.Unicode.GetString(reader.ReadBytes(count))
    End Function

    Private Sub BeginTransactionEnv(writer As TdsWriter)
        transactionId = Threading.Interlocked.Increment(lastTransactionId)
        writer.WriteEnvChange(8, BitConverter.GetBytes(transactionId), New Byte() {})
    End Sub

    Private Sub EndTransactionEnv(writer As TdsWriter, type As Byte)
        writer.WriteEnvChange(type, New Byte() {}, BitConverter.GetBytes(transactionId))
        transactionId = 0
    End Sub

    ' ================= running and answering =================

    ''' <summary>Runs T-SQL on the engine; a change of database is written to the reply as ENVCHANGE.</summary>
    Private Function Execute(sql As String, parameters As IList(Of SqlParam), Optional writer As TdsWriter = Nothing) As BatchOutcome
        If parameters Is Nothing Then parameters = New List(Of SqlParam)()
        If verbose Then
            Dim line As New StringBuilder("[" & spid & "] " & sql)
            For Each p As SqlParam In parameters
                line.Append(" | ").Append(p.Name).Append("=").Append(TdsValues.ValueText(p.Value))
            Next
            Console.WriteLine(line.ToString())
        End If
        Dim databaseBefore As String = session.Database
        Dim outcome As BatchOutcome
        Try
            outcome = engine.Execute(session, sql, parameters)
            If outcome Is Nothing Then outcome = New BatchOutcome()
        Catch ex As TSqlException
            outcome = ErrorOutcome(ex)
        Catch ex As Exception
            Console.Error.WriteLine("connection " & spid & ": " & ex.ToString())
            outcome = ErrorOutcome(New TSqlException(ex.Message))
        End Try
        If writer IsNot Nothing AndAlso Not String.Equals(databaseBefore, session.Database, StringComparison.Ordinal) Then
            writer.WriteEnvChange(1, session.Database, databaseBefore)
        End If
        If verbose AndAlso outcome.Error IsNot Nothing Then Console.WriteLine("[" & spid & "] error: " & outcome.Error.Message)
        Return outcome
    End Function

    Private Function ErrorOutcome(ex As TSqlException) As BatchOutcome
        Dim outcome As New BatchOutcome()
        outcome.Error = ex
        Return outcome
    End Function

    Private Sub SendError(ex As TSqlException)
        Dim writer As New TdsWriter()
        WriteOutcome(writer, ErrorOutcome(ex), False, False)
        channel.Send(PacketReply, writer.ToArray())
    End Sub

    ''' <summary>
    ''' Writes the results of a batch (DONE tokens) or of one RPC (DONEINPROC tokens, then DONEPROC), then the error
    ''' that stopped it, if any. moreFollows: another RPC of the same request comes after this one.
    ''' </summary>
    Private Sub WriteOutcome(writer As TdsWriter, outcome As BatchOutcome, inProc As Boolean, moreFollows As Boolean)
        Dim failure As TSqlException = outcome.Error
        Dim pendingStatus As UShort = 0
        Dim pendingCmd As UShort = 0
        Dim pendingCount As Long = 0
        Dim pending As Boolean = False

        For Each result As StatementResult In outcome.Results
            Dim hasColumns As Boolean = result.Columns IsNot Nothing AndAlso result.Columns.Count > 0
            If Not hasColumns AndAlso result.RowsAffected < 0 Then Continue For

            If pending Then
                writer.WriteDone(If(inProc, TokenDoneInProc, TokenDone), pendingStatus Or DoneMore, pendingCmd, pendingCount)
                pending = False
            End If

            If hasColumns Then
                Dim plans As New List(Of TdsColumn)()
                For Each column As ResultColumn In result.Columns
                    plans.Add(AdjustForVersion(TdsValues.PlanColumn(column)))
                Next
                Dim rows As New List(Of Object())()
                Try
                    For Each source As Object() In result.Rows
                        Dim converted(plans.Count - 1) As Object
                        For c As Integer = 0 To plans.Count - 1
                            converted(c) = TdsValues.ConvertValue(plans(c), If(source IsNot Nothing AndAlso c < source.Length, source(c), Nothing))
                        Next
                        rows.Add(converted)
                    Next
                Catch ex As TSqlException
                    failure = ex
                End Try
                TdsValues.WriteColMetadata(writer, plans, rows)
                For Each row As Object() In rows
                    TdsValues.WriteRow(writer, plans, row)
                Next
                pendingCmd = CmdSelect
                pendingCount = rows.Count
                If failure IsNot Nothing AndAlso failure IsNot outcome.Error Then Exit For
            Else
                ' Every result without columns is reported with the INSERT command code, whatever
                ' the statement was; SQL Server's DONE token names the actual kind of statement.
                pendingCmd = CmdInsert
                pendingCount = result.RowsAffected
            End If
            pendingStatus = DoneCount
            pending = True
        Next

        Dim isError As Boolean = failure IsNot Nothing AndAlso failure.Severity > 10
        If pending AndAlso (inProc OrElse failure IsNot Nothing) Then
            writer.WriteDone(If(inProc, TokenDoneInProc, TokenDone), pendingStatus Or DoneMore, pendingCmd, pendingCount)
            pending = False
        End If
        If failure IsNot Nothing Then
            ' The state and the line number are always 1 here; SQL Server reports the line of the
            ' batch where the error arose.
            writer.WriteMessage(failure.Number, 1, failure.Severity, failure.Message, serverName, "", 1)
        End If
        Dim finalStatus As UShort = If(isError, DoneError, DoneFinal) Or If(moreFollows, DoneMore, DoneFinal)
        If inProc Then
            writer.WriteDone(TokenDoneProc, finalStatus, CmdExecute, 0)
        ElseIf pending Then
            writer.WriteDone(TokenDone, pendingStatus Or finalStatus, pendingCmd, pendingCount)
        Else
            writer.WriteDone(TokenDone, finalStatus, 0, 0)
        End If
    End Sub

    ''' <summary>Clients before TDS 7.3 know no date, time or datetime2 columns.</summary>
    Private Function AdjustForVersion(plan As TdsColumn) As TdsColumn
        If tdsVersion >= &H73000000UI Then Return plan
        Select Case plan.Kind
            ' Date and datetime2 are sent to such clients as datetime here, while SQL Server sends
            ' its newer date and time types to them as Unicode strings.
            Case TdsColumnKind.Date, TdsColumnKind.DateTime2
                plan.Kind = TdsColumnKind.DateTime
            Case TdsColumnKind.Time
                plan.Kind = TdsColumnKind.Text
        End Select
        Return plan
    End Function
End Class
