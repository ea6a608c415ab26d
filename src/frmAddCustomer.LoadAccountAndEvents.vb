' Fills and drives the account entry form. On Load it calls Loaddata, then Load_VNO, which clears
' the manual-code tag, calls LoadShortname and copies one Master_Account row, chosen by ID, into
' the editors; the first tab is then shown. Keyboard handlers move focus with Enter, open a search
' dialog on F5 for street, address, city and district values already stored for the current
' AccountType, and map Ctrl+E, Ctrl+D and Ctrl+S to the code, cancel and OK handlers. The image
' group either stages a picked file in TImage.Tag or clears the stored image at once, and
' Shortname_Click puts a manual code in both Shortnametxt.Text and its Tag.
Partial Public Class frmAddCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Load_VNO()
        ' Tag is emptied before LoadShortname runs; Shortname_Click is the only method here that
        ' fills it again.
        Shortnametxt.Tag = ""
        Call LoadShortname()
        Try
            Dim dt As DataTable
            ' IsNull gives text columns '' and Creditlimit/Bata/BasicSalary 0, so those values can
            ' be put straight into the editors' Text.
            dt = Get_Datatable("Select ID,IsNull(Name,'') as Name,IsNull(ShortName,'') as Code,Isnull(Description,'') as Description,IsNull(Parent,'') as Parent,AccountType,IsNull(City,'') as City,IsNull(Creditlimit,0) as Creditlimit,IsNull(Fullname,'') as Fullname,IsNull(Address1,'') as Address1 ,IsNull(City,'') as City ,IsNull(Phone1,'') as Phone1 ,IsNull(BankAccountNo,'') as Bank,IsNull(EmailID1,'') as EmailID , IsNull(RegisterNo,'') as RegisterNo ,IsNull(Phone2,'') as Phone2,Birthdate,Marriagedate,isnull(panno,'') as panno,isnull(aadharno,'') as aadharno ,DateofJoin,Dateofreleave,Jobtime1,Jobtime2,Jobtime3,Jobtime4,IsNull(Bata,0) as Bata,IsNull(Basicsalary,0) as BasicSalary,IsNull(Street,'') as Street,IsNull(District,'') as District,IsNull(Fathername,'') as Fathername,IsNull(Pin,'') as Pin,Image,IsNull(State,'') as State  from Master_Account m Where ID='" & Val(ID) & "'")
            ' Val(ID) turns ID into a number, so a non-numeric ID becomes 0. When no row matches,
            ' nothing is assigned and no error is raised, so the editors keep what Loaddata and
            ' LoadShortname left.
            If dt.Rows.Count <> 0 Then
                ' The caption shows the account Name; Fullnametxt gets the separate Fullname
                ' column.
                Me.Text = dt.Rows(0).Item("Name")
                Me.Parenttxt.Text = dt.Rows(0).Item("Parent")
                Me.Shortnametxt.Text = dt.Rows(0).Item("Code")
                Me.Phone1txt.Text = dt.Rows(0).Item("Phone1")
                Me.CityTxt.Text = dt.Rows(0).Item("City")
                ' Creditlimit comes back as a number and is turned into text by the assignment, so
                ' 5000 shows as "5000" and a null limit shows as "0".
                Me.Creditlimittxt.Text = dt.Rows(0).Item("Creditlimit")
                Me.Fullnametxt.Text = dt.Rows(0).Item("Fullname")
                Me.Address1Txt.Text = dt.Rows(0).Item("Address1")
                Me.Banktxt.Text = dt.Rows(0).Item("Bank")
                Me.Emailidtxt.Text = dt.Rows(0).Item("EmailID")
                Me.Registnotxt.Text = dt.Rows(0).Item("RegisterNo")
                Me.Phone2txt.Text = dt.Rows(0).Item("Phone2")
                Me.PanNotxt.Text = dt.Rows(0).Item("PanNo")
                Me.AadharNotxt.Text = dt.Rows(0).Item("AadharNo")
                Me.Streettxt.Text = dt.Rows(0).Item("Street")
                Me.Districttxt.Text = dt.Rows(0).Item("District")
                Me.Descriptiontxt.Text = dt.Rows(0).Item("Description")
                Me.Fathernametxt.Text = dt.Rows(0).Item("Fathername")
                Me.Pintxt.Text = dt.Rows(0).Item("Pin")
                ' Date and job-time columns are not wrapped in IsNull, so each is checked for
                ' DBNull first; a null leaves that editor's EditValue as it was instead of failing
                ' on the assignment.
                If IsDBNull(dt.Rows(0).Item("Birthdate")) = False Then TBirthdate.EditValue = dt.Rows(0).Item("Birthdate")
                If IsDBNull(dt.Rows(0).Item("Marriagedate")) = False Then TMarriagedate.EditValue = dt.Rows(0).Item("Marriagedate")
                If IsDBNull(dt.Rows(0).Item("Dateofjoin")) = False Then joindate.EditValue = dt.Rows(0).Item("Dateofjoin")
                If IsDBNull(dt.Rows(0).Item("Dateofreleave")) = False Then releavedate.EditValue = dt.Rows(0).Item("Dateofreleave")
                If IsDBNull(dt.Rows(0).Item("Jobtime1")) = False Then Me.job1.EditValue = dt.Rows(0).Item("Jobtime1")
                If IsDBNull(dt.Rows(0).Item("Jobtime2")) = False Then Me.job2.EditValue = dt.Rows(0).Item("Jobtime2")
                If IsDBNull(dt.Rows(0).Item("Jobtime3")) = False Then Me.job3.EditValue = dt.Rows(0).Item("Jobtime3")
                If IsDBNull(dt.Rows(0).Item("Jobtime4")) = False Then Me.job4.EditValue = dt.Rows(0).Item("Jobtime4")
                Me.regularbata.Text = dt.Rows(0).Item("Bata")
                Me.basicsalary.Text = dt.Rows(0).Item("basicSalary")
                TImage.Image = Get_Image(dt.Rows(0).Item("Image"))
                Me.StateTxt.Text = dt.Rows(0).Item("State")
            End If

        Catch ex As Exception
            ' A failure part way through keeps the values already assigned, leaves the rest unset
            ' and passes only the message to Error_Update.
            Error_Update(ex.Message)
        End Try
    End Sub
    Private Sub frmAddCustomer_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' CtrlKeyDown reads the live Ctrl state. The handlers get the same sender and
        ' KeyEventArgs, so Ctrl+S runs OK_Button_Click just as a click on it would.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.E Then
                Call Shortname_Click(sender, e)
            End If
            If e.KeyCode = Keys.D Then
                Call Cancel_Button_Click(sender, e)
            End If
            If e.KeyCode = Keys.S Then
                Call OK_Button_Click(sender, e)
            End If
        End If
    End Sub
    Private Sub frmAddCustomer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        AccountType = AccountType
        ' Load_VNO runs after Loaddata, so any editor that both set ends up with the stored row's
        ' value.
        Call Loaddata()
        Call Load_VNO()
        TabPane1.SelectedPageIndex = 0
    End Sub
    Private Sub Nametxt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Fullnametxt.KeyDown, TMarriagedate.KeyDown, TBirthdate.KeyDown, Creditlimittxt.KeyDown, Parenttxt.KeyDown, Fathernametxt.KeyDown, Shortnametxt.KeyDown, Banktxt.KeyDown, PanNotxt.KeyDown, AadharNotxt.KeyDown, Emailidtxt.KeyDown, Registnotxt.KeyDown, StateTxt.KeyDown, Pintxt.KeyDown, Districttxt.KeyDown, CityTxt.KeyDown, Address1Txt.KeyDown, Streettxt.KeyDown, Phone2txt.KeyDown, Phone1txt.KeyDown, Descriptiontxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Enter in Banktxt jumps straight to Creditlimittxt; elsewhere a TAB keystroke
                ' moves to the next control in tab order. Errors from focus or SendKeys are
                ' swallowed.
                If sender.Name = Banktxt.Name Then
                    Creditlimittxt.Focus()
                Else
                    SendKeys.Send("{TAB}")
                End If
            Catch ex As Exception
            End Try
        End If
        If e.KeyCode = Keys.F5 Then
            If sender.Name = Streettxt.Name Then
                Dim SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "MANUAL"
                ' The inner query takes distinct streets for this AccountType; the outer one keeps
                ' at most 50 that contain the text put in place of #VALUES#, each with a constant
                ' ID of 0.
                SEARCH.ManualQuery = "Select TOP(50) 0 as ID,Street from (Select Distinct(Street) as Street from Master_Account Where AccountType='" & AccountType & "')K Where Street Like '%#VALUES#%'"
                ' Only an OK result copies SEARCHTXT back into the field; cancelling leaves it
                ' unchanged.
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Streettxt.Text = SEARCH.SEARCHTXT.Text
                End If
            End If
            If sender.Name = Address1Txt.Name Then
                Dim SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "MANUAL"
                ' Same lookup as for Street, over Address1 exposed as Address.
                SEARCH.ManualQuery = "Select TOP(50) 0 as ID,Address from (Select Distinct(Address1) as Address from Master_Account Where AccountType='" & AccountType & "')K Where Address Like '%#VALUES#%'"
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Address1Txt.Text = SEARCH.SEARCHTXT.Text
                End If
            End If
            If sender.Name = CityTxt.Name Then
                Dim SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "MANUAL"

                ' Same lookup as for Street, over City.
                SEARCH.ManualQuery = "Select TOP(50)0 as ID,City from (Select Distinct(City) as City from Master_Account Where AccountType='" & AccountType & "')K Where City Like '%#VALUES#%'"
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    CityTxt.Text = SEARCH.SEARCHTXT.Text
                End If
            End If
            If sender.Name = Districttxt.Name Then
                Dim SEARCH As New frmSEARCHDIALOG
                SEARCH.Tag = "MANUAL"
                ' Same lookup as for Street, over District.
                SEARCH.ManualQuery = "Select TOP(50)0 as ID,District from (Select Distinct(District) as District from Master_Account Where AccountType='" & AccountType & "')K Where District Like '%#VALUES#%'"
                If SEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Districttxt.Text = SEARCH.SEARCHTXT.Text
                End If
            End If
        End If
    End Sub
    Private Sub frmAddCustomer_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Shown runs after Load, so focus lands on Fullnametxt once the form is on screen.
        Fullnametxt.Focus()
    End Sub

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        If e.Button.Properties.Caption = "Add Image" Then
            Dim d As New OpenFileDialog
            d.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.JPG;*.gif;*.bmp;*.png;"
            If d.ShowDialog = DialogResult.OK Then
                Dim controlname As String
                controlname = Me.TImage.Name
                If controlname = "TImage" Then
                    ' Only the path of the picked file is kept: ImageLocation displays it and Tag
                    ' holds it. Nothing is written to the database here.
                    TImage.ImageLocation = d.FileName
                    TImage.Tag = d.FileName
                End If
            End If
        End If
        If e.Button.Properties.Caption = "Remove Image" Then
            ' The stored image for this ID is set to Null straight away, before OK is pressed.
            Cmd_Execute("Update Master_Account Set Image=Null Where ID='" & ID & "'")
        End If
    End Sub
    Private Sub Shortname_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        Dim a As String = Cus_Msg_Box("Enter Manual Code", "Enter Code!", True, Shortnametxt.Text, "OK")
        ' Single quotes are doubled so the SQL literal stays intact, so O'Neil is queried as
        ' Shortname='O''Neil'. The Shortname<>'' condition means an empty entry never counts as a
        ' duplicate.
        Dim Checkcode As Integer = SingleInteger("Select count(*) from Master_Account where Shortname='" & Replace(a, "'", "''") & "' and Shortname<>''", False)
        ' Any account already holding the code, the one being edited included, blocks it, and both
        ' Text and Tag keep their old values.
        If Checkcode <> 0 Then
            Call Cus_Msg_Box("Code", "Code Already Exist", False, "", "OK")
            Exit Sub
        End If
        Me.Shortnametxt.Text = a
        ' Tag keeps the manually entered code alongside the Text shown.
        Shortnametxt.Tag = a
    End Sub
End Class
