' Stand-in for Microsoft SQL Server: what the TDS front end (Server*.vb) and the T-SQL engine (Engine*.vb) hand each other.

''' <summary>One value sent by the client as an RPC parameter (sp_executesql).</summary>
Public Class SqlParam
    Public Name As String          ' with the leading @
    Public SqlType As String       ' int, bigint, decimal, float, nvarchar, datetime, bit, varbinary ...
    Public Value As Object         ' a .NET value, or DBNull.Value
End Class

Public Class ResultColumn
    Public Name As String
    Public SqlType As String       ' int, bigint, smallint, tinyint, decimal, float, money, nvarchar, datetime, date, bit, varbinary, uniqueidentifier
    Public Precision As Byte = 18
    Public Scale As Byte = 2
End Class

''' <summary>What one statement gives back: a result set (Columns not Nothing) and/or a row count (-1 when none).</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public RowsAffected As Integer = -1
End Class

''' <summary>A T-SQL error, sent to the client as a TDS ERROR token so the program sees SqlException.</summary>
Public Class TSqlException
    Inherits Exception
    Public Number As Integer
    Public Severity As Byte
    Public Sub New(message As String, Optional number As Integer = 50000, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

''' <summary>What a batch or RPC gives back: the results of the statements that ran, then the error that stopped it, if any.</summary>
Public Class BatchOutcome
    Public Results As New List(Of StatementResult)
    Public [Error] As TSqlException
End Class

''' <summary>One client connection's state.</summary>
Public Class Session
    Public Database As String = "master"
    Public User As String
    Public State As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
End Class
