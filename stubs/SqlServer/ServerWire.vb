' Stand-in for Microsoft SQL Server: TDS packets and the byte-level reading and writing of messages and tokens.

Imports System.IO
Imports System.Text

''' <summary>TDS packet types and token numbers used here ([MS-TDS] 2.2.3 and 2.2.7).</summary>
Friend Module Tds
    Public Const PacketSqlBatch As Byte = 1
    Public Const PacketRpc As Byte = 3
    Public Const PacketReply As Byte = 4
    Public Const PacketAttention As Byte = 6
    Public Const PacketTransaction As Byte = 14
    Public Const PacketLogin7 As Byte = 16
    Public Const PacketPrelogin As Byte = 18

    Public Const StatusEom As Byte = &H1
    Public Const StatusResetConnection As Byte = &H8
    Public Const StatusResetConnectionSkipTran As Byte = &H10

    Public Const TokenColMetadata As Byte = &H81
    Public Const TokenError As Byte = &HAA
    Public Const TokenInfo As Byte = &HAB
    Public Const TokenLoginAck As Byte = &HAD
    Public Const TokenRow As Byte = &HD1
    Public Const TokenEnvChange As Byte = &HE3
    Public Const TokenDone As Byte = &HFD
    Public Const TokenDoneProc As Byte = &HFE
    Public Const TokenDoneInProc As Byte = &HFF

    Public Const DoneFinal As UShort = &H0
    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttention As UShort = &H20

    Public Const CmdSelect As UShort = &HC1
    Public Const CmdInsert As UShort = &HC3
    Public Const CmdExecute As UShort = &HE0

    ' SQL_Latin1_General_CP1_CI_AS
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
End Module

''' <summary>One client request: the payloads of its packets joined.</summary>
Friend Class TdsMessage
    Public PacketType As Byte
    Public FirstStatus As Byte
    Public Data As Byte()
End Class

''' <summary>Reads a message's fields, little-endian, from a byte array.</summary>
Friend Class TdsReader
    Private ReadOnly data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte(), Optional position As Integer = 0)
        Me.data = data
        Me.Position = position
    End Sub

    Public ReadOnly Property Length As Integer
        Get
            Return data.Length
        End Get
    End Property

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= data.Length
        End Get
    End Property

    Private Sub Need(count As Integer)
        If count < 0 OrElse Position + count > data.Length Then
            Throw New InvalidDataException("TDS message ends early")
        End If
    End Sub

    Public Function ReadByte() As Byte
        Need(1)
        Dim b As Byte = data(Position)
        Position += 1
        Return b
    End Function

    Public Function PeekByte() As Byte
        Need(1)
        Return data(Position)
    End Function

    Public Function ReadUInt16() As UShort
        Need(2)
        Dim v As UShort = BitConverter.ToUInt16(data, Position)
        Position += 2
        Return v
    End Function

    Public Function ReadInt16() As Short
        Need(2)
        Dim v As Short = BitConverter.ToInt16(data, Position)
        Position += 2
        Return v
    End Function

    Public Function ReadInt32() As Integer
        Need(4)
        Dim v As Integer = BitConverter.ToInt32(data, Position)
        Position += 4
        Return v
    End Function

    Public Function ReadUInt32() As UInteger
        Need(4)
        Dim v As UInteger = BitConverter.ToUInt32(data, Position)
        Position += 4
        Return v
    End Function

    Public Function ReadInt64() As Long
        Need(8)
        Dim v As Long = BitConverter.ToInt64(data, Position)
        Position += 8
        Return v
    End Function

    Public Function ReadUInt64() As ULong
        Need(8)
        Dim v As ULong = BitConverter.ToUInt64(data, Position)
        Position += 8
        Return v
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Need(count)
        Dim result(count - 1) As Byte
        Buffer.BlockCopy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Sub Skip(count As Integer)
        Need(count)
        Position += count
    End Sub

    ''' <summary>UTF-16 text of the given number of characters.</summary>
    Public Function ReadUnicode(chars As Integer) As String
        Need(chars * 2)
        Dim s As String = Encoding.Unicode.GetString(data, Position, chars * 2)
        Position += chars * 2
        Return s
    End Function

    ''' <summary>B_VARCHAR: a byte of character count, then UTF-16.</summary>
    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function

    ''' <summary>US_VARCHAR: two bytes of character count, then UTF-16.</summary>
    Public Function ReadUSVarChar() As String
        Return ReadUnicode(ReadUInt16())
    End Function

    ''' <summary>UTF-16 text at an offset given from the start of the message (LOGIN7 fields).</summary>
    Public Function UnicodeAt(offset As Integer, chars As Integer) As String
        If chars <= 0 OrElse offset < 0 OrElse offset + chars * 2 > data.Length Then Return ""
        Return Encoding.Unicode.GetString(data, offset, chars * 2)
    End Function

    Public Function BytesAt(offset As Integer, count As Integer) As Byte()
        If count <= 0 OrElse offset < 0 OrElse offset + count > data.Length Then Return New Byte() {}
        Dim result(count - 1) As Byte
        Buffer.BlockCopy(data, offset, result, 0, count)
        Return result
    End Function

    ''' <summary>The rest of the message.</summary>
    Public Function ReadRest() As Byte()
        Return ReadBytes(data.Length - Position)
    End Function
