' Prices each line of a sales-return grid, either by weight or by quantity, and then totals the
' grid into footer labels. RowSummations works on one row: it reads rate, quantity or weights,
' making charge, line discount and a tax percent kept in the tax cell's Tag, then writes back
' gross, taxable, tax and net amounts. Summations adds those written cells across all rows,
' applies the bill-level discount and derives invoice, tender and refund figures, so it should run
' after rows have been recalculated. Both methods swallow exceptions, so a failure leaves whatever
' values were written up to that point.
Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recalculates row RN in place. Both branches share one money chain: Gross is quantity ×
    ''' SalesRate, taxable is Gross + making charge − line discount, tax is taxable × the Tag
    ''' percent, and net is taxable + tax, each stored rounded to 2 places. Any exception ends the
    ''' method silently, leaving earlier cells of the row already written.
    ''' </summary>
    Sub RowSummations(ByVal RN As Integer, Optional ByVal Sender As String = "")
        Dim NetR As Decimal = Nothing, Nettotall As Decimal = Nothing
        Dim NetV As Decimal, TaxableV As Decimal, DiscountAmount As Decimal, DiscountPer As Decimal

        Try
            Dim SalesRate As Decimal = Val(PGrid.Rows(RN).Cells("SalesRate").Value)
            Dim Qty As Decimal = Val(PGrid.Rows(RN).Cells("Quantity").Value)

            ' Any price list other than "Weight Wise Rate" takes the quantity path, which prices by the
            ' Quantity cell and clears the weight columns.
            If PGrid.Rows(RN).Cells(PRICELIST.Name).Value = "Weight Wise Rate" Then
                Dim Weight As Decimal = Val(PGrid.Rows(RN).Cells(Me.Weight.Name).Value)
                Dim LessStoneWeight As Decimal = Val(PGrid.Rows(RN).Cells(Me.LessStoneWeight.Name).Value)
                Dim NetWeightValue As Decimal = Weight - LessStoneWeight
                PGrid.Rows(RN).Cells(NetWeight.Name).Value = NetWeightValue
                ' WastagesRate holds the wastage weight, as on the sales form, and Wastages gets its
                ' percent of the full Weight. Example: weight 10, stone 1, wastage 0.8 gives 8% and
                ' gross weight 9.8.
                Dim WastageAmount As Decimal = Val(PGrid.Rows(RN).Cells(WastagesRate.Name).Value)
                Dim GrossWeight As Decimal = NetWeightValue + WastageAmount
                Dim GrossWeightQuantity As Decimal = GrossWeight
                ' In the weight path the priced quantity is the gross weight, not the Quantity
                ' cell, which is left unchanged.
                Qty = GrossWeightQuantity
                Dim MaKingChargeRateP As Decimal = Val(PGrid.Rows(RN).Cells(MakingCharge.Name).Value)
                DiscountAmount = Val(PGrid.Rows(RN).Cells(Me.DiscountAmount.Name).Value)
                ' Continuing the example above, 9.8 at rate 5000 gives Gross 49000; making charge
                ' 2000 and discount 1000 give taxable 50000; a Tag of 3 gives tax 1500 and net
                ' amount 51500.
                Nettotall = Qty * SalesRate
                PGrid.Rows(RN).Cells(Gross.Name).Value = Nettotall
                Dim NetTotal As Decimal = Nettotall + MaKingChargeRateP - DiscountAmount
                Dim TAXTotal As Decimal, TotalPrice As Decimal
                ' The Tag must hold the tax percent as a number; Val of non-numeric text gives 0,
                ' so the row then carries no tax.
                TAXTotal = Val(PGrid.Rows(RN).Cells(TAXAmount.Name).Tag) / 100 * NetTotal
                TotalPrice = NetTotal + TAXTotal
                ' A zero weight yields 0 instead of dividing by zero.
                PGrid.Rows(RN).Cells(Wastages.Name).Value = If(Weight <> 0, Math.Round(WastageAmount / Weight * 100, 3), 0)
                PGrid.Rows(RN).Cells(NetAmount.Name).Value = Math.Round(TotalPrice, 2)
                PGrid.Rows(RN).Cells(Taxable.Name).Value = Math.Round(NetTotal, 2)
                PGrid.Rows(RN).Cells(TAXAmount.Name).Value = Math.Round(TAXTotal, 2)
            Else
                ' Non-weight rows reset their weight columns to 0, so a stale net weight does not
                ' reach the footer total.
                PGrid.Rows(RN).Cells(Wastages.Name).Value = 0
                PGrid.Rows(RN).Cells(LessStoneWeight.Name).Value = 0
                PGrid.Rows(RN).Cells(NetWeight.Name).Value = 0
                PGrid.Rows(RN).Cells(GrossWeight.Name).Value = 0
                PGrid.Rows(RN).Cells(NetWeight.Name).Value = 0
                Dim MaKingChargeRateP As Decimal = Val(PGrid.Rows(RN).Cells(MakingCharge.Name).Value)
                DiscountAmount = Val(PGrid.Rows(RN).Cells(Me.DiscountAmount.Name).Value)
                Nettotall = Qty * SalesRate
                PGrid.Rows(RN).Cells(Gross.Name).Value = Nettotall
                Dim NetTotal As Decimal = Nettotall + MaKingChargeRateP - DiscountAmount
                Dim TAXTotal As Decimal, TotalPrice As Decimal
                TAXTotal = Val(PGrid.Rows(RN).Cells(TAXAmount.Name).Tag) / 100 * NetTotal
                TotalPrice = NetTotal + TAXTotal
                PGrid.Rows(RN).Cells(Taxable.Name).Value = Math.Round(NetTotal, 2)
                PGrid.Rows(RN).Cells(TAXAmount.Name).Value = Math.Round(TAXTotal, 2)
                PGrid.Rows(RN).Cells(NetAmount.Name).Value = Math.Round(TotalPrice, 2)
            End If

        Catch ex As Exception

        End Try

    End Sub
    Sub Summations(Optional ByVal actionFrom As String = "")


        Dim NetR As Decimal = Nothing, Nettotall As Decimal = Nothing
        Dim FreeQtyV As Double = 0
        Dim TotalMrp As Decimal = Nothing
        Dim GrossTotal As Double = 0
        Dim QTY As Decimal = Nothing
        Dim Wastage As Decimal = Nothing
        Dim AmountOfTax As Decimal = Nothing, NetAmount As Decimal = Nothing
        Dim Weight As Decimal = Nothing, NetWeights As Decimal = Nothing
        Dim DiscountAmount As Double = 0, Taxable As Decimal = Nothing
        Dim PurchaseAmount As Decimal = Nothing
        Grossamount = Nothing

        Try
            For RN As Integer = 0 To PGrid.RowCount - 1
                ' A row that throws keeps the sums already added for it and skips its remaining
                ' ones, and the loop moves on to the next row.
                Try
                    GrossTotal += Val(PGrid.Rows(RN).Cells(Gross.Name).Value)
                    QTY += Val(PGrid.Rows(RN).Cells(Quantity.Name).Value)
                    Wastage += Val(PGrid.Rows(RN).Cells(WastagesRate.Name).Value)
                    ' A DBNull weight is written back into the grid as 0, not just counted as 0.
                    If IsDBNull(PGrid.Rows(RN).Cells(Me.Weight.Name).Value) Then PGrid.Rows(RN).Cells(Me.Weight.Name).Value = 0
                    Weight += Val(PGrid.Rows(RN).Cells(Me.Weight.Name).Value)
                    NetWeights += Val(PGrid.Rows(RN).Cells(NetWeight.Name).Value)
                    DiscountAmount += Val(PGrid.Rows(RN).Cells(Me.DiscountAmount.Name).Value)
                    AmountOfTax += Val(PGrid.Rows(RN).Cells(TAXAmount.Name).Value)
                    NetAmount += Val(PGrid.Rows(RN).Cells(Me.NetAmount.Name).Value)
                    ' Purchase cost multiplies by the Quantity cell, even for rows priced by
                    ' weight.
                    PurchaseAmount += Val(PGrid.Rows(RN).Cells(PurchaseRate.Name).Value) * Val(PGrid.Rows(RN).Cells(Quantity.Name).Value)
                    Taxable += Val(PGrid.Rows(RN).Cells(Me.Taxable.Name).Value)
                Catch ex As Exception
                End Try
            Next
            Dim LDiscount As Decimal
            Try
                ' LDiscount_II.Tag carries the bill discount as a percent of the net amount
                ' between calls.
                LDiscount = Val(LDiscount_II.Tag)
            Catch ex As Exception
            End Try
            Grossamount = GrossTotal
            LWeight.Text = Math.Round(Weight, 3)
            LWastages.Text = Math.Round(Wastage, 3)
            LNETWeight.Text = Math.Round(NetWeights, 3)
            LQty.Text = Math.Round(QTY, 3)
            LQty.Text = Math.Round(QTY, 3)
            LTax.Text = AmountOfTax
            LQty.Text = QTY
            LFreeQtyText = FreeQtyV
            LTaxable.Text = Taxable
            LMrpValueText = TotalMrp
            LDiscountText = Math.Round(DiscountAmount, 2)
            LNetamount.Text = NetAmount

            Try
                ' AccessibleName marks which value was entered. With "%" the stored percent drives
                ' the amount. Otherwise the typed amount becomes a percent in Tag and the amount
                ' is re-derived from it, e.g. 500 on a net of 50000 gives Tag 1 and text 500.
                If LDiscount_II.AccessibleName = "%" Then
                    LDiscount_II.Text = Math.Round(NetAmount * (LDiscount / 100), 2)
                Else
                    LDiscount_II.Tag = Val(LDiscount_II.Text) / Val(NetAmount) * 100
                    LDiscount = Val(LDiscount_II.Tag)
                    LDiscount_II.Text = Math.Round(NetAmount * (LDiscount / 100), 2)
                End If
            Catch ex As Exception

            End Try
            ' The invoice amount is the net minus the bill discount, read back from the label
            ' texts, so both labels must be set first.
            LInvoiceamount.Text = Math.Round(Val(LNetamount.Text) - Val(LDiscount_II.Text), 2)
            Dim invoicecalc As Double = Val(LInvoiceamount.Text)
            ' Rounds to whole currency with halves moving away from zero, e.g. 51234.5 becomes
            ' 51235.
            LInvoicevalue.Text = Math.Round(invoicecalc, 0, MidpointRounding.AwayFromZero)
            ' Tender is the sum of the payment fields, with Val turning a blank field into 0.
            LTender.Text = Val(CashReceipt) + Val(Credit) + Val(Card) + Val(Voucher) + Val(Cheque) + Val(UPI)
            ' Takes the absolute difference, so the refund is positive whether tender is above or
            ' below the invoice; 52000 or 51000 against 51500 both give 500.
            LRefund.Text = Math.Abs(Val(LTender.Text) - Val(LInvoicevalue.Text))

        Catch ex As Exception
        End Try

    End Sub

End Class
