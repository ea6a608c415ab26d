''' <summary>
''' Edits one ChitGroup row and can build its member, payment and receipt rows. On Load the scheme
''' box gets a default and CLEAR either fills the controls from the row whose key is in ID or resets
''' them for a new group. Save validates the inputs and then inserts or updates the row. After an
''' insert it reads the new key back into ID and sets DialogResult to OK. ChitGenerate and
''' DropGenerate both act on that shared ID, so it must hold the saved group's key before either
''' runs. Delete removes the group only when no members reference it, and New closes the form with
''' Abort.
''' </summary>
Public Class frmGROUP
    Public TableName As String = "ChitGroup"
    Dim Mode As String = ""
    ''' <summary>
    ''' Zero means a new group. A nonzero value selects the row CLEAR loads, Save updates and
    ''' ChitGenerate or DropGenerate act on.
    ''' </summary>
    Public ID As Integer = 0
    Sub CLEAR()
        TName.Focus()
        If ID <> 0 Then
            Dim dt As New DataTable
            ' IsNull turns a missing Scheme or Prefix into text, so the Text assignments below
            ' never receive DBNull.
            dt = Get_Datatable("Select ID, Name,Months,Amount,Status,Date,Time,IsNull(Scheme,'') as Scheme,isnull(Prefix,'') as Prefix from ChitGroup Where ID='" & ID & "'")
            For I = 0 To dt.Rows.Count - 1
                TName.Text = dt.Rows(I).Item("Name")
                TName.Tag = Val(dt.Rows(I).Item("ID"))
                TDate.Value = Format(dt.Rows(I).Item("Date"), "yyyy-MM-dd")
                TAmount.Text = Val(dt.Rows(I).Item("Amount"))
                TTime.Text = dt.Rows(I).Item("Time")
                Schemecmb.Text = dt.Rows(I).Item("Scheme")
                TMonth.Text = Val(dt.Rows(I).Item("Months"))
                PREFIX.Text = dt.Rows(I).Item("Prefix")
                ' Status is stored as 0 or 1, which maps onto Unchecked or Checked. An inactive
                ' group has its panel disabled.
                CHK_Status.CheckState = Val(dt.Rows(I).Item("Status"))
                If CHK_Status.CheckState = CheckState.Unchecked Then
                    ChitPanel.Enabled = False
                End If
            Next
        Else
            TName.Text = ""
            TName.Tag = 0
            TDate.Value = Now.Date
            TAmount.Text = "0"
            ' The default uses the same three colon-separated parts that CheckTime splits.
            TTime.Text = "PM:06:00"
            TMonth.Text = "0"
            Mode = "NEW"
            CHK_Status.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only the second and third parts are checked. For example, "PM:06:00" gives 6 and 0 and
    ''' returns True, while "PM:13:00" returns False. Text with fewer than three parts raises an
    ''' index error, which Save's Catch shows as a message.
    ''' </summary>
    Function CheckTime(ByVal TimeText As String) As Boolean
        Dim T() As String = TimeText.Split(":")
        If Val(T(1)) > 12 Or Val(T(2)) > 59 Then
            Return False
        End If
        Return True
    End Function

    Private Sub BTNSave_Click(sender As System.Object, e As System.EventArgs) Handles BTNSave.Click
        Try
            ' The name is normalised before any check, so "gold 1.a" becomes "GOLD1A". The
            ' duplicate lookup and all generated row names use this form.
            TName.Text = TName.Text.Replace(" ", "").Replace(".", "").ToUpper
            If MsgBox("Confirm To Create Group?" & vbCrLf & " Its Automatically Create Members Allocation If You Click Yes", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            If TName.Text = "" Then
                MsgBox("Invalid Name")
                Exit Sub
            End If
            ' The FLEXI CASH scheme may have a zero amount, but every other scheme must not.
            If Schemecmb.Text <> "FLEXI CASH" Then
                If Val(TAmount.Text) = 0 Then
                    MsgBox("Invalid Amount")
                    Exit Sub
                End If
            End If
            ' A nonzero month count also keeps the Due division below from dividing by zero.
            If Val(TMonth.Text) = 0 Then
                MsgBox("Invalid Months")
                Exit Sub
            End If
            If Not CheckTime(TTime.Text) Then
                MsgBox("Invalid Time")
                Exit Sub
            End If
            Dim C As Integer = 0, SqlRes As Boolean = False
            If CHK_Status.CheckState = CheckState.Checked Then C = 1
            If ID = 0 Then
                ' A nonzero ID returned for this name is treated as an existing group, and the
                ' insert is refused.
                Dim I As Integer = SingleInteger("Select ID from ChitGroup Where Name='" & TName.Text.Replace("'", "''") & "'", False)
                If I <> 0 Then
                    MsgBox("Group Already Exist,Try Again")
                    Exit Sub
                End If
                ' Due is Amount divided by Months, so 100000 over 20 months stores 5000. Type is
                ' always the fixed text.
                SqlRes = Cmd_Execute("Insert Into ChitGroup(Name,Months,Amount,Status,Date,Time,Type,Due,Scheme,prefix)Values('" & TName.Text.Replace("'", "''") & "','" & Val(TMonth.Text) & "','" & Val(TAmount.Text) & "','" & Val(C) & "','" & Format(TDate.Value, "yyyy-MM-dd") & "','" & TTime.Text.Replace("'", "''") & "','" & "(11+1) Gold" & "','" & Val(TAmount.Text) / Val(TMonth.Text) & "','" & Schemecmb.Text.Replace("'", "''") & "','" & PREFIX.Text.Replace("'", "''") & "')")
                If SqlRes Then
                    ' The new key is read back by name, which depends on the uniqueness check
                    ' above. ChitGenerate then works on this ID.
                    ID = SingleInteger("Select ID from ChitGroup Where Name='" & TName.Text.Replace("'", "''") & "'", False)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            Else
                SqlRes = Cmd_Execute("Update ChitGroup Set Months='" & Val(TMonth.Text) & "',Scheme='" & Schemecmb.Text.Replace("'", "''") & "',Name='" & TName.Text.Replace("'", "''") & "',Amount=N'" & Val(TAmount.Text) & "',Status='" & Val(C) & "',Date='" & Format(TDate.Value, "yyyy-MM-dd") & "',Time='" & TTime.Text.Replace("'", "''") & "',Due='" & Val(TAmount.Text) / Val(TMonth.Text) & "',prefix='" & PREFIX.Text.Replace("'", "''") & "' Where ID='" & Val(ID) & "'")
                If SqlRes Then Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub DropGenerate()
        ' Child rows are deleted first (receipts, payments, members) and the ChitGroup row last.
        ' This also removes the group that Save created.
        Cmd_ExecuteParameter("Delete from ChitReceipt Where ChitGroup=@ID", New Hashtable From {{"@ID", ID}})
        Cmd_Execute("Delete from ChitPayment Where ChitGroup='" & ID & "'")
        Cmd_Execute("Delete from Chitmembers Where ChitGroup='" & ID & "'")
        Cmd_Execute("Delete from ChitGroup Where ID='" & ID & "'")
    End Sub
    Function ChitGenerate(ByVal mem As Integer) As Boolean
        For I = 1 To mem
            If Not Cmd_Execute("Insert Into Chitmembers(SNo,ChitGroup) Select " & I & " as SNo,ID as ChitGroup from chitgroup Where ID='" & ID & "'") Then
                DropGenerate()
                Return False
            End If
        Next
        For I = 1 To mem
            ' Each payment is named "NAME/I". Its ActionDate is TDate plus I-1 months, so month 1
            ' falls on TDate itself.
            If Not Cmd_Execute("Insert Into ChitPayment( Name,SNo,ChitGroup,ChitValue,Due,Discount,NetPay,Com,Casor,ActionDate,ActionTime) select '" & TName.Text.Replace("'", "''") & "/" & I & "' as Name," & I & " as SNo,ID as ChitGroup,Amount as ChitValue,Due,0 as Discount,0 as NetPay,0 as Com,0 as Casor,'" & Format(TDate.Value.AddMonths(I - 1), "yyyy-MM-dd") & "' as  ActionDate,Time from chitgroup Where ID='" & ID & "'") Then
                DropGenerate()
                Return False
            End If
            Try
                Dim dt As New DataTable
                ' The member rows are re-read for every month in ID order. Each receipt takes its
                ' member key and SNo from these rows.
                dt = Get_Datatable("Select Id,SNo from Chitmembers Where ChitGroup='" & ID & "' Order By ID")
                ' The payment just inserted is found again by its "NAME/I" name, so each receipt
                ' can link to it.
                Dim Cpayid As Integer = SingleInteger("Select ID from ChitPayment Where Name='" & TName.Text.Replace("'", "''") & "/" & I & "'", False)
                For J = 1 To dt.Rows.Count
                    ' Each receipt is named "NAME/I/SNo" and carries zeroed Discount, NetPay, Com,
                    ' Casor and Payment values.
                    If Not Cmd_Execute("Insert Into ChitReceipt( Name,SNo,ChitSNo,ChitmemberID,ChitPaymentID,ChitGroup,ChitValue,Due,Discount,NetPay,Com,Casor,Payment,ActionDate,ActionTime) select '" & TName.Text.Replace("'", "''") & "/" & I & "/" & Val(dt.Rows(J - 1).Item("SNo")) & "' as Name," & Val(dt.Rows(J - 1).Item("SNo")) & " as SNo," & I & " ChitSNo," & Val(dt.Rows(J - 1).Item("ID")) & " as ChitmemberID," & Cpayid & " as ChitPaymentID,ID as ChitGroup,Amount as ChitValue,Due,0 as Discount,0 as NetPay,0 as Com,0 as Casor,0 as Payment,'" & Format(TDate.Value.AddMonths(I - 1), "yyyy-MM-dd") & "' as  ActionDate,Time from chitgroup Where ID='" & ID & "'") Then
                        DropGenerate()
                        Return False
                    End If
                Next
            Catch ex As Exception
                DropGenerate()
                Return False
            End Try
        Next
        Return True
    End Function
    Private Sub frmGROUP_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' A scheme is chosen before CLEAR so new groups have one. For an existing group, CLEAR
        ' overwrites it with the stored scheme.
        Schemecmb.SelectedIndex = 0
        CLEAR()
    End Sub

    Private Sub frmGROUP_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        TName.Focus()
    End Sub

    Private Sub ChitPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ChitPanel.Paint

    End Sub

    Private Sub BTN_Delete_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Delete.Click
        If MsgBox("Confirm to Delete this Chit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' TName.Tag holds the key CLEAR loaded, or 0 for a new group.
            Dim Members As Integer = Single_Integer_Params("Select Count(*) from Chitmembers Where ChitGroup=@ID", Text_Param("@ID", Val(TName.Tag)))
            If Members <> 0 Then MsgBox("Can't Delete, " & Members & " Members Already Added!") : Exit Sub
            Cmd_Execute("delete from chitgroup where id='" & Val(TName.Tag) & "'")
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub BTN_New_Click(sender As System.Object, e As System.EventArgs) Handles BTN_New.Click
        ' Abort lets the caller tell this button apart from the OK that a successful save or
        ' delete returns.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

End Class
