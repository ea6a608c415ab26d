Imports System.Data.SqlClient
Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm
#Region "SAVE HEADER"
    ''' <summary>
    ''' Saves the invoice on screen as one header row plus one body row per grid line. It returns
    ''' True only when the header and every body row are written. On any failure it shows a message
    ''' box and returns False.
    ''' </summary>
    Function SaveHeader() As Boolean
        ' Reads the type of the chosen account. A value of 1 is treated below as a cash sale;
        ' anything else is treated as credit.
        Dim Payment As Integer = SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False)
        ' Takes the lowest ID among accounts of type 16 and writes it into the header's DiscountID
        ' column on both insert and update.
        Dim SalesAccount As String = SingleInteger("Select Min(ID) From Master_Account Where AccountType=16", False)
        ' When no such account exists, the text Null is used instead, so the SQL gets an unquoted
        ' NULL rather than 0.
        If SalesAccount = 0 Then SalesAccount = "Null"
        '-------------------------------------------------------------------------------------------------------------------------------------------
        Dim SALISMAN, Refvno, INTERBRANCH As String
        SALISMAN = "" : Refvno = "" : INTERBRANCH = ""
        '------------------------------------------------------------------------------------------------------------------------------------------------
        Dim CashAccount, SQL, CashReceipt, NETCHARGES As String, CashReceived As Decimal = 0
        Dim RoundOffAmount As Decimal
        Dim ChangeOffAmount As Decimal
        Dim Times, Message, Remark5, Remark6 As String
        Dim Status As Boolean = False
        ' The date is stored in yyyy-MM-dd form, and the time is stored separately in BillTime.
        Dim SaveCurrency As String = Format(DateValue, "yyyy-MM-dd")
        Dim SaveTime As String = Format(Now, "hh:mm:ss")
        Remark5 = "" : Remark6 = ""
        Message = "" : Action = ""
        ' Rounds the invoice total to Roundoff decimal places. For example, with Roundoff 0 and a
        ' total of 1234.60, this gives 1235 and ChangeOffAmount 0.40. Decimal Math.Round rounds
        ' halves to even, so 1234.50 gives 1234.
        RoundOffAmount = Math.Round(CDec(LInvoiceamount.Text), Roundoff)
        ' The difference is stored as RoundedPaise and the rounded value as InvoiceValue, so
        ' RoundedPaise plus the net amount equals InvoiceValue.
        ChangeOffAmount = RoundOffAmount - CDec(LInvoiceamount.Text)

        ' A DBNull tag becomes account 1 before the account ID is spliced unquoted into the SQL
        ' below.
        If IsDBNull(TAccount.Tag) Then TAccount.Tag = 1
        ' For a cash account, the account itself is the cash account. The cash received is the
        ' invoice total rounded to a whole number, e.g. 1234.60 gives 1235.
        If Payment = 1 Then
            CashAccount = TAccount.Tag
            CashReceived = Math.Round(Val(LInvoiceamount.Text))
        Else
            ' For credit sales, CashAccount goes in as an unquoted SQL NULL and no cash is
            ' recorded.
            CashAccount = "Null"
            CashReceived = 0
        End If
        Dim duedays As Integer = 0


        ' A new voucher gets a fresh invoice number from the sales type and the header table. In
        ' edit mode, the number already on screen is kept.
        If Mode.ToUpper = "NEW" Then
            TInvoice.Text = InvoiceID(Salestype.Text, TABLE + "_Header", "", "", 0, "", "")
        End If
        If Payment <> 1 Then
            ' Only credit accounts look up due days. The value ends up in the Remarks6 column, and
            ' isnull gives 0 when none is set.
            duedays = SingleInteger("select isnull(Duedays,0)  from Master_Account  Where ID='" & TAccount.Tag & "'", False)
        End If
        Dim ref As String = ""

        ' An empty reference date becomes SQL NULL; otherwise it is quoted as a literal.
        If RefDate.Tag = "" Then
            ref = "NULL"
        Else
            ref = "'" & RefDate.Tag & "'"
        End If

        ' Insert versus update is chosen by whether a header with this VNo already exists, not by
        ' Mode alone.
        If SingleInteger("Select Count(*) From " + TABLE + "_Header Where VNO='" & TInvoice.Text & "'", False) = 0 Then

            ' TotalItems is RowCount - 1, so the grid's last row is not counted, matching the body
            ' loop that stops at RowCount - 2. Systemname takes the server caption up to its first
            ' backslash.
            SQL = "INSERT INTO " + TABLE + "_Header(VNo, Account,Contra,Term,PureSilver,PureGold,Pricelist,Date,BillTime," _
               & "Quantity,TotalItems,Tax,Discount,Discount1,NetAmount,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,InvoiceValue,TowardsVNo,DiscountID,Taxable,Netcharges,Company,ESTIMATEVALUE,RefVNo,Salesman,Message,Remarks6,RefDate,Remarks5,BillPcs,BillWeight,ProductType)" _
               & "VALUES ('" & TInvoice.Text & "' ," & TAccount.Tag & " ," & Salestype.Tag & ",'" & LTerm.Text & "','" & Val(LSilverWeight.Text) & "','" & Val(LGoldWeight.Text) & "','STANDARD','" & SaveCurrency & "' ,'" & SaveTime & "' ,'" & LQty.Text & "','" & PGrid.RowCount - 1 & "','" & LTax.Text & "','" & DiscountLBL.Text & "','" & Val(CashDiscounttxt.Text) & "','" & LInvoiceamount.Text & "','" & CType(MAINFORM.SERVERNAME, DevExpress.XtraBars.BarItem).Caption.Split("\"c)(0) & "','" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "',1," & CashAccount & ",'" & CashReceived & "','" & ChangeOffAmount & "','" & RoundOffAmount & "','',"
            ' Netcharges is written as 0 and Salesman as NULL. CommodityCode goes to Remarks5 and
            ' the due days to Remarks6.
            SQL = SQL & SalesAccount & ",'" & Val(LTaxable.Text) & "','" & Val(0) & "','" & Val(CType(MAINFORM.CompanyName, DevExpress.XtraBars.BarItem).Tag) & "','" & Val(EstLInvoiceamount.Text) & "','" & Me.RefVNO.Text.Replace("'", "''") & "',Null," _
               & "N'" & TMessage.Text.Replace("'", "''") & "','" & Val(duedays) & "'," & ref & ",N'" & CommodityCode.Text.Replace("'", "''") & "',N'" & Val(BillPcs.Text) & "',N'" & Val(BillWeight.Text) & "',N'" & LPRODUCTTYPE.Text & "')"

            ' If the header insert fails, no body rows are written. Exit Function then returns the
            ' Boolean default, False.
            Status = Cmd_Execute(SQL)
            If Status = False Then
                MsgBox(TInvoice.Text + " storing failed, please check the error")
                Exit Function
            End If
            ' Action records which path ran: insert here, update in the other branch.
            Action = "insert"
        Else             'For UPDATEing the VALUES'
            Dim SQL1 As String = ""

            If MAINFORM.GENERAL_OPTIONS_1("EDITCOMPANYUSER") = 1 Then
                SQL1 = ",Username='" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "',Company='" & Val(CType(MAINFORM.CompanyName, DevExpress.XtraBars.BarItem).Tag) & "'"
            End If

            ' The update writes Status 0, whereas the insert writes 1. It leaves Netcharges,
            ' Salesman and Remarks6 unchanged.
            SQL = "UPDATE " + TABLE + "_Header SET BillPcs='" & Val(BillPcs.Text) & "',BillWeight='" & Val(BillWeight.Text) & "',ProductType='" & LPRODUCTTYPE.Text & "',Term='" & LTerm.Text & "',Account=" & TAccount.Tag & ",Contra=" & Salestype.Tag & ",Pricelist='STANDARD',Date='" & SaveCurrency & "',BillTime='" & SaveTime & "',Quantity='" & LQty.Text & "',TotalItems='" & PGrid.RowCount - 1 & "',Tax='" & LTax.Text & "',Discount='" & DiscountLBL.Text & "',Discount1='" & Val(CashDiscounttxt.Text) & "',NetAmount='" & LInvoiceamount.Text & "',Systemname='" & CType(MAINFORM.SERVERNAME, DevExpress.XtraBars.BarItem).Caption.Split("\"c)(0) & "',Status=0,TowardsVNo='',DiscountID=" & SalesAccount & ",Taxable='" & Val(LTaxable.Text) & "',InvoiceValue='" & RoundOffAmount & "',RoundedPaise='" & ChangeOffAmount & "',CashAccount=" & CashAccount & ",CashReceipt='" & CashReceived & "',ESTIMATEVALUE='" & Val(EstLInvoiceamount.Text) & "',Message=N'" & TMessage.Text.Replace("'", "''") & "',RefVNO='" & Me.RefVNO.Text.Replace("'", "''") & "',RefDate=" & ref & ",Remarks5=N'" & CommodityCode.Text.Replace("'", "''") & "'  Where VNo='" & TInvoice.Text & "'"
            Status = Cmd_Execute(SQL)

            If Status = True Then
                ' Old body rows are removed only after the header update succeeds. The loop below
                ' can then write the whole grid again without duplicating lines.
                Cmd_Execute("Delete from " + TABLE + "_body where vno='" & TInvoice.Text & "'")
            End If
            Action = "update"
        End If
        '----------------------------------------------------------------------------------------'
        If Status = True Then
            '---------------------------------------------------------------------------------------'
            For I As Integer = 0 To PGrid.RowCount - 2
                ' Runs for each row index before that row's values are read.
                AssignInfo(I)
                Dim Column As String = " OrderNo,MaterialNo,DeliveryNo,"
                Dim Cell As String = " '','','',"
                Dim DocuID As String = ""
                Select Case Salestype.Text.ToString.ToLower.Split("_")(0)
                    Case "purchase"
                        If DocuID.Contains("so") Then
                            Cell = " '" & DocuID & "','','',"
                        ElseIf DocuID.Contains("mr") Then
                            Cell = " '','" & DocuID & "','',"
                        ElseIf DocuID.Contains("dn") Then
                            Cell = " '','','" & DocuID & "',"
                        End If
                End Select
                ' DBNull weight cells are set to empty text so that Val reads them as 0 in the
                ' insert.
                If IsDBNull(PGrid.Rows(I).Cells("Weight").Value) Then PGrid.Rows(I).Cells("Weight").Value = ""
                If IsDBNull(PGrid.Rows(I).Cells("WeightScale").Value) Then PGrid.Rows(I).Cells("WeightScale").Value = ""

                If PGrid.Rows(RowIndex).Cells("BatchNO").Value = "BASE" And Val(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) Then
                    PGrid.Rows(RowIndex).Cells("BatchNO").Tag = "NULL"
                End If

                ' The BatchNO and TAX cell tags are inserted without quotes, so they must hold a
                ' number or the text NULL. The other grid values are quoted or passed through Val.
                SQL = "INSERT INTO " + TABLE + "_Body (VNo,Product,Package,Pricetype,BatchNo,SalesRate,MRPRate,Purchaserate,Taxable,Quantity,Pricelist,Unit,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount,Weight,MakingCharge,Wastagesrate,ProductType,Purity,PurityLessWeight,NetWeight,Inclrate,Company,Username,Systemname) " _
               & "VALUES ('" & TInvoice.Text & "','" & PGrid.Rows(I).Cells(Product.Name).Tag & "','" & PGrid.Rows(I).Cells(Package.Name).Value & "','" & PGrid.Rows(I).Cells(Pricetype.Name).Value & "'," & PGrid.Rows(I).Cells(BatchNO.Name).Tag & ",'" & Val(PGrid.Rows(I).Cells(SalesRate.Name).Value) & "','" & PGrid.Rows(I).Cells(MRPRate.Name).Value & "' ,'" & PGrid.Rows(I).Cells(PurchaseRate.Name).Value _
               & "','" & PGrid.Rows(I).Cells(Taxable.Name).Value & "','" & PGrid.Rows(I).Cells(Quantity.Name).Value & "','" & PGrid.Rows(I).Cells(PRICELIST.Name).Value & "','" & PGrid.Rows(I).Cells(Unit.Name).Tag & "','" & Val(PGrid.Rows(I).Cells(DiscountRate.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(DiscountAmount.Name).Value) & "'," _
               & "" & PGrid.Rows(I).Cells(TAX.Name).Tag & ",'" & PGrid.Rows(I).Cells(TAXAmount.Name).Value & "','" & PGrid.Rows(I).Cells(NetAmount.Name).Value & "','" & Val(PGrid.Rows(I).Cells(Weight.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(MakingCharge.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(WastagesRate.Name).Value) & "','" & PGrid.Rows(I).Cells(ProductType.Name).Value & "','" & Val(PGrid.Rows(I).Cells(Purity.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(PurityLessWeight.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(NetWeight.Name).Value) & "','" & Val(PGrid.Rows(I).Cells(Inclrate.Name).Value) & "','" & Val(CType(MAINFORM.CompanyName, DevExpress.XtraBars.BarItem).Tag) & "','" & Val(CType(MAINFORM.Username, DevExpress.XtraBars.BarItem).Tag) & "','" & CType(MAINFORM.Systemname, DevExpress.XtraBars.BarItem).Caption & "')"
                '----------------------------------------------------------------------------------------------------------------------------------------------------------------'
                If Cmd_Execute(SQL) = False Then
                    ' When a body row fails, the header for this VNo is deleted, so the voucher is
                    ' not left as a header with a partial body.
                    Status = Cmd_Execute("Delete from " + TABLE + "_header where vno='" & TInvoice.Text & "'")
                    ' The reported row number is 1-based, so a failure at I = 0 reports Row No. 1.
                    MsgBox(TInvoice.Text + " failed,Please Check the Error In Row No." & I + 1)
                    Return False
                End If
                '----------------------------------------------------------------------------------------------------------------------------------------------------------------'
            Next
            ' Status is still True here from the header step, because the only path that changes
            ' it inside the loop returns straight away.
            If Status = True Then Return True
            MsgBox(TInvoice.Text + " failed, please check the error")
            Return False
        Else
            ' Reached when the header update failed. A failed header insert already left the
            ' function above.
            MsgBox(TInvoice.Text + " failed, please check the error")
            Return False
        End If
    End Function
#End Region
End Class
