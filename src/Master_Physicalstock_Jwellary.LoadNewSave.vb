Partial Public Class Master_Physicalstock_Jwellary

    Private Sub Master_Physicalstock_Jwellary_Load(sender As Object, e As EventArgs) Handles Me.Load
        Master_Sales_Load(sender, e)
    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        ' Passing the button as sender lets NewSales_Click apply its BTNNew path, which asks
        ' before clearing only when the grid holds more than one row.
        NewSales_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the counted lines as the purchase form saves its bill: a TABLE_Header row under the
    ''' voucher number and one TABLE_Body row per grid line (the placeholder row excluded), then a
    ''' new voucher is started.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' The grid's last row is never saved, so a count of 1 or less means nothing is counted.
        If PGrid.RowCount <= 1 Then
            Cus_Msg_Box("Physical Stock", "No items to save")
            Exit Sub
        End If
        ' Summations runs before the header insert reads LQty, LTax, DiscountLBL, LInvoiceamount
        ' and LTaxable.
        Summations()
        ' In any mode other than NEW, the number already in TInvoice is kept, so saving overwrites
        ' that voucher.
        If Mode.ToUpper = "NEW" Then TInvoice.Text = InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
        Dim VNo As String = TInvoice.Text.Replace("'", "''")
        ' Val turns a blank or non-numeric tag into "0".
        Dim Company As String = Val(MAINFORM.CompanyName.Tag), User As String = Val(MAINFORM.Username.Tag)
        If DateValue = Nothing Then DateValue = Now
        ' Existing rows for this number are deleted first, body before header, so a re-save
        ' replaces the voucher instead of duplicating it.
        Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & VNo & "'")
        Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & VNo & "'")
        ' TotalItems is RowCount minus the last row, so 4 grid rows store 3. Systemname keeps only
        ' the text before the first backslash of the server caption. InvoiceValue repeats the net
        ' amount.
        Dim SQL As String = "INSERT INTO " & TABLE & "_Header(VNo,Contra,Date,BillTime,Quantity,TotalItems,Tax,Discount,NetAmount,Taxable,InvoiceValue,Systemname,Username,Status,Company,Message,ProductType) VALUES ('" & VNo & "'," & Val(Salestype.Tag) & ",'" & Format(DateValue, "yyyy-MM-dd") & "','" & Format(Now, "hh:mm:ss") & "','" & Val(LQty.Text) & "','" & PGrid.RowCount - 1 & "','" & Val(LTax.Text) & "','" & Val(DiscountLBL.Text) & "','" & Val(LInvoiceamount.Text) & "','" & Val(LTaxable.Text) & "','" & Val(LInvoiceamount.Text) & "','" & CType(MAINFORM.SERVERNAME, DevExpress.XtraBars.BarItem).Caption.Split("\"c)(0).Replace("'", "''") & "','" & User & "',1,'" & Company & "',N'" & TMessage.Text.Replace("'", "''") & "',N'" & LPRODUCTTYPE.Text.Replace("'", "''") & "')"
        ' If the header insert fails, the save stops before any body row is written.
        If Cmd_Execute(SQL) = False Then
            MsgBox(TInvoice.Text + " storing failed, please check the error")
            Exit Sub
        End If
        ' Stops at RowCount - 2 to leave out the last grid row.
        For I As Integer = 0 To PGrid.RowCount - 2
            With PGrid.Rows(I)
                ' A batch or tax tag that reads as 0 is written as an unquoted SQL NULL.
                Dim Batch As String = If(Val(.Cells(BatchNO.Name).Tag & "") = 0, "NULL", Val(.Cells(BatchNO.Name).Tag & "").ToString)
                Dim TaxId As String = If(Val(.Cells(TAX.Name).Tag & "") = 0, "NULL", Val(.Cells(TAX.Name).Tag & "").ToString)
                SQL = "INSERT INTO " & TABLE & "_Body (VNo,Product,Package,BatchNo,SalesRate,MRPRate,PurchaseRate,Taxable,Quantity,Pricelist,Unit,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount,Weight,MakingCharge,WastagesRate,ProductType,NetWeight,Inclrate,Company,Username) VALUES ('" & VNo & "','" & Val(.Cells(Product.Name).Tag & "") & "','" & (.Cells(Package.Name).Value & "").Replace("'", "''") & "'," & Batch & ",'" & Val(.Cells(SalesRate.Name).Value & "") & "','" & Val(.Cells(MRPRate.Name).Value & "") & "','" & Val(.Cells(PurchaseRate.Name).Value & "") & "','" & Val(.Cells(Taxable.Name).Value & "") & "','" & Val(.Cells(Quantity.Name).Value & "") & "','" & (.Cells(PRICELIST.Name).Value & "").Replace("'", "''") & "','" & Val(.Cells(Unit.Name).Tag & "") & "','" & Val(.Cells(DiscountRate.Name).Value & "") & "','" & Val(.Cells(DiscountAmount.Name).Value & "") & "'," & TaxId & ",'" & Val(.Cells(TAXAmount.Name).Value & "") & "','" & Val(.Cells(NetAmount.Name).Value & "") & "','" & Val(.Cells(Weight.Name).Value & "") & "','" & Val(.Cells(MakingCharge.Name).Value & "") & "','" & Val(.Cells(WastagesRate.Name).Value & "") & "','" & (.Cells(ProductType.Name).Value & "").Replace("'", "''") & "','" & Val(.Cells(NetWeight.Name).Value & "") & "','" & Val(.Cells(Inclrate.Name).Value & "") & "','" & Company & "','" & User & "')"
            End With
            If Cmd_Execute(SQL) = False Then
                ' A failed body row deletes every body and header row under this number, so no
                ' half-written voucher remains. The message shows the 1-based row.
                Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & VNo & "'")
                Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & VNo & "'")
                MsgBox(TInvoice.Text + " failed,Please Check the Error In Row No." & I + 1)
                Exit Sub
            End If
        Next
        Cus_Msg_Box("Stored", "Stored Successfully")
        ' Mode returns to NEW, and Clear then loads the next voucher number.
        Mode = "NEW"
        Clear()
    End Sub
End Class
