Imports System.Data.SqlClient

''' <summary>
''' Start-up login. A connection profile saved by the Connection screen (Sqlcompany.telvirix:
''' records split by "~", fields by "," in the order connection, server, database,
''' authentication, ID, password, company, timeout) gives the server and database; the company
''' comes from Master_Company and the user from Master_User of that database. Logon_Search is
''' the pick list for all three (F5 or the "..." buttons). On success the connection string and
''' the main window's status items are set and the dialog returns OK.
''' </summary>
Public Class Logon
    Private PATH As String = Application.StartupPath + "\Sqlcompany.telvirix"

    ''' <summary>
    ''' Returns the saved profile with this connection name, or Nothing. If several records share
    ''' the name, the last one wins, as in the Connection screen.
    ''' </summary>
    Function Get_Profile(ByVal ConnectionName As String) As String()
        Dim contents As String = ""
        Try
            Using inStream As New IO.StreamReader(PATH)
                contents = inStream.ReadToEnd()
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
        Dim Found() As String = Nothing
        For Each Rec As String In contents.Split("~")
            If Rec.Contains(",") Then
                Dim Val() As String = Rec.Split(",")
                If Val(0) = ConnectionName AndAlso Val.Length >= 7 Then Found = Val
            End If
        Next
        Return Found
    End Function

    ''' <summary>The first saved profile, or Nothing when none is stored.</summary>
    Function First_Profile() As String()
        Dim contents As String = ""
        Try
            Using inStream As New IO.StreamReader(PATH)
                contents = inStream.ReadToEnd()
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
        For Each Rec As String In contents.Split("~")
            If Rec.Contains(",") Then
                Dim Val() As String = Rec.Split(",")
                If Val(0) <> "" AndAlso Val.Length >= 7 Then Return Val
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the connection string of a profile the same way Logon_Search does: SQL login with
    ''' ID and password, otherwise Windows (integrated) security. A numeric timeout is added.
    ''' </summary>
    Function Profile_ConnectionString(ByVal Val() As String) As String
        Dim Constr As String
        If Val(3).Trim.ToUpper.StartsWith("SQL") Then
            Constr = "Data Source=" + Val(1) + ";Initial Catalog=" + Val(2) + ";User ID=" + Val(4) + ";Password=" + Val(5)
        Else
            Constr = "Data Source=" + Val(1) + ";Initial Catalog=" + Val(2) + ";Integrated Security=True"
        End If
        If Val.Length >= 8 AndAlso IsNumeric(Val(7)) AndAlso Val(7) > 0 Then
            Constr += ";Connect Timeout=" + CStr(CInt(Val(7)))
        End If
        Return Constr
    End Function

    Private Sub Logon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first saved profile and its company are offered; the user can pick others.
        Dim Val() As String = First_Profile()
        If Not Val Is Nothing Then
            Connectiontxt.Text = Val(0)
            Companytxt.Text = Val(6)
        End If
    End Sub

    Private Sub Logon_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Connectiontxt.Text = "" Then
            Connectiontxt.Focus()
        ElseIf Usernametxt.Text = "" Then
            Usernametxt.Focus()
        Else
            Passwordtxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens Logon_Search: with no Tag it lists the saved profiles; with "Company" or
    ''' "Username" it lists Master_Company or Master_User of the chosen profile's database.
    ''' </summary>
    Sub Search_Field(ByVal Field As String)
        Dim Val() As String = Nothing
        If Field <> "" Then
            Val = Get_Profile(Connectiontxt.Text)
            If Val Is Nothing Then
                MsgBox("Please select the connection")
                Connectiontxt.Focus()
                Exit Sub
            End If
            ' Logon_Search reads Master_Company/Master_User through this connection string.
            My.Settings.ConnectionString = Profile_ConnectionString(Val)
            General_Class.ConClosed()
        End If
        Using SEARCH As New Logon_Search
            If Field <> "" Then
                SEARCH.Tag = Field
                SEARCH.server_name = Val(1)
                SEARCH.database_name = Val(2)
                SEARCH.authendication = IIf(Val(3).Trim.ToUpper.StartsWith("SQL"), "SQL", Val(3))
                SEARCH.a_id = Val(4)
                SEARCH.a_password = Val(5)
                SEARCH.company_name = Companytxt.Text
            End If
            If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Picked As String = ""
                Try
                    Picked = SEARCH.dgv.CurrentRow.Cells(0).Value
                Catch ex As Exception
                    Picked = SEARCH.SEARCHTXT.Text
                End Try
                If Field = "" Then
                    Connectiontxt.Text = Picked
                    Dim P() As String = Get_Profile(Picked)
                    If Not P Is Nothing Then Companytxt.Text = P(6)
                ElseIf Field = "Company" Then
                    Companytxt.Text = Picked
                ElseIf Field = "Username" Then
                    Usernametxt.Text = Picked
                End If
            End If
        End Using
    End Sub

    Private Sub BTN_Connection_Click(sender As Object, e As EventArgs) Handles BTN_Connection.Click
        Search_Field("")
    End Sub

    Private Sub BTN_Company_Click(sender As Object, e As EventArgs) Handles BTN_Company.Click
        Search_Field("Company")
    End Sub

    Private Sub BTN_Username_Click(sender As Object, e As EventArgs) Handles BTN_Username.Click
        Search_Field("Username")
    End Sub

    Private Sub Field_KeyDown(sender As Object, e As KeyEventArgs) Handles Connectiontxt.KeyDown, Companytxt.KeyDown, Usernametxt.KeyDown
        If e.KeyCode = Keys.F5 Then
            If sender Is Connectiontxt Then Search_Field("")
            If sender Is Companytxt Then Search_Field("Company")
            If sender Is Usernametxt Then Search_Field("Username")
        ElseIf e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Logon_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Checks the profile, the company and the user's password. Any failure says why and keeps
    ''' the dialog open; success sets My.Settings.ConnectionString and the main window's status
    ''' items (Username/CompanyName caption = name and Tag = ID, Usertype, SERVERNAME,
    ''' Databasename, Systemname) that LoadRights and the vouchers read, then returns OK.
    ''' </summary>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Dim Val() As String = Get_Profile(Connectiontxt.Text)
        If Val Is Nothing Then
            MsgBox("Please select the connection")
            Connectiontxt.Focus()
            Exit Sub
        End If
        If Usernametxt.Text.Trim = "" Then
            MsgBox("Please enter the username")
            Usernametxt.Focus()
            Exit Sub
        End If
        Dim Constr As String = Profile_ConnectionString(Val)
        Dim CompanyID As Integer = 0
        Dim CompanyName As String = ""
        Dim UserID As Integer = 0
        Dim UserName As String = ""
        Dim UserType As String = ""
        Dim UserPassword As String = ""
        Try
            Using Con As New SqlConnection(Constr)
                Con.Open()
                Using Cmd As New SqlCommand("Select ID,Name From Master_Company Where Name=@Name", Con)
                    Cmd.Parameters.AddWithValue("@Name", Companytxt.Text.Trim)
                    Using Dr As SqlDataReader = Cmd.ExecuteReader()
                        If Dr.Read() Then
                            CompanyID = Convert.ToInt32(Dr("ID"))
                            CompanyName = Convert.ToString(Dr("Name"))
                        End If
                    End Using
                End Using
                If CompanyID = 0 Then
                    MsgBox("Company not found: " & Companytxt.Text)
                    Companytxt.Focus()
                    Exit Sub
                End If
                Using Cmd As New SqlCommand("Select ID,Name,UserType,Password From Master_User Where Name=@Name", Con)
                    Cmd.Parameters.AddWithValue("@Name", Usernametxt.Text.Trim)
                    Using Dr As SqlDataReader = Cmd.ExecuteReader()
                        If Dr.Read() Then
                            UserID = Convert.ToInt32(Dr("ID"))
                            UserName = Convert.ToString(Dr("Name"))
                            UserType = Convert.ToString(Dr("UserType"))
                            UserPassword = Convert.ToString(Dr("Password"))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Cannot connect: " & ex.Message)
            Exit Sub
        End Try
        If UserID = 0 Then
            MsgBox("Invalid username")
            Usernametxt.Focus()
            Exit Sub
        End If
        If UserPassword <> Passwordtxt.Text Then
            MsgBox("Invalid password")
            Passwordtxt.Text = ""
            Passwordtxt.Focus()
            Exit Sub
        End If

        My.Settings.ConnectionString = Constr
        General_Class.ConClosed()

        MAINFORM.Username.Caption = UserName
        MAINFORM.Username.Tag = UserID
        MAINFORM.CompanyName.Caption = CompanyName
        MAINFORM.CompanyName.Tag = CompanyID
        MAINFORM.Usertype.Caption = UserType
        MAINFORM.SERVERNAME.Caption = Val(1)
        MAINFORM.Databasename.Caption = Val(2)
        MAINFORM.Systemname.Caption = My.Computer.Name

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
