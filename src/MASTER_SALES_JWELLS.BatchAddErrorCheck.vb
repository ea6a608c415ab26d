' Adds a jewellery batch to the sales grid, checks grid rows for errors, highlights the entry
' boxes and stops the form closing while rows remain. Grid_Row_BatchAdd_Only loads batch, product,
' stock and rate data with one query. It then picks or appends a grid row and fills its cells.
' Finally it calls RowSummations, Summations, Check_Error_Grid and JEWELEDIT, in that order.
' Across the row, cell Tags hold IDs and cell Values hold display names, and Check_Error_Grid
' requires both to be set. Check_Error_Grid puts an ErrorText on each bad cell and joins the
' failed fields into the row's ErrorText.
Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    ''DeclareDatatableforSerach,DataentryandReports

    Public Sub Grid_Row_BatchAdd_Only(ByVal BatchValue As String, ByVal Indexfrom As String)
        ' Every failure in this method is caught and ignored, so a bad batch leaves the grid as it
        ' was, or with a row only partly filled.
        Try
            ' A blank batch value exits before any database call.
            If BatchValue = "" Then Exit Sub
            ' Stock is the sum of receipts minus the sum of issues for the batch, or 0 when it has
            ' no stock rows. Quotes are doubled so that a quote in the scanned value stays inside
            ' the string literal.
            DT = General_Class.Get_Datatable("Select B.ID as BatchID,B.Product,(Select IsNull(Sum(RQty)-Sum(IQty),0) From Torlarel_Stock Where BatchNo=B.ID) as Quantity,B.PTax,P.Type as ProductType,P.Pricetype,P.Pricetype as Weightscale,0 as Batch,P.Name,P.Unit,(Select Name from Master_Unit where ID=P.Unit) as Unitname,0 as InclRate,P.Parent,B.Package,B.BatchNO,B.Discount,B.MRP,B.SalesRate,B.SalesRate1,B.SalesRate2,B.SalesRate3,B.STax,B.PurchaseRate,B.Code,B.FreeProduct,(Select Name From Master_Product Where ID=B.FreeProduct) AS FreeProductName,IsNull((Select Name From Master_Size Where ID=B.Size),'') AS BSize,IsNull((Select Name From Master_Style Where ID=B.Style),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=B.Color),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=B.Pattern),'') AS BPattern,B.FreeProductQty,IsNull(B.BDescription,'') as BDescription,IsNull(B.BWeight,0) as BWeight,B.Wastages,B.MakingCharge From Master_BatchList B Left Join Master_Product P On B.Product=P.ID Where B.ID Like  '" & BatchValue.Replace("'", "''") & "' ")
            ' An unknown batch ID returns no rows and adds nothing to the grid.
            If DT.Rows.Count = 0 Then Exit Sub
            Dim rowIndex As Integer = 0
            ' BATCHEXIST returns the grid row to fill. The value 10001 is handled on the next
            ' line.
            rowIndex = BATCHEXIST(DT.Rows(0).Item("BatchID"), 0, "ExistQty")
            ' In this single-line If, both statements run only on 10001: a row is appended and its
            ' index is used.
            If rowIndex = 10001 Then PGrid.Rows.Add() : rowIndex = PGrid.Rows.Count - 1
            ' Clearing the batch box leaves it empty for the next scan.
            TBatchNo.Clear()
            Dim Qty As Double = 0.0
            ' The quantity is 1 when TQuantity reads 0 or is visible. Otherwise its value is used:
            ' a hidden box holding "3" gives 3.
            If Val(TQuantity.Text) = 0.0 Or TQuantity.Visible = True Then Qty = 1.0 Else Qty = Val(TQuantity.Text)
            ' The quantity cell gets what BATCHEXIST returns for this batch and Qty, not Qty
            ' itself.
            PGrid.Rows(rowIndex).Cells("Quantity").Value = BATCHEXIST(DT.Rows(0).Item("BatchID"), Qty, "Qty")

            PGrid.Rows(rowIndex).Cells("Product").Tag = DT.Rows(0).Item("Product")
            ' Moving the current cell to Product selects the row just filled.
            PGrid.CurrentCell = PGrid.Rows(rowIndex).Cells("Product")
            ' Quantity is the tag's pieces left, as the stock the program keeps (Torlarel_Stock) counts them.
            Dim Existquantity As Decimal = Val(DT.Rows(0).Item("Quantity") & "")
            PGrid.Rows(rowIndex).Cells("BALANCEQTY").Value = Existquantity
            PGrid.Rows(rowIndex).Cells(WastagesRate.Name).Tag = DT.Rows(0).Item("Producttype")
            PGrid.Rows(rowIndex).Cells("Company").Value = DT.Rows(0).Item("Parent")
            PGrid.Rows(rowIndex).Cells("Product").Value = DT.Rows(0).Item("Name")
            PGrid.Rows(rowIndex).Cells("BatchNO").Value = DT.Rows(0).Item("BatchNO")
            PGrid.Rows(rowIndex).Cells("Unit").Tag = DT.Rows(0).Item("Unit")
            PGrid.Rows(rowIndex).Cells("Unit").Value = DT.Rows(0).Item("UnitName")
            PGrid.Rows(rowIndex).Cells(ProductType.Name).Value = DT.Rows(0).Item("ProductType")
            PGrid.Rows(rowIndex).Cells("BatchNO").Tag = DT.Rows(0).Item("BatchID")
            PGrid.Rows(rowIndex).Cells("PRICELIST").Value = DT.Rows(0).Item("Pricetype")
            ' This is the batch's stored rate, which weight-wise rows replace below.
            PGrid.Rows(rowIndex).Cells("SalesRate").Value = Decimal.Round(DT.Rows(0).Item("SalesRate"), 2)

            ' For weight-wise rows, the metal's rate label replaces the batch rate. A product type
            ' outside the five listed keeps the batch rate.
            If PGrid.Rows(rowIndex).Cells(PRICELIST.Name).Value = "Weight Wise Rate" Then
                Dim ID As String = PGrid.Rows(rowIndex).Cells(ProductType.Name).Value.ToString.ToLower
                If ID = "gold" Then
                    PGrid.Rows(rowIndex).Cells("SalesRate").Value = Val(LGold.Text)
                ElseIf ID = "silver" Then
                    PGrid.Rows(rowIndex).Cells("SalesRate").Value = Val(LSilver.Text)
                ElseIf ID = "bronze" Then
                    PGrid.Rows(rowIndex).Cells("SalesRate").Value = Val(LBronze.Text)
                ElseIf ID = "diamond" Then
                    PGrid.Rows(rowIndex).Cells("SalesRate").Value = Val(LDiamond.Text)
                ElseIf ID = "platinum" Then
                    PGrid.Rows(rowIndex).Cells("SalesRate").Value = Val(LPlatinum.Text)
                Else
                End If
            End If

            Try
                ' Weight, wastage, making charge and description are filled together, so one
                ' failure here skips the rest of this group.
                PGrid.Rows(rowIndex).Cells(Weight.Name).Value = Val(DT.Rows(0).Item("BWeight"))
                PGrid.Rows(rowIndex).Cells(WastagesRate.Name).Value = Val(DT.Rows(0).Item("Wastages"))
                PGrid.Rows(rowIndex).Cells(MakingCharge.Name).Value = Val(DT.Rows(0).Item("MakingCharge"))
                PGrid.Rows(rowIndex).Cells(Description.Name).Value = DT.Rows(0).Item("BDescription")
            Catch ex As Exception
            End Try

            PGrid.Rows(rowIndex).Cells("MRPRate").Value = Decimal.Round(CDec(Val(DT.Rows(0).Item("MRP"))), 2)
            PGrid.Rows(rowIndex).Cells("Code").Value = DT.Rows(0).Item("Code")
            PGrid.Rows(rowIndex).Cells("PurchaseRate").Value = DT.Rows(0).Item("PurchaseRate")
            ' InclRate is read after the metal-rate override, so it holds the final sales rate.
            Dim InclRate As Decimal = Decimal.Round(PGrid.Rows(rowIndex).Cells("SalesRate").Value, 2)
            Dim Discount As Decimal = Val(DT.Rows(0).Item("Discount"))
            PGrid.Rows(rowIndex).Cells("DiscountRate").Value = Discount
            ' A null PTAX becomes 0, and the line after this block replaces it.
            Try
                If IsDBNull(DT.Rows(0).Item("PTAX")) Then
                    PGrid.Rows(rowIndex).Cells("TAX").Tag = 0
                Else
                    PGrid.Rows(rowIndex).Cells("TAX").Tag = DT.Rows(0).Item("PTAX")
                End If
            Catch ex As Exception
            End Try
            ' A missing or zero tax Tag falls back to the lowest account ID of type 50 whose tax
            ' rate is 0.
            If PGrid.Rows(rowIndex).Cells("TAX").Tag Is Nothing Then PGrid.Rows(rowIndex).Cells("TAX").Tag = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=50  AND TAXRATE=0", False) Else If Val(PGrid.Rows(rowIndex).Cells("TAX").Tag) = 0 Then PGrid.Rows(rowIndex).Cells("TAX").Tag = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=50  AND TAXRATE=0", False)

            ' The TAXAmount Tag holds the percentage rate of the chosen tax account.
            PGrid.Rows(rowIndex).Cells("TAXAmount").Tag = General_Class.SingleDouble("Select TaxRate From Master_Account Where ID='" & Val(PGrid.Rows(rowIndex).Cells("TAX").Tag) & "'")

            ' Tax is charged on the rate after discount. A 3 rate on 5000 with a 200 discount
            ' gives 3/100*4800 = 144.
            PGrid.Rows(rowIndex).Cells("TAXAmount").Value = Val(PGrid.Rows(rowIndex).Cells("TAXAmount").Tag) / 100 * (PGrid.Rows(rowIndex).Cells("SalesRate").Value - Val(PGrid.Rows(rowIndex).Cells("DiscountRate").Value))
            PGrid.Rows(rowIndex).Cells("TAX").Value = General_Class.SingleString("Select Name From Master_Account Where ID='" & Val(PGrid.Rows(rowIndex).Cells("TAX").Tag) & "'")
            ' This overwrites the Code cell set above with a value worked out from the purchase
            ' rate.
            PGrid.Rows(rowIndex).Cells("CODE").Value = General_Class.Get_Code(PGrid.Rows(rowIndex).Cells("PurchaseRate").Value)

            Try
                PGrid.Rows(rowIndex).Cells("BSize").Value = DT.Rows(0).Item("BSize")
                ' The company ID is read from the batch, and its name then replaces the Parent
                ' value set earlier.
                PGrid.Rows(rowIndex).Cells("Company").Tag = General_Class.SingleString("Select Companyname From Master_BatchList where ID='" & DT.Rows(0).Item("BatchID") & "'")
                PGrid.Rows(rowIndex).Cells("Company").Value = General_Class.SingleString("Select Name From Master_Company where ID='" & Val(PGrid.Rows(rowIndex).Cells("Company").Tag) & "'")
                PGrid.Rows(rowIndex).Cells("BPattern").Value = DT.Rows(0).Item("BPattern")
                PGrid.Rows(rowIndex).Cells("BColor").Value = DT.Rows(0).Item("BColor")
                PGrid.Rows(rowIndex).Cells("BStyle").Value = DT.Rows(0).Item("BStyle")
            Catch ex As Exception
            End Try
            ' Clearing the label first stops an earlier "NEGATIVE STOCK" warning from carrying
            ' over to this batch.
            ErrorLable.Text = ""
            ' A balance of 0 or less marks the whole row red and underlined. The row is still
            ' kept.
            If PGrid.Rows(rowIndex).Cells("BALANCEQTY").Value <= 0 Then
                Try
                    PGrid.Rows(rowIndex).DefaultCellStyle.ForeColor = Color.Red
                    PGrid.Rows(rowIndex).DefaultCellStyle.Font = New Font(PGrid.RowsDefaultCellStyle.Font, FontStyle.Underline)
                    ErrorLable.Text = "NEGATIVE STOCK"
                Catch ex As Exception
                End Try
            End If
            Try
                ' The salesman defaults to the lowest account ID of type 6, and its name is looked
                ' up from that ID.
                PGrid.Rows(rowIndex).Cells("Salesman").Tag = General_Class.SingleInteger("Select Min(ID) from Master_Account Where AccountType=6", False)
                PGrid.Rows(rowIndex).Cells("Salesman").Value = General_Class.SingleString("Select Name from Master_Account Where ID=" & Val(PGrid.Rows(rowIndex).Cells("Salesman").Tag))
            Catch ex As Exception
            End Try
            ' These calls run only after every cell is filled, so they see the final rate, tax and
            ' quantity.
            RowSummations(rowIndex, "")
            Summations("")
            Check_Error_Grid(rowIndex)
            JEWELEDIT(rowIndex)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Validates one row. Every check clears its cell's ErrorText when it passes, so calling this
    ''' again after an edit removes stale marks.
    ''' </summary>
    Public Sub Check_Error_Grid(ByVal RowIndex As Integer)
        Dim Bool_Change As Boolean = False
        Dim ErrMessage As String = ""


        ' The grid's blank new-entry row is never validated.
        If RowIndex = PGrid.NewRowIndex Then Exit Sub

        If Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) = 0 Then
            ' A zero quantity is an error only while the ZEROQTY setting's Value1 is 0.
            If General_Class.SingleInteger("SELECT Value1 FROM General_Settings WHERE Description ='ZEROQTY'", False) = 0 Then
                PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity"
                ErrMessage = "Qty;"
                Bool_Change = True
            End If
        Else
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
        End If

        'PRODUCTNAME CHECK
        If Val(PGrid.Rows(RowIndex).Cells("Product").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Product").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = "Invalid Product"
            ErrMessage = ErrMessage & "Product;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = ""
        End If

        ' The batch check runs only when the BatchNO Tag is neither DBNull nor equal to Nothing.
        If IsDBNull(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) Then
        ElseIf PGrid.Rows(RowIndex).Cells("BatchNO").Tag = Nothing Then
        Else
            If Convert.ToString(PGrid.Rows(RowIndex).Cells("BatchNO").Value) = "" Or Val(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) = 0 Then
                PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = "Invalid BatchNO"
                ErrMessage = ErrMessage & "BatchNO;"
                Bool_Change = True
            Else
                PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = ""
            End If
        End If

        ' Weight must be positive only on weight-wise rows.
        If PGrid.Rows(RowIndex).Cells(PRICELIST.Name).Value = "Weight Wise Rate" Then
            If 0 >= Val(PGrid.Rows(RowIndex).Cells("weight").Value) Then
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = "Invalid Weight"
                ErrMessage = ErrMessage & "weight;"
                Bool_Change = True
            Else
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
            End If
        End If

        If Val(PGrid.Rows(RowIndex).Cells("Unit").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Unit").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = "Invalid Unit"
            ErrMessage = ErrMessage & "Unit;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = ""
        End If

        'TAXCHECK()
        Try
            ' Any exception from this tax check is ignored, so the Tax cell keeps its old
            ' ErrorText.
            If Val(PGrid.Rows(RowIndex).Cells(TAX.Name).Tag) = 0 Or PGrid.Rows(RowIndex).Cells(TAX.Name).Value = "" Then
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = "Invalid Tax"
                ErrMessage = ErrMessage & "Tax;"
                Bool_Change = True
            Else
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = ""
            End If
        Catch ex As Exception
        End Try
        If Val(PGrid.Rows(RowIndex).Cells("Salesrate").Value) <= 0 Then
            ' The message uses the column header text, so it follows whatever the grid names that
            ' column.
            PGrid.Rows(RowIndex).Cells("Salesrate").ErrorText = "Invalid " & PGrid.Columns("Salesrate").HeaderText
            ErrMessage = ErrMessage & PGrid.Columns("Salesrate").HeaderText & ";"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Salesrate").ErrorText = ""
        End If

        Try
            ' When SALESALERT is 1, a rate not above purchase cost sets the cell error. It does
            ' not set Bool_Change, so the row text shows it only if another check also fails.
            If MAINFORM.GENERAL_OPTIONS_1("SALESALERT") = 1 Then
                If Val(PGrid.Rows(RowIndex).Cells("SalesRate").Value) <= Val(PGrid.Rows(RowIndex).Cells("PurchaseRate").Value) Then
                    PGrid.Rows(RowIndex).Cells("Salesrate").ErrorText = "Purchaserate>=SalesRate Please Change"
                    PGrid.Rows(RowIndex).Cells("Salesrate").Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Dim Difference As Decimal = Val(PGrid.Rows(RowIndex).Cells("SalesRate").Value) - Val(PGrid.Rows(RowIndex).Cells("PurchaseRate").Value)
                    ErrMessage &= "Purchaserate>=SalesRate Please Change"
                End If
            End If
        Catch ex As Exception
        End Try
        ' Stock is enforced only on the SALES table with NOT ALLOW set. A balance of 2 against a
        ' quantity of 3 fails and replaces any zero-quantity error text.
        If TABLE = "SALES" Then
            If MAINFORM.GENERAL_OPTIONS_1("NEGATIVESTOCK") = "NOT ALLOW" Then
                If Val(PGrid.Rows(RowIndex).Cells("BALANCEQTY").Value) < Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) Then
                    ErrMessage &= PGrid.Columns("Quantity").HeaderText & ";"
                    PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Negative Stock"
                    Bool_Change = True
                Else
                    PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
                End If
            End If
        End If


        ' ErrMessage builds up names such as "Qty;Unit;", so the row shows "Error: Qty;Unit;".
        If Bool_Change = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " & ErrMessage
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If
        If Bool_Change = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " & ErrMessage
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If


    End Sub

    ''' <summary>
    ''' Each focus resets stop_batchfocus and highlights the box that has focus.
    ''' </summary>
    Private Sub Data_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBatchNo.GotFocus, TQuantity.GotFocus, TCashreceipt.GotFocus
        stop_batchfocus = False
        sender.BackColor = Color.NavajoWhite
        sender.ForeColor = Color.Blue
    End Sub
    Private Sub Data_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBatchNo.LostFocus, TQuantity.LostFocus, TCashreceipt.LostFocus
        sender.BackColor = Color.Azure
        sender.ForeColor = Color.Black
        ' Only TQuantity is cleared when it loses focus. The batch and cash-receipt text are kept.
        Select Case sender.nAME
            Case "TBatchNo", "TCashreceipt"
            Case Else
                sender.Text = ""
        End Select
    End Sub

    Private Sub MASTER_SALES_JWELLS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form cannot close while the grid has rows. With 3 rows the status reads "3
        ' Records,Can't Close".
        If PGrid.RowCount <> 0 Then
            e.Cancel = True
            LStatus.Text = PGrid.RowCount & " Records,Can't Close"
        Else
        End If
    End Sub
End Class
