Imports DevExpress.XtraGrid.Views
''' <summary>
''' Lets the user pick a chit group, lists its members in DGV, and adds, deletes or edits members.
''' Each grid row's Tag holds that member's Chitmembers ID, which every delete and update uses.
''' </summary>
Public Class frmGROUPMEMBER
    ''' <summary>
    ''' ID of the selected chit group. It stays 0 until a group is chosen. Grid reloads after
    ''' deletes and inserts call GetData(ID), and the receipt insert reads the chitgroup row with
    ''' this ID.
    ''' </summary>
    Dim ID As Integer = 0
    Private Sub BTN_Groupname_Click(sender As Object, e As EventArgs) Handles BTN_Groupname.Click
        Dim frm As New frmSEARCH
        ' Only groups whose name contains the text that fills #values# are offered. On OK, the
        ' chosen group's name goes on the button, and its ID goes into both the Tag and ID.
        frm.Query = "Select ID,Name,Amount from ChitGroup Where Name Like '%#values#%'"
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            BTN_Groupname.Text = frm.Quota
            BTN_Groupname.Tag = frm.QuotaID
            ID = frm.QuotaID
            GetData(frm.QuotaID)
            BTN_Amount.Text = SingleInteger("Select Amount from chitgroup where id='" & frm.QuotaID & "'", False)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for group st, newest serial number first. Name, phone, short name, address
    ''' and city come from subqueries on Master_Account. With the default st of 0, only rows whose
    ''' ChitGroup is 0 match.
    ''' </summary>
    Sub GetData(Optional st As Integer = 0)
        Try
            DGV.Rows.Clear()
            Dim dtm As New DataTable
            ' Convert style 3 gives dd/mm/yy dates. A null Status shows as ACTIVE and a null
            ' Cashback shows as 0.
            dtm = Get_Datatable("Select ID,SNo,ChitNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),MaturityDate,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Cashback,0) as Cashback,(Select SHORTNAME  from Master_Account Where M.AccountID =ID) as AccountID,(Select Phone1  from Master_Account Where M.AccountID =ID) as Phone,(Select Name from Master_Account Where M.AccountID=ID) as Name,(Select Address1+','+Address2  from Master_Account Where M.AccountID=ID) as Address1,(Select City   from Master_Account Where M.AccountID=ID) as City  from Chitmembers M Where ChitGroup=" & st & " Order by SNo Desc")
            For i As Integer = 0 To dtm.Rows.Count - 1
                ' Rows are added in step with the DataTable, so index i matches in both. The Print
                ' and Delete cells are filled before the inner Try, so a row keeps its buttons
                ' even if a later field fails.
                DGV.Rows.Add()
                DGV.Rows(i).Cells(Print.Name).Value = "Print"
                DGV.Rows(i).Cells(Delete.Name).Value = "Delete"
                Try
                    DGV.Rows(i).Cells(A_Name.Name).Value = dtm.Rows(i).Item("Name")
                    ' Val turns a null or non-numeric ID into 0.
                    DGV.Rows(i).Tag = Val(dtm.Rows(i).Item("ID"))
                    DGV.Rows(i).Cells(A_Address.Name).Value = dtm.Rows(i).Item("Address1") & "," & dtm.Rows(i).Item("City")
                    DGV.Rows(i).Cells(A_SNo.Name).Value = Val(dtm.Rows(i).Item("SNo"))
                    DGV.Rows(i).Cells(ChitNo.Name).Value = dtm.Rows(i).Item("ChitNo")
                    DGV.Rows(i).Cells(A_ID.Name).Value = dtm.Rows(i).Item("AccountID")
                    DGV.Rows(i).Cells(A_Phone.Name).Value = dtm.Rows(i).Item("Phone")
                    DGV.Rows(i).Cells(Status.Name).Value = dtm.Rows(i).Item("Status")
                    DGV.Rows(i).Cells(CashBack.Name).Value = dtm.Rows(i).Item("Cashback")
                    DGV.Rows(i).Cells(MatureDate.Name).Value = dtm.Rows(i).Item("MaturityDate")
                    DGV.Rows(i).Cells(FirstDate.Name).Value = dtm.Rows(i).Item("Date")
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Header clicks arrive with RowIndex -1 and are ignored. A delete needs three things: a
    ''' password that matches an ADMIN or MANAGER user, a Yes answer, and no Cash_Body entries for
    ''' the member.
    ''' </summary>
    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
            Dim rBoolean As Boolean = False
            Using frm As New PASSWORDFORM
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & frm.TextBox1.Text.Replace("'", "''") & "'", False) Then

                        If MsgBox("Confirm to Delete Record?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim rInteger As Integer
                            rInteger = SingleInteger("Select Count(*) from Cash_Body Where ChitMemberID ='" & Val(DGV.Rows(e.RowIndex).Tag) & "'", False)
                            If rInteger <> 0 Then
                                Cus_Msg_Box_Result("Chit", "Can't Delete " & rInteger & " More Entries Already Added!", False, "OK", "OK")
                                Exit Sub
                            End If
                            ' Receipts go first, so that no ChitReceipt row is left pointing at a
                            ' deleted member.
                            Cmd_Execute("Delete from Chitreceipt  Where ChitMemberID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
                            Cmd_Execute("Delete from Chitmembers  Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
                            GetData(ID)
                        End If
                    End If
                End If
            End Using
        ElseIf DGV.Columns(e.ColumnIndex).Name = Status.Name Then
        ElseIf DGV.Columns(e.ColumnIndex).Name = CashBack.Name Then
        End If
    End Sub

    Private Sub frmGROUPMEMBER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opening the form shows the group search at once. If the search is cancelled, the grid
        ' stays empty and ID stays 0.
        BTN_Groupname_Click(sender, e)
    End Sub

    Private Sub BTN_Add_Click(sender As Object, e As EventArgs) Handles BTN_Add.Click
        Dim frm As New frmSEARCH
        ' Offers up to 30 accounts with Accounttype 3 that are not groups.
        frm.Query = "Select top(30) ID,Name,City from Master_Account Where Name Like '%#values#%' And Accounttype=3 and isgroup=0"
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Val(frm.QuotaID) = 0 Then Exit Sub
            Dim frmItem As New frmChitMembers
            frmItem.ChitGroupId = (Val(BTN_Groupname.Tag))
            frmItem.AccountID = (frm.QuotaID)
            If frmItem.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The next serial number is the group's highest SNo plus one. For example, members
                ' numbered 1 to 4 give SNo 5.
                Dim SNo As Integer = SingleInteger("Select Max(SNO) from Chitmembers Where ChitGroup='" & Val(BTN_Groupname.Tag) & "'", False) + 1
                If Cmd_Execute("Insert Into Chitmembers (ChitGroup, ChitNo,MaturityDate,AccountID,SNo,Date,Status) Values('" & Val(BTN_Groupname.Tag) & "','" & frmItem.LChitNo.Text.Replace("'", "''") & "','" & frmItem.LMaturityDate.Tag & "','" & frm.QuotaID & "','" & SNo & "','" & frmItem.LDate.Tag & "','ACTIVE' )") Then
                    ' The new row's ID is found again by group, account and SNo.
                    Dim RcId As Integer = SingleInteger("Select id from Chitmembers Where ChitGroup='" & Val(BTN_Groupname.Tag) & "' And AccountID='" & frm.QuotaID & "' and SNo='" & SNo & "'", False)
                    Dim Months As Integer = SingleInteger("Select Months from Chitgroup Where id='" & Val(BTN_Groupname.Tag) & "'", False)
                    Dim ChitAmount As Integer = SingleInteger("Select amount from Chitgroup Where id='" & Val(BTN_Groupname.Tag) & "'", False)
                    ' If Months is 0, the loop does not run, so the member is saved with no
                    ' receipts.
                    For i2 As Integer = 1 To Months
                        ' Receipt i2 is named group/SNo/i2 and dated i2-1 months after the
                        ' member's Date. So month 1 falls on the start date and month 3 falls two
                        ' months later. ChitValue and Due are copied from the chitgroup row whose
                        ' ID matches.
                        If Not Cmd_Execute("Insert Into ChitReceipt( SNo,Name,ChitSNo,ChitmemberID,ChitGroup,ChitValue,Due,NetPay,Paymentdate,AccountID) select " & i2 & " as SNo,'" & BTN_Groupname.Text.Replace("'", "''") & "/" & SNo & "/" & i2 & "' as Name," & (SNo) & " ChitSNo," & RcId & " as ChitmemberID,ID as Chitgroup,Amount as ChitValue,Due,0 as NetPay,(Select DATEADD(MONTH ," & i2 - 1 & ",Date) FROM Chitmembers Where ID=" & RcId & ") as Paymentdate,'" & Val(frm.QuotaID) & "' from chitgroup c Where ID='" & ID & "'") Then
                            ' A failed monthly insert removes both the receipts made so far and
                            ' the member itself, so no member keeps a partial schedule.
                            DropGenerate(RcId)
                            Exit For
                        End If
                    Next i2
                    GetData(ID)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Receipts are deleted before the member row, in the same order as the grid delete.
    ''' </summary>
    Sub DropGenerate(id As Integer)
        Cmd_Execute("Delete from Chitreceipt Where ChitmemberID='" & id & "'")
        Cmd_Execute("Delete from Chitmembers Where id='" & id & "'")
    End Sub

    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        If DGV.Columns(e.ColumnIndex).Name = Status.Name Then
            ' Any text beginning with c, in either case, becomes CLOSED. Anything else, including
            ' empty text, becomes ACTIVE.
            If Convert.ToString(DGV.Rows(e.RowIndex).Cells(Status.Name).Value).ToLower.StartsWith("c") Then
                DGV.Rows(e.RowIndex).Cells(Status.Name).Value = "CLOSED"
            Else
                DGV.Rows(e.RowIndex).Cells(Status.Name).Value = "ACTIVE"
            End If
            Cmd_Execute("Update  Chitmembers SEt STATUS='" & DGV.Rows(e.RowIndex).Cells(Status.Name).Value & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
        ElseIf DGV.Columns(e.ColumnIndex).Name = CashBack.Name Then
            ' Val stores non-numeric cashback text as 0.
            Cmd_Execute("Update  Chitmembers SEt CashBack='" & Val(DGV.Rows(e.RowIndex).Cells(CashBack.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
        End If
    End Sub
End Class
