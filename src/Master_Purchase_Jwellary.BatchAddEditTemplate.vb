Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds a batch (tag) to the bill, or refreshes its row when it is already on the bill.
    ''' BatchValue holds a batch ID, a comma-separated list of batch IDs picked together in the
    ''' batch dialog, or (when Indexfrom is "Product") a product ID whose first batch is used.
    ''' A nonzero Qty becomes the row's quantity; 0 leaves the quantity to be typed.
    ''' </summary>
    Public Sub Grid_Row_BatchAdd_Only(ByVal BatchValue As String, ByVal Indexfrom As String, ByVal Qty As Decimal)
        ' The empty Catch ends the add silently on any error, leaving the grid as far as the steps
        ' below had filled it.
        Try
            If BatchValue Is Nothing Then Exit Sub
            If BatchValue.Trim = "" Then Exit Sub
            ' Each comma-separated part is added by a recursive call with the same Indexfrom and
            ' Qty, and parts that read as 0 are skipped. For example, "12,,x,15" adds batches 12
            ' and 15.
            If BatchValue.Contains(",") Then
                For Each OneBatch As String In BatchValue.Split(",")
                    If Val(OneBatch) <> 0 Then Grid_Row_BatchAdd_Only(Val(OneBatch).ToString, Indexfrom, Qty)
                Next
                Exit Sub
            End If

            ' Val keeps only the leading number, so non-numeric text gives 0 and the method stops
            ' at the zero check below.
            Dim BatchID As Long = Val(BatchValue)
            ' ToUpper makes this test case-insensitive, so both "PRODUCT" and "Product" take the
            ' product branch.
            If Indexfrom.ToUpper = "PRODUCT" Then BatchID = SingleInteger("Select Min(ID) From Master_BatchList Where Product='" & BatchID & "'", False)
            If BatchID = 0 Then Exit Sub

            ' One query reads the batch joined to its product, with size, style, color, pattern
            ' and location turned into names. The IsNull defaults give Val below a number instead
            ' of DBNull.
            DT = Get_Datatable("Select B.ID as BatchID,B.Product,IsNull(B.Quantity,0) as Quantity,IsNull(B.PTax,0) as PTax,B.BatchNo,B.Package,IsNull(B.MRP,0) as MRP,IsNull(B.SalesRate,0) as SalesRate,IsNull(B.PurchaseRate,0) as PurchaseRate,B.Code,IsNull(B.BWeight,0) as BWeight,IsNull(B.HUID,'') as HUID,IsNull(B.BDescription,'') as BDescription,IsNull(B.Wastages,0) as Wastages,IsNull(B.MakingCharge,0) as MakingCharge," &
                               "IsNull((Select Name From Master_Size Where ID=B.Size),'') AS BSize,IsNull((Select Name From Master_Style Where ID=B.Style),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=B.Color),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=B.Pattern),'') AS BPattern," &
                               "P.Name,IsNull(P.Shortname,'') as Shortname,P.Parent,P.Type as ProductType,P.Pricetype,P.Unit,IsNull(P.Weightscale,0) as Weightscale,IsNull(P.Batch,0) as Batch,IsNull(P.Inclrate,0) as PInclrate,IsNull(P.Wholesale,0) as Wholesale,IsNull(P.Tax,0) as PTaxID,IsNull((Select Name From Master_Location Where ID=P.Location),'') as LocationName " &
                               "From Master_BatchList B Left Join Master_Product P On B.Product=P.ID Where B.ID='" & BatchID & "'")
            ' An ID with no batch row leaves the grid untouched.
            If DT.Rows.Count = 0 Then Exit Sub

            ' BATCHEXIST returns the entered row already holding this batch, or 10001 when none
            ' does. A batch already on the bill is refilled in place rather than added twice.
            Dim rowIndex As Integer = BATCHEXIST(BatchID, 0, "ExistQty")
            If rowIndex = 10001 Then
                ' The new row is cleared first, so its cells start from 0 or "" before they are
                ' filled.
                rowIndex = PGrid.Rows.Add()
                Grid_Row_Clear(rowIndex)
            End If
            ' A nonzero Qty replaces the quantity rather than adding to it. With 0, a re-added
            ' batch keeps the quantity already typed.
            If Qty <> 0 Then PGrid.Rows(rowIndex).Cells("Quantity").Value = Qty

            With PGrid.Rows(rowIndex)
                ' The row Tag holds the product's Batch flag, while the HUID Tag below holds its
                ' Wholesale flag.
                .Tag = Val(DT.Rows(0).Item("Batch"))
                .Cells("Product").Tag = DT.Rows(0).Item("Product")
                .Cells("Product").Value = DT.Rows(0).Item("Name")
                .Cells(Shortname.Name).Value = DT.Rows(0).Item("Shortname")
                .Cells("Company").Value = DT.Rows(0).Item("Parent")
                .Cells("Location").Value = DT.Rows(0).Item("LocationName")
                .Cells("BatchNO").Tag = DT.Rows(0).Item("BatchID")
                .Cells("BatchNO").Value = DT.Rows(0).Item("BatchNo")
                ' The Barcode cell also starts as the batch number. SEARCHBATCH_INFO overwrites it
                ' after this returns.
                .Cells(Barcode.Name).Value = DT.Rows(0).Item("BatchNo")
                .Cells(HUID.Name).Value = DT.Rows(0).Item("HUID")
                .Cells(HUID.Name).Tag = Val(DT.Rows(0).Item("Wholesale"))
                .Cells("Package").Value = DT.Rows(0).Item("Package")
                ' BALANCEQTY shows the stock quantity stored on the batch.
                .Cells("BALANCEQTY").Value = Val(DT.Rows(0).Item("Quantity"))
                .Cells(ProductType.Name).Value = DT.Rows(0).Item("ProductType")
                .Cells(PRICELIST.Name).Value = PricelistS
                .Cells(Pricetype.Name).Value = DT.Rows(0).Item("Pricetype")
                .Cells("PurchaseRate").Value = Val(DT.Rows(0).Item("PurchaseRate"))
                ' Sales rate and MRP are rounded to 2 places, e.g. 1234.567 gives 1234.57. The
                ' purchase rate is kept as stored.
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
                .Cells("Unit").Tag = DT.Rows(0).Item("Unit")
                ' The Unit Tag keeps the unit ID, and the Value shows the name looked up from that
                ' ID.
                .Cells("Unit").Value = SingleString("Select Name From Master_Unit Where ID='" & Val(DT.Rows(0).Item("Unit")) & "'")

                ' The batch's purchase tax comes first, then the product's tax, then the zero-rate
                ' tax account.
                Dim TaxID As Long = Val(DT.Rows(0).Item("PTax"))
                If TaxID = 0 Then TaxID = Val(DT.Rows(0).Item("PTaxID"))
                If TaxID = 0 Then TaxID = SingleInteger("Select Min(ID) From Master_Account Where AccountType=50 AND TAXRATE=0", False)
                .Cells("TAX").Tag = TaxID
                .Cells("TAX").Value = SingleString("Select Name From Master_Account Where ID='" & TaxID & "'")
                ' The TAX Tag keeps the chosen account ID and the TAXAmount Tag its TaxRate, so
                ' the name and rate always come from the same account.
                .Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & TaxID & "'")
            End With

            ' Leaving the Quantity cell current puts the cursor where the quantity is typed.
            ' SEARCHBATCH_INFO also relies on this row being current.
            PGrid.CurrentCell = PGrid.Rows(rowIndex).Cells("Quantity")
            ' Row totals are computed first, then bill totals, then the row error check whose
            ' ErrorText Check_Relationship tests.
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
        ' This runs at the end of form load after Clear, so a viewed voucher number replaces the
        ' new invoice number Clear assigned.
        If Me.AccessibleName = "VIEW" Then
            TInvoice.Text = Me.AccessibleDescription
            VIEWRowAdd(TABLE, TInvoice.Text, "")
        Else
            ' A sender other than BTNNew makes NewSales_Click start a new bill without asking.
            NewSales_Click(sender, e, True)
        End If
    End Sub

    ''' <summary>
    ''' Lays out the grid from the saved GridAdjustment rows of this voucher type.
    ''' </summary>
    Sub Template()
        ' Every column is hidden first, so only the fields listed for this grid become visible.
        For i = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(i).Visible = False
        Next
        Dim D1 As New DataTable
        ' The grid name is "JL_" plus the Salestype text with quotes doubled. A null Visiblity
        ' counts as visible.
        D1 = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Replace("JL_" & Salestype.Text, "'", "''") & "' Order By Display_At")
        For i = 0 To D1.Rows.Count - 1
            ' Each setting row has its own Try, so a Field naming no grid column skips only that
            ' row.
            Try
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Width = Val(D1.Rows(i).Item(1))
                ' Visiblity text such as "True" or "False" converts to Boolean. Other text throws
                ' after Width is already applied.
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Visible = D1.Rows(i).Item(2)
                PGrid.Columns.Item(D1.Rows(i).Item(0)).HeaderText = D1.Rows(i).Item(3)
                ' Rows arrive in Display_At order, so each DisplayIndex is applied in ascending
                ' sequence.
                PGrid.Columns.Item(D1.Rows(i).Item(0)).DisplayIndex = Val(D1.Rows(i).Item(4))
                PGrid.Columns.Item(D1.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception
            End Try
        Next
    End Sub

    Private Sub TAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAccount.Click
        Using Dig As New frmSEARCHDIALOG
            Dig.Tag = "ACCOUNT"
            ' The search dialog's filter limits the list to accounts of type 4.
            Dig.AccessibleDescription = " AND accounttype IN (4)"
            If Dig.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' An unknown name opens EDIT_ACCOUNT to create a supplier with the typed name. A
                ' known name puts its ID in the Tag.
                If General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Dig.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                    General_Class.EDIT_ACCOUNT(TAccount, 0, "SUPPLIER", 4, Dig.SEARCHTXT.Text, "")
                Else
                    TAccount.Tag = General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Dig.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                End If
                ' Accountinfor then fills the name, address, city and phone labels. A Tag of 0 or
                ' 37 falls back to cash with the company's details.
                Accountinfor()
            End If
        End Using
    End Sub

End Class
