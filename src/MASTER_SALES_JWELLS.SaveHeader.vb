Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Data.Odbc
Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Checks the bill, writes the header row to TABLE_Header as an insert or an update, rebuilds
    ''' its body rows from PGrid, then saves the old gold and chit lines. It returns True only when
    ''' the header, every body line and the chit charges all store.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        If PGrid.RowCount = 0 Then Return False
        Dim PQuery As String = ""
        ' Action stays empty on any early False and is set to "insert" or "update" only after the
        ' header write is attempted.
        Action = ""
        Dim CashAccount As String = ""
        Dim Cashreceipt As Decimal = 0
        Dim Acctype As Integer = General_Class.SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False)
        If Val(TAccount.Tag) = 0 Then Return False
        If Val(LInvoicevalue.Text) = 0 Then
            LStatus.Text = "Zero Netamount Not Allowed!.." & LInvoicevalue.Text
            Return False
        End If
        ' AccountType 1 is the cash-bill path. When NO_NEED_SALES_CASHRECEIPT is 1 the receipt is
        ' filled with the full value, so the shortfall check below always passes.
        If Acctype = 1 Then
            If NO_NEED_SALES_CASHRECEIPT = 1 Then
                TCashreceipt.Text = Val(LCInvoicevalue.Text)
            End If
            ' For example, LCInvoicevalue 1500 and a receipt of 1000 stop the save with a status
            ' message. A bill saved to the HOLD table skips this check.
            If Val(TCashreceipt.Text) < Val(LCInvoicevalue.Text) And TABLE <> "HOLD" Then
                LStatus.Text = "Cashbill Not Allow Less Than " & LCInvoicevalue.Text
                TCashreceipt.SelectAll()
                TCashreceipt.Focus()
                Return False
            End If
            ' A Tag of "old" makes the first call only focus the receipt box and clear the Tag, so
            ' the next call goes on to save.
            If TCashreceipt.Tag = "old" Then
                TCashreceipt.Focus()
                TCashreceipt.Tag = ""
                Return False
            End If
            ' On a cash bill the customer's own account is stored as the cash account.
            CashAccount = TAccount.Tag
            Cashreceipt = Val(TCashreceipt.Text)
        Else
            ' A non-cash bill saves only when the receipt box has the NavajoWhite back colour.
            If TCashreceipt.BackColor <> Color.NavajoWhite Then
                TCashreceipt.Focus()
                Return False
            End If
            ' Takes the lowest non-group account of type 1 as the cash account.
            CashAccount = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
            Cashreceipt = Val(TCashreceipt.Text)
        End If

        Dim VoucherAccount As String = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=16", False)
        If VoucherAccount = 0 Then VoucherAccount = "Null"

        Dim AccountText As String = Val(TAccount.Tag)
        If AccountText = 0 Then AccountText = "Null"

        Dim SaveStatus As Boolean = False
        Dim ACCDATE As String
        ' Dates go into the SQL as yyyy-MM-dd and the bill time as 12-hour text with AM/PM.
        ACCDATE = Format(DateValue, "yyyy-MM-dd")
        Dim BILLTIME As String = Format(Now, "hh:mm tt")
        ' In NEW mode a fresh invoice number is taken before the existence check below.
        If MODE = "NEW" Then
            TInvoice.Text = General_Class.InvoiceID(Salestype.Text, TABLE & "_Header", Val(MAINFORM.Username.Tag), TInvoice.Tag, Val(TAccount.Tag), Format(DateValue, "dd/MM/yy"), "")
        End If
        ' Math.Round uses banker's rounding, so a value of 999.60 stores InvoiceValue 1000, while
        ' 1000.50 stores 1000. Roundoffpaise is the label difference to two places, e.g. 1000.00
        ' against 999.60 gives 0.40.
        Dim InvoiceValue As Decimal = Math.Round(CDec(LInvoicevalue.Text), 0)
        Dim Roundoffpaise As Decimal = Math.Round((Val(LInvoicevalue.Text) - Val(LInvoiceamount.Text)), 2)
        Dim FREEQTY As Integer = 0
        Dim USERQTY As String = ""
        ' Held bills are matched per user, so the check below finds only this user's held bill
        ' with that number.
        If TABLE = "HOLD" Then
            USERQTY = " AND USERNAME='" & Val(MAINFORM.Username.Tag) & "'"
        End If
        Dim DueDays As Integer = 0
        ' Due days apply only to non-cash accounts, and a null value becomes 0. The value is
        ' written to Remarks6.
        If Acctype <> 1 Then
            DueDays = General_Class.SingleInteger("select isnull(Duedays,0)  from Master_Account  Where ID='" & TAccount.Tag & "'", False)
        End If
        ' No matching header means insert; an existing one is updated in place.
        If General_Class.SingleInteger("Select Count(*) From " & TABLE & "_Header Where VNO='" & TInvoice.Text & "' " & USERQTY, False) = 0 Then

            ' The insert stores Status 1, the sales type as Contra and the user as Salesman.
            ' CreditCard and Voucher are written unquoted, so the text "Null" from Template()
            ' stores SQL NULL.
            SaveStatus = General_Class.Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo, Account,Contra,Doctor,Patient,Pricelist,Date,BillTime,Quantity,FreeProductQty,TotalItems,Tax,Discount,Discount1,PointDiscount,NetAmount,Salesman,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,InvoiceValue,TowardsVNo,Gross,Netcharges,ChitCash,Company,Remarks1,CashRefund,Billingtime,Remarks6,BankReceipt,Voucher,BankAccount,VoucherAccount)" & _
