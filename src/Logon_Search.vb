' A pick-list dialog that fills a grid and hands the chosen first-column value back through
' SEARCHTXT and DialogResult. With an empty Tag it lists saved connection records from the profile
' file. With a Tag it runs a background worker that fills Al with servers, databases, companies or
' users. The completion handler then copies Al into the grid while a timer animates the title. For
' the Database and Company lists, the caller must set the public connection fields before the form
' loads.
Imports System.Data.Sql
Imports System.Windows.Forms.ComboBox
Imports MySql.Data.MySqlClient

Public Class Logon_Search
    ''' <summary>
    ''' Profile file read by LoadList and by the server fallback in AddSubGrid; records are
    ''' separated by "~" and fields by ",".
    ''' </summary>
    Dim PATH As String = Application.StartupPath & "\sqlcompany.telvirix"
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Private List As New Hashtable

    ''' <summary>
    ''' Set by the caller and used only to build connection strings in AddSubGrid; an empty
    ''' server_name leaves the Database and Company lists empty.
    ''' </summary>
    Public cus_name As String = ""
    Public server_name As String = ""
    Public database_name As String = ""
    Public company_name As String = ""
    Public authendication As String = ""
    Public a_id As String = ""
    Public a_password As String = ""
    ''' <summary>
    ''' Cleared and filled by AddSubGrid on the worker thread, then read on the UI thread in
    ''' BW1_RunWorkerCompleted.
    ''' </summary>
    Dim Al As New ArrayList
    ''' <summary>
    ''' Shows fields 0, 1, 2 and 6 of each record in columns 0 to 3. For "A,s1,d1,x,y,z,c1~" it adds
    ''' one row (A, s1, d1, c1), and the empty text after the trailing "~" is skipped. Any failure,
    ''' such as a missing file, is swallowed, and rows added before it stay.
    ''' </summary>
    Public Sub LoadList()
        Try
            Dim file As New IO.StreamReader(PATH)
            Dim FullString As String = file.ReadToEnd()
            file.Close()
            Dim AllConnSTR As String() = FullString.Split("~")
            List.Clear()
            dgv.Rows.Clear()
            ' Row counter kept apart from i, because skipped records add no row.
            Dim a As Integer = 0
            For i As Integer = 0 To AllConnSTR.Length - 1

                Dim ConnID() As String = AllConnSTR(i).Split(",")
                If ConnID(0) = "" Then Continue For

                dgv.Rows.Add()

                dgv.Rows.Item(a).Cells(0).Value = ConnID(0)
                dgv.Rows.Item(a).Cells(1).Value = ConnID(1)
                dgv.Rows.Item(a).Cells(2).Value = ConnID(2)
                ' A record with fewer than seven fields throws here, after its row was already
                ' added, which ends the whole load.
                dgv.Rows.Item(a).Cells(3).Value = ConnID(6)

                a += 1

            Next
        Catch ex As Exception

        End Try

    End Sub
    Sub CommanLoad()
        dgv.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        dgv.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        dgv.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        dgv.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable

    End Sub
    Private Sub Logon_Search_Load(sender As Object, e As EventArgs) Handles Me.Load
        CommanLoad()
        ' A Tag of Nothing compares equal to "" in VB, so an unset Tag also takes the file-list
        ' path.
        If Me.Tag <> "" Then
            ServerLoad()
        Else
            LoadList()
        End If
    End Sub
    ''' <summary>
    ''' Only column 0 stays visible, titled with the Tag, which also names the list the worker
    ''' builds.
    ''' </summary>
    Sub ServerLoad()
        dgv.Columns(1).Visible = False
        dgv.Columns(2).Visible = False
        dgv.Columns(3).Visible = False
        dgv.Columns(0).HeaderText = Me.Tag
        Try
            cnt = 0
            Timer1.Enabled = True
            ' If the worker is already busy this throws, and the exception is ignored.
            BW1.RunWorkerAsync(Me.Tag)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    Private Sub Logon_Search_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dgv.Focus()
    End Sub

    Private Sub Logon_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        dgv.Focus()
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Handling KeyUp as well refreshes SEARCHTXT after arrow keys have moved the current row;
    ''' Enter closes the modal dialog with OK.
    ''' </summary>
    Private Sub dgv_KeyDown(sender As Object, e As KeyEventArgs) Handles dgv.KeyDown, dgv.KeyUp
        Set_Text()
        If e.KeyCode = Keys.Enter Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
        End If
    End Sub
    ''' <summary>
    ''' With no current row, CurrentRow is Nothing, and the exception is swallowed, so SEARCHTXT
    ''' keeps its old text.
    ''' </summary>
    Sub Set_Text()
        Try
            SEARCHTXT.Text = dgv.CurrentRow.Cells(0).Value
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Wired to DoubleClick despite its name.
    ''' </summary>
    Private Sub dgv_MouseClick(sender As Object, e As MouseEventArgs) Handles dgv.DoubleClick
        Set_Text()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Set_Text()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Delegate Sub AddDelegate(ByVal CMB As ComboBox, ByVal Value As String)

    ''' <summary>
    ''' Runs on the worker thread, so it only fills Al and never touches controls; an unrecognised
    ''' Value leaves Al empty.
    ''' </summary>
    Private Sub AddSubGrid(ByVal Value As String)
        Try
            Al.Clear()
            If Value = "Servername" Then
                Try
                Using tbl As DataTable = SqlDataSourceEnumerator.Instance.GetDataSources
                    For j As Integer = 0 To tbl.Rows.Count - 1
                        ' Appends the instance name after a backslash when there is one: "HOST"
                        ' with "SQLEXPRESS" gives "HOST\SQLEXPRESS", and an empty instance gives
                        ' "HOST".
                        Al.Add(tbl.Rows(j).Item(0) & If(tbl.Rows(j).Item(1).ToString() = "", "", "\" & tbl.Rows(j).Item(1).ToString()))
                    Next
                End Using
                Catch ex As NotImplementedException
                    ' No network listing on this platform (Mono): the servers of the saved connection profiles.
                    For Each Rec As String In IO.File.ReadAllText(PATH).Split("~")
                        ' Takes field 1 of each record, skipping duplicates.
                        If Rec.Split(",").Length > 1 AndAlso Not Al.Contains(Rec.Split(",")(1)) Then Al.Add(Rec.Split(",")(1))
                    Next
                End Try
            ElseIf Value = "Database" Then

                If server_name = "" Then Exit Sub
                ' SQL logins connect to database_name; any other mode connects to master with
                ' integrated security. ToUpper lets "sql" match.
                If authendication.ToUpper = "SQL" Then
                    My.Settings.ConnectionString = "Data Source=" + server_name + ";Initial Catalog=" + database_name + ";User ID=" + a_id + ";Password=" + a_password

                Else
                    Try

                        My.Settings.ConnectionString = "Data Source=" + server_name + ";Initial Catalog=" + "master" + ";Integrated Security=True"

                    Catch ex As Exception

                    End Try
                End If

                General_Class.ConClosed()

                Using dt As DataTable = General_Class.Get_Datatable("select Name from sys.databases")
                    For j As Integer = 0 To dt.Rows.Count - 1
                        Al.Add(dt.Rows(j).Item(0))
                    Next
                End Using
            ElseIf Value = "Company" Then
                ' "All" adds an "All" entry and keeps the current connection string instead of
                ' building one from the fields.
                If Me.AccessibleName = "All" Then
                    Al.Add("All")
                Else


                    If server_name = "" Or database_name = "" Then Exit Sub
                    If authendication.ToUpper = "SQL" Then
                        My.Settings.ConnectionString = "Data Source=" + server_name + ";Initial Catalog=" + database_name + ";User ID=" + a_id + ";Password=" + a_password
                    Else
                        My.Settings.ConnectionString = "Data Source=" + server_name + ";Initial Catalog=" + database_name + ";Integrated Security=True"
                    End If
                    General_Class.ConClosed()
                End If
                Using dt As DataTable = General_Class.Get_Datatable("select Name from Master_Company")
                    For j As Integer = 0 To dt.Rows.Count - 1
                        Al.Add(dt.Rows(j).Item(0))
                    Next
                End Using
            ElseIf Value = "Companyname" Then
                ' Uses whatever connection string is current, with no rebuild.
                Using dt As DataTable = General_Class.Get_Datatable("select Name from Master_Company")
                    For j As Integer = 0 To dt.Rows.Count - 1
                        Al.Add(dt.Rows(j).Item(0))
                    Next
                End Using
            ElseIf Value = "Username" Then
                If Me.AccessibleName = "All" Then
                    Al.Add("All")
                Else

                End If
                Using dt As DataTable = General_Class.Get_Datatable("select Name from Master_User")
                    For j As Integer = 0 To dt.Rows.Count - 1
                        Al.Add(dt.Rows(j).Item(0))
                    Next
                End Using
            End If
        Catch ex As Exception
            ' Rethrown so the worker reports it through e.Error.
            Throw
        End Try
    End Sub

    Private Sub BW1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        AddSubGrid(e.Argument)
    End Sub

    ''' <summary>
    ''' Rows are added even after an error, so a partial Al still shows; indexing from 0 relies on
    ''' the grid being empty in this mode.
    ''' </summary>
    Private Sub BW1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Timer1.Enabled = False
        If e.Error IsNot Nothing Then MessageBox.Show(e.Error.Message)

        For a As Integer = 0 To Al.Count - 1

            dgv.Rows.Add()
            dgv.Rows.Item(a).Cells(0).Value = Al(a)

        Next

    End Sub
    Dim cnt = 0
    Dim i As Integer = 0
    ''' <summary>
    ''' Steps i through 0, 1, 2 and back, so the title cycles through one, three and five dots.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim s As String = ""
        If i = 0 Then
            i = 1
            s = "."
        ElseIf i = 1 Then
            i = 2
            s = "..."
        ElseIf i = 2 Then
            i = 0
            s = "....."
        End If
        Me.Text = "Processing " & s
    End Sub

End Class
