Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

#Region "Summations"
    ''' <summary>
    ''' Recomputes one row from its rate, weight or quantity, wastage, making charge, discount and
    ''' tax percent. On this form WastagesRate holds the wastage weight and Wastages its percent of
    ''' the weight (see JEWELEDIT).
    ''' </summary>
    Sub RowSummations(ByVal RN As Integer, Optional ByVal Sender As String = "")
        Dim Nettotall As Decimal = 0, DiscountAmount As Decimal = 0
        Try
            ' Val reads a blank or non-numeric cell as 0, so a row with no rate or quantity gets a
            ' zero gross. Any error inside the Try is swallowed: cells written before the failure
            ' keep their new values and the rest keep their old ones.
            Dim SalesRate As Decimal = Val(PGrid.Rows(RN).Cells("SalesRate").Value)
            Dim Qty As Decimal = Val(PGrid.Rows(RN).Cells("Quantity").Value)

            ' Only rows whose PRICELIST cell reads exactly "Weight Wise Rate" are priced by
            ' weight. Every other row is priced by quantity and has its wastage percent reset to
            ' 0.
            If PGrid.Rows(RN).Cells(PRICELIST.Name).Value = "Weight Wise Rate" Then
                Dim Weight As Decimal = Val(PGrid.Rows(RN).Cells(Me.Weight.Name).Value)
                Dim WastageWeight As Decimal = Val(PGrid.Rows(RN).Cells(WastagesRate.Name).Value)
                If Weight <> 0 Then
                    ' The wastage percent is derived from the weights and rounded to 3 places. For
                    ' example, 0.8 wastage on a weight of 10 gives 8. A zero weight writes 0
                    ' instead of dividing.
                    PGrid.Rows(RN).Cells(Wastages.Name).Value = Math.Round(WastageWeight / Weight * 100, 3)
                Else
                    PGrid.Rows(RN).Cells(Wastages.Name).Value = 0
                End If
                ' Weight-priced lines are priced on weight plus wastage weight, e.g. (10 + 0.8) x
                ' 5000 = 54000.
                Qty = Weight + WastageWeight
            Else
                PGrid.Rows(RN).Cells(Wastages.Name).Value = 0
            End If
            ' The making charge is added once as a flat amount per row and is not multiplied by
            ' quantity or weight.
            Dim MakingAmount As Decimal = Val(PGrid.Rows(RN).Cells(Me.MakingCharge.Name).Value)
            DiscountAmount = Val(PGrid.Rows(RN).Cells(Me.DiscountAmount.Name).Value)
            Nettotall = Qty * SalesRate
            PGrid.Rows(RN).Cells(Gross.Name).Value = Math.Round(Nettotall, 2)
            ' Taxable value is gross plus making charge minus discount. For example, 54000 + 2000
            ' - 500 = 55500.
            Dim NetTotal As Decimal = Nettotall + MakingAmount - DiscountAmount
            ' The TAXAmount cell's Tag holds the tax percent and its Value the tax amount.
            Dim TAXTotal As Decimal = Val(PGrid.Rows(RN).Cells(TAXAmount.Name).Tag) / 100 * NetTotal
            ' Tax is worked out on the unrounded taxable value, and each cell is rounded to 2
            ' places on its own. With a Tag of 3, tax on 55500 is 1665 and the net amount is
            ' 57165.
            PGrid.Rows(RN).Cells(Taxable.Name).Value = Math.Round(NetTotal, 2)
            PGrid.Rows(RN).Cells(TAXAmount.Name).Value = Math.Round(TAXTotal, 2)
            PGrid.Rows(RN).Cells(NetAmount.Name).Value = Math.Round(NetTotal + TAXTotal, 2)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the footer totals from the grid cells, so RowSummations must run first for a changed
    ''' row. Old items (LOldGold), chit (ChitLBL), card and voucher come off the bill.
    ''' </summary>
    Sub Summations(Optional ByVal actionFrom As String = "")
        ' Totals are summed from the values the row cells already show. No row is recomputed here.
        Dim GrossTotal As Decimal = 0, QTY As Decimal = 0, AmountOfTax As Decimal = 0, NetAmount As Decimal = 0
        Dim DiscountAmount As Decimal = 0, Taxable As Decimal = 0
        ' Grossamount is cleared first, so an error before it is reassigned leaves 0 rather than
        ' the previous bill's total.
        Grossamount = 0
        Try
            For RN As Integer = 0 To PGrid.RowCount - 1
                ' The per-row Try means a bad cell stops the remaining sums for that row only.
                ' Sums already added for that row stay, and the loop goes on with the next row.
                Try
                    GrossTotal += Val(PGrid.Rows(RN).Cells(Gross.Name).Value)
                    QTY += Val(PGrid.Rows(RN).Cells(Quantity.Name).Value)
                    ' A DBNull weight is written back into the grid as 0. Weight itself is not
                    ' totalled.
                    If IsDBNull(PGrid.Rows(RN).Cells(Weight.Name).Value) Then PGrid.Rows(RN).Cells(Weight.Name).Value = 0
                    DiscountAmount += Val(PGrid.Rows(RN).Cells(Me.DiscountAmount.Name).Value)
                    AmountOfTax += Val(PGrid.Rows(RN).Cells(TAXAmount.Name).Value)
                    NetAmount += Val(PGrid.Rows(RN).Cells(Me.NetAmount.Name).Value)
                    Taxable += Val(PGrid.Rows(RN).Cells(Me.Taxable.Name).Value)
                Catch ex As Exception
                End Try
            Next
            ' LDiscount_II.Tag holds the cash discount percent. It is set by PRICELIST_DISCOUNT,
            ' LDiscount_II_Click or VIEWRowAdd.
            Dim LDiscount As Decimal = Val(LDiscount_II.Tag)
            Grossamount = GrossTotal
            LQty.Text = QTY
            LTax.Text = AmountOfTax
            LTaxable.Text = Taxable
            LDiscountText = Math.Round(DiscountAmount, 2)
            LNetamount.Text = NetAmount

            ' This inner Try lets the invoice totals below still be computed if the discount step
            ' fails.
            Try
                ' In "%" mode the percent in the Tag drives the amount; otherwise the typed amount is
                ' turned into a percent of the net and back again.
                If LDiscount_II.AccessibleName = "%" Then
                    LDiscount_II.Text = Math.Round(NetAmount * (LDiscount / 100), 2)
                Else
                    ' In amount mode the typed amount is what persists, and the percent is
                    ' re-derived from it on every call. For example, 500 on a net of 50000 stores
                    ' 1 in the Tag and writes 500 back as the text.
                    LDiscount_II.Tag = Val(LDiscount_II.Text) / Val(NetAmount) * 100
                    LDiscount = Val(LDiscount_II.Tag)
                    LDiscount_II.Text = Math.Round(NetAmount * (LDiscount / 100), 2)
                End If
            Catch ex As Exception
            End Try
            ' Invoice amount is net minus cash discount, old items and chit. For example, 57165 -
            ' 500 - 12000 - 0 = 44665.
            LInvoiceamount.Text = Math.Round(Val(LNetamount.Text) - Val(LDiscount_II.Text) - Val(LOldGold.Text) - Val(ChitLBL.Text), 2)
            ' The invoice value is rounded to whole units with halves going up, so 44665.50
            ' becomes 44666.
            LInvoicevalue.Text = Math.Round(Val(LInvoiceamount.Text), 0, MidpointRounding.AwayFromZero)
            ' Card and voucher amounts reduce only the cash figure. TCashreceipt_TextChanged then
            ' compares that figure with the cash received.
            LCInvoicevalue.Text = Val(LInvoicevalue.Text) - Val(LCard.Text) - Val(LVoucher.Text)
            TCashreceipt_TextChanged(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Batch"
    ''' <summary>
    ''' "Qty": QTY plus the quantity of the row already holding this batch. "ExistQty": that row's
    ''' index, or 10001 when no row holds the batch.
    ''' </summary>
    Public Function BATCHEXIST(ByVal BatchNo As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim I As Integer
        ' With "Qty" the loop returns at the first matching row, so only one row's quantity is
        ' added even if several rows hold the same batch.
        If TYPE = "Qty" Then
            For I = 0 To PGrid.Rows.Count - 1
                If PGrid.Rows(I).IsNewRow Then Continue For
                ' Rows are matched on the batch ID kept in the BatchNo cell's Tag, not on the
                ' batch text shown.
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then
                    Return QTY + Val(PGrid.Rows(I).Cells("Quantity").Value)
                End If
            Next
        ElseIf TYPE = "ExistQty" Then
            For I = 0 To PGrid.Rows.Count - 1
                If PGrid.Rows(I).IsNewRow Then Continue For
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then
                    Return I
                End If
            Next
            ' 10001 is the value returned when no row holds the batch.
            Return 10001
        End If
        ' Any other TYPE, or "Qty" with no matching row, returns QTY unchanged.
        Return QTY
    End Function

    ''' <summary>
    ''' The checks run in order: batch exists, then expiry, then stock. The function returns False
    ''' at the first failed check or on any error, and True only after the row has been added.
    ''' </summary>
    Public Function BATCHIDSEARCH(ByVal AccessDesc As String, ByVal BatchID As Integer, ByVal Indexfrom As String) As Boolean
        Try
            Dim BExist As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "'", False)
            If BExist = 0 Then
                Return False
            End If
            ' Expiry is checked only when EXPIRYPRODUCT is "NOT ALLOW". A batch counts as expired
            ' when its ExpiryDate is before today's date.
            If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "' and ExpiryDate<'" & Format(Now, "yyyy-MM-dd") & "'", False) = 1 Then
                    MsgBox("Expiry stock not allowed")
                    Return False
                End If
            End If
            ' A False from NEGATIVESTOCK stops before any grid row is added.
            If NEGATIVESTOCK("Master_BatchList", BatchID) = False Then Return False
            Grid_Row_BatchAdd_Only(BatchID, Indexfrom)
            ' Focus moves to the grid only when Indexfrom is "Grid"; other callers keep their
            ' focus.
            If Indexfrom = "Grid" Then PGrid.Focus()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "Old Items"
    ''' <summary>
    ''' Old items taken in on this bill are booked as an old purchase (Type OLDPURCHASE(SALES)) whose
    ''' RefVNo is the sales VNo. With no old items any such purchase is removed.
    ''' </summary>
    Sub Save_Oldgold()
        Try
            ' Quotes are doubled so that invoice numbers containing an apostrophe still match in
            ' every query below.
            Dim InvText As String = Replace(TInvoice.Text, "'", "''")
            ' An empty OVNo means no old purchase is linked to this invoice yet.
            Dim OVNo As String = SingleString("Select VNo from Purchase_Header Where RefVNo='" & InvText & "' And Type='OLDPURCHASE(SALES)'")
            Dim Items As Integer = 0
            ' The count skips the grid's blank new-entry row, so a grid with only that row counts
            ' as 0 items.
            For I As Integer = 0 To O_DGV.Rows.Count - 1
                If Not O_DGV.Rows(I).IsNewRow Then Items += 1
            Next
            ' With a zero old-item total or no rows, any linked purchase is removed: body first,
            ' then header. No new purchase is created.
            If Val(LOldGold.Text) = 0 Or Items = 0 Then
                If OVNo <> "" Then
                    Cmd_Execute("Delete from PURCHASE_Body Where VNo='" & Replace(OVNo, "'", "''") & "'")
                    Cmd_Execute("Delete from PURCHASE_Header Where VNo='" & Replace(OVNo, "'", "''") & "'")
                End If
                Exit Sub
            End If
            ' The cash account is the lowest-ID non-group account of AccountType 1. The tax
            ' account is the lowest-ID AccountType 50 account with a zero tax rate, and it is
            ' written on every body row.
            Dim CashAccount As Integer = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
            Dim TaxID As Integer = SingleInteger("Select Min(ID) From Master_Account Where AccountType=50  AND TAXRATE=0", False)
            Dim ACCDATE As String = Format(DateValue, "yyyy-MM-dd")
            If OVNo = "" Then
                ' New numbers continue the PI- series as the largest numeric part plus 1, so PI-41
                ' leads to PI-42. IsNull makes the first one PI-1.
                OVNo = "PI-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PI-',''))) as ID from Purchase_Header Where VNo Like 'PI-%')T", False)
                ' NetAmount and InvoiceValue both take the LOldGold total. The OLDPURCHASE(SALES)
                ' type is what the lookups in this file search by.
                Cmd_Execute(" INSERT INTO PURCHASE_Header(VNo,RefVNo,Account,Contra,Term,PureSilver,PureGold,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,Netamount,InvoiceValue,TowardsVNo,Taxable,Company,ESTIMATEVALUE,Salesman,Message,Remarks6,RefDate,Remarks5,Type)VALUES ('" & Replace(OVNo, "'", "''") & "','" & InvText & "'," & Val(TAccount.Tag) & " ,6,'CASH','0','0','STANDARD','" & ACCDATE & "' ,'" & Format(Now, "hh:mm tt") & "' ,'1','" & Items & "','0','" & Replace(MAINFORM.Systemname.Caption, "'", "''") & "','" & Val(MAINFORM.Username.Tag) & "',1," & CashAccount & ",'0','0','" & Val(LOldGold.Text) & "','" & Val(LOldGold.Text) & "','','0','" & Val(MAINFORM.CompanyName.Tag) & "','0',Null,N'','0','" & ACCDATE & "',N'0.00','OLDPURCHASE(SALES)')")
            Else
                ' An existing purchase is updated in place and keeps its VNo.
                Cmd_Execute("UPDATE PURCHASE_Header SET Account='" & Val(TAccount.Tag) & "',Date='" & ACCDATE & "',BillTime='" & Format(Now, "hh:mm tt") & "',TotalItems='" & Items & "',NetAmount='" & Val(LOldGold.Text) & "',Invoicevalue='" & Val(LOldGold.Text) & "',RefDate='" & ACCDATE & "' Where VNo='" & Replace(OVNo, "'", "''") & "'")
            End If
            ' PID is the header's Id, written into IDV on every body row.
            Dim PID As Integer = SingleInteger("Select Id from Purchase_header where vno='" & Replace(OVNo, "'", "''") & "'", False)
            ' All body rows are deleted and rewritten from the grid, so rows removed on screen
            ' disappear from the purchase too.
            Cmd_Execute("Delete from PURCHASE_Body Where VNo='" & Replace(OVNo, "'", "''") & "' ")
            For I As Integer = 0 To O_DGV.Rows.Count - 1
                If O_DGV.Rows(I).IsNewRow Then Continue For
                Dim Weight As Decimal = Val(O_DGV.Rows(I).Cells(OWeight.Name).Value)
                ' Net weight is weight minus waste, so PurityLessWeight ends up equal to the
                ' waste. For example, 10 - 0.5 gives 9.5 net and 0.5 less.
                Dim NetWt As Decimal = Weight - Val(O_DGV.Rows(I).Cells(OWaste.Name).Value)
                Dim Purity As Decimal = Val(O_DGV.Rows(I).Cells(OPurity.Name).Value)
                ' A blank or zero purity is taken as 100 percent, the same as in OldGold_Total.
                If Purity = 0 Then Purity = 100
                ' Pure weight is net weight times purity over 100. For example, 9.5 x 91.6 / 100 =
                ' 8.702.
                Cmd_Execute("Insert Into PURCHASE_Body(IDV,VNo,SVNo,ProductType,Product,Quantity,Weight,WastagesRate,PurityLessWeight,NetWeight,Touch,PureWeight,PurchaseRate,Round,Tax,NetAmount,Company,Username)Values('" & PID & "','" & Replace(OVNo, "'", "''") & "','" & InvText & "','" & Replace(CStr(O_DGV.Rows(I).Cells(OType.Name).Value & ""), "'", "''") & "','" & Val(O_DGV.Rows(I).Cells(OProduct.Name).Tag) & "','1','" & Weight & "','" & Val(O_DGV.Rows(I).Cells(OWaste.Name).Value) & "','" & Math.Round(Weight - NetWt, 3) & "','" & Math.Round(NetWt, 3) & "','" & Purity & "','" & Math.Round(NetWt * Purity / 100, 3) & "','" & Val(O_DGV.Rows(I).Cells(ORate.Name).Value) & "','" & Val(O_DGV.Rows(I).Cells(ORound.Name).Value) & "','" & TaxID & "','" & Val(O_DGV.Rows(I).Cells(OAmount.Name).Value) & "','" & Val(MAINFORM.CompanyName.Tag) & "' ,'" & Val(MAINFORM.Username.Tag) & "')")
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the old items booked with this bill into O_DGV.
    ''' </summary>
    Sub Load_OldGold()
        Try
            ' The grid is cleared first, so an invoice with no linked purchase shows an empty
            ' old-items grid.
            O_DGV.Rows.Clear()
            Dim OVNo As String = SingleString("Select VNo from Purchase_Header Where RefVNo='" & Replace(TInvoice.Text, "'", "''") & "' And Type='OLDPURCHASE(SALES)'")
            If OVNo = "" Then Exit Sub
            ' IsNull turns missing values into 0, so every numeric cell is filled with a number.
            Dim dt As DataTable = Get_Datatable("Select Product,(Select Name from Master_Product Where ID=s.product) as Name,ProductType,Convert(decimal(15,3),IsNull(Weight,0)) as Weight,IsNull(WastagesRate,0) as WastagesRate,IsNull(Touch,0) as Touch,Convert(Decimal(15,2),IsNull(PurchaseRate,0)) as PurchaseRate,IsNull(Round,0) as Round,Convert(Decimal(15,2),IsNull(NetAmount,0)) as Netamount from Purchase_Body s where vno='" & Replace(OVNo, "'", "''") & "'")
            For I As Integer = 0 To dt.Rows.Count - 1
                Dim R As Integer = O_DGV.Rows.Add()
                O_DGV.Rows(R).Cells(OProduct.Name).Value = dt.Rows(I)("Name")
                ' The product ID goes in the cell Tag, which is where Save_Oldgold reads it from.
                O_DGV.Rows(R).Cells(OProduct.Name).Tag = dt.Rows(I)("Product")
                O_DGV.Rows(R).Cells(OType.Name).Value = dt.Rows(I)("ProductType")
                O_DGV.Rows(R).Cells(OWeight.Name).Value = dt.Rows(I)("Weight")
                O_DGV.Rows(R).Cells(OWaste.Name).Value = dt.Rows(I)("WastagesRate")
                O_DGV.Rows(R).Cells(OPurity.Name).Value = dt.Rows(I)("Touch")
                O_DGV.Rows(R).Cells(ORate.Name).Value = dt.Rows(I)("PurchaseRate")
                O_DGV.Rows(R).Cells(ORound.Name).Value = dt.Rows(I)("Round")
                O_DGV.Rows(R).Cells(OAmount.Name).Value = dt.Rows(I)("Netamount")
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Old item amount = (weight - waste) x purity % x rate - round, to whole rupees. The total goes
    ''' to LOldGold.
    ''' </summary>
    Sub OldGold_Total()
        Dim Amt As Decimal = 0
        Try
            For I As Integer = 0 To O_DGV.Rows.Count - 1
                If O_DGV.Rows(I).IsNewRow Then Continue For
                Dim Purity As Decimal = Val(O_DGV.Rows(I).Cells(OPurity.Name).Value)
                If Purity = 0 Then Purity = 100
                Dim NetWt As Decimal = Val(O_DGV.Rows(I).Cells(OWeight.Name).Value) - Val(O_DGV.Rows(I).Cells(OWaste.Name).Value)
                ' Amount is net weight times purity times rate, minus round, rounded to whole
                ' units. For example, 10 weight, 0.5 waste, 91.6 purity, rate 6000 and round 20
                ' give 9.5 x 0.916 x 6000 - 20 = 52192.
                O_DGV.Rows(I).Cells(OAmount.Name).Value = Math.Round(NetWt * Purity / 100 * Val(O_DGV.Rows(I).Cells(ORate.Name).Value) - Val(O_DGV.Rows(I).Cells(ORound.Name).Value), 0)
                Amt += Val(O_DGV.Rows(I).Cells(OAmount.Name).Value)
            Next
        Catch ex As Exception
        End Try
        ' LOldGold is the amount Summations deducts and the total Save_Oldgold stores.
        LOldGold.Text = Math.Round(Amt, 2)
    End Sub

    Private Sub O_DGV_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles O_DGV.CellEndEdit
        ' stop_batchfocus is set True on every old-item edit. Escape in O_DGV_KeyDown sets it back
        ' to False.
        stop_batchfocus = True
        Try
            Dim ColName As String = O_DGV.Columns(e.ColumnIndex).Name
            ' Ending an edit in the product cell opens the search dialog. Cancel leaves the cell
            ' as typed and its Tag unchanged.
            If ColName = OProduct.Name Then
                Using SearchDlg As New frmSEARCHDIALOG()
                    SearchDlg.Tag = "OPRODUCT"
                    If SearchDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        O_DGV.Rows(e.RowIndex).Cells(OProduct.Name).Value = SearchDlg.SEARCHTXT.Text
                        O_DGV.Rows(e.RowIndex).Cells(OProduct.Name).Tag = Val(SearchDlg.SEARCHTXT.Tag)
                        O_DGV.Rows(e.RowIndex).Cells(OType.Name).Value = SingleString("Select Type from Master_Product Where ID='" & Val(SearchDlg.SEARCHTXT.Tag) & "'")
                        ' The day's metal rate for the product type is the default rate.
                        If Val(O_DGV.Rows(e.RowIndex).Cells(ORate.Name).Value) = 0 Then
                            ' Only a zero or blank rate is filled. The rate comes from the
                            ' General_Settings row whose description appears inside the product
                            ' type.
                            O_DGV.Rows(e.RowIndex).Cells(ORate.Name).Value = SingleDecimal("select Value1 from General_Settings where '" & Replace(CStr(O_DGV.Rows(e.RowIndex).Cells(OType.Name).Value & ""), "'", "''") & "' Like '%'+description+'%'")
                        End If
                    End If
                End Using
            ElseIf ColName = OAmount.Name Then
                ' A typed amount gives back the rate per gram of pure weight.
                Dim Purity As Decimal = Val(O_DGV.Rows(e.RowIndex).Cells(OPurity.Name).Value)
                If Purity = 0 Then Purity = 100
                Dim PureWt As Decimal = (Val(O_DGV.Rows(e.RowIndex).Cells(OWeight.Name).Value) - Val(O_DGV.Rows(e.RowIndex).Cells(OWaste.Name).Value)) * Purity / 100
                ' This is the OldGold_Total formula run backwards. For example, an amount of 52192
                ' plus a round of 20 over 8.702 pure weight gives a rate of 6000. A zero pure
                ' weight leaves the rate as it was.
                If PureWt <> 0 Then
                    O_DGV.Rows(e.RowIndex).Cells(ORate.Name).Value = Math.Round((Val(O_DGV.Rows(e.RowIndex).Cells(OAmount.Name).Value) + Val(O_DGV.Rows(e.RowIndex).Cells(ORound.Name).Value)) / PureWt, 2)
                End If
            End If
        Catch ex As Exception
        End Try
        ' The amount is recomputed from the rate after every edit, so a typed amount is replaced
        ' by the rounded result of its derived rate.
        OldGold_Total()
        Summations("")
    End Sub

    Private Sub O_DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles O_DGV.KeyDown
        If e.KeyCode = Keys.Delete Then
            Try
                ' With no current row, or on the new-entry row, the method exits without marking
                ' the key handled.
                If O_DGV.CurrentRow Is Nothing OrElse O_DGV.CurrentRow.IsNewRow Then Exit Sub
                If MsgBox("""DELETE"" " & O_DGV.CurrentRow.Cells(OProduct.Name).Value & "?", MsgBoxStyle.YesNo, "DELETE") = MsgBoxResult.Yes Then
                    O_DGV.Rows.RemoveAt(O_DGV.CurrentRow.Index)
                    OldGold_Total()
                    Summations("")
                End If
                ' The key is marked handled whether or not Yes was chosen, so the grid never acts
                ' on Delete itself.
                e.Handled = True
            Catch ex As Exception
            End Try
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape clears stop_batchfocus and hands focus back to the batch box.
            stop_batchfocus = False
            TBatchNo.Focus()
        End If
    End Sub
#End Region

#Region "Controls"
    ''' <summary>
    ''' F9 / click: a value ending with % sets the cash discount as a percent of the net, any other
    ''' value as an amount.
    ''' </summary>
    Private Sub LDiscount_II_Click(sender As Object, e As EventArgs) Handles LDiscount_II.Click, Label4.Click
        Try
            Dim Current As String = LDiscount_II.Text
            ' In percent mode with a nonzero percent, the prompt shows the percent, such as "2%".
            ' Otherwise it shows the current amount.
            If LDiscount_II.AccessibleName = "%" And Val(LDiscount_II.Tag) <> 0 Then Current = Val(LDiscount_II.Tag) & "%"
            Dim a As String = InputBox("Enter Cash Discount (amount, or percent with %)", "Cash Discount", Current)
            ' InputBox returns an empty string on Cancel, so both Cancel and blank input leave the
            ' discount unchanged.
            If a = "" Then Exit Sub
            If a.Trim.EndsWith("%") Then
                LDiscount_II.AccessibleName = "%"
                ' "2.5%" stores 2.5 in the Tag, and Summations derives the amount from the net.
                LDiscount_II.Tag = Val(a.Trim.TrimEnd("%"c))
            Else
                LDiscount_II.AccessibleName = ""
                ' Val turns non-numeric input into 0, which clears the discount.
                LDiscount_II.Text = Val(a)
            End If
            Summations("")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a metal rate opens the rate editor and reloads the five rates after OK.
    ''' </summary>
    Private Sub Rates_Click(sender As Object, e As EventArgs) Handles LGold.Click, LSilver.Click, LDiamond.Click, LPlatinum.Click, LBronze.Click
        Using f As New frmGOLD_Update
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The rates are reread only after OK, so Cancel leaves all five labels as they
                ' were.
                LGold.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Gold'")
                LSilver.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Silver'")
                LDiamond.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Diamond'")
                LPlatinum.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Platinum'")
                LBronze.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Bronze'")
            End If
        End Using
    End Sub

    Private Sub GridAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GridAdjustToolStripMenuItem.Click
        Dim R = New Rep_Gridadjust
        R.Tag = "grid"
        R.GridName.Text = "JL_" & Salestype.Text
        If R.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Template runs only when the adjust dialog returns OK.
            Template()
        End If
    End Sub

    Private Sub BTNFill_Click(sender As System.Object, e As System.EventArgs) Handles BTNFill.Click
        PGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Private Sub PGrid_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        Try
            For J As Integer = 0 To PGrid.RowCount - 1
                ' Every row header is renumbered from 1 on each add, so the numbers stay
                ' continuous.
                PGrid.Rows(J).HeaderCell.Value = Val(J + 1).ToString()
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PGrid_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        ' Totals are rebuilt and the headers renumbered, so removing row 2 of 4 leaves rows
        ' numbered 1 to 3.
        Summations("")
        For I As Integer = 0 To PGrid.Rows.Count - 1
            PGrid.Rows(I).HeaderCell.Value = (I + 1).ToString
        Next
    End Sub
#End Region

End Class