End Class

''' <summary>Builds a reply (a token stream) in memory, little-endian.</summary>
Friend Class TdsWriter
    Private ReadOnly buffer As New MemoryStream()

    Public ReadOnly Property Length As Long
        Get
            Return buffer.Length
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Public Sub WriteByte(value As Byte)
        buffer.WriteByte(value)
    End Sub

    Public Sub WriteBytes(value As Byte())
        buffer.Write(value, 0, value.Length)
    End Sub

    Public Sub WriteUInt16(value As UShort)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteInt16(value As Short)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteInt32(value As Integer)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteUInt32(value As UInteger)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteInt64(value As Long)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteUInt64(value As ULong)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteUnicode(value As String)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub WriteBVarChar(value As String)
        If value Is Nothing Then value = ""
        If value.Length > 255 Then value = value.Substring(0, 255)
        WriteByte(CByte(value.Length))
        WriteUnicode(value)
    End Sub

    Public Sub WriteUSVarChar(value As String)
        If value Is Nothing Then value = ""
        If value.Length > 65535 Then value = value.Substring(0, 65535)
        WriteUInt16(CUShort(value.Length))
        WriteUnicode(value)
    End Sub

    Public Sub WriteBVarByte(value As Byte())
        If value Is Nothing Then value = New Byte() {}
        WriteByte(CByte(value.Length))
        WriteBytes(value)
    End Sub

    ' ---- tokens ----

    Public Sub WriteDone(token As Byte, status As UShort, curCmd As UShort, rowCount As Long)
        WriteByte(token)
        WriteUInt16(status)
        WriteUInt16(curCmd)
        WriteInt64(rowCount)
    End Sub

    ''' <summary>ERROR (severity above 10) or INFO token.</summary>
    Public Sub WriteMessage(number As Integer, state As Byte, severity As Byte, message As String,
                            serverName As String, procName As String, lineNumber As Integer)
        If message Is Nothing Then message = ""
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        If serverName Is Nothing Then serverName = ""
        If procName Is Nothing Then procName = ""
        Dim body As New TdsWriter()
        body.WriteInt32(number)
        body.WriteByte(state)
        body.WriteByte(severity)
        body.WriteUSVarChar(message)
        body.WriteBVarChar(serverName)
        body.WriteBVarChar(procName)
        body.WriteInt32(lineNumber)
        WriteByte(If(severity > 10, TokenError, TokenInfo))
        WriteUInt16(CUShort(body.Length))
        WriteBytes(body.ToArray())
    End Sub

    ''' <summary>ENVCHANGE with text values (database 1, language 2, packet size 4).</summary>
    Public Sub WriteEnvChange(type As Byte, newValue As String, oldValue As String)
        Dim body As New TdsWriter()
        body.WriteByte(type)
        body.WriteBVarChar(newValue)
        body.WriteBVarChar(oldValue)
        WriteByte(TokenEnvChange)
        WriteUInt16(CUShort(body.Length))
        WriteBytes(body.ToArray())
    End Sub

    ''' <summary>ENVCHANGE with binary values (collation 7, begin 8, commit 9, rollback 10 transaction).</summary>
    Public Sub WriteEnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Dim body As New TdsWriter()
        body.WriteByte(type)
        body.WriteBVarByte(newValue)
        body.WriteBVarByte(oldValue)
        WriteByte(TokenEnvChange)
        WriteUInt16(CUShort(body.Length))
        WriteBytes(body.ToArray())
    End Sub

    Public Sub WriteLoginAck(tdsVersion As UInteger, programName As String)
        Dim body As New TdsWriter()
        body.WriteByte(1)                                   ' SQL_TSQL interface
        body.WriteByte(CByte((tdsVersion >> 24) And &HFFUI))  ' version, most significant byte first
        body.WriteByte(CByte((tdsVersion >> 16) And &HFFUI))
        body.WriteByte(CByte((tdsVersion >> 8) And &HFFUI))
        body.WriteByte(CByte(tdsVersion And &HFFUI))
        body.WriteBVarChar(programName)
        ' The server version in this reply is fixed, whereas SQL Server reports the version of the
        ' instance that is actually running.
        body.WriteByte(16)                                  ' server version 16.0.1000
        body.WriteByte(0)
        body.WriteByte(&H3)
        body.WriteByte(&HE8)
        WriteByte(TokenLoginAck)
        WriteUInt16(CUShort(body.Length))
        WriteBytes(body.ToArray())
    End Sub
