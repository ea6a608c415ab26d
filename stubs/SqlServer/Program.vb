' Stand-in for Microsoft SQL Server. The program connects with System.Data.SqlClient to
' "Data Source=127.0.0.1,<port>;Initial Catalog=<db>;User ID=<user>;Password=<pwd>"; this console program answers
' there in TDS (Server*.vb) and runs the T-SQL on SQLite files in the data folder (Engine*.vb).
'
' Command line: --port N --data <folder> --user U --password P [--verbose]
' Prints "listening on 127.0.0.1:N" once it accepts connections (--port 0 picks a free port), then runs until killed.

Imports System.IO

Module Program

    Function Main(args As String()) As Integer
        Dim port As Integer = 1433
        Dim dataFolder As String = Nothing
        Dim userName As String = "sa"
        Dim password As String = ""
        Dim verbose As Boolean = False

        Dim i As Integer = 0
        While i < args.Length
            Dim name As String = args(i).ToLowerInvariant()
            Dim value As String = If(i + 1 < args.Length, args(i + 1), Nothing)
            Select Case name
                Case "--port"
                    port = Integer.Parse(value)
                    i += 1
                Case "--data"
                    dataFolder = value
                    i += 1
                Case "--user"
                    userName = value
                    i += 1
                Case "--password"
                    password = value
                    i += 1
                Case "--verbose"
                    verbose = True
                Case Else
                    Console.Error.WriteLine("unknown argument: " & args(i))
                    Console.Error.WriteLine("usage: SqlServer --port N --data <folder> --user U --password P [--verbose]")
                    Return 2
            End Select
            i += 1
        End While

        If String.IsNullOrEmpty(dataFolder) Then
            Console.Error.WriteLine("usage: SqlServer --port N --data <folder> --user U --password P [--verbose]")
            Return 2
        End If
        dataFolder = Path.GetFullPath(dataFolder)
        Directory.CreateDirectory(dataFolder)

        Dim engine As New TSqlEngine(dataFolder)
        Dim server As New TdsServer(port, userName, password, engine)
        server.Verbose = verbose
        server.Start()
        Console.WriteLine("listening on 127.0.0.1:" & server.Port)
        Console.Out.Flush()
        server.Run()
        Return 0
    End Function

End Module
