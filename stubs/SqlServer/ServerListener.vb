' Stand-in for Microsoft SQL Server: the TCP listener. Each client connection gets its own thread (TdsConnection).

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class TdsServer
    Private ReadOnly listener As TcpListener
    Private ReadOnly engine As TSqlEngine
    Private ReadOnly userName As String
    Private ReadOnly password As String
    Private nextSpid As Integer = 51

    Public Verbose As Boolean

    Public Sub New(port As Integer, userName As String, password As String, engine As TSqlEngine)
        ' Accepts connections only on the loopback address in this stub, whereas SQL Server can
        ' listen on every configured network address.
        Me.listener = New TcpListener(IPAddress.Loopback, port)
        Me.userName = userName
        Me.password = password
        Me.engine = engine
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
    End Sub

    ''' <summary>Accepts connections until the process ends.</summary>
    Public Sub Run()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim spid As Integer = Interlocked.Increment(nextSpid)
            Dim connection As New TdsConnection(client, engine, userName, password, spid, Verbose)
            Dim worker As New Thread(AddressOf connection.Run)
            worker.IsBackground = True
            worker.Name = "tds-" & spid
            worker.Start()
        Loop
    End Sub
End Class
