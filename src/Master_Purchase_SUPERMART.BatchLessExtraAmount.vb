' Keeps the paired rate and amount cells of the current PGrid row consistent in this purchase
' form, and resets rows. Grid_Row_Batch_Less takes the name of the edited column and recomputes
' only its partner cell. Extraamount recomputes the other-cost rates, the deduction amount and the
' cess amount together from the row's current values. Both routines read Purchaserate and UnitQty,
' and the weight for weight-scale items, and write the results back to the same row. Errors inside
' their Try blocks are swallowed, so a failed step leaves its target cell at its old value.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' ColumnName is compared against fixed column names, so a name that matches no branch changes
    ''' nothing.
    ''' </summary>
    Sub Grid_Row_Batch_Less(ByVal ColumnName As String)
        Try
            Dim RateWithoutDisc As Decimal = CDec(PGrid.CurrentRow.Cells("Purchaserate").Value)
            Dim Quantity As Decimal = CDec(PGrid.CurrentRow.Cells("UnitQty").Value)
            ' QtyWithUnit is rate times quantity without weight, and it is the base for the
            ' other-cost percentages. For example, rate 50 and quantity 4 give 200, so an
            ' othercostrate1 of 5 yields an amount of 10.
            Dim QtyWithUnit As Decimal = RateWithoutDisc * Quantity
            Dim weight As Decimal = Decimal.One
            ' Weight counts only when the Weightscale cell's Tag is 1. A zero or negative weight
            ' falls back to 1, so the amounts are not zeroed and the reverse divisions are not
            ' zeroed by the weight.
            If Val(PGrid.CurrentRow.Cells("Weightscale").Tag) = 1 Then
                weight = CDec(Val(PGrid.CurrentRow.Cells("weight").Value))
            End If
            If weight <= Decimal.Zero Then
                weight = Decimal.One
            End If
            If ColumnName = "DiscountRate" Then
                Dim DiscRate As Decimal
                Dim DiscAmount As Decimal
                DiscRate = CDec(Val(PGrid.CurrentRow.Cells("DiscountRate").Value))
                ' Writing the parsed value back turns the cell into a plain number; Val keeps only
                ' the leading numeric part of the text.
                PGrid.CurrentRow.Cells("DiscountRate").Value = DiscRate
                ' Rate 50, discount 10%, quantity 4 and weight 1 give 50 × 0.10 × 4 = 20.
                DiscAmount = CDec(CDec(RateWithoutDisc * (DiscRate / 100D)) * CDec(Quantity * weight))
                PGrid.CurrentRow.Cells("DiscountAmount").Value = DiscAmount
            ElseIf ColumnName = "DiscountAmount" Then
                Dim DiscRate As Decimal
                Dim DiscAmount As Decimal
                DiscAmount = CDec(Val(PGrid.CurrentRow.Cells("DiscountAmount").Value))
                PGrid.CurrentRow.Cells("DiscountAmount").Value = DiscAmount
                ' This reverses the formula above, so 20 × 100 / (50 × 4) = 10. A zero rate or
                ' quantity makes the Decimal division throw, and the Catch then leaves
                ' DiscountRate unchanged even though DiscountAmount was already rewritten.
                DiscRate = CDec((DiscAmount * 100D) / (RateWithoutDisc * (Quantity * weight)))
                PGrid.CurrentRow.Cells("DiscountRate").Value = DiscRate
            ElseIf ColumnName = CessRate.Name Then
                Dim CSRate As Decimal
                Dim CSAmount As Decimal
                CSRate = CDec(Val(PGrid.CurrentRow.Cells("CessRate").Value))
                PGrid.CurrentRow.Cells("CessRate").Value = CSRate
                CSAmount = CDec(CDec(RateWithoutDisc * (CSRate / 100D)) * CDec(Quantity * weight))
                PGrid.CurrentRow.Cells("CessAmount").Value = CSAmount
            ElseIf ColumnName = Me.Cessamount.Name Then
                Dim CSRate As Decimal
                Dim CSAmount As Decimal
                CSAmount = CDec(Val(PGrid.CurrentRow.Cells("CessAmount").Value))
                PGrid.CurrentRow.Cells("CessAmount").Value = CSAmount
                CSRate = CDec((CSAmount * 100D) / (RateWithoutDisc * (Quantity * weight)))
                PGrid.CurrentRow.Cells(CessRate.Name).Value = CSRate
            ElseIf ColumnName = "Unit" Then
                ' UnitQty is the entered Quantity times the conversion factor kept in UnitQty's
                ' Tag, multiplied late-bound on Object values.
                PGrid.CurrentRow.Cells("UnitQty").Value = PGrid.CurrentRow.Cells("Quantity").Value * PGrid.CurrentRow.Cells("UnitQty").Tag
            ElseIf ColumnName = "TAX" Then
                ' The tax percent kept in the TAXAmount cell's Tag is applied to Purchaserate
                ' minus the DiscountRate cell value; quantity and weight are not used here.
                PGrid.CurrentRow.Cells("TAXAmount").Value = (Val(PGrid.CurrentRow.Cells("TAXAmount").Tag) / 100D) * (PGrid.CurrentRow.Cells("Purchaserate").Value - Val(PGrid.CurrentRow.Cells("DiscountRate").Value))
            ElseIf ColumnName = "deductionrate1" Then
                Dim deductionrate As Decimal
                Dim deduction As Decimal
                Dim rate As Decimal
                'Deduction Rate
                deductionrate = CDec(Val(PGrid.CurrentRow.Cells("deductionrate1").Value))
                PGrid.CurrentRow.Cells("deductionrate1").Value = deductionrate
                ' The deduction base comes from ShortCalculation for this row rather than from
                ' rate times quantity. A base of 300 at 2% gives 6.
                rate = ShortCalculation(PGrid.CurrentRow.Index)
                deduction = CDec(rate * (deductionrate / 100D))
                PGrid.CurrentRow.Cells("deductionamount1").Value = deduction ''deduction Amount
            ElseIf ColumnName = "deductionamount1" Then
                Dim deductionrate, deduction As Decimal
                Dim rate As Decimal
                deduction = CDec(Val(PGrid.CurrentRow.Cells("deductionamount1").Value))
                PGrid.CurrentRow.Cells("deductionamount1").Value = deduction
                rate = ShortCalculation(PGrid.CurrentRow.Index)
                ' A zero base from ShortCalculation throws, and deductionrate1 keeps its old
                ' value.
                deductionrate = CDec((deduction * 100D) / rate)
                PGrid.CurrentRow.Cells("deductionrate1").Value = deductionrate ''deduction Rate
            ElseIf ColumnName = "othercostrate1" Then
                Dim otherrate, otheramount As Decimal
                otherrate = CDec(Val(PGrid.CurrentRow.Cells("othercostrate1").Value))
                PGrid.CurrentRow.Cells("othercostrate1").Value = otherrate
                otheramount = CDec(QtyWithUnit * (otherrate / 100D))
                PGrid.CurrentRow.Cells("othercostamount1").Value = otheramount
            ElseIf ColumnName = "othercostamount1" Then
                Dim otherrate, otheramount As Decimal
                otheramount = CDec(Val(PGrid.CurrentRow.Cells("othercostamount1").Value))
                PGrid.CurrentRow.Cells("othercostamount1").Value = otheramount
                ' Same base as the rate branch above: an amount of 10 on 200 gives 5.
                otherrate = CDec((otheramount * 100D) / QtyWithUnit)
                PGrid.CurrentRow.Cells("othercostrate1").Value = otherrate
            ElseIf ColumnName = "othercostrate2" Then
                Dim otherrate, otheramount As Decimal
                otherrate = CDec(Val(PGrid.CurrentRow.Cells("othercostrate2").Value))
                PGrid.CurrentRow.Cells("othercostrate2").Value = otherrate
                otheramount = CDec(QtyWithUnit * (otherrate / 100D))
                PGrid.CurrentRow.Cells("othercostamount2").Value = otheramount
            ElseIf ColumnName = "othercostamount2" Then
                Dim otherrate, otheramount As Decimal
                otheramount = CDec(Val(PGrid.CurrentRow.Cells("othercostamount2").Value))
                PGrid.CurrentRow.Cells("othercostamount2").Value = otheramount
                otherrate = CDec((otheramount * 100D) / QtyWithUnit)
                PGrid.CurrentRow.Cells("othercostrate2").Value = otherrate
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recalculates in fixed directions: other-cost amounts to rates, deduction rate to amount, and
    ''' cess rate to amount. Each step has its own Try, so one failure does not stop the others.
    ''' </summary>
    Sub Extraamount(ByVal inclamount As Decimal)
        Dim RateWithoutDisc As Decimal
        ' These reads sit outside any Try, so an empty or non-numeric Purchaserate or UnitQty
        ' throws to the caller before any cell is touched.
        RateWithoutDisc = CDec(PGrid.CurrentRow.Cells("Purchaserate").Value)
        Dim Quantity As Decimal
        Quantity = CDec(PGrid.CurrentRow.Cells("UnitQty").Value)

        Dim weight As Decimal = Decimal.One
        If Val(PGrid.CurrentRow.Cells("Weightscale").Tag) = 1 Then
            weight = CDec(Val(PGrid.CurrentRow.Cells("weight").Value))
        End If
        If weight <= Decimal.Zero Then
            weight = Decimal.One
        End If
        Dim QtyWithUnit As Decimal = CDec(RateWithoutDisc * CDec(Quantity))
        Try

            Dim othercostamount2, othercostrate2 As Decimal
            othercostamount2 = CDec(Val(PGrid.CurrentRow.Cells("othercostamount2").Value))
            PGrid.CurrentRow.Cells("othercostamount2").Value = othercostamount2
            othercostrate2 = CDec((othercostamount2 * 100D) / CDec(QtyWithUnit))
            ' Only othercostrate2 is rounded to two places; 7 on 300 gives 2.333…, which is stored
            ' as 2.33, while othercostrate1 keeps full precision.
            PGrid.CurrentRow.Cells("othercostrate2").Value = Math.Round(othercostrate2, 2)
        Catch ex As Exception

        End Try

        Try

            Dim othercostamount1, othercostrate1 As Decimal
            othercostamount1 = CDec(Val(PGrid.CurrentRow.Cells("othercostamount1").Value))
            PGrid.CurrentRow.Cells("othercostamount1").Value = othercostamount1
            othercostrate1 = CDec((othercostamount1 * 100D) / CDec(QtyWithUnit))
            PGrid.CurrentRow.Cells("othercostrate1").Value = othercostrate1
        Catch ex As Exception
        End Try

        Try
            Dim deductionrate, deduction As Decimal
            Dim rate As Decimal

            deductionrate = CDec(Val(PGrid.CurrentRow.Cells("deductionrate1").Value))
            PGrid.CurrentRow.Cells("deductionrate1").Value = deductionrate
            ' The deduction rate is kept and its amount is recomputed against ShortCalculation's
            ' base, as in the deductionrate1 branch.
            rate = ShortCalculation(PGrid.CurrentRow.Index)
            deduction = CDec(rate * (deductionrate / 100D))
            PGrid.CurrentRow.Cells("deductionamount1").Value = deduction ''deduction Amount
        Catch ex As Exception
        End Try

        Try
            Dim CessRate, CessAmt As Decimal

            CessRate = CDec(Val(PGrid.CurrentRow.Cells(Me.CessRate.Name).Value))
            PGrid.CurrentRow.Cells(Me.CessRate.Name).Value = CessRate
            ' Same cess formula as Grid_Row_Batch_Less, including weight, so both paths produce
            ' equal amounts for equal inputs.
            CessAmt = CDec(CDec(CDec(RateWithoutDisc * (CessRate / 100D)) * CDec(CDec(Quantity) * weight)))
            PGrid.CurrentRow.Cells(Me.Cessamount.Name).Value = CessAmt
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' RN must be a valid row index; there is no Try, so a bad index throws to the caller. Text
    ''' cells get "" and numeric cells get 0.
    ''' </summary>
    Sub Grid_Row_Clear(ByVal RN As Integer)
        PGrid.Rows(RN).Cells("Package").Value = ""
        PGrid.Rows(RN).Cells("BatchNO").Value = ""
        PGrid.Rows(RN).Cells("Quantity").Value = 0
        PGrid.Rows(RN).Cells("UnitQty").Value = 0
        ' The Tags are cleared along with the values, so the Unit and TAX calculations find no
        ' conversion factor or tax percent until the row is filled again.
        PGrid.Rows(RN).Cells("UnitQty").Tag = 0
        PGrid.Rows(RN).Cells("Unit").Value = ""
        PGrid.Rows(RN).Cells("Unit").Tag = ""
        PGrid.Rows(RN).Cells("SalesRate").Value = ""
        PGrid.Rows(RN).Cells("MRPRate").Value = ""
        PGrid.Rows(RN).Cells("Code").Value = ""
        PGrid.Rows(RN).Cells("PurchaseRate").Value = 0
        PGrid.Rows(RN).Cells("DiscountAmount").Value = 0
        PGrid.Rows(RN).Cells("DiscountRate").Value = 0
        PGrid.Rows(RN).Cells("CessAmount").Value = 0
        PGrid.Rows(RN).Cells("CessRate").Value = 0
        PGrid.Rows(RN).Cells("TaxAmount").Value = 0
        PGrid.Rows(RN).Cells("Tax").Value = ""
        PGrid.Rows(RN).Cells("Tax").Tag = ""
        PGrid.Rows(RN).Cells("FreeProduct").Value = ""
        PGrid.Rows(RN).Cells("FreeProduct").Tag = ""
        PGrid.Rows(RN).Cells("FreeProductQty").Value = 0
        PGrid.Rows(RN).Cells("Gross").Value = 0
        PGrid.Rows(RN).Cells("NetAmount").Value = 0
        PGrid.Rows(RN).Cells("OrderDeliveryVNo").Value = ""
        PGrid.Rows(RN).Cells("Variance").Value = 0
        ' Remarks1 is reset to 0 rather than to an empty string.
        PGrid.Rows(RN).Cells("Remarks1").Value = 0
        PGrid.Rows(RN).Cells("BExpiryDate").Value = ""
        PGrid.Rows(RN).Cells("BDescription").Value = ""
        PGrid.Rows(RN).Cells("BMFRDate").Value = ""
    End Sub
End Class
