Imports System.Data.SqlClient
Imports System.IO

''' <summary>The SQL Server stand-in the tests run against, and companies made from the program's template.</summary>
Public Module SqlStandIn

    Public Const User As String = "sa"
    Public Const Password As String = "selnonix"
    ''' <summary>
    ''' Handle of the one server process this module starts; it stays Nothing until Start runs, and
    ''' once it is set every later Start returns at once.
    ''' </summary>
    Private server As Process
    Public Port As Integer
    ''' <summary>What the stand-in wrote to its error stream (failed script batches, ...).</summary>
    Public ReadOnly Log As New List(Of String)

    Public ReadOnly Property Root As String
        Get
            ' Four levels up from the test binaries' folder: a base of
            ' root/tests/bin/Release/net10.0/ resolves to root/, and Start looks under that folder
            ' for the server's build in stubs.
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        End Get
    End Property


    Public Sub Start()
        If server IsNot Nothing Then Return
        ' A new empty folder under the temp path, named with a fresh GUID, is passed as --data, so
        ' each test run gives its server a folder of its own.
        Dim data = Path.Combine(Path.GetTempPath(), "selnonix-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(data)
        Dim dll = Path.Combine(Root, "stubs", "SqlServer", "bin", "Release", "net10.0", "SqlServer.dll")
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port 1433 --data ""{1}"" --user {2} --password {3}", dll, data, User, Password))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        server = Process.Start(info)
        ' Only the error stream is read in the background, into Log, which also gets a Nothing
        ' entry when that stream closes; standard output is left for the ReadLine below.
        AddHandler server.ErrorDataReceived, Sub(s, e) Log.Add(e.Data)
        server.BeginErrorReadLine()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Stop_()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Stop_()
        ' Blocks until the server's first output line. A closed stream, or any text that does not
        ' start with the listening prefix, throws with whatever was read.
        Dim line = server.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.StartsWith("listening on 127.0.0.1:") Then Throw New Exception("SQL Server stand-in did not start: " & line)
        Port = Integer.Parse(line.Substring(line.LastIndexOf(":"c) + 1))
    End Sub

    Public Sub Stop_()
        Try
            If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        Catch
        End Try
    End Sub

    Public Function ConnectionString(database As String) As String
        Return String.Format("Data Source=127.0.0.1;Initial Catalog={0};User ID={1};Password={2}", database, User, Password)
    End Function

    ''' <summary>A new company database restored from the template that ships beside the program.</summary>
    Public Function NewCompany(name As String) As String
        Start()
        ' The backup file is looked for in the folder of the program's main assembly, not in the
        ' folder of the test binaries.
        Dim template = Path.Combine(Path.GetDirectoryName(GetType(SelnoNix.MAINFORM).Assembly.Location), "agsdefaultbunk")
        Using con As New SqlConnection(ConnectionString("master"))
            con.Open()
            Using cmd As New SqlCommand("RESTORE DATABASE [" & name & "] FROM DISK = N'" & template & "'", con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return name
    End Function

    ''' <summary>Points the program's connection at a company, as the login leaves it.</summary>
    Public Sub Use(database As String)
        SelnoNix.My.MySettings.Default.ConnectionString = ConnectionString(database)
        SelnoNix.General_Class.ConClosed()
    End Sub

    Public Function Scalar(database As String, sql As String) As Object
        Using con As New SqlConnection(ConnectionString(database))
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                ' Returns the first column of the first row. The tests also pass Insert and Update
                ' statements here and ignore the result.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