"VALUES ('" & TInvoice.Text & "' ," & TAccount.Tag & " ," & Salestype.Tag & " ,NULL ,NULL ,'" & TPricelist.Text & "','" & ACCDATE & "' ,'" & BILLTIME & "' ,'" & Val(LQty.Text) & "','" & Val(LFreeQtyText) & "','" & Val(PGrid.RowCount) & "','" & Val(LTax.Text) & "','" & Val(LDiscountText) & "','" & Val(LDiscount_II.Text) & "'," & Val(FREEQTY) & ",'" & Val(LNetamount.Text) & "', " & Val(MAINFORM.Username.Tag) & ", '" & MAINFORM.Systemname.Caption & "','" & Val(MAINFORM.Username.Tag) & "',1," & CashAccount & ",'" & Cashreceipt & "','" & Roundoffpaise & "','" & InvoiceValue & "','','" & Val(Grossamount) & "','" & Val(LOldGold.Text) & "' ,'" & Val(ChitLBL.Text) & "' ,'" & Val(MAINFORM.CompanyName.Tag) & "','','" & Val(LRefund.Text) & "','" & ACCDATE & Format(Now, " hh:mm:ss ttt") & "','" & Val(DueDays) & "','" & Val(LCard.Text) & "','" & Val(LVoucher.Text) & "'," & CreditCard & " ," & Voucher & "  )")
            If Not SaveStatus Then
                MsgBox(TInvoice.Text & " storing failed, please check the error")
                Return False
            End If
            Action = "insert"
            ' SALES headers take their InvoiceType from the name of the sales-type account.
            If TABLE = "SALES" Then General_Class.Cmd_Execute("UPDATE SALES_Header SET InvoiceType=(Select Name From Master_Account Where ID=" & Val(Salestype.Tag) & ") Where VNo='" & TInvoice.Text & "'")
            ' A bill out on approval is marked as the approval readers look for it.
            If TABLE = "SALESORDER" Then General_Class.Cmd_ExecuteParameter("UPDATE SALESORDER_Header SET InvoiceType='SALES APPROVAL' Where VNo=@VNo", New Hashtable From {{"@VNo", TInvoice.Text}})
        Else
            ' Unlike the insert, the update stores Contra 1, Status 0 and a null Salesman, and it
            ' takes Systemname from the server name up to the first backslash.
            SaveStatus = General_Class.Cmd_Execute("UPDATE " & TABLE & "_Header SET VoucherAccount=" & Voucher & ",Account=" & TAccount.Tag & ",Contra=1,Doctor=NULL,Patient=NULL,Pricelist='" & TPricelist.Text & "',BankAccount=" & CreditCard & ", BankReceipt='" & Val(LCard.Text) & "',Voucher='" & Val(LVoucher.Text) & "',Date='" & ACCDATE & "',BillTime='" & BILLTIME & "',Quantity='" & Val(LQty.Text) & "',FreeProductQty='" & Val(LFreeQtyText) & "',TotalItems='" & Val(PGrid.RowCount) & "',Tax='" & Val(LTax.Text) & "',Discount='" & Val(LDiscountText) & "',Discount1='" & Val(LDiscount_II.Text) & "',PointDiscount='" & Val(0) & "',NetAmount='" & Val(LNetamount.Text) & "',InvoiceValue='" & InvoiceValue & "',RoundedPaise='" & Roundoffpaise & "',Salesman=NULL,Systemname='" & MAINFORM.SERVERNAME.Caption.Split("\")(0) & "',Status=0,TowardsVNo='',Gross='" & Val(Grossamount) & "',Netcharges='" & Val(LOldGold.Text) & "',ChitCash='" & Val(ChitLBL.Text) & "',CashAccount=" & CashAccount & ",Remarks1='',CashReceipt='" & Cashreceipt & "',CashRefund='" & Val(LRefund.Text) & "' Where VNo='" & TInvoice.Text & "'")
            If SaveStatus Then
                ' Old body rows are removed only after the header update succeeds, because every
                ' line is inserted again from the grid below.
                General_Class.Cmd_Execute("delete from " & TABLE & "_body where vno='" & TInvoice.Text & "'")
            End If
            Action = "update"
        End If
        If SaveStatus Then
            ' Each grid row becomes one body row. A null Weight is blanked first, so Val stores it
            ' as 0.
            For I As Integer = 0 To PGrid.RowCount - 1
                AssignInfo(I)
                If IsDBNull(PGrid.Rows(I).Cells(Weight.Name).Value) Then PGrid.Rows(I).Cells("Weight").Value = ""
                ' The tag values for BatchNo, Salesman and Tax, and the Wastages cell, are placed
                ' in the SQL without quotes, unlike most of the other values.
                PQuery = "INSERT INTO " & TABLE & "_Body (VNo,Product,BatchNo,SalesRate,MRPRate,Purchaserate,Gross,Taxable,Quantity,Pricelist,Unit,Weight,Wastages,WastagesRate,MakingCharge,ProductType,Salesman,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount,Company,Systemname,Username) VALUES ('" & TInvoice.Text & "','" & PGrid.Rows(I).Cells("Product").Tag & "'," & PGrid.Rows(I).Cells("BatchNO").Tag & ",'" & PGrid.Rows(I).Cells("Salesrate").Value & "','" & PGrid.Rows(I).Cells("MRPRate").Value & "' ,'" & PGrid.Rows(I).Cells("Purchaserate").Value & "','" & Val(PGrid.Rows(I).Cells("Gross").Value) & "','" & Val(PGrid.Rows(I).Cells(Taxable.Name).Value) & "','" & Val(PGrid.Rows(I).Cells("Quantity").Value) & "','" & PGrid.Rows(I).Cells("Pricelist").Value & "','" & PGrid.Rows(I).Cells("Unit").Tag & "','" & Val(PGrid.Rows(I).Cells("Weight").Value) & "'," & PGrid.Rows(I).Cells(Wastages.Name).Value & ",'" & Val(PGrid.Rows(I).Cells(WastagesRate.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(MakingCharge.Name).Value) & "','" & PGrid.Rows(I).Cells(ProductType.Name).Value & "'," & PGrid.Rows(I).Cells("Salesman").Tag & ",'" & Val(PGrid.Rows(I).Cells("DiscountRate").Value) & "','" & Val(PGrid.Rows(I).Cells("DiscountAmount").Value) & "'," & PGrid.Rows(I).Cells("Tax").Tag & ",'" & Val(PGrid.Rows(I).Cells("TaxAmount").Value) & "','" & Val(PGrid.Rows(I).Cells("NetAmount").Value) & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(MAINFORM.Systemname.Caption) & "','" & Val(MAINFORM.Username.Tag) & "')"
                If General_Class.Cmd_Execute(PQuery) = False Then
                    ' A failed line deletes the header row, on the update path too. The status
                    ' shows a 1-based line number, e.g. grid row 0 is "Line No 1".
                    SaveStatus = General_Class.Cmd_Execute("Delete from " & TABLE & "_header where vno='" & TInvoice.Text & "'")
                    MsgBox(TInvoice.Text & " failed, please check the error")
                    LStatus.Text = "Please Check Line No " & I + 1
                    Return False
                End If

            Next
            If SaveStatus Then
                Try

                Catch ex As Exception

                End Try
                ' The result of Save_Oldgold is not checked. Only Save_Netcharges decides the
                ' outcome, and "Chit" goes down its non-Oldgold path, which replaces this
                ' invoice's chit rows.
                Save_Oldgold()
                If Save_Netcharges("Chit") Then Return True
                MsgBox(TInvoice.Text & " failed, please check the error")
                Return False
            Else
                MsgBox(TInvoice.Text & " failed, please check the error")
                Return False
            End If
        Else
            ' Reached when the header insert or update fails.
            MsgBox(TInvoice.Text & " failed, please check the error")
            Return False
        End If
    End Function

End Class
