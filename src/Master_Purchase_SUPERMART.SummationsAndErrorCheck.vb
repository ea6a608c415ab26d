' Calculates, totals and validates the line items of a purchase entry grid. RowSummations derives
' one row's discount, tax, gross, net and per-unit inclusive rate from its rate and its quantity
' or weight, then passes the row to Roundof_info, so rounding happens only after net and price are
' worked out from unrounded figures. Summations adds the row cells into the footer labels and
' applies the cash discount, so it shows whatever the row calculations last wrote. Cell Tags carry
' side data: the tax percent sits on TAXAmount, and the checks treat a zero Tag on Product,
' BatchNO, Unit or Tax as invalid.
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Line-item grid that every method here reads and writes by column name; WithEvents is what
    ''' lets the Handles clauses at the end attach to its events.
    ''' </summary>
    Public WithEvents PGrid As SelnoNix.MyDataGridView

#Region "ROUND OF FUNCTION"
    ''' <summary>
    ''' Normalises one row after a calculation: money fields and rates go to 2 decimals,
    ''' PurchaseRate keeps 4, and Quantity and FreeProductQty are only passed through Val, so blanks
    ''' become 0. Each cell is read through Val first, so text that does not start with a number
    ''' becomes 0. Any exception ends the pass silently and leaves the later cells unrounded.
    ''' </summary>
    Sub Roundof_info(ByVal RN As Integer, ByVal Rnd As Integer)
        Try
            ' Decimal.Round rounds a midpoint to the even digit, so 51.975 becomes 51.98 but 2.465
            ' becomes 2.46.
            PGrid.Rows(RN).Cells("NetAmount").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("NetAmount").Value)), 2)
            PGrid.Rows(RN).Cells("TAXAmount").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("TAXAmount").Value)), 2)
            PGrid.Rows(RN).Cells("DiscountAmount").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("DiscountAmount").Value)), 2)
            PGrid.Rows(RN).Cells("DiscountRate").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("DiscountRate").Value)), 2)
            PGrid.Rows(RN).Cells("Inclrate").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("Inclrate").Value)), 2)
            PGrid.Rows(RN).Cells("splInclrate").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("splInclrate").Value)), 2)
            PGrid.Rows(RN).Cells("GROSS").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("GROSS").Value)), 2)
            PGrid.Rows(RN).Cells("deductionamount1").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("deductionamount1").Value)), 2)
            PGrid.Rows(RN).Cells("deductionrate1").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("deductionrate1").Value)), 2)
            PGrid.Rows(RN).Cells(Cessamount.Name).Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells(Cessamount.Name).Value)), 2)
            PGrid.Rows(RN).Cells(CessRate.Name).Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells(CessRate.Name).Value)), 2)
            PGrid.Rows(RN).Cells("PurchaseRate").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("PurchaseRate").Value)), 4)
            PGrid.Rows(RN).Cells("Quantity").Value = Val(PGrid.Rows(RN).Cells("Quantity").Value)
            PGrid.Rows(RN).Cells("FreeProductQty").Value = Val(PGrid.Rows(RN).Cells("FreeProductQty").Value)
            PGrid.Rows(RN).Cells("TAXAmount").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("TAXAmount").Value)), 2)
            PGrid.Rows(RN).Cells("othercostamount1").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("othercostamount1").Value)), 2)
            PGrid.Rows(RN).Cells("othercostamount2").Value = Decimal.Round(CDec(Val(PGrid.Rows(RN).Cells("othercostamount2").Value)), 2)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "GRID ROW LEVEL FUNCTION"
    ''' <summary>
    ''' Recomputes one row's GROSS, DiscountAmount, TAXAmount, NetAmount, Inclrate and splInclrate
    ''' from its PurchaseRate and quantity, with tax charged after the discount. Example: Quantity
    ''' 10, PurchaseRate 5.5, DiscountRate 10 and a TAXAmount Tag of 5 give gross 55, discount 5.5,
    ''' taxed base 49.5, tax 2.475, net 51.975 and a per-unit price of 5.1975, which Roundof_info
    ''' stores as 2.48, 51.98 and 5.20. Roundof_info runs even when a step throws, so a partly
    ''' updated row is still rounded.
    ''' </summary>
    Sub RowSummations(ByVal RN As Integer, Optional ByVal Sender As String = "")
        Dim VarGrossInnl, VarQuantityInnl, VarDiscountInnl, VarSubTotal, VarTotalAmount, VarUQty, VarFQty, VarFreeQuantityInnl, VarWQty As Decimal
        VarTotalAmount = 0
        VarQuantityInnl = 0
        VarDiscountInnl = 0
        VarSubTotal = 0
        VarGrossInnl = 0
        VarUQty = 0
        VarFQty = 0
        VarFreeQuantityInnl = 0
        VarWQty = 0
        Try
            VarSubTotal = Val(PGrid.Rows(RN).Cells("PurchaseRate").Value)
            VarUQty = Val(PGrid.Rows(RN).Cells("UnitQty").Value)
            VarFQty = Val(PGrid.Rows(RN).Cells("FreeProductQty").Value)
            VarQuantityInnl = Val(PGrid.Rows(RN).Cells("Quantity").Value)
            ' Weight-priced rows use the weight cell as the quantity; piece-priced rows and any
            ' other or empty price type keep Quantity.
            Select Case PGrid.Rows(RN).Cells(Pricetype.Name).Value
                Case "Weight Wise Rate"
                    VarWQty = Val(PGrid.Rows(RN).Cells("weight").Value)
                    VarQuantityInnl = VarWQty
                Case "Piece Wise Rate"
                    VarQuantityInnl = VarQuantityInnl
            End Select
            ' VarDiscountInnl is still 0 here, so this is just quantity times rate.
            VarGrossInnl = (VarQuantityInnl * VarSubTotal) - VarDiscountInnl
            ' DiscountAmount is stored for display and totals, and gross and net on this path
            ' deduct it.
            VarDiscountInnl = Val(PGrid.Rows(RN).Cells("DiscountRate").Value)
            VarDiscountInnl = (VarDiscountInnl / 100) * VarGrossInnl
            PGrid.Rows(RN).Cells("DiscountAmount").Value = VarDiscountInnl
            VarGrossInnl = VarGrossInnl - VarDiscountInnl
            ' The tax percent is read from the TAXAmount cell's Tag rather than from a visible
            ' cell; a missing Tag gives 0 tax.
            PGrid.Rows(RN).Cells("TAXAmount").Value = CDbl(Val(PGrid.Rows(RN).Cells("TAXAmount").Tag)) / 100 * CDbl(VarGrossInnl)
            VarTotalAmount = PGrid.Rows(RN).Cells("TAXAmount").Value
            Dim NT As Decimal
            NT = VarGrossInnl + VarTotalAmount
            PGrid.Rows(RN).Cells("GROSS").Value = VarGrossInnl
            PGrid.Rows(RN).Cells("NetAmount").Value = NT
            ' Runs after NetAmount is written and before the per-unit price is derived from NT.
            Extraamount(NT)
            Dim Price As Decimal
            ' A zero quantity leaves Price at 0, so Inclrate and splInclrate are set to 0 rather
            ' than keeping their old values.
            If VarQuantityInnl <> 0 Then
                Price = NT / VarQuantityInnl
            End If
            PGrid.Rows(RN).Cells("Inclrate").Value = Price
            PGrid.Rows(RN).Cells("splInclrate").Value = Price
        Catch ex As Exception
        End Try
        Roundof_info(RN, 2)
    End Sub
    ''' <summary>
    ''' Returns a row's net without writing GROSS or NetAmount, though it does overwrite
    ''' DiscountAmount and TAXAmount. A row Tag of 1 takes the quantity from UnitQty instead of
    ''' Quantity. The VATTYPE option decides whether tax is charged on the gross ("GROSS") or on
    ''' gross minus discount. Example: 4 at 25 with 10% discount and 5% tax gives gross 100 and
    ''' discount 10; tax 5 and a result of 95 under GROSS, otherwise tax 4.5 and 94.5. It has no
    ''' Try, so bad cell data raises to the caller, and nothing is rounded.
    ''' </summary>
    Function ShortCalculation(ByVal rn As Integer) As Decimal
        Dim VarDiscountInnl, VarGrossInnl, VarSubTotal, VarTotalAmount, VarQuantityInnl As Decimal
        VarSubTotal = Val(PGrid.Rows(rn).Cells("PurchaseRate").Value)
        VarQuantityInnl = Val(PGrid.Rows(rn).Cells("UnitQty").Value)
        VarQuantityInnl = 0
        If PGrid.Rows(rn).Tag = 1 Then
            VarQuantityInnl = Val(PGrid.Rows(rn).Cells("UnitQty").Value)
        Else
            VarQuantityInnl = Val(PGrid.Rows(rn).Cells("Quantity").Value)
        End If
        If Val(PGrid.Rows(rn).Cells("Weightscale").Tag) = 1 Then
            Dim BWQty As Decimal
            BWQty = Val(PGrid.Rows(rn).Cells("weight").Value)
            ' Here weight multiplies the quantity, so 3 pieces at weight 0.5 count as 1.5, whereas
            ' RowSummations replaces quantity with weight.
            VarQuantityInnl = BWQty * VarQuantityInnl
        End If
        VarGrossInnl = VarQuantityInnl * VarSubTotal
        VarDiscountInnl = Val(PGrid.Rows(rn).Cells("DiscountRate").Value)
        VarDiscountInnl = (VarDiscountInnl / 100) * VarGrossInnl
        PGrid.Rows(rn).Cells("DiscountAmount").Value = VarDiscountInnl
        If MAINFORM.GENERAL_OPTIONS_1("VATTYPE") = "GROSS" Then
            PGrid.Rows(rn).Cells("TAXAmount").Value = CDbl(Val(PGrid.Rows(rn).Cells("TAXAmount").Tag)) / 100 * CDbl(VarGrossInnl)
        Else
            PGrid.Rows(rn).Cells("TAXAmount").Value = CDbl(Val(PGrid.Rows(rn).Cells("TAXAmount").Tag)) / 100 * CDbl(VarGrossInnl - VarDiscountInnl)
        End If
        VarTotalAmount = PGrid.Rows(rn).Cells("TAXAmount").Value
        ShortCalculation = VarGrossInnl + VarTotalAmount - VarDiscountInnl

    End Function
    ''' <summary>
    ''' Sums the row cells into the footer labels, using the values left by the last row calculation
    ''' without recomputing them. Each cell goes through Val, so blank cells count as 0. An
    ''' exception partway through stops the remaining label updates without any message.
    ''' </summary>
    Sub Summations(Optional ByVal actionFrom As String = "")
        Dim TotVarDiscAmount As Double, TOTNetAmount As Double, TotVarGross As Double, TotfreeqtyAmount As Decimal, TOTDisc As Decimal, TOTFreeQty As Double, TotBillQty, VarSubTotal, VarDiscountInnl, VarQuantityInnl, VartotalAmount As Decimal
        Dim VarUQty, VarFQty, VarWQty As Decimal
        Dim GSC, GSCRate As Decimal
        VarUQty = 0
        VarFQty = 0
        VarWQty = 0
        TotVarDiscAmount = 0
        TotVarGross = 0
        TOTNetAmount = 0
        VarDiscountInnl = 0
        TOTDisc = 0
        TotfreeqtyAmount = 0
        TOTFreeQty = 0
        TotBillQty = 0
        VarSubTotal = 0
        VartotalAmount = 0
        GSC = 0
        GSCRate = 0
        Try
            ' Stops at RowCount - 2, so the last grid row is never counted; with zero or one rows
            ' the loop does not run and the totals stay 0.
            For i As Integer = 0 To PGrid.RowCount - 2
                TotVarGross = TotVarGross + Val(PGrid.Rows(i).Cells("Gross").Value)
                TotfreeqtyAmount = TotfreeqtyAmount + Val(PGrid.Rows(i).Cells("UnitQty").Value)
                TotBillQty = TotBillQty + Val(PGrid.Rows(i).Cells("Quantity").Value)
                VarWQty = VarWQty + Val(PGrid.Rows(i).Cells("weight").Value)
                If IsDBNull(PGrid.Rows(i).Cells("FreeProductQty").Value) Then
                    TOTFreeQty = TOTFreeQty + 0
                Else
                    TOTFreeQty = TOTFreeQty + Val(PGrid.Rows(i).Cells("FreeProductQty").Value)
                End If
                TotVarDiscAmount = TotVarDiscAmount + Val(PGrid.Rows(i).Cells("DiscountAmount").Value)
                VartotalAmount = VartotalAmount + Val(PGrid.Rows(i).Cells("TaxAmount").Value)
                TOTNetAmount = TOTNetAmount + Val(PGrid.Rows(i).Cells("NetAmount").Value)
                GSC = GSC + Val(PGrid.Rows(i).Cells("deductionamount1").Value)
                GSCRate = GSCRate + Val(PGrid.Rows(i).Cells(Cessamount.Name).Value)
            Next
            GrossLBL.Text = TotVarGross
            TaxLBL.Text = VartotalAmount
            QuantityLBL.Text = TotBillQty
            LWeight.Text = Math.Round(VarWQty, 3)
            DiscountLBL.Text = Math.Round(TotVarDiscAmount, 2)
            Dim CDISC As Decimal
            CDISC = Val(CashDiscounttxt.Text)
            Dim NT As Decimal
            NT = TOTNetAmount
            NetAmountLBL.Text = NT
            ' NetAmountLBL keeps the total before cash discount, while both invoice labels show it
            ' after.
            NT = NT - Val(CashDiscounttxt.Text)
            LInvoiceamount.Text = Decimal.Round(NT, 2)
            ' Example: row nets 51.98 and 48.02 with a cash discount of 2.5 give 100, then 97.5;
            ' with Roundoff at 0, half-to-even rounding makes the invoice value 98.
            LInvoicevalue.Text = Decimal.Round(NT, Roundoff)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "ERROR CHECKING"
    ''' <summary>
    ''' Validates one row, setting ErrorText on each failing cell and clearing it on each passing
    ''' one, so repeated calls reflect the current data. Failure names are appended to pStr and
    ''' shown on the row as, for example, "Error: Qty;BatchNO;"; an empty row ErrorText means the
    ''' row passed.
    ''' </summary>
    Sub Check_Error_Grid(ByVal RowIndex As Integer)
        Dim Err As Boolean = False
        Dim pStr As String = ""
        ' A zero quantity passes only when the PURCHASEZEROQTY option is 1 and the row has free
        ' quantity, such as Quantity 0 with FreeProductQty 3.
        If Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) = 0 Then
            If MAINFORM.GENERAL_OPTIONS_1("PURCHASEZEROQTY") = 1 Then
                If Val(PGrid.Rows(RowIndex).Cells("FreeProductQty").Value) = 0 Then
                    PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity"
                    pStr = "Qty;"
                    Err = True
                Else
                    PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
                End If
            Else
                PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity"
                pStr = "Qty;"
                Err = True
            End If
        Else
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
        End If
        ' Product, BatchNO and Unit each need both a display value and a non-zero Tag, so typed
        ' text with no Tag still fails.
        If Val(PGrid.Rows(RowIndex).Cells("Product").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Product").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = "Invalid Product"
            pStr += "Product;"
            Err = True
        Else
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = ""
        End If
        If Convert.ToString(PGrid.Rows(RowIndex).Cells("BatchNO").Value) = "" Or Val(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) = 0 Then
            PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = "Invalid BatchNO"
            pStr += "BatchNO;"
            Err = True
        Else
            PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = ""
        End If
        ' Weight is required only on rows whose Weightscale Tag is 1; on other rows any earlier
        ' weight error is cleared.
        If Val(PGrid.Rows(RowIndex).Cells("Weightscale").Tag) = 1 Then
            If Val(PGrid.Rows(RowIndex).Cells("weight").Value) <= 0 Then
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = "Invalid Unit"
                pStr += "weight;"
                Err = True
            Else
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
            End If
        Else
            PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
        End If
        If Val(PGrid.Rows(RowIndex).Cells("Unit").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Unit").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = "Invalid Unit"
            pStr += "Unit;"
            Err = True
        Else
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = ""
        End If
        ' If the Tax comparison throws, for example on a value that cannot be compared with 0, the
        ' check is skipped and the cell keeps its previous ErrorText.
        Try
            If Val(PGrid.Rows(RowIndex).Cells("Tax").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Tax").Value = 0 Then
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = "Invalid Tax"
                pStr += "Tax;"
                Err = True
            Else
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = ""
            End If
        Catch ex As Exception
        End Try
        Try
            ' A row drawn in red text is reported as a stop-sales line by its 1-based position, so
            ' row index 4 reads "Stop Sales In 5 Line;".
            If PGrid.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red Then
                PGrid.Rows(RowIndex).Cells(Variance.Name).ErrorText = "Stop Sales In " & RowIndex + 1 & " Line;"
                pStr += "Stop Sales In " & RowIndex + 1 & " Line;"
                Err = True
            Else
                PGrid.Rows(RowIndex).Cells(Variance.Name).ErrorText = ""
            End If
        Catch ex As Exception
        End Try
        If Err = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " & pStr
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If
        If Err = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " & pStr
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Guards numeric entry in columns whose DataPropertyName reads as 1 under Val. With Tag "B"
    ''' the cell's value is stashed in its ToolTipText. With Tag "E", a value that reads as 0 is
    ''' replaced by that stash, or by 0 when the stash is also 0. Example: a cell holding 12 that
    ''' the user clears comes back as 12. Any other Tag does nothing.
    ''' </summary>
    Sub Clear_Un_Releted_GridValue(ByVal I As Integer, ByVal J As Integer, ByVal Tag As String)
        If Tag = "B" Then
            If Val(PGrid.Columns(J).DataPropertyName) = 1 Then
                PGrid.Rows(I).Cells(J).ToolTipText = PGrid.Rows(I).Cells(J).Value
            End If
        ElseIf Tag = "E" Then
            If Val(PGrid.Columns(J).DataPropertyName) = 1 Then
                If Val(PGrid.Rows(I).Cells(J).Value) = 0 Then
                    If Val(PGrid.Rows(I).Cells(J).ToolTipText) = 0 Then
                        PGrid.Rows(I).Cells(J).Value = 0
                    Else
                        PGrid.Rows(I).Cells(J).Value = PGrid.Rows(I).Cells(J).ToolTipText
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub PGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles PGrid.UserDeletingRow
        ' Answering No cancels the grid's deletion and leaves the row in place.
        If MsgBox("Confirm To Delete This Row?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Records on MAINFORM that the purchase grid is under the pointer, with this form's Tag as
    ''' SalesFNO; CInt throws if that Tag is not numeric.
    ''' </summary>
    Private Sub PGrid_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PGrid.MouseEnter
        HeaderIn = False
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.SalesFNO = CInt(Me.Tag)
    End Sub

    ''' <summary>
    ''' Stashes the pre-edit value so that an "E" pass of Clear_Un_Releted_GridValue can restore it.
    ''' </summary>
    Private Sub PGrid_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PGrid.CellBeginEdit
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "B")
    End Sub

End Class
