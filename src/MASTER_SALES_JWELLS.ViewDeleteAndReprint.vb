Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.ComponentModel
Imports DevExpress.XtraReports.Parameters
Imports Newtonsoft.Json

Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The voucher's lines are loaded from TableName_Header and _Body into PGrid, and then the
    ''' totals, account details, cash balance, old items and chit are filled in that order.
    ''' </summary>
    Public Sub VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "")
        Try
            ' The grid is cleared first, so a voucher that is not found leaves it empty.
            PGrid.Rows.Clear()
            Dim Str As String = ""

            ' A non-empty OrderNo limits the lines to body IDs listed in Orderreport for this VNo.
            If OrderNo <> "" Then Str = " And SB.ID In (Select ID From Orderreport Where VNo='" & Replace(VNo, "'", "''") & "')"

            ' For HOLD only the current user's lines are loaded. Str is reassigned here, so this
            ' replaces any OrderNo filter.
            If TableName = "HOLD" Then Str = " And SH.Username='" & Val(MAINFORM.Username.Tag) & "' and Sb.Username='" & Val(MAINFORM.Username.Tag) & "' "

            ' Order By sb.ID keeps the lines in the order they were saved.
            DT = Get_Datatable("Select Isnull(BankReceipt,0) as Card,Isnull(Voucher,0) as Voucher,IsNull(SB.Taxable,0) as BTaxable,IsNull(SH.Taxable,0) as Taxable,SB.Producttype,SB.ID, SB.Wastages,Sb.MakingCharge,SB.WastagesRate,SB.Product ,sb.inclrate,sb.weight,SH.TowardsVNo,SH.Pricelist,SB.Pricelist as BPriceList,IsNull(SB.Gross,0) As Gross,SB.Package,SB.BatchNo as BatchID,(Select BatchNo From Master_BatchList Where ID=SB.BatchNo) as BatchNo,IsNull(SB.DiscountRate,0) As DiscountRate,IsNull(SB.DiscountAmount,0)  As DiscountAmount,IsNull(SB.PurchaseRate,0)  As PurchaseRate,IsNull(SB.MRPRate,0)  As  MRPRate,IsNull(SB.SalesRate,0)  As SalesRate,IsNull(SB.Quantity,0)  As Quantity,SB.Unit,(Select Name From Master_Product Where ID=SB.FreeProduct) As FreeProductName,IsNull((Select Name From Master_Size Where ID=(Select Min(Size) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BSize,IsNull((Select Name From Master_Pattern Where ID=(Select Min(Pattern) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BPattern,IsNull((Select Name From Master_Style Where ID=(Select Min(Style) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=(Select Min(Color) From Master_BatchList  Where SB.BatchNo =ID)),'') AS BColor,(Select Name From Master_Account Where ID=SB.Salesman) As SalesmanName,SB.FreeProduct,SB.Salesman,IsNull(SB.FreeProductQty,0)  As FreeProductQty ,SB.TAX,IsNull(SB.TAXAmount,0)  As TAXAmount,IsNull(SB.NetAmount,0) As NetAmount,SH.Account,SH.Salesman,SH.Doctor,SH.Patient ,SH.Date,IsNull(sh.UserName,0) as UserName,SH.Discount1,SH.Netamount as TNetamount,IsNull(SH.CashReceipt,0) as CashReceived  From " & TableName & "_Header SH Right Join " & TableName & "_Body SB On SH.VNo =SB.VNo Where SH.VNo='" & Replace(VNo, "'", "''") & "' " & Str & " Order By sb.ID")

            ' With no rows, VIEWDATA is set True and the method exits before any totals or account
            ' details are loaded.
            If DT.Rows.Count = 0 Then
                VIEWDATA = True
                Exit Sub
            End If
            Dim Dis1, NETAMT As Decimal
            For I As Integer = 0 To DT.Rows.Count - 1
                PGrid.Rows.Add()
                ' Header values repeat on every row, so they are read from the first row only.
                If I = 0 Then
                    DateValue = DT.Rows(I)("Date")
                    TDate.Text = Format(DateValue, "dddd, dd,MMMM,yyyy")
                    TAccount.Tag = DT.Rows(I)("Account")
                    ' Old-item and chit amounts come from the Netcharges and ChitCash columns of
                    ' the header.
                    LOldGold.Text = SingleDouble("Select IsNull(Netcharges,0) From  " & TABLE & "_Header Where VNO='" & Replace(TInvoice.Text, "'", "''") & "'")
                    ChitLBL.Text = SingleDouble("Select IsNull(ChitCash,0) From  " & TABLE & "_Header Where VNO='" & Replace(TInvoice.Text, "'", "''") & "'")

                    TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(I)("Account") & "'")
                    Dim Acctype As Integer = SingleInteger("Select accounttype From Master_Account Where ID='" & DT.Rows(I)("Account") & "'", False)
                    ' Accounts of AccountType 1 take the header's cash received; all others read
                    ' CashReceipt from Sales_Header.
                    If Acctype = 1 Then
                        TCashreceipt.Text = Val(DT.Rows(I)("CashReceived"))
                    Else
                        TCashreceipt.Text = Val(SingleDecimal("Select CashReceipt From Sales_Header Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'"))
                    End If
                    ' The Tag "old" marks the cash receipt as loaded from a saved voucher.
                    TCashreceipt.Tag = "old"

                    Try
                        LCard.Text = Val(DT.Rows(I)("Card"))
                        LVoucher.Text = Val(DT.Rows(I)("Voucher"))
                    Catch ex As Exception

                    End Try

                    ' Held bills always start with no cash received.
                    If TABLE = "HOLD" Then
                        TCashreceipt.Text = 0
                        TCashreceipt.Tag = ""
                    End If

                    Try
                        NETAMT = Val(DT.Rows(I)("TNetamount"))
                        Dis1 = Val(DT.Rows(I)("Discount1"))
                        ' The percent is rebuilt from the saved discount and net. For example, 500
                        ' on 50000 gives 1. A zero net fails the conversion to Decimal and leaves
                        ' the Tag as it was.
                        Dim X As Decimal = (100 * Dis1) / Val(NETAMT)
                        LDiscount_II.Tag = X
                    Catch ex As Exception

                    End Try

                End If
                Try
                    ' The cell is first filled from the header's Taxable, then overwritten below
                    ' by the line's own BTaxable.
                    PGrid.Rows(I).Cells(Taxable.Name).Value = Val(DT.Rows(I)("Taxable"))

                Catch ex As Exception
                End Try
                ' The row Tag holds the product's Batch flag. A flag of 0 reads the balance from
                ' Master_Product, and any other value reads it from the batch list.
                PGrid.Rows(I).Tag = SingleInteger("Select Batch From Master_Product Where ID='" & DT.Rows(I)("Product") & "'", False)
                PGrid.Rows(I).Cells("PRICELIST").Value = SingleString("Select Pricetype From Master_Product Where ID='" & DT.Rows(I)("Product") & "'")
                PGrid.Rows(I).Cells("BatchNO").Value = DT.Rows(I)("BatchNO")
                PGrid.Rows(I).Cells("BatchNO").Tag = DT.Rows(I)("BatchID")
                PGrid.Rows(I).Cells("Product").Tag = DT.Rows(I)("PRODUCT")
                Try
                    ' The company is first taken from the product, then replaced below by the
                    ' batch's company when the line has a batch.
                    PGrid.Rows(I).Cells("Company").Tag = SingleString("Select Company From Master_Product where ID='" & DT.Rows(I)("Product") & "'")
                    PGrid.Rows(I).Cells("Company").Value = SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(I).Cells("Company").Tag) & "'")
                Catch

                End Try
                PGrid.Rows(I).Cells("Location").Value = SingleString("SELECT NAME FROM Master_Location WHERE ID IN ( SELECT Location FROM Master_Product WHERE ID='" & DT.Rows(I)("Product") & "')")
                PGrid.Rows(I).Cells("Product").Value = SingleString("Select Name From Master_Product  Where ID='" & DT.Rows(I)("Product") & "'")
                If PGrid.Rows(I).Tag = 0 Then
                    PGrid.Rows(I).Cells("BALANCEQTY").Value = SingleDouble("Select Quantity From Master_Product Where ID='" & DT.Rows(I)("Product") & "'")
                Else
                    PGrid.Rows(I).Cells("BALANCEQTY").Value = SingleDouble("Select Quantity From Master_Batchlist Where ID='" & DT.Rows(I)("BatchID") & "'")

                End If
                PGrid.Rows(I).Cells("DiscountRate").Value = Val(Math.Round(DT.Rows(I)("DiscountRate"), 4))
                PGrid.Rows(I).Cells("DiscountAmount").Value = Val(Math.Round(DT.Rows(I)("DiscountAmount"), 4))
                PGrid.Rows(I).Cells("PurchaseRate").Value = Val(Math.Round(DT.Rows(I)("PurchaseRate"), 4))
                PGrid.Rows(I).Cells("MRPRate").Value = Val(Math.Round(DT.Rows(I)("MRPRate"), 4))
                PGrid.Rows(I).Cells("SalesRate").Value = Val(Math.Round(DT.Rows(I)("SalesRate"), 4))

                ' The Tax cell Tag holds the tax account ID. The TAXAmount Tag gets that account's
                ' rate, which RowSummations reads as the percent.
                PGrid.Rows(I).Cells("Tax").Tag = Val(Math.Round(DT.Rows(I)("Tax"), 4))
                PGrid.Rows(I).Cells("Tax").Value = SingleString("Select Name From Master_Account Where ID='" & DT.Rows(I)("Tax") & "'")
                PGrid.Rows(I).Cells("Gross").Value = Val(Math.Round(DT.Rows(I)("Gross"), 4))
                PGrid.Rows(I).Cells("TaxAmount").Value = Val(Math.Round(DT.Rows(I)("TaxAmount"), 4))
                PGrid.Rows(I).Cells("Taxable").Value = Val(Math.Round(DT.Rows(I)("BTaxable"), 4))
                PGrid.Rows(I).Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & DT.Rows(I)("Tax") & "'")
                PGrid.Rows(I).Cells("Quantity").Value = Val(Math.Round(DT.Rows(I)("Quantity"), 4))

                PGrid.Rows(I).Cells("Pricelist").Value = DT.Rows(I)("BPricelist")
                PGrid.Rows(I).Cells("Producttype").Value = DT.Rows(I)("Producttype")
                PGrid.Rows(I).Cells("Unit").Tag = DT.Rows(I)("Unit")
                PGrid.Rows(I).Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & DT.Rows(I)("Unit") & "'")
                PGrid.Rows(I).Cells("Salesman").Value = DT.Rows(I)("SalesmanName")
                PGrid.Rows(I).Cells("Salesman").Tag = DT.Rows(I)("Salesman")

                ' Weight, wastage and making charge are copied as stored and are not recomputed.
                PGrid.Rows(I).Cells("weight").Value = DT.Rows(I)("weight")
                PGrid.Rows(I).Cells(Wastages.Name).Value = DT.Rows(I)("wastages")
                PGrid.Rows(I).Cells(WastagesRate.Name).Value = DT.Rows(I)("wastagesrate")
                PGrid.Rows(I).Cells(MakingCharge.Name).Value = DT.Rows(I)("makingcharge")
                PGrid.Rows(I).Cells("NetAmount").Value = Val(Math.Round(DT.Rows(I)("NetAmount"), 4))

                Try
                    ' Size, colour, style, pattern, batch company and description are filled only
                    ' for lines that carry a batch ID.
                    If IsDBNull(DT.Rows(I)("BatchID")) = False Then
                        PGrid.Rows(I).Cells("BSize").Value = DT.Rows(I)("BSize")
                        PGrid.Rows(I).Cells("Company").Tag = SingleString("Select Companyname From Master_BatchList where ID='" & DT.Rows(I)("BatchID") & "'")
                        PGrid.Rows(I).Cells("Company").Value = SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(I).Cells("Company").Tag) & "'")
                        PGrid.Rows(I).Cells("BColor").Value = DT.Rows(I)("BColor")
                        PGrid.Rows(I).Cells("BStyle").Value = DT.Rows(I)("BStyle")
                        PGrid.Rows(I).Cells("BPattern").Value = DT.Rows(I)("BPattern")
                        PGrid.Rows(I).Cells(Description.Name).Value = SingleString("Select Description From Master_Product Where ID='" & DT.Rows(I)("Product") & "'")

                    End If
                Catch ex As Exception

                End Try

                'CONDITION FOR SALES ORDER AND DELIVERY NOTE
                If TableName.ToLower.Contains("salesorder") Or TableName.ToLower.Contains("deliverynote") Then
                    ' Only sales order and delivery note tables recompute each line and the totals
                    ' from rates. Other vouchers keep their saved line amounts.
                    RowSummations(I, "")
                    Summations("")
                End If

            Next
        Catch ex As Exception
            ' On any error the grid is emptied, the message is shown and nothing after the loop
            ' runs.
            PGrid.Rows.Clear()
            MsgBox(ex.Message)
            Exit Sub
        Finally

        End Try

        ' The totals are built once from the loaded cells before the account and cash figures are
        ' refreshed.
        Summations("View")
        ADDPOINTS(Val(TAccount.Tag))
        Try
            TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & TAccount.Tag & "'")
            LAcccountinformation.Text = SingleString("Select FullName from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
            LAcccountinformation.Text += SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
            LAcccountinformation.Text += SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")
        Catch ex As Exception

        End Try

        TBatchNo.Text = ""
        TQuantity.Text = ""
        ' The balance or refund is refreshed against the loaded cash receipt.
        TCashreceipt_TextChanged(Nothing, Nothing)

        ' The old items and chit are loaded last, after the totals have been built.
        Load_OldGold()
        Load_Netcharges("Chit")
    End Sub

    Private Sub TCashreceipt_TextChanged(sender As Object, e As EventArgs) Handles TCashreceipt.TextChanged
        Dim X As Decimal
        ' The balance is the collectable amount minus cash received. For example, 44666 - 50000 =
        ' -5334 shows a refund of 5334 and a balance of 0.
        X = Val(LCInvoicevalue.Text) - Val(TCashreceipt.Text)
        LBalance.Text = 0
        LRefund.Text = 0
        If X < 0 Then
            LRefund.Text = Math.Abs(X)
        Else
            LBalance.Text = X
        End If
    End Sub
    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Print is the normal save, with "PRINT" passed so the bill is printed after saving.
        BTNSave_Click(sender, e, "PRINT")

    End Sub

    Private Sub DELETEStripButton1_Click(sender As Object, e As EventArgs) Handles BTNDELETE.Click
        Dim DR As Boolean
        ' BTNSearch_Click makes the button visible once a voucher has been loaded.
        If BTNDELETE.Visible = False Then Exit Sub
        DR = False
        Dim PASWD As New PASSWORDFORM
        Try
            If PASWD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Any ADMIN or MANAGER user whose password matches is accepted.
                If 0 <> SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(PASWD.TextBox1.Text, "'", "''") & "'", False) Then
                    If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        ' The three deletes run in one transaction with XACT_ABORT on, so an error
                        ' rolls back all three. Netcharges lines go first, then the body, then the
                        ' header.
                        DR = Cmd_Execute("SET XACT_ABORT ON; BEGIN TRAN; Delete From Netcharges_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'; " & _
                            "Delete From " & TABLE & "_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'; " & _
                            "Delete From " & TABLE & "_Header Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'; COMMIT TRAN; SET XACT_ABORT OFF;")
                        If DR = False Then
                            MsgBox("Delete Failed! Voucher Not Deleted")
                            Exit Sub
                        End If
                        MsgBox("Deleted Successfully")
                        Action = "delete"
                        ' The SMS is sent with the "delete" action only after a successful delete.
                        General_Class.Send_sms(Salestype.Text, Action, TInvoice.Text)
                        Call BTNNew_Click(sender, e)
                    End If
                Else
                    MsgBox("Wrong Password! Can't Delete It")
                    ' A wrong password also clears the form. The sender here is BTNDELETE, so no
                    ' confirmation is asked.
                    Call BTNNew_Click(sender, e)
                End If
            End If
        Finally
            If PASWD IsNot Nothing Then PASWD.Dispose()
        End Try
    End Sub

    Private Sub BTNReprint_Click(sender As Object, e As EventArgs) Handles BTNReprint.Click
        ' A reprint runs only for an invoice whose header exists in TABLE.
        If SingleInteger("Select count(*) from " & TABLE & "_Header where vno='" & Replace(TInvoice.Text, "'", "''") & "'", False) = 0 Then
            MsgBox("Bill No Not Available For Reprint?")
            Exit Sub
        End If
        If BTNReprint.Visible = False Then Exit Sub
        Set_PrintInfo(Salestype.Text, TInvoice.Text, True, "")
    End Sub
    Sub LastBill()

    End Sub
    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        ' Refresh reruns the form's Load handler.
        MASTER_SALES_JWELLS_Load(sender, e)
    End Sub

    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        Call BTNNew_Click(sender, e)
    End Sub
    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles TDate.Click
        ' Admins can always change the date. Other users are blocked when the option is 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Exit Sub
        End If

        Dim DTDATE As New DATESEARCH
        Try
            If DTDATE.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Both the shown text and DateValue change. DateValue is the date BTNSearch_Click
                ' and Save_Oldgold use.
                TDate.Text = Format(DTDATE.MCalender.SelectionStart.Date, "dddd,  dd , MMMM,  yyyy")
                Me.DateValue = DTDATE.MCalender.SelectionStart.Date
            End If
        Finally
            If DTDATE IsNot Nothing Then DTDATE.Dispose()
        End Try
    End Sub


End Class
