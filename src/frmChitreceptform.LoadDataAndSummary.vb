' Lists a chit member's instalments in a grid, lets the user enter amounts against them, and keeps
' running totals of amount, gold and balance. On load, two options set the due-date filter and the
' single-receipt-per-month limit. Loadvno then either proposes the next voucher number or reloads
' a saved voucher through Load_Data, and LoadData fetches open instalments through GetData for a
' new voucher. Both loaders fill the same columns, keep receipt, group and member ids in cell
' Tags, and end by calling Summary. Summary divides by the gold rate that Loadvno stores in
' GOLDRATE.Tag, so Loadvno must run first.
Partial Public Class frmChitreceptform
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents DGV As System.Windows.Forms.DataGridView

    Private Sub frmChitreceptform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F9 opens tendering. Ctrl+S and Ctrl+P call the same save handler and differ only in its
        ' Boolean argument.
        If e.KeyCode = Keys.F9 Then BTN_Tender_F9_Click(sender, e)
        If e.KeyCode = Keys.S And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e, False)
        If e.KeyCode = Keys.P And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e, True)
    End Sub
    Public Sub Loadvno()
        If ID = 0 Then
            DGV.Rows.Clear()
            ' Takes the highest numeric suffix among CRV- vouchers and adds one, so CRV-41 gives
            ' CRV-42. With no CRV rows, IsNull yields 1, giving CRV-1.
            LVNo.Text = "CRV-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CRV-',''))) as ID from Cash_Header Where VNo Like 'CRV-%')T", False)
        Else
            Load_Data(I_VNo)
        End If
        ' Read for both new and loaded vouchers. Summary divides GOLD-scheme amounts by this Tag
        ' value, not by the formatted text.
        GOLDRATE.Tag = General_Class.SingleInteger("select Value1  from General_Settings where description='GOLD'", False)
        GOLDRATE.Text = Val(GOLDRATE.Tag) & "/gram"
    End Sub
    Public Sub Summary()
        LAmount.Text = 0
        LGold.Text = 0
        LBalance.Text = ""
        For J As Integer = 0 To DGV.Rows.Count - 1
            ' Balance is NetPay minus Paid minus Amount, recomputed for every row on each call.
            DGV.Rows(J).Cells(Balance.Name).Value = Val(DGV.Rows(J).Cells(Netpay.Name).Value) - Val(DGV.Rows(J).Cells(Paid.Name).Value) - Val(DGV.Rows(J).Cells(Amount.Name).Value)
            ' An overpayment is dropped rather than capped. With NetPay 1000, Paid 400 and Amount
            ' 700 the balance is -100, so Amount becomes 0 and Balance becomes 600.
            If Val(DGV.Rows(J).Cells(Balance.Name).Value) < 0 Then
                DGV.Rows(J).Cells(Amount.Name).Value = 0
                DGV.Rows(J).Cells(Balance.Name).Value = Val(DGV.Rows(J).Cells(Netpay.Name).Value) - Val(DGV.Rows(J).Cells(Paid.Name).Value) - Val(DGV.Rows(J).Cells(Amount.Name).Value)
            End If
            LAmount.Text = Val(LAmount.Text) + Val(DGV.Rows(J).Cells(Amount.Name).Value)
            ' Only GOLD rows get grams: amount divided by rate, rounded to 3 places. For example,
            ' 5000 at 6250 gives 0.8. Other rows keep their existing Gold value.
            If DGV.Rows(J).Cells(Scheme.Name).Value = "GOLD" Then DGV.Rows(J).Cells(Gold.Name).Value = Math.Round(Val(DGV.Rows(J).Cells(Amount.Name).Value) / Val(GOLDRATE.Tag), 3)
            LGold.Text = Val(LGold.Text) + DGV.Rows(J).Cells(Gold.Name).Value
            LBalance.Text = Val(LBalance.Text) + DGV.Rows(J).Cells(Balance.Name).Value

        Next
        LInvoicevalue.Text = LAmount.Text
        ' A negative value means the tender exceeds the invoice, so the caption switches to
        ' RETURN.
        LRefund.Text = Val(LInvoicevalue.Text) - Val(LTender.Text)
        If Val(LRefund.Text) < 0 Then
            Label13.Text = "RETURN:"
        Else
            Label13.Text = "BALANCE:"
        End If
    End Sub
    Public Sub LoadData()
        If ID = 0 Then
            ' Fetches instalments only for a new voucher whose account Tag is set. GetData itself
            ' filters by LChitNo.Tag.
            If LAccount.Tag <> 0 Then GetData(LAccount.Tag)
        End If
    End Sub
    Public Sub Load_Data(VNo As String)
        Try
            Dim DT As New DataTable
            DGV.Rows.Clear()
            ' Rebuilds each Cash_body line of the voucher with its Chitreceipt details through
            ' correlated subqueries. Quotes in VNo are doubled. The line's Amount is Debit plus
            ' Credit.
            DT = General_Class.Get_Datatable("Select Id, (Select Name   from Chitreceipt Where M.Chitreceiptid=ID) as Name,(Select SNo   from Chitreceipt Where M.Chitreceiptid=ID) as SNo,ChitReceiptID,ChitGroupID ,(Select Chitgroup   from Chitreceipt Where M.Chitreceiptid=ID) as Duefor,(Select Scheme from ChitGroup where ID=(Select Chitgroup   from Chitreceipt Where M.Chitreceiptid=ID)) as Scheme ,ChitMemberID,(Select AccountID  from Chitreceipt Where M.Chitreceiptid=ID) as AccountID,(Select Chitvalue  from Chitreceipt Where M.Chitreceiptid=ID) as Chitamount,(Select Due  from Chitreceipt Where M.Chitreceiptid=ID) as Due,(Select IsNull(Openingreceipt,0)+IsNull(Paid,0) from Chitreceipt Where M.Chitreceiptid=ID) as Paid,(Select IsNull(Due,0)  from Chitreceipt Where M.Chitreceiptid=ID) as NetPay,IsNull(Debit,0)+IsNull(Credit,0) as Amount,(Select Balance from Chitreceipt Where M.Chitreceiptid=ID) As Balance,Isnull(goldgain,0) as goldgain,isnull(Comment1,'') as Comment1  from Cash_body M Where VNo='" & Replace(VNo, "'", "''") & "'  ")
            For J As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Try

                    DGV.Rows(J).Tag = DT.Rows(J)("ID")
                    DGV.Rows(J).Cells(Groupname.Name).Value = DT.Rows(J)("Name")
                    DGV.Rows(J).Cells(Scheme.Name).Value = DT.Rows(J)("Scheme")
                    ' In a reloaded voucher, DueFor shows the receipt name, whereas GetData shows
                    ' month-year.
                    DGV.Rows(J).Cells(DueFor.Name).Value = DT.Rows(J)("Name")
                    DGV.Rows(J).Cells(Groupname.Name).Tag = DT.Rows(J)("ChitGroupID")
                    DGV.Rows(J).Cells(Action_ID.Name).Value = DT.Rows(J)("SNo")
                    DGV.Rows(J).Cells(ChitValue.Name).Value = Val(DT.Rows(J)("ChitAmount"))
                    DGV.Rows(J).Cells(ChitValue.Name).Tag = Val(DT.Rows(J)("ChitMemberID"))
                    ' Paid is shown net of this line's amount. Summary subtracts Amount again, so
                    ' the balance equals NetPay minus the stored Paid and the line is counted
                    ' once.
                    DGV.Rows(J).Cells(Paid.Name).Value = DT.Rows(J)("Paid") - DT.Rows(J)("amount")
                    ' The row keeps its ids in Tags: Paid holds the receipt id, ChitValue the
                    ' member id, and Groupname the group id.
                    DGV.Rows(J).Cells(Paid.Name).Tag = DT.Rows(J)("ChitReceiptID")
                    DGV.Rows(J).Cells(Netpay.Name).Value = DT.Rows(J)("NetPay")
                    DGV.Rows(J).Cells(Balance.Name).Value = DT.Rows(J)("Balance")
                    DGV.Rows(J).Cells(Amount.Name).Value = DT.Rows(J)("amount")
                    DGV.Rows(J).Cells(Gold.Name).Value = DT.Rows(J)("goldgain")
                    DGV.Rows(J).Cells(Due.Name).Value = DT.Rows(J)("Due")
                    ' Overwritten on each row, so VRemarks ends with the last line's comment.
                    VRemarks = DT.Rows(J)("Comment1")
                    ' Places the cursor on the first row's Amount cell, ready for entry.
                    If J = 0 Then DGV.CurrentCell = DGV.Rows(J).Cells(Amount.Name)
                Catch ex As Exception

                End Try
            Next
            Summary()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub GetData(Optional st As Integer = 0)
        Try
            DGV.Rows.Clear()
            Dim DT As New DataTable, J As Integer, NOOFMEMBERS As Integer = 0, N As String = ""
            ' Without show-all, only instalments due by the end of the current month are listed.
            ' The expression adds the month's day count minus today's day to today, so the 10th of
            ' a 30-day month adds 20, giving the 30th.
            If JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = 0 Then N = " And paymentdate<=DATEADD (DAY, DAY(DATEADD(DD,-1,DATEADD(MM,DATEDIFF(MM,-1,GETDATE ()),0)))-DAY (GETDATE()),CONVERT(DATE,GETDATE())) "
            If Chit_Receipt_Single_For_A_Month = 1 Then
                ' Looks up the month, year and date of this member's latest CRV cash line.
                Dim lm As Integer = General_Class.SingleInteger("Select Month(Max(Date)) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'", False)
                Dim ly As Integer = General_Class.SingleInteger("Select year(Max(Date)) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'", False)
                LastDate.Text = General_Class.SingleString("Select Convert(nvarchar(20),Max(Date),103) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'")
                Dim cm As Integer = CDate(LDate.Tag).Month
                Dim cy As Integer = CDate(LDate.Tag).Year
                ' If that receipt falls in the same month as LDate.Tag, TopL becomes 0 and Top(0)
                ' returns no rows, blocking a second receipt that month. Otherwise only one row is
                ' fetched.
                If lm = cm And ly = cy Then
                    TopL = 0
                Else
                    TopL = 1
                End If
            End If

            ' Lists the member's instalments whose Balance is not zero. For FLEXI CASH groups, Due
            ' is the first instalment's Due divided by Months; other schemes use the group's Due.
            DT = General_Class.Get_Datatable("Select Top(" & TopL & ") Name,SNo,ID as ChitReceiptID,ChitGroup,DATENAME (Month,Paymentdate)+'-'+DATENAME (YEAR,Paymentdate) as Duefor,(Select Scheme from ChitGroup where ID=M.Chitgroup) as Scheme ,ChitMemberID,AccountID,Chitvalue as Chitamount, (Select Case When Scheme='FLEXI CASH' Then (Select Max(Due)/Max(Months)  from Chitreceipt Where Sno=1 And ChitmemberID=M.ChitMemberID) Else Due End from Chitgroup Where M.ChitGroup=ID) as Due,IsNull(Openingreceipt,0)+IsNull(Paid,0) as Paid,IsNull(Due,0) as NetPay,Balance  from Chitreceipt M Where Balance<>0   " & N & "  And ChitMemberID='" & Val(LChitNo.Tag) & "' ")
            For J = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Try
                    DGV.Rows(J).Cells(Groupname.Name).Value = DT.Rows(J)("Name")
                    DGV.Rows(J).Cells(Scheme.Name).Value = DT.Rows(J)("Scheme")
                    DGV.Rows(J).Cells(DueFor.Name).Value = DT.Rows(J)("Duefor")
                    DGV.Rows(J).Cells(Groupname.Name).Tag = DT.Rows(J)("ChitGroup")
                    DGV.Rows(J).Cells(Action_ID.Name).Value = DT.Rows(J)("SNo")
                    DGV.Rows(J).Cells(ChitValue.Name).Value = Val(DT.Rows(J)("ChitAmount"))
                    DGV.Rows(J).Cells(ChitValue.Name).Tag = Val(DT.Rows(J)("ChitMemberID"))
                    DGV.Rows(J).Cells(Paid.Name).Value = DT.Rows(J)("Paid")
                    DGV.Rows(J).Cells(Paid.Name).Tag = DT.Rows(J)("ChitReceiptID")
                    DGV.Rows(J).Cells(Netpay.Name).Value = DT.Rows(J)("NetPay")
                    DGV.Rows(J).Cells(Balance.Name).Value = DT.Rows(J)("Balance")
                    ' Val turns a null or non-numeric Due into 0.
                    DGV.Rows(J).Cells(Due.Name).Value = Val(DT.Rows(J)("Due"))
                    If J = 0 Then DGV.CurrentCell = DGV.Rows(J).Cells(Amount.Name)
                Catch ex As Exception

                End Try
            Next
            Summary()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmChitreceptform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Val(MAINFORM.GENERAL_OPTIONS_1("JWELLCHIT_RECEIPT_SHOW_ALL_MONTH")) = 1 Then JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = 1
        ' Turning on the single-per-month limit also sets TopL to 1 before GetData can run.
        If Val(MAINFORM.GENERAL_OPTIONS_1("Chit_Receipt_Single_For_A_Month")) = 1 Then Chit_Receipt_Single_For_A_Month = 1 : TopL = 1
        ' Order matters: Loadvno sets the voucher number and gold rate before LoadData fills rows
        ' and calls Summary.
        Loadvno()
        LoadData()
        LoadPaid()
    End Sub

    Private Sub frmChitreceptform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub

    Private Sub DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Totals are recalculated only after an Amount cell finishes editing.
        If DGV.Columns(e.ColumnIndex).Name = Amount.Name Then Summary()
    End Sub
End Class
