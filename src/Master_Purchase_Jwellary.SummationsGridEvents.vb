' Prices and validates the rows of a jewellery purchase grid and keeps the form's footer totals in
' step with them. When a cell edit begins, the cell's value is saved. When the edit ends, the
' saved value can be restored, product details can be looked up, and then RowSummations writes the
' discount, tax, taxable, net and inclusive-rate cells for that row. Summations reads those
' written cells from every row to fill the footer labels, so RowSummations must run on a changed
' row before the totals are rebuilt. Check_Error_Grid marks the row last. The flags HeaderIn,
' Grid_Search_By and CellEditEnded are shared with the form's other handlers.
Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Computes one row's amounts from its own cells. Weight starts as the quantity, so piece-wise
    ''' rows are priced per piece. Example: weight 10, wastage 5, purity 91.6 gives Weight 10.5 ×
    ''' 0.916 = 9.618. At rate 5000 with MC 500 that is 48590. A 2% discount leaves 47618.2, a tax
    ''' Tag of 3 adds 1428.546, and the net is 49046.746. Any exception ends the method silently,
    ''' leaving the cells written so far.
    ''' </summary>
    Sub RowSummations(ByVal RN As Integer, Optional ByVal Sender As String = "")
        Dim Weight As Decimal = 0, Quantity As Decimal = 0, DSUBAMT As Decimal = 0, TaxAmount As Decimal = 0, NetAmount As Decimal = 0
        Dim TaxableAmt As Decimal = 0, Discount As Decimal = 0, UnitRate As Decimal = 0, DISCOUNTRATE As Decimal = 0, PieceAmount As Decimal = 0, MC As Decimal = 0, WastageAmount As Decimal = 0
        Dim PUREWEIGHT As Decimal = 0, NetWt As Decimal = 0, WEIGHT1 As Decimal = 0, WAST As Decimal = 0
        Try
            Quantity = Val(PGrid.Rows(RN).Cells(Me.Quantity.Name).Value)
            Weight = Val(PGrid.Rows(RN).Cells("Quantity").Value)
            ' A blank or zero purity is written back as 100, so the row is treated as pure and the
            ' multiplications below leave the weight unchanged.
            If Val(PGrid.Rows(RN).Cells(Me.Purity.Name).Value) = 0 Then PGrid.Rows(RN).Cells(Me.Purity.Name).Value = 100 : PUREWEIGHT = 100 Else PUREWEIGHT = Val(PGrid.Rows(RN).Cells(Me.Purity.Name).Value)

            If PGrid.Rows(RN).Cells(Me.Pricetype.Name).Value = "Weight Wise Rate" Then

                NetWt = Val(PGrid.Rows(RN).Cells("weight").Value)
                WAST = Val(PGrid.Rows(RN).Cells(Me.WastagesRate.Name).Value)
                ' The wastage percentage is added to the net weight first, and the result is then
                ' scaled by purity. This derived weight is what the rate is multiplied by.
                Weight = ((NetWt + (NetWt * WAST) * 0.01) * (PUREWEIGHT * 0.01))
                ' NetWeight is taken from the Weight column, not from the wastage-adjusted figure
                ' above. PurityLessWeight is the gap between the gross weight and that pure
                ' weight.
                PGrid.Rows(RN).Cells(Me.NetWeight.Name).Value = Math.Round(PUREWEIGHT * 0.01 * Val(PGrid.Rows(RN).Cells(Me.Weight.Name).Value), 3)

                PGrid.Rows(RN).Cells(Me.PurityLessWeight.Name).Value = Math.Round(NetWt - PGrid.Rows(RN).Cells(Me.NetWeight.Name).Value, 3)

            ElseIf PGrid.Rows(RN).Cells(Me.Pricetype.Name).Value = "Piece Wise Rate" Then
                Weight = Weight
            End If
            ' For PURCHASE_6 weight-wise rows with no rate entered, the rate is taken from the
            ' gold or silver label text. A type containing both words ends up with the silver
            ' rate, because that test runs second.
            If Salestype.Text = "PURCHASE_6" And PGrid.Rows(RN).Cells(Me.Pricetype.Name).Value = "Weight Wise Rate" Then
                If Val(PGrid.Rows(RN).Cells(Me.PurchaseRate.Name).Value) = 0 Then
                    If Convert.ToString(PGrid.Rows(RN).Cells(Me.ProductType.Name).Value).Contains("Gold") Then PGrid.Rows(RN).Cells(Me.PurchaseRate.Name).Value = LGold.Text
                    If Convert.ToString(PGrid.Rows(RN).Cells(Me.ProductType.Name).Value).Contains("Silver") Then PGrid.Rows(RN).Cells(Me.PurchaseRate.Name).Value = LSilver.Text
                End If
            End If
            UnitRate = Val(PGrid.Rows(RN).Cells("PurchaseRate").Value)
            MC = Val(PGrid.Rows(RN).Cells(Me.MakingCharge.Name).Value)


            PieceAmount = (Weight * UnitRate) - WastageAmount + MC
            DISCOUNTRATE = Val(PGrid.Rows(RN).Cells("DiscountRate").Value)
            DISCOUNTRATE = Val(PGrid.Rows(RN).Cells("DiscountRate").Value)
            ' The discount is a percentage of the amount including making charge. Tax is then
            ' applied to the amount after the discount.
            Discount = (DISCOUNTRATE / 100) * PieceAmount
            PieceAmount = PieceAmount - Discount
            PGrid.Rows(RN).Cells("DiscountAmount").Value = Discount
            ' The tax percentage is held in the TAXAmount cell's Tag, and the cell's Value
            ' receives the computed amount.
            PGrid.Rows(RN).Cells("TAXAmount").Value = (Val(PGrid.Rows(RN).Cells("TAXAmount").Tag) / 100) * PieceAmount
            TaxAmount = PGrid.Rows(RN).Cells("TAXAmount").Value
            TaxableAmt = PieceAmount + TaxAmount
            PGrid.Rows(RN).Cells(Me.Taxable.Name).Value = PieceAmount
            PGrid.Rows(RN).Cells("NetAmount").Value = TaxableAmt
            ' When Weight is zero, this Decimal division throws. The empty Catch then leaves
            ' Inclrate as it was, while the cells above have already been updated.
            Dim inclrate As Decimal = TaxableAmt / Weight
            PGrid.Rows(RN).Cells("Inclrate").Value = inclrate
        Catch ex As Exception

        Finally

        End Try


    End Sub
    ''' <summary>
    ''' Totals every row except the last one, reading only the cell values that RowSummations has
    ''' written. The invoice amount is the summed net less the cash discount box. Example: a net of
    ''' 49046.746 with a cash discount of 46.746 shows 49000.00. LInvoicevalue is rounded to
    ''' Roundoff decimal places.
    ''' </summary>
    Sub Summations(Optional ByVal actionFrom As String = "")
        Try
            Dim DISCOUNTAMOUNT As Double = 0, TaxableTotal As Double = 0, TAX As Double = 0
            Dim Rounding As Decimal = 0
            Dim TotalQty As Decimal = 0, G As Decimal = 0, MC As Decimal = 0, Netamount As Double = 0, Weight As Decimal = 0
            Dim SILVERWEIGHT As Decimal = 0
            Dim GOLDWEIGHT As Decimal = 0


            Dim Discount As Decimal = 0
            Dim NetWt As Decimal = 0
            ' The upper bound RowCount - 2 leaves the final grid row out of every total.
            For I As Integer = 0 To PGrid.RowCount - 2
                TaxableTotal += Val(PGrid.Rows(I).Cells(Me.Taxable.Name).Value)
                TotalQty += Val(PGrid.Rows(I).Cells("Quantity").Value)
                Weight += Val(PGrid.Rows(I).Cells("weight").Value)
                MC += Val(PGrid.Rows(I).Cells(Me.MakingCharge.Name).Value)
                DISCOUNTAMOUNT += Val(PGrid.Rows(I).Cells("DiscountAmount").Value)
                ' Despite its name, this variable accumulates tax amounts, and it is the figure
                ' shown in LTax.
                Discount += Val(PGrid.Rows(I).Cells("TaxAmount").Value)
                Netamount += Val(PGrid.Rows(I).Cells("NetAmount").Value)
                ' Metal weights need an exact match on the product type in upper case, unlike the
                ' Contains test used for rate filling. A type such as "Gold 22K" is counted in
                ' neither total.
                If Convert.ToString(PGrid.Rows(I).Cells(Me.ProductType.Name).Value).ToUpper = "GOLD" Then GOLDWEIGHT += Val(PGrid.Rows(I).Cells(Me.NetWeight.Name).Value) Else If Convert.ToString(PGrid.Rows(I).Cells(Me.ProductType.Name).Value).ToUpper = "SILVER" Then SILVERWEIGHT += Val(PGrid.Rows(I).Cells(Me.NetWeight.Name).Value)
            Next
            LSilverWeight.Text = Math.Round(SILVERWEIGHT, 3)
            LGoldWeight.Text = Math.Round(GOLDWEIGHT, 3)
            LTaxable.Text = TaxableTotal
            LTax.Text = Discount
            LMakingCharges.Text = Math.Round(MC, 2)
            LQty.Text = TotalQty
            LWeight.Text = Math.Round(Weight, 3)
            DiscountLBL.Text = Math.Round(DISCOUNTAMOUNT, 2)
            Dim cshdiscount As Decimal = Val(CashDiscounttxt.Text)
            Rounding = Netamount

            LInvoiceamount.Text = Rounding
            Rounding = Rounding - Val(CashDiscounttxt.Text)
            LInvoiceamount.Text = Decimal.Round(Rounding, 2)
            LInvoicevalue.Text = Decimal.Round(Rounding, Roundoff)

        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Re-checks one row. It sets or clears each cell's ErrorText and builds a semicolon list of
    ''' failures for the row header. Quantity is checked first, so it starts the list with = and
    ''' each later check appends.
    ''' </summary>
    Sub Check_Error_Grid(ByVal RowIndex As Integer)
        Dim Error_Count As Boolean = False 'CHECK ANY ERROR IN GRID
        Dim ErrorList As String = ""
        If Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) = 0 Then PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity" : ErrorList = "Qty;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
        If Val(PGrid.Rows(RowIndex).Cells("Product").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Product").Value = "" Then PGrid.Rows(RowIndex).Cells("Product").ErrorText = "Invalid Product" : ErrorList &= "Product;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("Product").ErrorText = ""
        ' Rows whose batch is "BASE" skip the batch check.
        If PGrid.Rows(RowIndex).Cells("BatchNO").Value <> "BASE" Then
            If Convert.ToString(PGrid.Rows(RowIndex).Cells("BatchNO").Value) = "" Or Val(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) = 0 Then PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = "Invalid BatchNO" : ErrorList &= "BatchNO;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = ""
        End If
        ' The Weightscale cell's Tag is set from the product in CellEndEdit. Only when it is 1
        ' must the weight be positive.
        If Val(PGrid.Rows(RowIndex).Cells("Weightscale").Tag) = 1 Then
            If (0 >= Val(PGrid.Rows(RowIndex).Cells("weight").Value)) Then PGrid.Rows(RowIndex).Cells("weight").ErrorText = "Invalid Unit" : ErrorList &= "weight;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
        Else
            PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
        End If
        If Val(PGrid.Rows(RowIndex).Cells("Unit").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Unit").Value = "" Then PGrid.Rows(RowIndex).Cells("Unit").ErrorText = "Invalid Unit" : ErrorList &= "Unit;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("Unit").ErrorText = ""
        ' The Try keeps a failed conversion in the Value = 0 comparison from stopping the
        ' remaining checks. If that happens, the Tax cell's error text is left as it was.
        Try
            If Val(PGrid.Rows(RowIndex).Cells("Tax").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Tax").Value = 0 Then PGrid.Rows(RowIndex).Cells("Tax").ErrorText = "Invalid Tax" : ErrorList &= "Tax;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells("Tax").ErrorText = ""
        Catch ex As Exception

        End Try
        Try
            ' A red row forecolor marks stopped sales. This check writes the BatchNO cell's
            ' ErrorText after the batch check, so its result replaces that cell's earlier message.
            ' The row-level list still keeps both.
            If PGrid.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red Then PGrid.Rows(RowIndex).Cells(Me.BatchNO.Name).ErrorText = "Stop Sales In " & RowIndex + 1 & " Line;" : ErrorList &= "Stop Sales In " & RowIndex + 1 & " Line;" : Error_Count = True Else PGrid.Rows(RowIndex).Cells(Me.BatchNO.Name).ErrorText = ""
        Catch ex As Exception

        End Try
        If Error_Count = True Then PGrid.Rows(RowIndex).ErrorText = "Error: " & ErrorList Else PGrid.Rows(RowIndex).ErrorText = ""
        If Error_Count = True Then PGrid.Rows(RowIndex).ErrorText = "Error: " & ErrorList Else PGrid.Rows(RowIndex).ErrorText = "" 'IF ANY ERROR IN ANY ONE CELL ROW WILL BE MARKED AS ERROR STATE 
    End Sub

    ''' <summary>
    ''' Preserves a numeric cell's value across an edit. Columns opt in with a DataPropertyName that
    ''' evaluates to 1. On "B" the current value is parked in ToolTipText. On "E" a value that was
    ''' cleared or zeroed is restored from it. Example: 250 is erased, so Val("") = 0, and the cell
    ''' gets "250" back. If the parked value was also zero, the cell becomes 0.
    ''' </summary>
    Sub Clear_Un_Releted_GridValue(ByVal I As Integer, ByVal J As Integer, ByVal Tag As String)
        If Tag = "B" Then
            If Val(PGrid.Columns(J).DataPropertyName) = 1 Then PGrid.Rows(I).Cells(J).ToolTipText = PGrid.Rows(I).Cells(J).Value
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
        If MsgBox("Confirm To Delete This Row?", vbYesNo) = vbNo Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Tells the main form that the purchase grid is active and which form instance it is, through
    ''' this form's Tag.
    ''' </summary>
    Private Sub PGrid_MouseEnter(sender As Object, e As EventArgs) Handles PGrid.MouseEnter
        HeaderIn = False
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.SalesFNO = Me.Tag
    End Sub

    Private Sub PGrid_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PGrid.CellBeginEdit
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "B")
        Select Case PGrid.Columns(e.ColumnIndex).Name
            Case NetWeight.Name
                ' Keeps the pre-edit net weight in the cell's Tag. CellEndEdit writes it back when
                ' there is no gross weight to work from.
                PGrid.Rows(e.RowIndex).Cells(Me.NetWeight.Name).Tag = PGrid.Rows(e.RowIndex).Cells(Me.NetWeight.Name).Value

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Finishes an edit in the grid. It restores preserved values and applies column-specific
    ''' lookups, then reprices the row, rebuilds the totals and revalidates. CellEditEnded = 1 tells
    ''' KeyDown that the next Enter follows an edit.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        CellEditEnded = 1
        Dim BATCH_REPLACE As Boolean = False
        HeaderIn = False
        Grid_Search_By = "Body"
        Dim ToM As Decimal
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "E")
        Select Case PGrid.Columns(e.ColumnIndex).Name
            Case "Barcode"
                If BARCODESEARCH(PGrid.CurrentRow.Cells("Barcode").Value, "Grid") = True Then SendKeys.Send("{Left}") Else SendKeys.Send("{Left}")
            Case "Product"
                ' The product cell's Tag holds the product ID used in these lookups. Quotes inside
                ' it are doubled so that they stay within the SQL literal. The product's batch
                ' flag goes into the row Tag, and its weightscale flag into the Weightscale cell
                ' Tag.
                PGrid.CurrentRow.Cells("Location").Value = SingleString("Select Name From Master_Location Where ID=(Select Location From Master_Product Where ID='" & Replace(CStr(PGrid.CurrentRow.Cells("Product").Tag), "'", "''") & "')")
                PGrid.CurrentRow.Tag = SingleInteger("Select Batch From Master_Product Where ID='" & Replace(CStr(PGrid.CurrentRow.Cells("Product").Tag), "'", "''") & "'", False)
                PGrid.CurrentRow.Cells("Weightscale").Tag = SingleInteger("Select Weightscale From Master_Product Where ID='" & Replace(CStr(PGrid.CurrentRow.Cells("Product").Tag), "'", "''") & "'", False)
                ' When a batch-tracked product's batch selection fails, the row is cleared and
                ' validated, and the handler exits before any summation runs.
                If PGrid.CurrentRow.Tag = 1 Then If Not My.Settings.Purchase_KeyDN Then If Not BATCHSEARCH("NEW", CInt(Val(PGrid.CurrentRow.Cells("Product").Tag)), "Grid") Then PGrid.CurrentRow.Cells("BatchNO").Value = "" : PGrid.CurrentRow.Cells("BatchNO").Tag = "" : Check_Error_Grid(PGrid.CurrentRow.Index) : Grid_Row_Clear(PGrid.CurrentRow.Index) : SendKeys.Send("{Left}") : Exit Sub
                If PGrid.CurrentRow.Tag = 0 Then Grid_Row_Clear(PGrid.CurrentRow.Index)
            Case "Weightscale"
                If Val(MAINFORM.GENERAL_OPTIONS_1("WEIGHTSCALE")) = 1 Then PGrid.CurrentRow.Cells("Weight").Value = Get_Expression(PGrid.CurrentRow.Cells("Weightscale").Value)
            Case Me.NetWeight.Name
                ' With no gross weight, the edited net weight is reverted to the value saved at
                ' edit start, and the handler exits without recalculating.
                If Val(PGrid.Rows(e.RowIndex).Cells(Me.Weight.Name).Value) = 0 Then PGrid.Rows(e.RowIndex).Cells(Me.NetWeight.Name).Value = PGrid.Rows(e.RowIndex).Cells(Me.NetWeight.Name).Tag : Exit Sub
                Dim NA As Decimal = Val(PGrid.Rows(e.RowIndex).Cells(Me.NetWeight.Name).Value), GW As Decimal = Val(PGrid.Rows(e.RowIndex).Cells(Me.Weight.Name).Value)
                PGrid.Rows(e.RowIndex).Cells(Me.PurityLessWeight.Name).Value = GW - NA
                ' Purity is derived back from the edited pure weight. Example: gross 10 and net
                ' 9.16 give purity 91.6 and a purity-less weight of 0.84. RowSummations then
                ' recomputes NetWeight from this purity.
                PGrid.Rows(e.RowIndex).Cells(Me.Purity.Name).Value = Math.Round((NA / GW) * 100, 3)

            Case "Inclrate"
                ' The typed inclusive rate is kept in the tooltip, because RowSummations
                ' overwrites the cell's value.
                PGrid.CurrentRow.Cells("Inclrate").ToolTipText = Val(PGrid.CurrentRow.Cells("Inclrate").Value)

        End Select
        RowSummations(PGrid.CurrentRow.Index, PGrid.Columns(e.ColumnIndex).Name)
        Summations()
        Check_Error_Grid(PGrid.CurrentCell.RowIndex)
    End Sub


    ''' <summary>
    ''' Marks the grid body as the search target. Delete rebuilds the totals, and Enter moves the
    ''' cursor back one cell in the cases below.
    ''' </summary>
    Private Sub PGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGrid.KeyDown
        HeaderIn = False
        Grid_Search_By = "Body"
        TAB_Enter_By = True
        If e.KeyCode = Keys.Delete Then
            Try
                Summations()
            Catch ex As Exception
            End Try
        End If
        ' CellEditEnded is set by CellEndEdit, so only the first Enter after an edit sends the extra
        ' Left.
        If e.KeyCode = Keys.Enter Then If CellEditEnded = 1 Then SendKeys.[Send]("{Left}") : CellEditEnded = 0
        If e.KeyCode = Keys.Enter Then
            Try
                ' An empty barcode or product cell pulls the cursor back left on Enter. The Try
                ' keeps a missing current cell, or a failed comparison, from escaping the handler.
                If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "barcode" Or PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "product" Then If PGrid.CurrentCell.Value = "" Then SendKeys.Send("{Left}")
            Catch ex As Exception

            End Try
        End If

    End Sub


    ''' <summary>
    ''' After rows are removed, the totals are rebuilt and the row headers are renumbered from 1.
    ''' This keeps the line numbers in the stop-sales messages in step with the header numbers.
    ''' </summary>
    Private Sub PGrid_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        HeaderIn = False
        Grid_Search_By = "Body"
        Summations()
        For I As Integer = 0 To PGrid.Rows.Count - 1
            PGrid.Rows(I).HeaderCell.Value = (I + 1).ToString
        Next
    End Sub

End Class
