' Saves, deletes and loads lookup data for one row of Master_Account. OK_Button_Click first fills
' in a short name for new accounts through LoadShortname and sets the caption. It then runs an
' INSERT when ID is 0, or an UPDATE keyed on ID otherwise, with every free-text value passed
' through SqlText. On success it stores an optional image and closes with OK. Cancel_Button_Click
' deletes the row by ID after a prompt, and Loaddata fills the parent combo from Master_Group for
' the current AccountType and Root.
Partial Public Class frmAddCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so the value stays inside its quoted SQL literal, for example a'b
    ''' becomes a''b.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' This must run before the caption is built, because the caption includes the short name.
        LoadShortname()
        ' The caption matters here: the INSERT and UPDATE below write Text, not Fullnametxt, into
        ' both Name and Child.
        Me.Text = Fullnametxt.Text & "(" & Shortnametxt.Text & ")"
        ' Each optional date or time keeps the bare SQL word NULL unless its editor has text, so
        ' empty fields are stored as database NULLs.
        Dim Nbirthdate As String = "NULL"
        Dim NMarriagedate As String = "NULL"
        Dim Njoindate As String = "NULL"
        Dim NLeavedate As String = "NULL"
        Dim N1 As String = "NULL"
        Dim N2 As String = "NULL"
        Dim N3 As String = "NULL"
        Dim N4 As String = "NULL"
        If Not TBirthdate.Text = "" Then Nbirthdate = "'" & Format(TBirthdate.EditValue, "yyyy-MM-dd") & "'"
        If Not TMarriagedate.Text = "" Then NMarriagedate = "'" & Format(TMarriagedate.EditValue, "yyyy-MM-dd") & "'"
        If Not joindate.Text = "" Then Njoindate = "'" & Format(joindate.EditValue, "yyyy-MM-dd") & "'"
        If Not releavedate.Text = "" Then NLeavedate = "'" & Format(releavedate.EditValue, "yyyy-MM-dd") & "'"
        ' Job times store only the HH:mm from the editor, joined to a fixed date part, so every
        ' job time shares the same day.
        If Not job1.Text = "" Then N1 = "'" & "1989-04-16 " & Format(job1.EditValue, "HH:mm") & "'"
        If Not job2.Text = "" Then N2 = "'" & "1989-04-16 " & Format(job2.EditValue, "HH:mm") & "'"
        If Not job3.Text = "" Then N3 = "'" & "1989-04-16 " & Format(job3.EditValue, "HH:mm") & "'"
        If Not job4.Text = "" Then N4 = "'" & "1989-04-16 " & Format(job4.EditValue, "HH:mm") & "'"
        Dim Retval As Boolean = False
        Dim saved As Boolean
        ' ID 0 marks a new account. Numeric fields go through Val, so empty or non-numeric text is
        ' saved as 0 and "12abc" is saved as 12.
        If ID = 0 Then
            saved = Cmd_Execute("Insert Into Master_Account(Root,Name,Child,Parent,ISGroup ,ShortName ,AccountType,Partytype,Fullname,Address1 ,City ,Phone1 ,BankAccountNo,EmailID1 ,RegisterNo ,CreditLimit,Phone2,PanNo,AadharNo,Birthdate,Marriagedate,DateofJoin,Dateofreleave,Jobtime1,Jobtime2,Jobtime3,Jobtime4,Bata,Basicsalary,Street,District,Fathername,Pin,Description,state)Values(" _
                           & "N'" & Root & "',N'" & SqlText(Text) & "',N'" & SqlText(Text) & "',N'" & SqlText(Parenttxt.Text) & "','0' ,N'" & SqlText(Shortnametxt.Text) & "','" & AccountType & "',N'" & Root & "',N'" & SqlText(Fullnametxt.Text) & "',N'" & SqlText(Address1Txt.Text) & "' ,N'" & SqlText(CityTxt.Text) & "' ,N'" & SqlText(Phone1txt.Text) & "' ,N'" & SqlText(Banktxt.Text) & "',N'" & SqlText(Emailidtxt.Text) & "' ,N'" & SqlText(Registnotxt.Text) & "' ,N'" & Val(Creditlimittxt.Text) & "','" & SqlText(Phone2txt.Text) & "',N'" & SqlText(PanNotxt.Text) & "',N'" & SqlText(AadharNotxt.Text) & "'," & Nbirthdate & "," & NMarriagedate & "," & Njoindate & "," & NLeavedate & "," & N1 & "," & N2 & "," & N3 & "," & N4 & ",'" _
                           & Val(regularbata.Text) & "','" & Val(basicsalary.Text) & "',N'" & SqlText(Streettxt.Text) & "',N'" & SqlText(Districttxt.Text) & "',N'" & SqlText(Fathernametxt.Text) & "',N'" & SqlText(Pintxt.Text) & "',N'" & SqlText(Descriptiontxt.Text) & "','" & SqlText(StateTxt.Text) & "' )")
            If saved = True Then Retval = True
        Else
            saved = Cmd_Execute("Update Master_Account Set Name=N'" & SqlText(Text) & "',Child=N'" & SqlText(Text) & "',Parent='" & SqlText(Parenttxt.Text) & "',ISGroup='0' ,ShortName='" & SqlText(Shortnametxt.Text) & "' ,AccountType='" & AccountType & "',Partytype='" & Root & "',Fullname=N'" & SqlText(Fullnametxt.Text) & "',Address1=N'" & SqlText(Address1Txt.Text) & "' ,City=N'" & SqlText(CityTxt.Text) & "' ,Phone1='" & SqlText(Phone1txt.Text) & "' ,BankAccountNo='" & SqlText(Banktxt.Text) & "',EmailID1='" & SqlText(Emailidtxt.Text) & "' ,RegisterNo='" & SqlText(Registnotxt.Text) & "' ,CreditLimit='" & Val(Creditlimittxt.Text) & "',Phone2='" & SqlText(Phone2txt.Text) & "',PanNo='" & SqlText(PanNotxt.Text) & "',AadharNo='" & SqlText(AadharNotxt.Text) & "',Birthdate=" & Nbirthdate & ",Marriagedate=" & NMarriagedate & ",DateofJoin=" & Njoindate & ",Dateofreleave=" & NLeavedate & ",Jobtime1=" & N1 & ",Jobtime2=" & N2 & ",Jobtime3=" & N3 & ",Jobtime4=" & N4 & ",Bata='" & Val(regularbata.Text) & "',Basicsalary='" & Val(basicsalary.Text) & "',Street=N'" & SqlText(Streettxt.Text) & "',District=N'" & SqlText(Districttxt.Text) & "',Fathername=N'" & SqlText(Fathernametxt.Text) & "',Pin='" & SqlText(Pintxt.Text) & "',Description=N'" & SqlText(Descriptiontxt.Text) & "',State='" & SqlText(StateTxt.Text) & "'   Where ID='" & ID & "'")
            If saved = True Then Retval = True
        End If
        ' If the save fails, the form stays open with its inputs unchanged.
        If Retval = True Then
            Dim imageID As Integer = ID
            ' A new row has no ID in this form yet, so the image is attached to the highest ID in
            ' the table, which is read just after the insert.
            If ID = 0 And TImage.Tag <> "" Then imageID = SingleInteger("Select Max(ID) from Master_Account", False)
            If TImage.Tag <> "" Then WriteImage(TImage.Tag, "Image", "ID=" & imageID, "Master_Account", False, 512000L)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        End If
    End Sub
    ''' <summary>
    ''' Runs only for a new account whose short name has no Tag set. AccountType 3 gets prefix C, 4
    ''' gets S, and any other type gets no prefix, so its Like pattern matches every short name of
    ''' that type.
    ''' </summary>
    Sub LoadShortname()

        If ID = 0 And Shortnametxt.Tag = "" Then
            Dim ss As String = ""
            If AccountType = 3 Then
                ss = "C"
            ElseIf AccountType = 4 Then
                ss = "S"
            End If
            ' The new name is the prefix plus one more than the query result: if it returns 41 for
            ' type 3, the name becomes C42.
            Shortnametxt.Text = ss & SingleInteger("Select Max(dbo.Removechar(shortname)) from  Master_Account Where Accounttype='" & AccountType & "' And Shortname Like '" & ss & "%'", False) + 1
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' This button deletes rather than cancels, and only after the user answers Yes to a prompt
        ' that shows the caption.
        If MsgBox("Confirm to delete ? " & Me.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The form closes only when the delete succeeds; otherwise it stays open.
            If Cmd_Execute("Delete from Master_Account  Where ID='" & ID & "'") Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Sub Loaddata()
        Try
            Parenttxt.Properties.Items.Clear()
            ' Parent choices are the group names whose Value equals AccountType and whose Category
            ' equals Root.
            Dim k As DataTable = Get_Datatable("Select Name from Master_Group Where Value='" & AccountType & "' and Category='" & Root & "'")
            For i As Integer = 0 To k.Rows.Count - 1
                Parenttxt.Properties.Items.Add(k.Rows(i).Item(0))
            Next
            ' With no Groupinfo the first group is selected; otherwise the matching name is
            ' selected. Any exception, including one from an empty list, is caught and ignored, so
            ' the combo keeps whatever items were added.
            If Groupinfo = "" Then
                Parenttxt.SelectedIndex = 0
            Else
                Parenttxt.SelectedItem = Groupinfo
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
