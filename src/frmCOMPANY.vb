''' <summary>
''' Edits one row of Master_Company: Load and LoadData copy its columns into the textboxes, and
''' Save_Company writes them back by an insert or an update, then stores the logo image.
''' BTN_COMPANY's caption sets the mode. "NEW COMPANY" starts a blank record with an April-to-March
''' year; any other caption loads row 1. In new-company mode the button asks for a server and a
''' folder, then restores a database from a file beside the application. It then points
''' My.Settings.ConnectionString at that database and saves the form into it. IDTxt carries the
''' state between steps: 0 means insert, and any other value is the row to update, delete or attach
''' the image to. TImage.Tag holds a picked file path until the save.
''' </summary>
Public Class frmCOMPANY

    ''' <summary>
    ''' Filled by NEWCOMPANY from GET_Servername and used there to build both the master and the
    ''' new-database connection strings.
    ''' </summary>
    Dim Servername As String = ""
    Public Sub Save_Company()
        Dim Status As Boolean = False
        ' Dots and spaces are stripped because NEWCOMPANY builds the database name from this text.
        ' For example, "A.B Co" becomes "ABCo".
        ShortNameTxt.Text = ShortNameTxt.Text.ToString.Replace(".", "").Replace(" ", "")
        If ShortNameTxt.Text = "" Then MsgBox("Please need databasename") : Exit Sub
        If NameTxt.Text = "" Then MsgBox("Please need name") : Exit Sub
        ' Val gives 0 for empty or non-numeric text, so an ID of "" or "abc" takes the insert
        ' path.
        If Val(IDTxt.Text) = 0 Then
            ' Message gets the N prefix so its Unicode text is kept. Both dates are sent as
            ' yyyy-MM-dd strings.
            Status = General_Class.Cmd_Execute("Insert Into Master_Company(Name,Shortname,Address1,Address2,City,Tin,Register,Mobile1,Mobile2,Pin,Email,Website,Startdate,Enddate,Prefix,Message)Values('" & SqlText(NameTxt.Text) & "','" & SqlText(ShortNameTxt.Text) & "','" & SqlText(Address1Txt.Text) & "','" & SqlText(Address2Txt.Text) & "','" & SqlText(CityTxt.Text) & "','" & SqlText(TinTxt.Text) & "','" & SqlText(RegisterTxt.Text) & "','" & SqlText(Mobile1Txt.Text) & "','" & SqlText(Mobile2Txt.Text) & "','" & SqlText(PinTxt.Text) & "','" & SqlText(EMailTxt.Text) & "','" & SqlText(WebsiteTxt.Text) & "','" & Format(Startdate.Value, "yyyy-MM-dd") & "','" & Format(Enddate.Value, "yyyy-MM-dd") & "','" & SqlText(Prefixtxt.Text) & "',N'" & SqlText(Messagetxt.Text) & "') ")
        Else
            Status = General_Class.Cmd_Execute("Update Master_Company SET Name='" & SqlText(NameTxt.Text) & "',Shortname='" & SqlText(ShortNameTxt.Text) & "',Address1='" & SqlText(Address1Txt.Text) & "',Address2='" & SqlText(Address2Txt.Text) & "',City='" & SqlText(CityTxt.Text) & "',Tin='" & SqlText(TinTxt.Text) & "',Register='" & SqlText(RegisterTxt.Text) & "',Mobile1='" & SqlText(Mobile1Txt.Text) & "',Mobile2='" & SqlText(Mobile2Txt.Text) & "',Pin='" & SqlText(PinTxt.Text) & "',Email='" & SqlText(EMailTxt.Text) & "',Website='" & SqlText(WebsiteTxt.Text) & "',Startdate='" & Format(Startdate.Value, "yyyy-MM-dd") & "',Enddate='" & Format(Enddate.Value, "yyyy-MM-dd") & "',Prefix='" & SqlText(Prefixtxt.Text) & "',Message=N'" & SqlText(Messagetxt.Text) & "' Where ID='" & SqlText(IDTxt.Text) & "'")
        End If
        If Status = True Then
            If Val(IDTxt.Text) = 0 Then
                ' A fresh insert leaves IDTxt at 0. The highest ID is read back as the new row's
                ' ID so that the image statements below can target it.
                Dim DtNew As DataTable = General_Class.Get_Datatable("Select Max(ID) as ID From Master_Company")
                If DtNew IsNot Nothing AndAlso DtNew.Rows.Count > 0 AndAlso Not IsDBNull(DtNew.Rows(0).Item("ID")) Then IDTxt.Text = DtNew.Rows(0).Item("ID")
            End If
            ' Tag holds the path of a picked file. An empty or never-set Tag with no picture shown
            ' clears the stored image.
            If TImage.Tag <> "" Then
                General_Class.WriteImage(TImage.Tag, "Image", "ID=" & IDTxt.Text, "Master_Company", False, 1048576)
            ElseIf TImage.Image Is Nothing Then
                ' This runs after BTN_RemoveImage has cleared both the picture and Tag. An image
                ' loaded from the table and left unchanged has a picture but no Tag, so its stored
                ' value is kept.
                General_Class.Cmd_Execute("Update Master_Company Set Image=Null Where ID=" & IDTxt.Text)
            End If
            ' Setting DialogResult ends the form when it was opened with ShowDialog.
            MsgBox("PROCESS COMPLETED") : DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    Private Sub frmCOMPANY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any caption other than "NEW COMPANY" means editing the existing company, which is always
        ' row 1.
        If BTN_COMPANY.Text <> "NEW COMPANY" Then
            Clear()
            IDTxt.Text = 1
            LoadData(IDTxt.Text)
            Exit Sub
        End If
        NameTxt.ReadOnly = False
        NameTxt.Enabled = True
        IDTxt.Text = 0
        ' Picks the April-to-March year that contains today. In February 2024 the range is
        ' 2023-04-01 to 2024-03-31. In May 2024 it is 2024-04-01 to 2025-03-31.
        If Now.Month >= 1 And Now.Month <= 3 Then
            Startdate.Value = Now.Year - 1 & "-" & 4 & "-" & 1
            Enddate.Value = Now.Year & "-" & 3 & "-" & 31
        Else
            Startdate.Value = Now.Year & "-" & 4 & "-" & 1
            Enddate.Value = Now.Year + 1 & "-" & 3 & "-" & 31
        End If

    End Sub
    Public Sub LoadData(ByVal ID As Integer)
        Dim DtTable As New DataTable
        DtTable = General_Class.Get_Datatable("Select ID,Prefix,IsNull(Message,'') as Message, Name,Shortname,Address1,Address2,City,Tin,Register,Mobile1,Mobile2,Pin,Email,Website,Image,Startdate,Enddate From Master_Company Where ID='" & ID & "'")
        If DtTable Is Nothing Then Exit Sub
        ' Each pass reads row 0, so extra matching rows only repeat the same assignments, and no
        ' rows leaves the form unchanged.
        For i As Integer = 0 To DtTable.Rows.Count - 1
            ' These columns are assigned with no DBNull check, unlike Image, the dates and Prefix.
            IDTxt.Text = DtTable.Rows(0).Item("ID") : NameTxt.Text = DtTable.Rows(0).Item("Name") : ShortNameTxt.Text = DtTable.Rows(0).Item("Shortname") : Address1Txt.Text = DtTable.Rows(0).Item("Address1") : Address2Txt.Text = DtTable.Rows(0).Item("Address2") : CityTxt.Text = DtTable.Rows(0).Item("City") : TinTxt.Text = DtTable.Rows(0).Item("Tin") : RegisterTxt.Text = DtTable.Rows(0).Item("Register") : Mobile1Txt.Text = DtTable.Rows(0).Item("Mobile1") : Mobile2Txt.Text = DtTable.Rows(0).Item("Mobile2") : PinTxt.Text = DtTable.Rows(0).Item("Pin") : EMailTxt.Text = DtTable.Rows(0).Item("Email") : WebsiteTxt.Text = DtTable.Rows(0).Item("Website")
            If Not IsDBNull(DtTable.Rows(0).Item("Image")) Then TImage.Image = General_Class.Get_Image(DtTable.Rows(0).Item("Image"))
            If Not IsDBNull(DtTable.Rows(0).Item("Startdate")) Then Startdate.Value = DtTable.Rows(0).Item("Startdate")
            If Not IsDBNull(DtTable.Rows(0).Item("Enddate")) Then Enddate.Value = DtTable.Rows(0).Item("Enddate")
            If Not IsDBNull(DtTable.Rows(0).Item("Prefix")) Then Prefixtxt.Text = DtTable.Rows(0).Item("Prefix")
            ' The query wraps Message in IsNull, so this always gets a string.
            Messagetxt.Text = DtTable.Rows(0).Item("Message")
        Next
    End Sub
    Public Sub Clear()
        IDTxt.Text = "" : NameTxt.Text = ""
        ' ShortNameTxt is locked, and NameTxt is locked only in "SAVE COMPANY" mode. The Label20
        ' double-click can still change the name.
        ShortNameTxt.ReadOnly = True
        If BTN_COMPANY.Text = "SAVE COMPANY" Then
            NameTxt.ReadOnly = True
        Else
            NameTxt.ReadOnly = False
            NameTxt.Enabled = True
        End If
        ShortNameTxt.Text = ""
        Prefixtxt.Text = ""
        Address1Txt.Text = "" : Address2Txt.Text = "" : CityTxt.Text = "" : TinTxt.Text = "" : Messagetxt.Text = ""
        RegisterTxt.Text = "" : Mobile1Txt.Text = "" : Mobile2Txt.Text = "" : PinTxt.Text = "" : EMailTxt.Text = "" : WebsiteTxt.Text = "" : TImage.Image = Nothing : Startdate.Value = Today : Enddate.Value = Today
    End Sub

    Private Sub TImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TImage.Click
        Dim o As New OpenFileDialog
        o.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png;"
        If o.ShowDialog = Windows.Forms.DialogResult.OK Then
            Select Case CType(sender, PictureBox).Name
                ' The picture is shown from the file's path, and the same path goes into Tag for
                ' Save_Company to write. An error while reading SafeFileName blanks Tag, so the
                ' save will not try that file.
                Case "TImage" : TImage.ImageLocation = o.FileName : TImage.Tag = o.FileName : Try : TImage.AccessibleName = o.SafeFileName : Catch ex As Exception : MsgBox("Invalid Image") : TImage.Tag = "" : End Try
            End Select
        End If
    End Sub

    Private Sub BTN_RemoveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_RemoveImage.Click
        ' Clearing both the picture and the path makes Save_Company set the Image column to Null.
        TImage.Image = Nothing
        TImage.Tag = ""
    End Sub

    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        ' Clear runs only when the delete command reports success. An empty ID becomes 0 here.
        If General_Class.Cmd_Execute("Delete From Master_Company Where ID='" & Val(IDTxt.Text) & "'") = True Then Clear()
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.DoubleClick
        Try
            ' InputBox returns "" on Cancel, so cancelling keeps the current name.
            Dim S As String = InputBox("Companyname", "Companyname", NameTxt.Text)
            If S = "" Then Exit Sub
            NameTxt.Text = S
        Catch ex As Exception

        End Try
    End Sub
    Public Sub NEWCOMPANY()
        Try
            ' The name is the short name plus the last two digits of the start and end years. For
            ' "ABC" with 2024-04-01 to 2025-03-31 it is "ABC2425".
            Dim DatabaseName As String = ShortNameTxt.Text.ToString.Replace(".", "").Replace(" ", "") & Startdate.Value.Year.ToString.Substring(2, 2) & Enddate.Value.Year.ToString.Substring(2, 2)
            If ShortNameTxt.Text = "" Then MsgBox("Please need databasename") : Exit Sub
            If NameTxt.Text = "" Then MsgBox("Please need name") : Exit Sub

            ' The restore signs in as the connection in use does (its SQL login, else the first
            ' saved profile's), and falls back to Windows security when neither has one.
            Dim Login As New SqlClient.SqlConnectionStringBuilder(My.Settings.ConnectionString)
            Dim P() As String = New Logon().First_Profile()
            ' Profile fields are used by position: index 3 is tested for "SQL", and 4 and 5 give
            ' the user and password.
            If Login.UserID = "" AndAlso P IsNot Nothing AndAlso P(3).Trim.ToUpper.StartsWith("SQL") Then Login.UserID = P(4) : Login.Password = P(5)
            Dim Security As String = If(Login.UserID <> "", "User ID=" & Login.UserID & ";Password=" & Login.Password, "Integrated Security=True")
            ' GET_Servername blanks the connection string, so both connection strings below are
            ' rebuilt from Servername and Security.
            Servername = GET_Servername()
            If Servername <> "" Then
                Dim Folderdig As New FolderBrowserDialog
                If Folderdig.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The restore runs against master because the target database does not exist
                    ' yet.
                    My.Settings.ConnectionString = "Data Source=" & Servername & ";Initial Catalog=master;" & Security
                    ' Closing brackets are doubled so the name stays one bracketed identifier. The
                    ' data and log files go into the chosen folder, named after the database.
                    If General_Class.Cmd_Execute("RESTORE DATABASE [" & DatabaseName.Replace("]", "]]") & "] FROM  DISK = N'" & SqlText(Application.StartupPath) & "\agsdefaultbunk' WITH  FILE = 1,  MOVE N'agserp' TO N'" & SqlText(Folderdig.SelectedPath) & "\" & SqlText(DatabaseName) & ".MDF',  MOVE N'agserp_log' TO N'" & SqlText(Folderdig.SelectedPath) & "\" & SqlText(DatabaseName) & ".LDF',  NOUNLOAD,  STATS = 10") Then
                        My.Settings.ConnectionString = "Data Source=" & Servername & ";Initial Catalog=" & DatabaseName & ";" & Security
                        ' The open connection is closed so the next command connects with the new
                        ' string.
                        General_Class.ConClosed()
                        ' With IDTxt at 1, Save_Company takes the update path and writes the form
                        ' into row 1 of the restored database.
                        IDTxt.Text = 1 : Save_Company()
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Function GET_Servername() As String
        ' Blanking the connection string and setting Purchase_KeyDN happen before the dialog and
        ' stay in effect even when it is cancelled.
        Dim LOG As New Logon_Search : LOG.Tag = "Servername" : My.Settings.ConnectionString = "" : My.Settings.Purchase_KeyDN = True
        ' Returns the dialog's search text on OK. Any other result returns "", which stops
        ' NEWCOMPANY.
        If LOG.ShowDialog() = Windows.Forms.DialogResult.OK Then Return LOG.SEARCHTXT.Text
        Return ""
    End Function

    Private Sub BTN_COMPANY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_COMPANY.Click
        ' The caption routes the click: "SAVE COMPANY" saves directly, and any other caption
        ' creates a new database first.
        If BTN_COMPANY.Text = "SAVE COMPANY" Then Save_Company() Else NEWCOMPANY()
    End Sub

    Private Function SqlText(ByVal Value As String) As String
        If Value Is Nothing Then Return ""
        ' Doubling single quotes lets the value sit inside the quoted SQL literals built above.
        ' Nothing becomes "".
        Return Value.Replace("'", "''")
    End Function
End Class
