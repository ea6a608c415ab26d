Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds a batch to the purchase bill, or refreshes its row when the batch is already on it.
    ''' BatchValue holds a batch ID, a comma-separated list of batch IDs picked together in the
    ''' batch dialog, or (when Indexfrom is "Product") a product ID whose first batch is used.
    ''' A nonzero Qty becomes the row's quantity; 0 leaves the quantity to be typed.
    ''' </summary>
    Public Sub Grid_Row_BatchAdd_Only(ByVal BatchValue As String, ByVal Indexfrom As String, ByVal Qty As Decimal)
        ' The whole body sits in one Try whose Catch is empty. A failure part way through leaves
        ' the row partly filled and skips the totals.
        Try
            If BatchValue Is Nothing Then Exit Sub
            If BatchValue.Trim = "" Then Exit Sub
            ' Each non-zero piece is added in turn with the same Indexfrom and Qty. For "12,15,"
            ' batch 12 is added, then 15, and the empty tail gives Val 0 and is skipped.
            If BatchValue.Contains(",") Then
                For Each OneBatch As String In BatchValue.Split(",")
                    If Val(OneBatch) <> 0 Then Grid_Row_BatchAdd_Only(Val(OneBatch).ToString, Indexfrom, Qty)
                Next
                Exit Sub
            End If

            Dim BatchID As Long = Val(BatchValue)
            ' In "Product" mode the value is a product ID, which is swapped for that product's
            ' lowest batch ID.
            If Indexfrom.ToUpper = "PRODUCT" Then BatchID = SingleInteger("Select Min(ID) From Master_BatchList Where Product='" & BatchID & "'", False)
            If BatchID = 0 Then Exit Sub

            ' DT is the form-level table and is replaced here by this one batch's row. The Left
            ' Join keeps the batch even without a matching product, and the IsNull fallbacks then
            ' give 0 or '' for those fields.
            DT = Get_Datatable("Select B.ID as BatchID,B.Product,IsNull(B.Quantity,0) as Quantity,IsNull(B.PTax,0) as PTax,B.BatchNo,B.Package,IsNull(B.MRP,0) as MRP,IsNull(B.SalesRate,0) as SalesRate,IsNull(B.PurchaseRate,0) as PurchaseRate,B.Code,IsNull(B.BWeight,0) as BWeight,IsNull(B.HUID,'') as HUID,IsNull(B.BDescription,'') as BDescription,B.ExpiryDate,IsNull(B.Comment3,'') as Comment3,IsNull(B.SPLInclRate,0) as SPLInclRate," &
                               "IsNull((Select Name From Master_Size Where ID=B.Size),'') AS BSize,IsNull((Select Name From Master_Style Where ID=B.Style),'') AS BStyle,IsNull((Select Name From Master_Color Where ID=B.Color),'') AS BColor,IsNull((Select Name From Master_Pattern Where ID=B.Pattern),'') AS BPattern," &
                               "P.Name,IsNull(P.Shortname,'') as Shortname,P.Parent,P.Pricetype,IsNull(P.Weightscale,0) as Weightscale,IsNull(P.Batch,0) as Batch,IsNull(P.Inclrate,0) as PInclrate,IsNull(P.Wholesale,0) as Wholesale,IsNull(P.Tax,0) as PTaxID " &
                               "From Master_BatchList B Left Join Master_Product P On B.Product=P.ID Where B.ID='" & BatchID & "'")
            If DT.Rows.Count = 0 Then Exit Sub

            ' A batch already on the bill reuses its row instead of getting a second one, and
            ' 10001 means no row holds it. If batch 42 is on row 3, rowIndex is 3 and that row's
            ' fields are refreshed in place.
            Dim rowIndex As Integer = BATCHEXIST(BatchID, 0, "ExistQty")
            If rowIndex = 10001 Then
                rowIndex = PGrid.Rows.Add()
                Grid_Row_Clear(rowIndex)
            End If
            ' A nonzero Qty replaces the row's quantity rather than adding to it. Scanning the
            ' same batch again with Qty 0 leaves the quantity unchanged.
            If Qty <> 0 Then PGrid.Rows(rowIndex).Cells("Quantity").Value = Qty

            With PGrid.Rows(rowIndex)
                ' The row Tag holds the product's Batch flag, which CGrid_KeyDown reads to decide
                ' whether a unit pick also sets rates.
                .Tag = Val(DT.Rows(0).Item("Batch"))
                .Cells("Product").Tag = DT.Rows(0).Item("Product")
                .Cells("Product").Value = DT.Rows(0).Item("Name")
                .Cells(Shortname.Name).Value = DT.Rows(0).Item("Shortname")
                .Cells("Company").Value = DT.Rows(0).Item("Parent")
                .Cells("BatchNO").Tag = DT.Rows(0).Item("BatchID")
                .Cells("BatchNO").Value = DT.Rows(0).Item("BatchNo")
                .Cells(Barcode.Name).Value = DT.Rows(0).Item("BatchNo")
                .Cells(HUID.Name).Value = DT.Rows(0).Item("HUID")
                ' The HUID cell shows the batch's HUID, while its Tag carries the product's
                ' Wholesale flag.
                .Cells(HUID.Name).Tag = Val(DT.Rows(0).Item("Wholesale"))
                .Cells("Package").Value = DT.Rows(0).Item("Package")
                ' BALANCEQTY and OldStockbal both take the batch's stock as it stands when the row
                ' is filled.
                .Cells("BALANCEQTY").Value = Val(DT.Rows(0).Item("Quantity"))
                .Cells(OldStockbal.Name).Value = Val(DT.Rows(0).Item("Quantity"))
                .Cells(OldSPLRate.Name).Value = Val(DT.Rows(0).Item("SPLInclRate"))
                .Cells("PurchaseRate").Value = Val(DT.Rows(0).Item("PurchaseRate"))
                .Cells("SalesRate").Value = Math.Round(Val(DT.Rows(0).Item("SalesRate")), 2)
                .Cells("MRPRate").Value = Math.Round(Val(DT.Rows(0).Item("MRP")), 2)
                .Cells("Code").Value = DT.Rows(0).Item("Code")
                ' The price list comes from the form's PricelistS value, not from the batch.
                .Cells(PRICELIST.Name).Value = PricelistS
                .Cells(Pricetype.Name).Value = DT.Rows(0).Item("Pricetype")
                .Cells("Weightscale").Tag = Val(DT.Rows(0).Item("Weightscale"))
                .Cells("inclrate").Tag = Val(DT.Rows(0).Item("PInclrate"))
                .Cells("Weight").Value = Val(DT.Rows(0).Item("BWeight"))
                .Cells("BDescription").Value = DT.Rows(0).Item("BDescription")
                .Cells("BComment3").Value = DT.Rows(0).Item("Comment3")
                .Cells("BSize").Value = DT.Rows(0).Item("BSize")
                .Cells("BStyle").Value = DT.Rows(0).Item("BStyle")
                .Cells("BColor").Value = DT.Rows(0).Item("BColor")
                .Cells("BPattern").Value = DT.Rows(0).Item("BPattern")
                Try
                    ' Because this has its own Try, a bad date only leaves BExpiryDate empty.
                    If Not IsDBNull(DT.Rows(0).Item("ExpiryDate")) Then .Cells("BExpiryDate").Value = Format(DT.Rows(0).Item("ExpiryDate"), "dd/MM/yyyy")
                Catch ex As Exception
                End Try

                ' The unit is the product's first price-list entry; its Qty is the pack size.
                .Cells("Unit").Tag = SingleInteger("Select Min(ID) From Master_Pricelist Where ProductName='" & Val(DT.Rows(0).Item("Product")) & "'", False)
                ' Both lookups key on the Unit Tag set just before them, so that Tag must be
                ' filled first.
                .Cells("Unit").Value = SingleString("Select (Select Name From Master_Unit Where ID=P.Unit) From Master_Pricelist P Where ID='" & Val(.Cells("Unit").Tag) & "'")
                .Cells("UnitQty").Tag = SingleInteger("Select Qty From Master_Pricelist Where ID='" & Val(.Cells("Unit").Tag) & "'", False)

                ' The batch's purchase tax comes first, then the product's tax, then the zero-rate
                ' tax account.
                Dim TaxID As Long = Val(DT.Rows(0).Item("PTax"))
                If TaxID = 0 Then TaxID = Val(DT.Rows(0).Item("PTaxID"))
                ' AccountType 50 is the account type that the TAX search in PGrid_CellENTER lists.
                ' The lowest ID among those with rate 0 is used.
                If TaxID = 0 Then TaxID = SingleInteger("Select Min(ID) From Master_Account Where AccountType=50 AND TAXRATE=0", False)
                .Cells("TAX").Tag = TaxID
                .Cells("TAX").Value = SingleString("Select Name From Master_Account Where ID='" & TaxID & "'")
                .Cells("TAXAmount").Tag = SingleDouble("Select TaxRate From Master_Account Where ID='" & TaxID & "'")
            End With

            ' Moving the current cell to Quantity leaves the cursor ready for typing. It also
            ' makes this the CurrentRow that SEARCHBATCH_INFO writes the barcode into.
            PGrid.CurrentCell = PGrid.Rows(rowIndex).Cells("Quantity")
            ' The row's own figures are computed first, then the bill totals, then the row is
            ' checked for errors.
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
        ' AccessibleName "VIEW" means the form was opened to show a saved voucher. TInvoice is set
        ' first because VIEWRowAdd is called with its text, and the empty OrderNo applies no order
        ' filter.
        If Me.AccessibleName = "VIEW" Then
            TInvoice.Text = Me.AccessibleDescription
            VIEWRowAdd(TABLE, TInvoice.Text, "")
        Else
            NewSales_Click(sender, e, True)
        End If
    End Sub

    ''' <summary>
    ''' Lays out the grid from the saved GridAdjustment rows of this purchase type.
    ''' </summary>
    Sub Template()
        ' Every column is hidden first, so any column without a GridAdjustment row for this grid
        ' name stays hidden.
        For i = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(i).Visible = False
        Next
        Dim D1 As New DataTable
        ' Rows come in Display_At order, and a null Visiblity counts as 'True'. The grid name is
        ' "SM_" plus the purchase type, the same name SaveTemplate_Click writes.
        D1 = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & SqlText("SM_" & Salestype.Text) & "' Order By Display_At")
        For i = 0 To D1.Rows.Count - 1
            ' Each row has its own Try, so an unknown Field name skips only that row. Visiblity is
            ' stored as text and converted to Boolean on assignment.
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
    ''' Save and Print share this handler. Nothing is saved unless the sender is visible,
    ''' Check_Relationship passes and a voucher number is present. A False from SaveHeader stops the
    ''' handler before printing, the SMS and the reset to a new bill.
    ''' </summary>
    Private Sub BTNSave_Click(sender As System.Object, e As System.EventArgs) Handles BTNSave.Click, BTNPrint.Click
        If sender.Visible = False Then Exit Sub
        If Check_Relationship() = False Then Exit Sub
        If TInvoice.Text = "" Then MsgBox("Invalid VNo") : Exit Sub
        Dim i As Boolean = SaveHeader() : If i = False Then Exit Sub
        ' The button name without its first three letters picks the action: "BTNPrint" gives
        ' "PRINT" and "BTNSave" gives "SAVE".
        Dim str As String = sender.Name.ToString.Substring(3).ToUpper
        If i = True Then
            If str = "PRINT" Then Set_PrintInfo(Salestype.Text, TInvoice.Text, False, "")
            Send_sms(Salestype.Text, Action, TInvoice.Text)
            NewSales_Click(sender, e, True)
        End If
    End Sub

    ''' <summary>
    ''' Writes the current column layout under the same grid name that Template reads.
    ''' </summary>
    Private Sub SaveTemplate_Click(sender As System.Object, e As System.EventArgs) Handles BTNSaveTemplate.Click
        Dim i As Integer = 0
        Dim k As Boolean = False
        Dim GridName As String = SqlText("SM_" & Salestype.Text)
        For i = 0 To PGrid.ColumnCount - 1
            ' New columns are inserted with width, header, visibility and position. Columns
            ' already saved get only their width updated, so a changed header, visibility or order
            ' is not stored for them.
            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & PGrid.Columns(i).Name.Replace("'", "''") & "' And GridName='" & GridName & "'", False) = 0 Then
                ' Cmd_Execute runs before AndAlso is tested, so every column is written, and k
                ' ends True only if every command succeeded. If column 0 succeeds, column 1 fails
                ' and column 2 succeeds, k goes True, then False, then True AndAlso False gives
                ' False. With no columns k stays False and the failure message shows.
                k = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & GridName & "','" & PGrid.Columns(i).Name.Replace("'", "''") & "','" & PGrid.Columns(i).Width & "','" & PGrid.Columns(i).HeaderText.Replace("'", "''") & "','" & PGrid.Columns(i).Visible & "','" & PGrid.Columns(i).DisplayIndex & "')") AndAlso (i = 0 OrElse k)
            Else
                k = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(i).Width & "' Where Field='" & PGrid.Columns(i).Name.Replace("'", "''") & "' And GridName='" & GridName & "'") AndAlso (i = 0 OrElse k)
            End If
        Next
        If k = True Then MsgBox("Template Saved") Else MsgBox("Try Again! Failed")
    End Sub

    ''' <summary>
    ''' Deletion needs a password that matches some ADMIN or MANAGER user. Cancelling the password
    ''' dialog does nothing, and a wrong password also resets the form to a new bill.
    ''' </summary>
    Private Sub DELETEStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles BTNDELETE.Click
        If BTNDELETE.Visible = False Then Exit Sub
        Dim X As Boolean = False
        If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
            If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(PASSWORDFORM.TextBox1.Text, "'", "''") & "'", False) <> 0 Then
                If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Net charges and body lines are deleted before the header.
                    X = Cmd_Execute("Delete From Netcharges_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    X = Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    X = Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    MsgBox("Deleted Successfully")
                    Action = "delete"

                    Send_sms(Salestype.Text, Action, TInvoice.Text)
                    NewSales_Click(sender, e, True)
                End If
            Else
                MsgBox("Wrong Password! Can't Delete It")
                NewSales_Click(sender, e, True)
            End If
        End If
    End Sub

    Private Sub RePrintToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles BTNReprint.Click
        ' The header must exist for a reprint. Set_PrintInfo gets True here as its third argument,
        ' while the save path passes False.
        If SingleInteger("Select count(*) from " & TABLE & "_Header where vno='" & Replace(TInvoice.Text, "'", "''") & "'", False) = 0 Then
            MsgBox("Bill No Not Available For Reprint?")
            Exit Sub
        End If
        If BTNReprint.Visible = False Then Exit Sub
        Set_PrintInfo(Salestype.Text, TInvoice.Text, True, "")
    End Sub

    Private Sub CMSDelete_Click(sender As System.Object, e As System.EventArgs) Handles CMSDelete.Click
        Try
            ' The Try covers the cases of no current row and of the uncommitted new row, which
            ' DataGridView will not remove.
            PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PGrid_CellENTER(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEnter
        Try
            ' The entered cell is highlighted, and the previously entered cell gets back the row's
            ' default selection colour. The Count test skips that restore when the old row no
            ' longer exists.
            PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
            If PGrid.Rows.Count > OLDCellRIndex Then PGrid.Rows(OLDCellRIndex).Cells(OLDCellCIndex).Style.SelectionBackColor = PGrid.CurrentRow.DefaultCellStyle.SelectionBackColor
            OLDCellCIndex = PGrid.CurrentCell.ColumnIndex
            OLDCellRIndex = PGrid.CurrentCell.RowIndex
        Catch ex As Exception
        End Try
        ' These flags send the Enter key in CGrid_KeyDown to its body-row branch.
        HeaderIn = False
        Grid_Search_By = "Body"
        Dim CP = PGrid.Columns(e.ColumnIndex).Name
        Try
            If (CP = "BENEFIT") Then
                ' Lists benefit names containing the typed text, up to the TOPSEARCH option's row
                ' count. The ID column stays in the data but is hidden.
                CGrid.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") MP.ID, MP.Name,MP.Description1, MP.Description2,MP.Description3  From Master_Benefit MP  Where Mp.NAME Like '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Order By MP.Name")
                If CGrid.DataSource IsNot Nothing Then CGrid.Columns("ID").Visible = False
            ElseIf (CP = "Product") Then
                ' The product lookup needs an exact match on short name or name, not a partial
                ' one.
                CGrid.DataSource = Get_Datatable("Select  MP.ID,MP.NAME  From Master_Product MP  Where (Mp.ShortName='" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "' OR MP.Name= '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "' )  ")
                If CGrid.DataSource IsNot Nothing Then CGrid.Columns("ID").Visible = False
            ElseIf (CP = "Unit") Then
                ' Lists the price-list entries of this row's product whose unit name contains the
                ' typed text. CGrid_KeyDown reads several of these columns by position, so their
                ' order must not change.
                CGrid.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") ID," &
                                                 "(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate," &
                                                 "Salesrate ,MRPRate,Freeproduct as FP,Freeproductqty as FPQty,PurchaseRate as Code,Salesrate1,Salesrate2 " &
                                                 " From  Master_Pricelist P Where ProductName ='" & Val(PGrid.CurrentRow.Cells("Product").Tag) & "' And" &
                                                 " (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Order By Name ")
                If CGrid.DataSource IsNot Nothing Then CGrid.Columns("ID").Visible = False
            ElseIf (CP = "TAX") Then
                ' Lists tax accounts whose name contains the text. The union puts names that start
                ' with the text ahead of the rest, so typing "VAT" puts "VAT 5" before "Input
                ' VAT".
                CGrid.DataSource = Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 AND ISGROUP=0 And Name Like '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Union All Select ID,Name,TaxRate From T Where ID Not In (Select ID From T Where Name Like '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%')")
                If CGrid.DataSource IsNot Nothing Then CGrid.Columns("ID").Visible = False
            Else
                ' Any other column clears both the search grid's data and its columns.
                CGrid.DataSource = Nothing
                CGrid.Columns.Clear()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
