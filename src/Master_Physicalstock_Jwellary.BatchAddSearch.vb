' Puts stock batches (tags) on the jewellery grid PGrid and lays that grid out. BATCHSEARCH works
' from a product: a product not flagged Wholesale=1 goes straight to Grid_Row_BatchAdd_Only, which
' uses that product's lowest batch ID, while a wholesale product opens MASTER_BATCH and passes on
' the picked ID or comma list. BATCHIDSEARCH takes a known batch ID and checks that it exists, the
' expiry option and NEGATIVESTOCK before adding it. Grid_Row_BatchAdd_Only reuses the row found by
' BATCHEXIST or clears a new one with Grid_Row_Clear, fills it from one joined query, then
' recalculates with RowSummations, Summations and Check_Error_Grid.
Partial Public Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds a batch (tag) to the bill, or refreshes its row when it is already on the bill.
    ''' BatchValue holds a batch ID, a comma-separated list of batch IDs picked together in the
    ''' batch dialog, or (when Indexfrom is "Product") a product ID whose first batch is used.
    ''' A nonzero Qty becomes the row's quantity; 0 leaves the quantity to be typed.
    ''' </summary>
    Public Sub Grid_Row_BatchAdd_Only(ByVal BatchValue As String, ByVal Indexfrom As String, ByVal Qty As Decimal)
        Try
            If BatchValue Is Nothing Then Exit Sub
            If BatchValue.Trim = "" Then Exit Sub
            ' A list is handled by one recursive call per item with the same Indexfrom and Qty,
            ' and items reading as 0 are skipped: "12,0,15" adds batches 12 and 15.
            If BatchValue.Contains(",") Then
                For Each OneBatch As String In BatchValue.Split(",")
                    If Val(OneBatch) <> 0 Then Grid_Row_BatchAdd_Only(Val(OneBatch).ToString, Indexfrom, Qty)
                Next
                Exit Sub
            End If

            Dim BatchID As Long = Val(BatchValue)
            ' For a product, the lowest batch ID of that product stands in for the batch. When
            ' this yields 0, nothing is added.
            If Indexfrom.ToUpper = "PRODUCT" Then BatchID = SingleInteger("Select Min(ID) From Master_BatchList Where Product='" & BatchID & "'", False)
            If BatchID = 0 Then Exit Sub

            ' One query joins the batch to its product. IsNull defaults make numeric columns read
            ' as 0 and texts as empty. Size, style, colour, pattern and location names are looked
            ' up by ID in subqueries.
            DT = Get_Datatable("Select B.ID as BatchID,B.Product,IsNull(B.Quantity,0) as Quantity,IsNull(B.PTax,0) as PTax,B.BatchNo,B.Package,IsNull(B.MRP,0) as MRP,IsNull(B.SalesRate,0) as SalesRate,IsNull(B.PurchaseRate,0) as PurchaseRate,B.Code,IsNull(B.BWeight,0) as BWeight,IsNull(B.HUID,'') as HUID,IsNull(B.BDescription,'') as BDescription,IsNull(B.Wastages,0) as Wastages,IsNull(B.MakingCharge,0) as MakingCharge," &
                               "IsNull((Select Name From Master_Size Where ID=B.Size),'') AS BSize,IsNull((Select Name From Master_Style Where ID=B.Style),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=B.Color),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=B.Pattern),'') AS BPattern," &
                               "P.Name,IsNull(P.Shortname,'') as Shortname,P.Parent,P.Type as ProductType,P.Pricetype,P.Unit,IsNull(P.Weightscale,0) as Weightscale,IsNull(P.Batch,0) as Batch,IsNull(P.Inclrate,0) as PInclrate,IsNull(P.Wholesale,0) as Wholesale,IsNull(P.Tax,0) as PTaxID,IsNull((Select Name From Master_Location Where ID=P.Location),'') as LocationName " &
                               "From Master_BatchList B Left Join Master_Product P On B.Product=P.ID Where B.ID='" & BatchID & "'")
            If DT.Rows.Count = 0 Then Exit Sub

            ' BATCHEXIST gives the row that already holds this batch, or 10001 when none does. An
            ' existing row is refreshed in place rather than added twice.
            Dim rowIndex As Integer = BATCHEXIST(BatchID, 0, "ExistQty")
            If rowIndex = 10001 Then
                ' A tag typed into an empty grid line fills that line; otherwise a line is added.
                If Indexfrom = "Grid" AndAlso PGrid.CurrentRow IsNot Nothing AndAlso Not PGrid.CurrentRow.IsNewRow AndAlso Val(PGrid.CurrentRow.Cells("Product").Tag & "") = 0 Then
                    rowIndex = PGrid.CurrentRow.Index
                Else
                    rowIndex = PGrid.Rows.Add()
                End If
                ' Only new lines and reused empty lines are cleared, so a row already on the bill
                ' keeps values such as its discount that the block below does not overwrite.
                Grid_Row_Clear(rowIndex)
            End If
            ' With Qty 0 an existing row keeps its quantity and a cleared row stays at 0 for the
            ' user to type.
            If Qty <> 0 Then PGrid.Rows(rowIndex).Cells("Quantity").Value = Qty

            With PGrid.Rows(rowIndex)
                ' The row's Tag keeps the product's Batch flag. The HUID cell's Tag below keeps
                ' its Wholesale flag.
                .Tag = Val(DT.Rows(0).Item("Batch"))
                .Cells("Product").Tag = DT.Rows(0).Item("Product")
                .Cells("Product").Value = DT.Rows(0).Item("Name")
                .Cells(Shortname.Name).Value = DT.Rows(0).Item("Shortname")
                .Cells("Company").Value = DT.Rows(0).Item("Parent")
                .Cells("Location").Value = DT.Rows(0).Item("LocationName")
                .Cells("BatchNO").Tag = DT.Rows(0).Item("BatchID")
                .Cells("BatchNO").Value = DT.Rows(0).Item("BatchNo")
                .Cells(Barcode.Name).Value = DT.Rows(0).Item("BatchNo")
                .Cells(HUID.Name).Value = DT.Rows(0).Item("HUID")
                .Cells(HUID.Name).Tag = Val(DT.Rows(0).Item("Wholesale"))
                .Cells("Package").Value = DT.Rows(0).Item("Package")
                ' BALANCEQTY shows the batch's stored quantity, which can differ from the counted
                ' quantity typed into Quantity.
                .Cells("BALANCEQTY").Value = Val(DT.Rows(0).Item("Quantity"))
                .Cells(ProductType.Name).Value = DT.Rows(0).Item("ProductType")
                .Cells(PRICELIST.Name).Value = PricelistS
                .Cells(Pricetype.Name).Value = DT.Rows(0).Item("Pricetype")
                .Cells("PurchaseRate").Value = Val(DT.Rows(0).Item("PurchaseRate"))
                ' Rates are rounded to two places, so a stored 1234.567 shows as 1234.57.
                .Cells("SalesRate").Value = Math.Round(Val(DT.Rows(0).Item("SalesRate")), 2)
                .Cells("MRPRate").Value = Math.Round(Val(DT.Rows(0).Item("MRP")), 2)
                .Cells("Code").Value = DT.Rows(0).Item("Code")
                .Cells("Weightscale").Tag = Val(DT.Rows(0).Item("Weightscale"))
                .Cells("inclrate").Tag = Val(DT.Rows(0).Item("PInclrate"))
                .Cells("Weight").Value = Val(DT.Rows(0).Item("BWeight"))
                .Cells(WastagesRate.Name).Value = Val(DT.Rows(0).Item("Wastages"))
                .Cells(MakingCharge.Name).Value = Val(DT.Rows(0).Item("MakingCharge"))
                .Cells("BDescription").Value = DT.Rows(0).Item("BDescription")
                .Cells("BSize").Value = DT.Rows(0).Item("BSize")
                .Cells("BStyle").Value = DT.Rows(0).Item("BStyle")
                .Cells("BColor").Value = DT.Rows(0).Item("BColor")
                .Cells("BPattern").Value = DT.Rows(0).Item("BPattern")
                .Cells("Unit").Tag = Val(DT.Rows(0).Item("Unit") & "")
                ' Unit keeps its ID in the Tag and the unit's name as the shown value.
                .Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & Val(DT.Rows(0).Item("Unit") & "") & "'")

                ' The batch's purchase tax comes first, then the product's tax, then the zero-rate
                ' tax account.
                Dim TaxID As Long = Val(DT.Rows(0).Item("PTax"))
                If TaxID = 0 Then TaxID = Val(DT.Rows(0).Item("PTaxID"))
                If TaxID = 0 Then TaxID = SingleInteger("Select Min(ID) From Master_Account Where AccountType=50 AND TAXRATE=0", False)
                .Cells("TAX").Tag = TaxID
                .Cells("TAX").Value = SingleString("Select Name From Master_Account Where ID='" & TaxID & "'")
                ' The rate of the chosen tax account is kept in the TAXAmount cell's Tag, beside
                ' the tax name and ID in the TAX cell.
                .Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & TaxID & "'")
            End With

            ' Focus moves to Quantity so it can be typed next. Row totals are then worked out
            ' before the bill totals and the row check.
            PGrid.CurrentCell = PGrid.Rows(rowIndex).Cells("Quantity")
            RowSummations(rowIndex, "")
            Summations("")
            Check_Error_Grid(rowIndex)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the voucher named in AccessibleDescription when the form was opened to VIEW it;
    ''' otherwise starts a new bill.
    ''' </summary>
    Public Sub Goto_Edit(ByVal sender As Object, ByVal e As EventArgs)
        ' In VIEW mode the form's AccessibleDescription is the voucher number, and VIEWRowAdd
        ' loads its rows for the form's TABLE.
        If Me.AccessibleName = "VIEW" Then
            TInvoice.Text = Me.AccessibleDescription
            VIEWRowAdd(TABLE, TInvoice.Text, "")
        Else
            NewSales_Click(sender, e, True)
        End If
    End Sub

    ''' <summary>
    ''' Lays out the grid from the saved GridAdjustment rows of this voucher type.
    ''' </summary>
    Sub Template()
        Dim D1 As New DataTable
        ' The layout key is "JL_" plus the voucher type, with quotes doubled for the SQL text.
        D1 = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Replace("JL_" & Salestype.Text, "'", "''") & "' Order By Display_At")
        ' With no saved layout the grid keeps its designed columns rather than showing none.
        For i = 0 To PGrid.ColumnCount - 1
            If D1.Rows.Count <> 0 Then PGrid.Columns(i).Visible = False
        Next
        ' Each saved row names a column in Field. A null Visiblity counts as visible, sorting is
        ' turned off, and a row naming an unknown column is skipped by the Try.
        For i = 0 To D1.Rows.Count - 1
            Try
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Width = Val(D1.Rows(i).Item(1))
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Visible = D1.Rows(i).Item(2)
                PGrid.Columns.Item(D1.Rows(i).Item(0)).HeaderText = D1.Rows(i).Item(3)
                PGrid.Columns.Item(D1.Rows(i).Item(0)).DisplayIndex = Val(D1.Rows(i).Item(4))
                PGrid.Columns.Item(D1.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when the batch exists, passes the expiry rule and NEGATIVESTOCK, and has
    ''' been handed to Grid_Row_BatchAdd_Only. Any exception gives False.
    ''' </summary>
    Public Function BATCHIDSEARCH(ByVal AccessDesc As String, ByVal BatchID As Integer, ByVal Indexfrom As String) As Boolean
        Try
            Dim BExist As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "'", False)
            If BExist = 0 Then
                Return False
            End If
            ' Under "NOT ALLOW", a batch whose ExpiryDate falls before today is refused. The
            ' yyyy-MM-dd format keeps the comparison in date order.
            If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "' and ExpiryDate<'" & Format(Now, "yyyy-MM-dd") & "'", False) = 1 Then
                    MsgBox("Expiry stock not allowed")
                    Return False
                End If
            End If
            ' This path checks NEGATIVESTOCK for every batch, while BATCHSEARCH checks it only for
            ' purchase returns.
            If NEGATIVESTOCK("Master_BatchList", BatchID) = False Then Return False
            Grid_Row_BatchAdd_Only(BatchID, Indexfrom, 0)
            If Indexfrom = "Grid" Then PGrid.Focus()
            Return True
        Catch ex As Exception
            Return False
        Finally

        End Try
    End Function

    Public Function BATCHSEARCH(ByVal AccessDesc As String, ByVal ProductID As Integer, ByVal Indexfrom As String) As Boolean
        ' Products not flagged Wholesale=1 skip the batch dialog, and their first batch is added
        ' directly.
        If SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & ProductID & "'", False) = 0 Then
            Call Grid_Row_BatchAdd_Only(ProductID, "PRODUCT", 0)
            Return True
        Else

            ' The dialog gets the company, the user, the voucher number and the grid name, with
            ' the product's ID in Tag and its name in AccessibleName.
            Dim BatchObject As New MASTER_BATCH
            BatchObject.CompanyID = Val(MAINFORM.CompanyName.Tag)
            BatchObject.UserID = Val(MAINFORM.Username.Tag)
            BatchObject.VNo = TInvoice.Text
            BatchObject.GridName = "MASTERBATCH_PURCHASE"
            BatchObject.AccessibleDescription = AccessDesc
            BatchObject.Tag = ProductID
            BatchObject.AccessibleName = SingleString("Select Name From Master_Product Where ID='" & ProductID & "'")
            Try
                If BatchObject.ShowDialog() = Windows.Forms.DialogResult.OK Then


                    ' The batch ID picked in the dialog comes back in BATCHTXT.Tag and must exist
                    ' in Master_BatchList before anything is added.
                    If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & Convert.ToString(BatchObject.BATCHTXT.Tag).Replace("'", "''") & "'", False) = 0 Then Return False

                    If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                        ' Here expiry is measured against DateValue rather than the current date
                        ' used in BATCHIDSEARCH.
                        If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & Convert.ToString(BatchObject.BATCHTXT.Tag).Replace("'", "''") & "' and ExpiryDate<'" & Format(DateValue, "yyyy-MM-dd") & "'", False) = 1 Then
                            MsgBox("Expiry stock not allowed")
                            Return False
                        End If
                    End If

                    If TABLE = "PURCHASERETURN" Then
                        If NEGATIVESTOCK("Master_BatchList", BatchObject.BATCHTXT.Tag) = False Then Return False
                    End If
                    ' A Nothing AccessibleName is treated as empty so Contains can run. A comma
                    ' list there means several batches were picked together, and
                    ' Grid_Row_BatchAdd_Only splits it.
                    If BatchObject.BATCHTXT.AccessibleName Is Nothing Then BatchObject.BATCHTXT.AccessibleName = ""
                    If BatchObject.BATCHTXT.AccessibleName.Contains(",") Then
                        Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.AccessibleName, Indexfrom, 0)
                    Else
                        Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.Tag, Indexfrom, 0)
                    End If

                    If Indexfrom = "Grid" Then PGrid.Focus()
                    Return True
                Else
                    Return False

                End If
            Catch ex As Exception
                Return False
            End Try
        End If
    End Function



    ''' <summary>
    ''' Resets quantity, rate, discount, tax and amount cells so a reused or new line starts from
    ''' zero. Product, weight and location cells are left for Grid_Row_BatchAdd_Only to overwrite.
    ''' </summary>
    Public Sub Grid_Row_Clear(ByVal RN As Integer)
        PGrid.Rows(RN).Cells("Package").Value = ""
        PGrid.Rows(RN).Cells("BatchNO").Value = ""
        PGrid.Rows(RN).Cells("Quantity").Value = 0
        PGrid.Rows(RN).Cells("Unit").Value = ""
        PGrid.Rows(RN).Cells("Unit").Tag = ""
        PGrid.Rows(RN).Cells("SalesRate").Value = ""
        PGrid.Rows(RN).Cells("MRPRate").Value = ""
        PGrid.Rows(RN).Cells("Code").Value = ""
        PGrid.Rows(RN).Cells("PurchaseRate").Value = 0
        PGrid.Rows(RN).Cells("DiscountAmount").Value = 0
        PGrid.Rows(RN).Cells("DiscountRate").Value = 0
        PGrid.Rows(RN).Cells("TaxAmount").Value = 0
        PGrid.Rows(RN).Cells("Tax").Value = ""
        PGrid.Rows(RN).Cells("Tax").Tag = ""
        PGrid.Rows(RN).Cells(Taxable.Name).Value = 0
        PGrid.Rows(RN).Cells("NetAmount").Value = 0
        PGrid.Rows(RN).Cells("BDescription").Value = ""
    End Sub

End Class
