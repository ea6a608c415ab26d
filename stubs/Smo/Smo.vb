' Stand-in for SQL Server Management Objects (SMO): Microsoft.SqlServer.Management.Smo.Server and
' Microsoft.SqlServer.Management.Common.ServerConnection, with only the members SelnoNix uses
' (General_Class.Update_Information). The SMO package that a registry serves needs
' Microsoft.Data.SqlClient and a native library that does not load under Mono, while the program
' hands SMO a System.Data.SqlClient connection; so this small library takes its place.
' ServerConnection wraps the given System.Data.SqlClient.SqlConnection, and ExecuteNonQuery runs
' a script through it batch by batch, splitting it on lines that hold only GO, as SMO does.

Imports System.Data.SqlClient
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Microsoft.SqlServer.Management.Common

    ''' <summary>A connection to a server, over a System.Data.SqlClient.SqlConnection.</summary>
    Public Class ServerConnection

        Private ReadOnly _connection As SqlConnection

        Public Sub New(sqlConnection As SqlConnection)
            If sqlConnection Is Nothing Then Throw New ArgumentNullException(NameOf(sqlConnection))
            _connection = sqlConnection
        End Sub

        ''' <summary>The connection given to the constructor.</summary>
        Public ReadOnly Property SqlConnectionObject As SqlConnection
            Get
                Return _connection
            End Get
        End Property

        Public ReadOnly Property ConnectionString As String
            Get
                Return _connection.ConnectionString
            End Get
        End Property

        ''' <summary>Seconds each batch may run; 0 waits without limit. SMO's default is 600.</summary>
        Public Property StatementTimeout As Integer = 600

        ''' <summary>
        ''' Runs a script, batch by batch, split on lines that hold only GO (any case, with
        ''' surrounding blanks). Opens the connection if it is closed and closes it again when it
        ''' opened it. Returns the rows affected by the last batch, as SqlCommand reports them.
        ''' The first failing batch throws, and the batches after it do not run.
        ''' </summary>
        Public Function ExecuteNonQuery(sqlCommand As String) As Integer
            Dim opened As Boolean = False
            If _connection.State <> ConnectionState.Open Then
                _connection.Open()
                opened = True
            End If
            Try
                Dim result As Integer = 0
                For Each batch As String In SplitBatches(sqlCommand)
                    Using cmd As New SqlCommand(batch, _connection)
                        cmd.CommandTimeout = StatementTimeout
                        result = cmd.ExecuteNonQuery()
                    End Using
                Next
                Return result
            Finally
                If opened Then _connection.Close()
            End Try
        End Function

        ''' <summary>Splits a script into its batches at lines that hold only GO; empty batches are dropped.</summary>
        Public Shared Function SplitBatches(script As String) As List(Of String)
            Dim batches As New List(Of String)
            If script Is Nothing Then Return batches
            Dim current As New StringBuilder()
            For Each line As String In Regex.Split(script, "\r\n|\n|\r")
                If Regex.IsMatch(line, "^\s*GO\s*$", RegexOptions.IgnoreCase) Then
                    AddBatch(batches, current)
                Else
                    current.Append(line).Append(vbCrLf)
                End If
            Next
            AddBatch(batches, current)
            Return batches
        End Function

        Private Shared Sub AddBatch(batches As List(Of String), current As StringBuilder)
            Dim text As String = current.ToString()
            If text.Trim().Length > 0 Then batches.Add(text)
            current.Clear()
        End Sub
    End Class

End Namespace

Namespace Microsoft.SqlServer.Management.Smo

    ''' <summary>A server, reached through its ServerConnection.</summary>
    Public Class Server

        Private ReadOnly _context As Microsoft.SqlServer.Management.Common.ServerConnection

        Public Sub New(serverConnection As Microsoft.SqlServer.Management.Common.ServerConnection)
            If serverConnection Is Nothing Then Throw New ArgumentNullException(NameOf(serverConnection))
            _context = serverConnection
        End Sub

        Public ReadOnly Property ConnectionContext As Microsoft.SqlServer.Management.Common.ServerConnection
            Get
                Return _context
            End Get
        End Property
    End Class

End Namespace

Namespace Microsoft.SqlServer.Management.Smo.Agent

    ' Form3 imports this namespace and uses none of its types; this placeholder only makes the
    ' namespace visible to an Imports in another assembly (a namespace holding only Friend types
    ' draws warning BC40056 there).
    Public NotInheritable Class AgentNamespacePlaceholder
        Private Sub New()
        End Sub
    End Class

End Namespace
