Partial Public Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the purchase header first and then each grid row, so the header ID exists before any
    ''' body row refers to it. Any failed statement shows a message and leaves through Exit
    ''' Function, which returns the default False. A successful first save sets ID and stores row
    ''' IDs in each row's Tag, so calling this again on the same form updates the existing records
    ''' instead of inserting new ones.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        Dim SAID As Integer
        Dim Str As String = ""
        ' The account type is read from the current TAccount.Tag before that Tag is defaulted
        ' below. A type of 1 makes the account its own cash account, and it also skips the
        ' due-days lookup.
        SAID = General_Class.SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False)
        Dim Cname As String = ""
        Dim Cashrp As Decimal = 0
        Dim Pd As Boolean = False
        ' Formats the stored date as yyyy-MM-dd and the bill time as hh:mm:ss. Both values are
        ' inserted as quoted strings in the statements below.
        Dim Rdate As String = Format(datevalue, "yyyy-MM-dd")
        Dim btime As String = Format(Now, "hh:mm:ss")

        '---------------Pending Amount------------
        Dim Pndamount As Decimal = Math.Round(Val(LInvoicevalue.Text) - CDec(LNetvalue.Text), 2)
        ''---------------End OF Pending Amount------------

        If IsDBNull(TAccount.Tag) Then
            ' A DBNull account Tag falls back to 1, so the account value inserted without quotes
            ' into the SQL is never empty.
            TAccount.Tag = 1
        End If
        ' Holds either the literal NULL or a quoted number such as '5' for a Location.Tag of 5.
        ' Both insert and update append it without adding quotes of their own.
        Dim Lcation As String = "NULL"
        If Val(Location.Tag) <> 0 Then
            Lcation = "'" & Val(Location.Tag) & "'"
        End If
        ' This is the default CashAccount value, used whenever the account type is not 1.
        Cname = 37
        ' For type 1, the party account itself becomes the cash account, and the cash receipt is
        ' the invoice value rounded to whole units. For example, 1234.56 becomes 1235. For other
        ' types, the receipt is the unrounded invoice value when the term is CASH, and 0
        ' otherwise.
        If SAID = 1 Then
            Cname = TAccount.Tag
            Cashrp = Math.Round(Val(LInvoicevalue.Text))
        Else
            Cashrp = 0
            If LTerm.Text = "CASH" Then
                Cashrp = LInvoicevalue.Text
            End If
        End If
        ' Due days are only looked up for accounts whose type is not 1. The value is written to
        ' Remarks6 on insert, and the update statement never changes that column.
        Dim Duedays As Integer = 0
        If SAID <> 1 Then
            Duedays = General_Class.SingleInteger("select isnull(Duedays,0)  from Master_Account  Where ID='" & TAccount.Tag & "'", False)
        End If

        ' Works like Lcation: the value becomes the literal NULL or a quoted date, ready to paste
        ' into the SQL.
        Dim RdateTag As String = ""
        If RefDate.Tag = "" Then
            RdateTag = "NULL"
        Else
            RdateTag = "'" & RefDate.Tag & "'"
        End If

        ' These two fields are overwritten in place with either "NULL" or their numeric value. A
        ' later call sees Val("NULL") = 0, so a cleared value stays NULL.
        If Val(HSalesmanTag) = 0 Then
            HSalesmanTag = "NULL"
        Else
            HSalesmanTag = Val(HSalesmanTag)
        End If

        If Val(HVerifiedTag) = 0 Then
            HVerifiedTag = "NULL"
        Else
            HVerifiedTag = Val(HVerifiedTag)
        End If

        Dim Issuccess As Boolean
        ' An ID of 0 means the header has never been saved, so it gets a new voucher number and an
        ' insert.
        If ID = 0 Then
            Dim Productype As String = ""

            '------------- FIND PREFIX FOR SALES ENTRY FOR PURE TYPE
            If Enable_Gold_Silver_Prefix_Sales_And_Pure = 1 Then
                ' When the gold/silver prefix setting is 1, only the first grid row's product type
                ' decides the prefix. A type containing "gold" gives G and anything else gives S.
                ' When the setting is off, the prefix starts empty.
                If PGrid.Rows(0).Cells(ProductType.Name).Value.ToString().ToLower().Contains("gold") Then
                    Productype = "G"
                Else
                    Productype = "S"
                End If
            End If

            ' VF is appended after the G/S letter, so with the setting off the prefix is VF alone.
            Productype = Productype & VF

            ' The generated voucher number is shown in TInvoice. The header insert and every body
            ' row then reuse it as VNo.
            TInvoice.Text = General_Class.InvoiceID(Salestype_Text, TABLE + "_Header", "", "", 0, "", Productype)

            ' The insert sets Status to 1 and leaves TowardsVNo empty. RoundedPaise stores
            ' Pndamount, which is invoice value minus net value rounded to 2 places. For example,
            ' 1235 - 1234.56 gives 0.44. Text values that users type have single quotes doubled
            ' before they are embedded.
            Issuccess = General_Class.Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo,Type, Account,Contra,Term,Pricelist,Date,BillTime,Quantity,TotalItems,Discount,Taxable,Tax,HMCharges,HMTax,NetAmount,TCS,Netvalue,RoundedPaise,InvoiceValue,Systemname,Username,Status,CashAccount,CashReceipt,TowardsVNo,Company,ESTIMATEVALUE,RefVNo,Salesman,Verified,Message,Remarks6,RefDate,Remarks5,BillPcs,BillWeight,Location)VALUES ('" & TInvoice.Text & "' ,'" & Text & "' ," & TAccount.Tag & " ," & Salestype_Tag & ",'" & LTerm.Text & "','STANDARD','" & Rdate & "' ,'" & btime & "' ,'" & LQty.Text & "','" & PGrid.RowCount - 1 & "','0','" & Val(LTaxable.Text) & "','" & LTax.Text & "','" & LHMCharge.Text & "','" & LHMTax.Text & "','" & Val(LNetamount.Text) & "','" & Val(LTCS.Text) & "','" & Val(LNetvalue.Text) & "','" & Pndamount & "','" & Val(LInvoicevalue.Text) & "','" & MAINFORM.SERVERNAME.Caption.Split("\")(0) & "','" & Val(MAINFORM.Username.Tag) & "',1," & Cname & ",'" & Cashrp & "','','" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(EstLInvoiceamount.Text) & "','" & RefVNO.Text.Replace("'", "''") & "'," & HSalesmanTag & "," & HVerifiedTag & ",N'" & TMessage.Text.Replace("'", "''") & "','" & Val(Duedays) & "'," & RdateTag & ",N'" & Purchasetype.Text.Replace("'", "''") & "',N'" & Val(BillPcs.Text) & "',N'" & Val(BillWeight.Text) & "'," & Lcation & ")")
            If Not Issuccess Then
                MsgBox(TInvoice.Text & " Could not insert header records")
                Exit Function
            End If
            ' The new header ID is found again by type, voucher number, invoice value and account.
            ' Setting ID here sends any later save down the update branch.
            ID = General_Class.SingleInteger("Select Id from " & TABLE + "_Header" & " Where Type='" & Text & "' And VNo='" & TInvoice.Text & "' And Invoicevalue='" & Val(LInvoicevalue.Text) & "'And Account='" & TAccount.Tag & "'", False)
            Action = "insert"
        Else
            ' The update sets Status to 0. It leaves Username, Company, Remarks6, VNo and Type as
            ' they were first inserted.
            Issuccess = General_Class.Cmd_Execute("UPDATE " & TABLE & "_Header SET Location=" + Lcation + ",BillPcs='" & Val(BillPcs.Text) & "',BillWeight='" & Val(BillWeight.Text) & "',Term='" & LTerm.Text & "',Account=" & TAccount.Tag & ",Contra=" & Salestype_Tag & ",Pricelist='STANDARD',Date='" & Rdate & "',BillTime='" & btime & "',Quantity='" & LQty.Text & "',TotalItems='" & PGrid.RowCount - 1 & "',Discount='0',Taxable='" & Val(LTaxable.Text) & "',Tax='" & LTax.Text & "',HMCharges='" & Val(LHMCharge.Text) & "',HMTax='" & Val(LHMTax.Text) & "',Netamount='" & Val(LNetamount.Text) & "',TCS='" & Val(LTCS.Text) & "',NetValue='" & Val(LNetvalue.Text) & "',RoundedPaise='" & Pndamount & "',InvoiceValue='" & Val(LInvoicevalue.Text) & "',Systemname='" & MAINFORM.SERVERNAME.Caption.Split("\")(0) & "',Status=0,TowardsVNo='',CashAccount=" & Cname & ",CashReceipt='" & Cashrp & "',ESTIMATEVALUE='" & Val(EstLInvoiceamount.Text) & "',Salesman=" & HSalesmanTag & ",Verified=" & HVerifiedTag & ",Message=N'" & TMessage.Text.Replace("'", "''") & "',RefVNO='" & RefVNO.Text.Replace("'", "''") & "',RefDate=" & RdateTag & ",Remarks5=N'" & Purchasetype.Text.Replace("'", "''") & "'  Where ID='" & ID & "'")
            If Not Issuccess Then
                MsgBox(TInvoice.Text & " Could not Update header records")
                Exit Function
            End If
            Action = "update"
        End If
        ' Body rows are written only after the header succeeded, and each one carries the header
        ' ID in IDV.
        If Issuccess Then
            For i As Integer = 0 To PGrid.RowCount - 1
                ' The inclusive rate is net value per unit of pure weight, rounded to 2 places.
                ' For example, 50000 / 8.5 gives 5882.35.
                Dim IncRate As Decimal = Math.Round((Val(PGrid.Rows(i).Cells(Netvalue.Name).Value) / Val(PGrid.Rows(i).Cells(PureWeight.Name).Value)), 2)
                ' A row Tag of 0 marks a row with no body record yet. Any other value is that
                ' row's body ID.
                If Val(PGrid.Rows(i).Tag) = 0 Then
                    ' Each row's SNo is its grid position plus one. The Netvalue cell's Tag goes
                    ' to Remarks1, and the form-level Orderno is written on every inserted row.
                    Str = "INSERT INTO " + TABLE + "_Body (IDV,SNo,VNo,Product,ProductType,Purity,Pricetype,BatchNo,Quantity,Weight,PurityLessWeight,DustWeight,NetWeight,Wastagesrate,Wastages,Touch,PureWeight,Purchaserate,DiscountAmount,MakingCharge,AddCharge,StAmount,Taxable,Tax,TaxAmount,HMRate,HMGross,HMTax,HMTaxamount,HMAmount,NetAmount,Tcs,TcsAmount,NetValue,Inclrate,Company,Username,Systemname,Remarks1,OrderNo) VALUES ('" & ID & "','" & i + 1 & "','" & TInvoice.Text & "','" & PGrid.Rows(i).Cells(Product.Name).Tag & "','" & PGrid.Rows(i).Cells(ProductType.Name).Value & "','" & PGrid.Rows(i).Cells(Purity.Name).Tag & "','" & PGrid.Rows(i).Cells(Pricetype.Name).Value & "',NULL,'" & PGrid.Rows(i).Cells(Quantity.Name).Value & "','" & Val(PGrid.Rows(i).Cells(GrsWt.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(LessWt.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(LessWt.Name).Tag) & "','" & Val(PGrid.Rows(i).Cells(NetWt.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Wastages.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Touch.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(PureWeight.Name).Value) & "','" & PGrid.Rows(i).Cells(PurchaseRate.Name).Value & "','" & Val(PGrid.Rows(i).Cells(Discount.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Mc.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Additional.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Stoneamount.Name).Value) & "','" & PGrid.Rows(i).Cells(Taxable.Name).Value & "'," & PGrid.Rows(i).Cells(Tax.Name).Tag & ",'" & PGrid.Rows(i).Cells(Taxamount.Name).Value & "','" & Val(PGrid.Rows(i).Cells(HMRate.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(HMGross.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(HMTax.Name).Tag) & "','" & Val(PGrid.Rows(i).Cells(HMTaxamount.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(HMAmount.Name).Value) & "','" & PGrid.Rows(i).Cells(Netamount.Name).Value & "','" & Val(PGrid.Rows(i).Cells(TCS.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(TCSAmt.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Netvalue.Name).Value) & "','" & Val(IncRate) & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(MAINFORM.Username.Tag) & "','" & MAINFORM.Systemname.Caption & "','" & PGrid.Rows(i).Cells(Netvalue.Name).Tag & "','" & Orderno & "')"
                    If Not General_Class.Cmd_Execute(Str) Then
                        MsgBox(TInvoice.Text & " Could not insert row no. " & i + 1)
                        Exit Function
                    Else
                        ' The new body ID is read back by header ID, product and SNo and kept in
                        ' the row Tag. The next save then updates this row instead of inserting it
                        ' again.
                        PGrid.Rows(i).Tag = General_Class.SingleInteger("Select ID from " + TABLE + "_Body Where IDV='" & ID & "' and Product='" & Val(PGrid.Rows(i).Cells(Product.Name).Tag) & "' And SNo='" & i + 1 & "'", False)
                    End If
                Else
                    ' The update targets the row's own body ID. It rewrites the amounts and
                    ' product fields, but leaves IDV, SNo, VNo, Company, Username, Systemname and
                    ' OrderNo unchanged.
                    Str = "UPDATE " + TABLE + "_Body set Product='" & PGrid.Rows(i).Cells(Product.Name).Tag & "',ProductType='" & PGrid.Rows(i).Cells(ProductType.Name).Value & "',Purity='" & Val(PGrid.Rows(i).Cells(Purity.Name).Tag) & "',Pricetype='" & PGrid.Rows(i).Cells(Pricetype.Name).Value & "',BatchNo=NULL,Quantity='" & PGrid.Rows(i).Cells(Quantity.Name).Value & "',Weight='" & Val(PGrid.Rows(i).Cells(GrsWt.Name).Value) & "',PurityLessWeight='" & Val(PGrid.Rows(i).Cells(LessWt.Name).Value) & "',DustWeight='" & Val(PGrid.Rows(i).Cells(LessWt.Name).Tag) & "',NetWeight='" & Val(PGrid.Rows(i).Cells(NetWt.Name).Value) & "',Wastagesrate='" & Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value) & "',Wastages='" & Val(PGrid.Rows(i).Cells(Wastages.Name).Value) & "',Touch='" & Val(PGrid.Rows(i).Cells(Touch.Name).Value) & "',PureWeight='" & Val(PGrid.Rows(i).Cells(PureWeight.Name).Value) & "',Purchaserate='" & Val(PGrid.Rows(i).Cells(PurchaseRate.Name).Value) & "',DiscountAmount='" & Val(PGrid.Rows(i).Cells(Discount.Name).Value) & "',MakingCharge='" & Val(PGrid.Rows(i).Cells(Mc.Name).Value) & "',AddCharge='" & Val(PGrid.Rows(i).Cells(Additional.Name).Value) & "',StAmount='" & Val(PGrid.Rows(i).Cells(Stoneamount.Name).Value) & "',Taxable='" & PGrid.Rows(i).Cells(Taxable.Name).Value & "',Tax=" & PGrid.Rows(i).Cells(Tax.Name).Tag & ",TaxAmount='" & PGrid.Rows(i).Cells(Taxamount.Name).Value & "',HMRate='" & Val(PGrid.Rows(i).Cells(HMRate.Name).Value) & "',HMGross='" & Val(PGrid.Rows(i).Cells(HMGross.Name).Value) & "',HMTax='" & Val(PGrid.Rows(i).Cells(HMTax.Name).Tag) & "',HMTaxamount='" & Val(PGrid.Rows(i).Cells(HMTaxamount.Name).Value) & "',HMAmount='" & Val(PGrid.Rows(i).Cells(HMAmount.Name).Value) & "',NetAmount='" & PGrid.Rows(i).Cells(Netamount.Name).Value & "',Remarks1='" & PGrid.Rows(i).Cells(Netvalue.Name).Tag & "',Tcs='" & Val(PGrid.Rows(i).Cells(TCS.Name).Value) & "',TcsAmount='" & Val(PGrid.Rows(i).Cells(TCSAmt.Name).Value) & "',NetValue='" & Val(PGrid.Rows(i).Cells(Netvalue.Name).Value) & "',Inclrate='" & Val(IncRate) & "' Where ID='" & Val(PGrid.Rows(i).Tag) & "'"
                    If Not General_Class.Cmd_Execute(Str) Then
                        MsgBox(TInvoice.Text & " Could not update row no. " & i + 1)
                        Exit Function
                    End If
                End If
            Next
        End If

        If Issuccess Then
            ' True is returned only when the header and every grid row were written.
            Return True
        Else
            MsgBox(TInvoice.Text & " failed, please check the error")
            Return False
        End If
    End Function
End Class
