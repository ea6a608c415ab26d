Imports SelnoNix

''' <summary>The program's own database helpers against the SQL Server stand-in: what SQL Server would return.</summary>
Public Class SqlServerTests

    ''' <summary>
    ''' Builds the seeded company only on the first read of Value, so all tests in the class share
    ''' the same three rows and any tables the tests create.
    ''' </summary>
    Private Shared ReadOnly company As New Lazy(Of String)(
        Function()
            Dim name = SqlStandIn.NewCompany("RULES")
            SqlStandIn.Use(name)
            ' ID is IDENTITY(1,1), so the three inserts below receive IDs 1, 2 and 3 in order
            ' (Ring, chain, Bangle), and the tests pick rows by these IDs.
            General_Class.Cmd_Execute("CREATE TABLE T_Rules(ID bigint IDENTITY(1,1), Name nvarchar(50), Amount decimal(18,3), Qty int, D date, Note nvarchar(50))")
            ' Numbers and the date go in as quoted text and Note stays NULL; Qty 2, Amount 125.500
            ' and 15 April 2026 feed the arithmetic and date cases.
            General_Class.Cmd_Execute("INSERT INTO T_Rules(Name,Amount,Qty,D,Note) VALUES (N'Ring','125.50','2','2026-04-15',NULL)")
            ' Empty strings for Amount, Qty and D are what the cases expecting 0 and 01/01/1900
            ' read back.
            General_Class.Cmd_Execute("INSERT INTO T_Rules(Name,Amount,Qty,D,Note) VALUES ('chain','','','','x')")
            ' With no column list, the values fill the columns after the IDENTITY column in order,
            ' so 'Bangle' lands in Name.
            General_Class.Cmd_Execute("INSERT INTO T_Rules VALUES ('Bangle',10,'5','2026-05-01','y')")
            Return name
        End Function)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test selects the shared company again
    ''' before running.
    ''' </summary>
    Public Sub New()
        SqlStandIn.Use(company.Value)
    End Sub

    ''' <summary>
    ''' Each case reads back one value as text. For example, Qty 2 + 1 gives "3"; 15 April to 15 May
    ''' is 30 days; IsNumeric 1 + 0 gives "1"; Round(125.500,0) keeps scale 3 as 126.000; and
    ''' Len('Ring') is 4.
    ''' </summary>
    <Theory>
    <InlineData("quoted number compared as a number", "Select Count(*) From T_Rules Where Qty='5'", "1")>
    <InlineData("'' stored as 0 in a numeric column", "Select Qty From T_Rules Where Name='chain'", "0")>
    <InlineData("'' stored as 1900-01-01 in a date column", "Select Convert(nvarchar(20),D,103) From T_Rules Where Name='chain'", "01/01/1900")>
    <InlineData("text compares without case", "Select Count(*) From T_Rules Where Name='RING' And Name Like 'r%'", "1")>
    <InlineData("+ joins strings", "Select Name + '-' + Note From T_Rules Where ID=3", "Bangle-y")>
    <InlineData("+ with NULL gives NULL", "Select IsNull(Name + Note,'null') From T_Rules Where ID=1", "null")>
    <InlineData("+ adds numbers", "Select Qty + 1 From T_Rules Where ID=1", "3")>
    <InlineData("TOP(n) with ORDER BY", "Select Top(1) Name From T_Rules Order By ID Desc", "Bangle")>
    <InlineData("CTE with ROW_NUMBER() OVER", "With T As (Select Row_Number() Over (Order By Name) As TID, Name From T_Rules) Select Name From T Where TID=2", "chain")>
    <InlineData("correlated subquery", "Select (Select Count(*) From T_Rules B Where B.ID<=A.ID) From T_Rules A Where A.Name='Bangle'", "3")>
    <InlineData("CONVERT style 3", "Select Convert(varchar(20),D,3) From T_Rules Where ID=1", "15/04/26")>
    <InlineData("DATEADD and DATEDIFF", "Select DateDiff(day,D,DateAdd(month,1,D)) From T_Rules Where ID=1", "30")>
    <InlineData("DATENAME and EOMONTH", "Select DateName(month,D) + Convert(nvarchar(20),EOMONTH(D),103) From T_Rules Where ID=1", "April30/04/2026")>
    <InlineData("ISNUMERIC", "Select IsNumeric('12.5') + IsNumeric('x')", "1")>
    <InlineData("ROUND and LEN", "Select Convert(nvarchar(20),Round(Amount,0)) + '/' + Convert(nvarchar(5),Len(Name)) From T_Rules Where ID=1", "126.000/4")>
    <InlineData("the template's dbo.removechar", "Select dbo.removechar('TAG-00125')", "00125")>
    Public Sub Single_values_follow_sql_server(rule As String, sql As String, expected As String)
        ' The rule text is the failure message, so a failing case names the behaviour that
        ' differed.
        Assert.True(expected = General_Class.SingleString(sql), rule)
    End Sub

    <Fact>
    Public Sub Numbers_and_tables_keep_their_types()
        ' Decimal equality ignores scale, so 125.5D matches the stored 125.500.
        Assert.Equal(125.5D, General_Class.SingleDecimal("Select Amount From T_Rules Where ID=1"))
        Assert.Equal(3, General_Class.SingleInteger("Select Max(ID) From T_Rules", False))
        ' The checks below expect each column's .NET type to follow its declared SQL type: bigint
        ' to Long, decimal to Decimal, int to Integer and date to DateTime.
        Dim dt = General_Class.Get_Datatable("Select ID, Name, Amount, Qty, D From T_Rules Order By ID")
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal(GetType(Long), dt.Columns("ID").DataType)
        Assert.Equal(GetType(String), dt.Columns("Name").DataType)
        Assert.Equal(GetType(Decimal), dt.Columns("Amount").DataType)
        Assert.Equal(GetType(Integer), dt.Columns("Qty").DataType)
        Assert.Equal(GetType(DateTime), dt.Columns("D").DataType)
    End Sub

    <Fact>
    Public Sub Statements_change_data_and_schema()
        Assert.True(General_Class.Cmd_Execute("CREATE TABLE T_Stock(ID bigint IDENTITY(1,1), Name nvarchar(50), Qty int)"))
        Assert.True(General_Class.Cmd_Execute("INSERT INTO T_Stock(Name,Qty) SELECT Name,Qty FROM T_Rules"))
        ' Ring's stock Qty 2 plus its rule Qty 2 gives 4. The lowercase 'ring' lookup below still
        ' matches because text compares without case.
        Assert.True(General_Class.Cmd_Execute("UPDATE S SET S.Qty = S.Qty + R.Qty FROM T_Stock S INNER JOIN T_Rules R ON R.Name = S.Name WHERE R.Name='Ring'"))
        Assert.Equal(4, General_Class.SingleInteger("Select Qty From T_Stock Where Name='ring'", False))
        ' Total is computed as Qty * 2, so Ring's 4 reads back as 8.
        Assert.True(General_Class.Cmd_Execute("ALTER TABLE T_Stock ADD Rate decimal(18,2) NULL, Total AS (Qty * 2)"))
        Assert.Equal(2, General_Class.SingleInteger("Select Count(*) From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='T_Stock' And COLUMN_NAME In ('Rate','Total')", False))
        Assert.Equal(8, General_Class.SingleInteger("Select Total From T_Stock Where Name='Ring'", False))
        Assert.True(General_Class.Cmd_Execute("CREATE VIEW V_Stock AS SELECT Name, Qty FROM T_Stock WHERE Qty > 0"))
        ' The view keeps Qty > 0. Chain holds 0 from its empty string, so only Ring and Bangle
        ' count, giving 2.
        Assert.Equal(2, General_Class.SingleInteger("Select Count(*) From V_Stock", False))
        ' The keys carry the @ prefix so they match the placeholders in the statement.
        Dim ht As New Hashtable From {{"@Name", "Anklet"}, {"@Qty", 7}}
        General_Class.Cmd_ExecuteParameter("INSERT INTO T_Stock(Name,Qty) VALUES (@Name,@Qty)", ht)
        Assert.Equal(7, General_Class.SingleInteger("Select Qty From T_Stock Where Name='Anklet'", False))
    End Sub

    <Fact>
    Public Sub A_script_split_on_GO_runs_through_SMO()
        ' The script's batches are separated by GO lines, and the table created in the first batch
        ' must exist before the second batch inserts into it.
        Assert.True(General_Class.Update_Information("CREATE TABLE T_Script(ID int)" & vbCrLf & "GO" & vbCrLf & "INSERT INTO T_Script VALUES (1)" & vbCrLf & "GO"))
        Assert.Equal(1, General_Class.SingleInteger("Select Count(*) From T_Script", False))
    End Sub

    <Fact>
    Public Sub A_failing_statement_is_logged_in_errorfile()
        ' The log file sits in the application's startup folder.
        Dim path = IO.Path.Combine(Application.StartupPath, "errorfile.txt")
        Assert.False(General_Class.Cmd_Execute("Select * From No_Such_Table"))
        ' A failing query returns Nothing instead of throwing.
        Assert.Null(General_Class.Get_Datatable("Select Nothing_Here From T_Rules"))
        ' The log is read only after both failures, so finding both messages shows the second
        ' error did not erase the first.
        Dim log = IO.File.ReadAllText(path)
        Assert.Contains("Invalid object name 'No_Such_Table'", log)
        Assert.Contains("Invalid column name 'Nothing_Here'", log)
    End Sub

End Class
