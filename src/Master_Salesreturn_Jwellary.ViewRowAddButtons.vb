Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors

Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

#Region " --------View and LastBill ------- Modified"

    ''' <summary>
    ''' Loads a stored voucher into the grid. It clears the rows, reads joined header and body rows
    ''' for VNo from the tables TableName &amp; "_Header" and TableName &amp; "_Body", and takes
    ''' payment and discount state from the first row. It then fills each grid row, turning product,
    ''' batch, tax and unit IDs into names with lookups. Finally, Summations rebuilds the footer
    ''' from the filled cells.
    ''' </summary>
    Public Sub VIEWRowAdd(TableName As String, VNo As String, Optional ByVal OrderNo As String = "")
        Try
            PGrid.Rows.Clear()
            Dim OrderItem As String = ""
            ' A non-empty OrderNo limits body rows to IDs listed in Orderreport under the same VNo
            ' value.
            If Not OrderNo = "" Then
                OrderItem = " And SB.ID In (Select ID From Orderreport Where VNo='" & VNo & "')"
            End If

            ' For the HOLD table this replaces any order filter, so both header and body rows must
            ' belong to the current user's numeric ID taken from MAINFORM.Username.Tag.
            If TableName = "HOLD" Then
                OrderItem = " And SH.Username='" & Val(MAINFORM.Username.Tag) & "' and Sb.Username='" & Val(MAINFORM.Username.Tag) & "' "
            End If

            ' The Where on SH.VNo drops any body row the right join leaves without a header. The
            ' IsNull defaults give 0 or '' so the later Val and CDec calls get values. Weight,
            ' wastages, making charge and Chequedate have no default and may come back as DBNull.
            ' Ordering by sb.ID sets the grid row order.
            DT = Get_Datatable("Select Sh.ID as VNoID,IsNull(TERM,'Cash') as TERM,IsNull(SB.Description,'') as Description,Chequedate,IsNull(ChequeNo,'') as ChequeNo,IsNull(Cheque,0) as Cheque,IsNull(UPI,0) as UPI,IsNull(UPIService,'') as UPIService,IsNull(CardType,'') as CardType,IsNull(Card,0) as Card,IsNull(Credit,0) as Credit,IsNull(CashAccount,0) as CashAccount,IsNull(CashReceipt,0) as CashReceipt,IsNull(CashRefund,0) as CashRefund,IsNull(Voucher,0) as Voucher,IsNull(SB.Netweight,0) as Netweight,IsNull(SB.Taxable,0) as BTaxable,IsNull(SH.Taxable,0) as Taxable,SB.Producttype,SB.ID, SB.Wastages,Sb.MakingCharge,SB.WastagesRate,SB.Product ,sb.inclrate,sb.weight,sb.Netweight,IsNull(SB.LessStoneWeight,0) as LessStoneWeight,SH.TowardsVNo,SH.Pricelist,SB.Pricelist as BPriceList,IsNull(SB.Gross,0) As Gross,SB.Package,SB.BatchNo as BatchID,(Select BatchNo From Master_BatchList Where ID=SB.BatchNo) as BatchNo,IsNull((Select HUID From Master_BatchList Where ID=SB.BatchNo),'') as HUID,IsNull(SB.DiscountRate,0) As DiscountRate,IsNull(SB.DiscountAmount,0)  As DiscountAmount,IsNull(SB.PurchaseRate,0)  As PurchaseRate,IsNull(SB.MRPRate,0)  As  MRPRate,IsNull(SB.SalesRate,0)  As SalesRate,IsNull(SB.Quantity,0)  As Quantity,SB.Unit,(Select Name From Master_Product Where ID=SB.FreeProduct) As FreeProductName,IsNull((Select Name From Master_Size Where ID=(Select Min(Size) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BSize,IsNull((Select Name From Master_Pattern Where ID=(Select Min(Pattern) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BPattern,IsNull((Select Name From Master_Style Where ID=(Select Min(Style) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=(Select Min(Color) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BColor,(Select Name From Master_Account Where ID=SB.Salesman) As SalesmanName,SB.FreeProduct,SB.Salesman,IsNull(SB.FreeProductQty,0)  As FreeProductQty ,SB.TAX,IsNull(SB.TAXAmount,0)  As TAXAmount,IsNull(SB.NetAmount,0) As NetAmount,SH.Account,SH.Salesman ,SH.Date,IsNull(sh.UserName,0) as UserName,SH.Discount1,SH.Netamount as TNetamount   From " & TableName & "_Header SH Right Join " & TableName & "_Body SB On SH.VNo =SB.VNo Where SH.VNo='" & VNo & "' " & OrderItem & " Order By sb.ID")
            ' With no rows, VIEWDATA is set and the method returns with the grid already empty,
            ' skipping the footer and account refresh below.
            If DT.Rows.Count = 0 Then VIEWDATA = True : Exit Sub


            For I = 0 To DT.Rows.Count - 1
                PGrid.Rows.Add()
                ' Header columns repeat on every joined row, so only the first row sets date,
                ' account and payment fields.
                If I = 0 Then

                    DateValue = CDate(DT.Rows(I)("Date"))
                    TDate.Text = Format(DateValue, "dddd, dd,MMMM,yyyy")
                    TAccount.Tag = DT.Rows(I)("Account")
                    TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(I)("Account") & "'")

                    ' These amounts are summed into LTender by Summations. Because one Try covers
                    ' the block, an exception on any assignment leaves the later fields with their
                    ' previous values.
                    Try
                        UPI = Val(DT.Rows(I)("UPI"))
                        VNoID = Val(DT.Rows(I)("VNoID"))
                        CashReceipt = Val(DT.Rows(I)("CashReceipt"))
                        Cheque = Val(DT.Rows(I)("Cheque"))
                        Credit = Val(DT.Rows(I)("Credit"))
                        Card = Val(DT.Rows(I)("Card"))

                        Voucher = Val(DT.Rows(I)("Voucher"))
                        If Not IsDBNull(DT.Rows(I)("ChequeDate")) Then
                            ChequeDate = Format(DT.Rows(I)("ChequeDate"), "yyyy-MM-dd")
                        End If
                        ChequeNo = DT.Rows(I)("ChequeNo")
                        CardTYpe = DT.Rows(I)("CardTYpe")
                        UPIService = DT.Rows(I)("UPIService")
                        Term = DT.Rows(I)("Term")
                        ' This stored refund is only shown briefly, because Summations("View") at
                        ' the end recomputes LRefund from tender and invoice value.
                        LRefund.Text = DT.Rows(I)("CashRefund")
                    Catch ex As Exception

                    End Try


                    ' The saved bill discount becomes a percent of the header net amount. Example:
                    ' net 51500 with discount 515 gives a Tag of 1. If the net is zero, the
                    ' conversion throws and the Tag keeps its earlier value.
                    Try
                        Dim TotalNetamount As Decimal = Val(DT.Rows(I)("TNetamount"))
                        Dim TotalDiscount As Decimal = Val(DT.Rows(I)("Discount1"))
                        Dim Disper As Decimal = (100 * TotalDiscount) / Val(TotalNetamount)
                        LDiscount_II.Tag = Disper
                    Catch ex As Exception

                    End Try

                End If
                Try
                    ' This header-level Taxable is replaced a few lines later by the body row's
                    ' own BTaxable.
                    PGrid.Rows(I).Cells(Taxable.Name).Value = Val(DT.Rows(I)("Taxable"))
                Catch ex As Exception

                End Try
                ' The row Tag holds the product's Batch setting. Zero makes the balance quantity
                ' come from the product, anything else from the batch list.
                PGrid.Rows(I).Tag = SingleInteger("Select Batch From Master_Product Where ID='" & DT.Rows(I)("Product") & "'", False)

                ' This product price type is provisional. The price list saved on the body row
                ' overwrites the same column later, and RowSummations uses that value to choose
                ' weight or quantity pricing.
                PGrid.Rows(I).Cells("PRICELIST").Value = SingleString("Select Pricetype From Master_Product Where ID='" & DT.Rows(I)("Product") & "'")

                PGrid.Rows(I).Cells("BatchNO").Value = DT.Rows(I)("BatchNO")
                PGrid.Rows(I).Cells("BatchNO").Tag = DT.Rows(I)("BatchID")
                PGrid.Rows(I).Cells("Product").Tag = DT.Rows(I)("PRODUCT")

                ' For rows with a batch, the company found here is replaced by the batch's company
                ' in the block further down.
                Try
                    PGrid.Rows(I).Cells("Company").Tag = SingleString("Select Company From Master_Product where ID='" & DT.Rows(I)("Product") & "'")
                    PGrid.Rows(I).Cells("Company").Value = SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(I).Cells("Company").Tag) & "'")
                Catch ex As Exception

                End Try
                PGrid.Rows(I).Cells("Location").Value = SingleString("SELECT NAME FROM Master_Location WHERE ID IN ( SELECT Location FROM Master_Product WHERE ID='" & DT.Rows(I)("Product") & "')")
                PGrid.Rows(I).Cells("Product").Value = SingleString("Select Name From Master_Product  Where ID='" & DT.Rows(I)("Product") & "'")

                If PGrid.Rows(I).Tag = 0 Then

                    PGrid.Rows(I).Cells("BALANCEQTY").Value = SingleDouble("Select Quantity From Master_Product Where ID='" & DT.Rows(I)("Product") & "'")
                Else
                    PGrid.Rows(I).Cells("BALANCEQTY").Value = SingleDouble("Select Quantity From Master_Batchlist Where ID='" & DT.Rows(I)("BatchID") & "'")
                End If
                ' The query defaults these columns with IsNull, so CDec gets a number. The value
                ' is rounded to four places and stored through Val as a Double.
                PGrid.Rows(I).Cells("DiscountRate").Value = Val(Math.Round(CDec(DT.Rows(I)("DiscountRate")), 4))
                PGrid.Rows(I).Cells("DiscountAmount").Value = Val(Math.Round(CDec(DT.Rows(I)("DiscountAmount")), 4))
                PGrid.Rows(I).Cells(Description.Name).Value = (DT.Rows(I)(Description.Name))
                PGrid.Rows(I).Cells("PurchaseRate").Value = Val(Math.Round(CDec(DT.Rows(I)("PurchaseRate")), 4))
                PGrid.Rows(I).Cells("MRPRate").Value = Val(Math.Round(CDec(DT.Rows(I)("MRPRate")), 4))
                PGrid.Rows(I).Cells("SalesRate").Value = Val(Math.Round(CDec(DT.Rows(I)("SalesRate")), 4))
                ' The Tax cell's Tag holds the tax account ID and its Value that account's name.
                ' TAXAmount's Tag gets the account's TaxRate, which RowSummations reads as the
                ' percent.
                PGrid.Rows(I).Cells("Tax").Tag = Val(Math.Round(CDec(DT.Rows(I)("Tax")), 4))
                PGrid.Rows(I).Cells(LessStoneWeight.Name).Value = Val(Math.Round(CDec(DT.Rows(I)(LessStoneWeight.Name)), 4))
                PGrid.Rows(I).Cells(NetWeight.Name).Value = Val(Math.Round(CDec(DT.Rows(I)("Netweight")), 4))
                PGrid.Rows(I).Cells("Tax").Value = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(I)("Tax") & "'")
                PGrid.Rows(I).Cells("Gross").Value = Val(Math.Round(CDec(DT.Rows(I)("Gross")), 4))
                PGrid.Rows(I).Cells("TaxAmount").Value = Val(Math.Round(CDec(DT.Rows(I)("TaxAmount")), 4))
                PGrid.Rows(I).Cells("Taxable").Value = Val(Math.Round(CDec(DT.Rows(I)("BTaxable")), 4))
                PGrid.Rows(I).Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & DT.Rows(I)("Tax") & "'")
                PGrid.Rows(I).Cells("Quantity").Value = Val(Math.Round(CDec(DT.Rows(I)("Quantity")), 4))
                PGrid.Rows(I).Cells("Pricelist").Value = DT.Rows(I)("BPricelist")
                PGrid.Rows(I).Cells("Producttype").Value = DT.Rows(I)("Producttype")
                PGrid.Rows(I).Cells("Unit").Tag = DT.Rows(I)("Unit")
                PGrid.Rows(I).Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & DT.Rows(I)("Unit") & "'")
                PGrid.Rows(I).Cells("Salesman").Value = DT.Rows(I)("SalesmanName")
                PGrid.Rows(I).Cells("Salesman").Tag = DT.Rows(I)("Salesman")
                ' These four values are copied raw and may be DBNull. Summations writes 0 back
                ' into a DBNull weight before summing it.
                PGrid.Rows(I).Cells("weight").Value = DT.Rows(I)("weight")
                PGrid.Rows(I).Cells(HUID.Name).Value = DT.Rows(I)(HUID.Name)
                PGrid.Rows(I).Cells(Wastages.Name).Value = DT.Rows(I)("wastages")
                PGrid.Rows(I).Cells(WastagesRate.Name).Value = DT.Rows(I)("wastagesrate")
                PGrid.Rows(I).Cells(MakingCharge.Name).Value = DT.Rows(I)("makingcharge")
                PGrid.Rows(I).Cells("NetAmount").Value = Val(Math.Round(CDec(DT.Rows(I)("NetAmount")), 4))
                ' Batch attributes are set only for rows with a batch ID. One failing lookup skips
                ' the remaining batch cells for that row.
                Try
                    If Not IsDBNull(DT.Rows(I)("BatchID")) Then
                        PGrid.Rows(I).Cells("BSize").Value = DT.Rows(I)("BSize")
                        PGrid.Rows(I).Cells("Company").Tag = SingleString("Select Companyname From Master_BatchList where ID='" & DT.Rows(I)("BatchID") & "'")
                        PGrid.Rows(I).Cells("Company").Value = SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(I).Cells("Company").Tag) & "'")
                        PGrid.Rows(I).Cells("BColor").Value = DT.Rows(I)("BColor")
                        PGrid.Rows(I).Cells("BStyle").Value = DT.Rows(I)("BStyle")
                        PGrid.Rows(I).Cells("BPattern").Value = DT.Rows(I)("BPattern")
                    End If
                Catch ex As Exception

                End Try


                ' For sales order and delivery note sources, RowSummations recomputes each row's
                ' derived cells from the loaded rates, replacing the stored Gross, Taxable, tax
                ' and net values. The footer is refreshed after every row.
                If TableName.ToLower.Contains("salesorder") = True Or TableName.ToLower.Contains("deliverynote") = True Then
                    RowSummations(I, "")
                    Summations("")
                End If
            Next
        Catch ex As Exception
            ' On any unexpected failure, a partly filled grid is discarded and the method returns
            ' before the footer and account refresh.
            MsgBox(ex.Message)
            PGrid.Rows.Clear()
            Exit Sub
        Finally

        End Try
        ' Runs after every row is in place, so the footer totals cover the whole voucher. In "%"
        ' mode the discount amount comes from the Tag set from the first row.
        Summations("View")
        Accountinfor()
        TBatchNo.Text = "" : TQuantity.Text = ""
    End Sub


    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        ' Printing goes through the save path, with "PRINT" passed as the extra argument.
        BTNSave_Click(sender, e, "PRINT")
    End Sub


    Private Sub DELETEStripButton1_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        If BTNDELETE.Visible = False Then Exit Sub

        Dim SalesBill As Boolean = False
        ' VNoID, set while viewing, links this return to any sales bill that adjusted it through
        ' ReturnVNO, and a match blocks deletion.
        Dim SalesAdjVno As String = SingleString("Select VNo From Sales_header Where ReturnVNO='" & VNoID & "'")
        If Not SalesAdjVno = "" Then
            MsgBox("This Bill adjusted in Sales bill (" & SalesAdjVno & ") Can't Delete")
            Exit Sub
        End If

        Dim MS As New PASSWORDFORM
        Try
            If MS.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Any ADMIN or MANAGER password unlocks the delete. Single quotes are doubled so
                ' the typed text stays inside the SQL string literal.
                If Not 0 = SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & MS.TextBox1.Text.Replace("'", "''") & "'", False) Then
                    If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", vbYesNo) = vbYes Then
                        ' Net charges and body rows are removed before the header, all keyed by
                        ' the invoice number in TInvoice.
                        SalesBill = Cmd_Execute("Delete From " & "Netcharges_Body" & " Where VNo='" & TInvoice.Text.Replace("'", "''") & "'")
                        SalesBill = Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & TInvoice.Text.Replace("'", "''") & "'")
                        SalesBill = Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & TInvoice.Text.Replace("'", "''") & "'")


                        MsgBox("Deleted Successfully")
                        Action = "delete"
                        ' After deletion an SMS notice goes out with action "delete", and the form
                        ' is reset for a new entry.
                        Send_sms(Salestype.Text, Action, TInvoice.Text)
                        BTNNew_Click(sender, e)
                    End If
                Else
                    ' A wrong password also resets the form, so the viewed voucher is no longer
                    ' shown.
                    MsgBox("Wrong Password! Can't Delete It")
                    BTNNew_Click(sender, e)
                    Exit Sub
                End If

            End If
        Finally
            ' The password dialog is disposed on every path, including when the delete itself
            ' throws.
            If Not MS Is Nothing Then
                MS.Dispose()
            End If
        End Try
    End Sub
    Private Sub BTNReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReprint.Click
        ' Reprint needs an existing header for the invoice number, and that check runs before the
        ' button-visibility check.
        If SingleInteger("Select count(*) from " & TABLE & "_Header where vno='" & TInvoice.Text & "'", False) = 0 Then MsgBox("Bill No Not Available For Reprint?") : Exit Sub
        If Not BTNReprint.Visible = True Then Exit Sub
        Set_PrintInfo(Salestype.Text, TInvoice.Text, True, "")
    End Sub

    Public Sub LastBill()


    End Sub
    Private Sub BTN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click
        ' Refresh reruns the form's Load handler with the same sender and arguments.
        Call Master_Salesreturn_Jwellary_Load(sender, e)
    End Sub

    Private Sub TDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDate.Click

        ' Admins can always change the date. Other users are blocked only when the general option
        ' is 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1.Item("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Exit Sub
        End If

        Using DATE_ As New DATESEARCH
            If DATE_.ShowDialog = Windows.Forms.DialogResult.OK Then
                TDate.Text = Format(DATE_.MCalender.SelectionStart.Date, "dddd,  dd , MMMM,  yyyy")
                ' The label text is for display only, and DateValue keeps the chosen date itself.
                DateValue = DATE_.MCalender.SelectionStart.Date
            End If
        End Using

    End Sub

#End Region

    Private Sub BTNFill_Click(sender As System.Object, e As System.EventArgs) Handles BTNFill.Click
        ' Columns then stretch to fill the grid width instead of sizing to their content.
        PGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Each add renumbers every row header from 1, so numbers stay in sequence wherever rows are
    ''' inserted. Any failure leaves the earlier numbers as they are.
    ''' </summary>
    Private Sub PGrid_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        Try
            For J As Integer = 0 To PGrid.RowCount - 1
                PGrid.Rows(J).HeaderCell.Value = Val(J + 1).ToString()
            Next
        Catch ex As Exception
        End Try
    End Sub



End Class