End Class

''' <summary>Reads requests from and sends replies to one client socket, in TDS packets.</summary>
Friend Class TdsChannel
    Private ReadOnly stream As Stream
    Private ReadOnly spid As Integer
    Public PacketSize As Integer = 4096

    Public Sub New(stream As Stream, spid As Integer)
        Me.stream = stream
        Me.spid = spid
    End Sub

    Private Function ReadFully(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(result, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return result
    End Function

    ''' <summary>The next request, or Nothing when the client has closed the connection.</summary>
    Public Function ReadMessage() As TdsMessage
        Dim message As TdsMessage = Nothing
        Dim body As New MemoryStream()
        Do
            Dim header As Byte() = ReadFully(8)
            If header Is Nothing Then Return Nothing
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            If length < 8 Then Throw New InvalidDataException("bad TDS packet length " & length)
            Dim payload As Byte() = If(length > 8, ReadFully(length - 8), New Byte() {})
            If payload Is Nothing Then Return Nothing
            If message Is Nothing Then
                message = New TdsMessage()
                message.PacketType = header(0)
                message.FirstStatus = header(1)
            End If
            body.Write(payload, 0, payload.Length)
            If (header(1) And StatusEom) <> 0 Then Exit Do
        Loop
        message.Data = body.ToArray()
        Return message
    End Function

    ''' <summary>Sends a reply, split into packets of the negotiated size.</summary>
    Public Sub Send(packetType As Byte, payload As Byte())
        Dim chunk As Integer = PacketSize - 8
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Dim output As New MemoryStream()
        Do
            Dim count As Integer = Math.Min(chunk, payload.Length - offset)
            Dim last As Boolean = offset + count >= payload.Length
            Dim length As Integer = count + 8
            output.WriteByte(packetType)
            output.WriteByte(If(last, StatusEom, CByte(0)))
            output.WriteByte(CByte((length >> 8) And &HFF))
            output.WriteByte(CByte(length And &HFF))
            output.WriteByte(CByte((spid >> 8) And &HFF))
            output.WriteByte(CByte(spid And &HFF))
            output.WriteByte(CByte(packetId And &HFF))
            output.WriteByte(0)
            output.Write(payload, offset, count)
            offset += count
            packetId += 1
            If last Then Exit Do
        Loop
        Dim bytes As Byte() = output.ToArray()
        stream.Write(bytes, 0, bytes.Length)
        stream.Flush()
    End Sub
End Class
