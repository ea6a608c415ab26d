Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports DevExpress
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the form up for one product and one mode, then fills the grid. The form's Tag supplies
    ''' the product ID and AccessibleName the product name. AccessibleDescription chooses the mode:
    ''' EDIT lets single cells be selected and shows the change button, while SELECT selects whole
    ''' rows, hides the grid's blank new row and focuses the search box. Any other value, such as
    ''' NEW, leaves both controls hidden.
    ''' </summary>
    Sub LOADQUERY()
        DGV.Rows.Clear()
        Dim SELECTPRODUCTTYPE As String = ""
        Dim GROUPBY As String = ""
        Dim Generateflag As String = ""
        QUERY = ""
        ' LOADDATA filters on LID.Text, so the product ID must be copied here before the grid is
        ' loaded.
        LID.Text = Me.Tag
        LProduct.Text = Me.AccessibleName
        BTN_CHANGE.Visible = False
        BATCHTXT.Visible = False
        If Me.AccessibleDescription = "EDIT" Then
            DGV.SelectionMode = DataGridViewSelectionMode.CellSelect
            BTN_CHANGE.Visible = True
            BATCHTXT.Visible = False
        ElseIf Me.AccessibleDescription = "SELECT" Then
            DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGV.AllowUserToAddRows = False
            BTN_CHANGE.Visible = False
            BATCHTXT.Visible = True
            BATCHTXT.Visible = True
            BATCHTXT.Focus()
        End If
        ' LOADDATA runs only after the mode is set, because its search filter depends on
        ' AccessibleDescription and BATCHTXT.
        LOADDATA()
        ' With Panel_Search_V False, the search box is hidden again after loading and the grid
        ' becomes read-only, so a batch can only be picked by moving through the rows. Any
        ' exception from the focus or read-only step is ignored.
        If Panel_Search_V = False Then
            BATCHTXT.Visible = False
            Try
                BTN_Select.Focus()
                DGV.ReadOnly = True
            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Builds a filter tail from the mode and the search text, runs one query on MASTER_BATCHLIST
    ''' for the product in LID, and copies each result row into DGV. The row Tag keeps the batch ID.
    ''' For lookup cells, the Tag keeps the related ID and the Value keeps its display name.
    ''' </summary>
    Sub LOADDATA()
        Try
            DGV.Rows.Clear()
            Dim LQUERY As String = ""
            ' Quotes are stripped because the text is pasted into LIKE literals, so typing O'Neil
            ' searches for ONeil.
            BATCHTXT.Text = BATCHTXT.Text.Replace("'", "")
            Dim ProducttypeQuery As String = ""
            ' EDIT mode adds no search filter, so every batch of the product that passes the stock
            ' filter is listed.
            If Me.AccessibleDescription = "EDIT" Then
            ElseIf Me.AccessibleDescription = "SELECT" Then

                ' From Sales, batches with Stopsales set are dropped. This filter is appended only
                ' in the plain search and the barcode match below, not in the zero-quantity
                ' branch.
                If Callbatchfrom = "Sales" Then
                    ProducttypeQuery = "  AND IsNull(Stopsales,0)=0 "
                End If
                ' The general option BATCHSELECTHIDEZEROQTY set to 1 makes the batch number match
                ' anywhere in the text and requires a positive quantity.
                If Val(MAINFORM.GENERAL_OPTIONS_1("BATCHSELECTHIDEZEROQTY")) = 1 Then
                    LQUERY = " AND (BATCHNO LIKE '%" & BATCHTXT.Text & "%' ) AND QUANTITY>0"
                    If GridName = "MASTERBATCH_PURCHASE" Then
                        LQUERY = " AND ((BATCHNO LIKE '" & BATCHTXT.Text & "%' )  AND (Purchase=0 or OpeningStock=0 or QUANTITY>0)"
                    End If

                Else
                    ' Otherwise the search text must match the start of the batch number, or
                    ' appear anywhere in the package or description. For example, "AB" finds batch
                    ' AB12 and package BOX AB. Newest batch date comes first, then higher
                    ' quantity.
                    LQUERY = " AND (  BATCHNO LIKE '" & BATCHTXT.Text & "%' OR Package LIKE '%" & BATCHTXT.Text & "%' OR BDescription LIKE '%" & BATCHTXT.Text & "%'  ) " & ProducttypeQuery & " Order By Batchdate Desc,Quantity Desc"
                End If

                ' A barcode lookup replaces any filter built above with an exact match. The batch
                ' number is compared with its '#' characters removed, or the alternate barcode is
                ' compared directly, so barcode 123 finds batch #123.
                If DUPLICATEBATCH = True Then
                    LQUERY = " AND (REPLACE(BATCHNO,'#','')='" & BARCODESTRING.Replace("'", "''") & "' OR Alternatebarcode='" & BARCODESTRING.Replace("'", "''") & "'  )" & ProducttypeQuery & " Order By Batchdate Desc,Quantity Desc"
                End If
            End If
            ' Both flags are cleared on every load, so a barcode lookup affects only this one
            ' load.
            DUPLICATEBATCH = False
            BARCODESTRING = ""
            Dim DT As New DataTable

            ' Stock is received minus issued quantity in Torlarel_Stock. Batches whose stock nets
            ' to zero are hidden unless Zerostock is True.
            Dim FilterByZeroStockQuery As String = " and (Select IsNull(Sum(RQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo)<>0"
            If Zerostock = True Then
                FilterByZeroStockQuery = ""
            End If
            ' Lookup names and stock quantity come from per-row subqueries. LQUERY is appended
            ' last because it can end in an Order By clause.
            DT = Get_Datatable("SELECT ID,Image,isNull(Purity,'') as Purity,IsNull(Location,0) as Location,(Select Name from Master_Location Where ID=B.Location) as LocationName,isnull(Supplier,0) as Supplier,(Select Name from Master_Account where B.Supplier=ID) as Suppliername,IsNull(HUID,'') as HUID,(Select Type from Master_Product Where ID=B.Product) as Type,IsNull(BWeight,0) as BWeight,B.Wastages,B.MakingCharge,B.StoneWeight,IsNull(WSQty,0) as WSQty,BATCHNO,IsNull(Alternatebarcode,'') as Alternatebarcode,IsNull(SPLInclRate,0) as SPLInclRate,IsNull(Freedescriptions,'') as Freedescriptions,PACKAGE,IsNull(BDescription,'') as BDescription,IsNull(FreeManualQty,0) as FreeManualQty,SALESRATE,SALESRATE1,SALESRATE2,SALESRATE3,PURCHASERATE,MRP,CONVERT(NVARCHAR(20),EXPIRYDATE,103) AS EXPIRYDATE,STAX,PTAX,DISCOUNT,MANUFACTURER,COLOR,STYLE,SIZE,PATTERN,(Select Name From Master_Account Where ID=B.STax)As TaxName,(Select Name From Master_Account Where ID=B.PTax)As PTaxName,(Select Name From Master_Manufacturer Where ID=B.Manufacturer)As ManufacturerName,(Select Name From Master_Size Where ID=B.Size) As SizeName,(Select Name From Master_Color Where ID=B.Color) As CoLoRName,(Select Name From Master_Pattern Where ID=B.Pattern) As Patternname,(Select Name From Master_Style Where ID=B.Style) As StyleName,FreePRODUCT,(Select Name From Master_Product Where ID=B.FreePRODUCT) As FreePRODUCTName,FreePRODUCTQty,IsNull(OpeningStock,0) As OpeningStock,IsNull(Receipt,0) As Receipt,IsNull(Issued,0) As Issued,(Select IsNull(Sum(rQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo) As Quantity,Comment1,Comment2,Comment3,IsNull(Stopsales,0) as Stopsales " & _
                           "FROM MASTER_BATCHLIST B WHERE OpeningStock<>0 AND PRODUCT='" & LID.Text.Replace("'", "''") & "' " & FilterByZeroStockQuery & BatchIdinfo & LQUERY)

            Dim I As Integer = 0, J As Integer = 0
            For I = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(I).Tag = DT.Rows(I)("ID")
                ' The product type is stored on the BatchNo cell so that GET_MASTER can limit size
                ' and style choices to it.
                DGV.Rows(I).Cells("BatchNo").Tag = DT.Rows(I)("Type")
                DGV.Rows(I).Cells("BatchNo").Value = DT.Rows(I)("BatchNo")
                DGV.Rows(I).Cells("BDescription").Value = DT.Rows(I)("BDescription")
                DGV.Rows(I).Cells("BSalesRate").Value = Val(DT.Rows(I)("SalesRate"))
                DGV.Rows(I).Cells("BPurchaseRate").Value = Val(DT.Rows(I)("PurchaseRate"))
                DGV.Rows(I).Cells("BQuantity").Value = Val(DT.Rows(I)("Quantity"))
                DGV.Rows(I).Cells(Purity.Name).Value = DT.Rows(I)("PURITY")
                DGV.Rows(I).Cells(BSupplier.Name).Value = DT.Rows(I)("SupplierName")
                DGV.Rows(I).Cells(BSupplier.Name).Tag = Val(DT.Rows(I)("Supplier"))
                DGV.Rows(I).Cells("BMrp").Value = Val(DT.Rows(I)("Mrp"))
                ' The expiry column is filled only for products flagged as expiring. Otherwise it
                ' stays empty.
                If ExpiryProduct = True Then
                    DGV.Rows(I).Cells("BExpiryDate").Value = DT.Rows(I)("ExpiryDate")
                End If
                DGV.Rows(I).Cells("BDiscount").Value = Val(DT.Rows(I)("Discount"))
                DGV.Rows(I).Cells("Location").Value = DT.Rows(I)("LocationName")
                DGV.Rows(I).Cells("Location").Tag = Val(DT.Rows(I)("Location"))
                ' If the purchase tax cells cannot be set, that row simply keeps them empty.
                Try
                    DGV.Rows(I).Cells("BPTax").Tag = DT.Rows(I)("PTax")
                    DGV.Rows(I).Cells("BPTax").Value = DT.Rows(I)("PTaxName")
                Catch ex As Exception

                End Try
                DGV.Rows(I).Cells("BSize").Tag = DT.Rows(I)("Size")
                DGV.Rows(I).Cells("BStyle").Tag = DT.Rows(I)("Style")
                DGV.Rows(I).Cells("BPattern").Tag = DT.Rows(I)("Pattern")
                DGV.Rows(I).Cells("BManufacturer").Tag = DT.Rows(I)("Manufacturer")
                DGV.Rows(I).Cells("BManufacturer").Value = DT.Rows(I)("ManufacturerName")
                DGV.Rows(I).Cells("BSize").Value = DT.Rows(I)("SizeName")
                DGV.Rows(I).Cells("BStyle").Value = DT.Rows(I)("StyleName")
                DGV.Rows(I).Cells("BPattern").Value = DT.Rows(I)("PatternName")

                DGV.Rows(I).Cells("BWeight").Value = DT.Rows(I)("BWeight")
                DGV.Rows(I).Cells(HUID.Name).Value = DT.Rows(I)(HUID.Name)
                DGV.Rows(I).Cells(Wastages.Name).Value = DT.Rows(I)("Wastages")
                DGV.Rows(I).Cells(MakingCharges.Name).Value = DT.Rows(I)("MakingCharge")
                DGV.Rows(I).Cells(StoneWeight.Name).Value = DT.Rows(I)("StoneWeight")
                ' The batch image bytes are kept in the Wastages cell's Tag rather than in a
                ' column of their own.
                Try
                    If IsDBNull(DT.Rows(I)("Image")) = False Then
                        DGV.Rows(I).Cells(Wastages.Name).Tag = DT.Rows(I)("Image")
                    End If
                Catch ex As Exception

                End Try
                Try
                    ' Stopped batches are still listed when not filtered out, but they are drawn
                    ' in red.
                    If Val(DT.Rows(I)("Stopsales")) = 1 Then
                        DGV.Rows(I).DefaultCellStyle.ForeColor = Color.Red
                    End If
                Catch ex As Exception

                End Try

            Next
            ' Row numbering runs after every row is added, so the headers count the whole list.
            ASIGNINDEX()
            V = 999
            ' Only the first row's image is shown when the list loads.
            If DT.Rows.Count <> 0 Then
                If IsDBNull(DGV.Rows(0).Cells(Wastages.Name).Tag) = False Then
                    TImage.Image = Get_Image(DGV.Rows(0).Cells(Wastages.Name).Tag)
                End If
            End If
        Catch ex As Exception
            ' Any failure is shown as a message, and the rows added before it stay in the grid.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sorting is switched off so the rows stay in loaded order and the header numbers stay in step
    ''' with them. Headers count from 1, so three rows give 1, 2, 3. A row whose header tooltip is
    ''' "Free" keeps its own header.
    ''' </summary>
    Public Sub ASIGNINDEX()
        Dim I, J, A As Integer
        If Not DGV Is Nothing Then
            For I = 0 To DGV.ColumnCount - 1
                DGV.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For I = 0 To DGV.Rows.Count - 1
                If DGV.Rows(I).HeaderCell.ToolTipText <> "Free" Then
                    DGV.Rows(I).HeaderCell.Value = (I + 1).ToString
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Starting any edit turns the row header orange, and BTN_CHANGE_Click updates only orange
    ''' rows. Lookup columns open the search dialog instead of taking typed text.
    ''' </summary>
    Private Sub DGV_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DGV.CellBeginEdit
        DGV.CurrentRow.HeaderCell.Style.BackColor = Color.Orange
        If DGV.Columns(e.ColumnIndex).Name = "BPTax" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "TAX")
        ElseIf DGV.Columns(e.ColumnIndex).Name = "BSize" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "SIZE")
        ElseIf DGV.Columns(e.ColumnIndex).Name = "BPattern" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "PATTERN")
        ElseIf DGV.Columns(e.ColumnIndex).Name = "BStyle" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "STYLE")
        ElseIf DGV.Columns(e.ColumnIndex).Name = "BSupplier" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "SUPPLIER")
        ElseIf DGV.Columns(e.ColumnIndex).Name = Location.Name Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "LOCATION")
        ElseIf DGV.Columns(e.ColumnIndex).Name = Purity.Name Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, Purity.Name)
        ElseIf DGV.Columns(e.ColumnIndex).Name = "BManufacturer" Then
            GET_MASTER(e.RowIndex, e.ColumnIndex, "MANUFACTURER")
        End If
    End Sub

    ''' <summary>
    ''' Opens frmSEARCHDIALOG with its Tag naming the list to show and its AccessibleDescription
    ''' carrying an extra SQL filter. On OK, the chosen ID goes into the cell Tag and the chosen
    ''' name into the cell Value.
    ''' </summary>
    Sub GET_MASTER(ByVal I As Integer, ByVal J As Integer, ByVal TableName As String)
        Dim FM As New frmSEARCHDIALOG
        ' Purity keeps its shown value while the dialog is open. Every other lookup blanks its
        ' cell first, so cancelling leaves the cell empty while the old ID stays in its Tag.
        If TableName = Purity.Name Then
            FM.Tag = "PURITY"
        Else
            FM.Tag = TableName
            ' Size and style lists are limited to the product type that LOADDATA stored on the
            ' BatchNo cell.
            If TableName = "SIZE" Or TableName = "STYLE" Then
                FM.AccessibleDescription = " And Type='" & Convert.ToString(DGV.Rows(I).Cells(BatchNo.Name).Tag).Replace("'", "''") & "'"
            End If
            ' Suppliers are drawn from accounts with account type 4.
            If TableName = "SUPPLIER" Then
                FM.Tag = "ACCOUNT"
                FM.AccessibleDescription = " And Accounttype=4"
            End If
            If TableName = "LOCATION" Then
                FM.Tag = "LOCATION"
            End If
            DGV.Rows(I).Cells(J).Value = ""
        End If

        If FM.ShowDialog = Windows.Forms.DialogResult.OK Then
            DGV.Rows(I).Cells(J).Tag = FM.SEARCHTXT.Tag
            DGV.Rows(I).Cells(J).Value = FM.SEARCHTXT.Text

            ' Tab moves to the next cell, which ends the edit of this one.
            SendKeys.Send("{Tab}")
        End If
    End Sub

    ''' <summary>
    ''' This handles key release, so Up or Down has already moved the current row, and BATCHTXT
    ''' copies the row just reached.
    ''' </summary>
    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyUp
        If Me.AccessibleDescription = "SELECT" Or Me.AccessibleDescription = "EDIT" Then
            If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
                If DGV.Rows.Count <> 0 Then
                    ' GridSearch is True only while BATCHTXT is being set from the grid.
                    GridSearch = True
                    If IsDBNull(DGV.CurrentRow.Cells(0).Value) = False Then
                        BATCHTXT.Text = DGV.CurrentRow.Cells(0).Value
                        BATCHTXT.Tag = DGV.CurrentRow.Tag
                    End If
                    GridSearch = False
                End If
            End If
        End If
        If Me.AccessibleDescription = "SELECT" Then

            If e.KeyCode = Keys.Enter Then
                ' STOPENTER swallows a single Enter and is cleared below, so the next Enter
                ' selects. Closing needs both a batch number and a nonzero row ID, so the blank
                ' row is never accepted.
                If Me.AccessibleDefaultActionDescription <> "STOPENTER" Then
                    If DGV.CurrentRow Is Nothing = False Then
                        If IsDBNull(DGV.CurrentRow.Cells(0).Value) = False Then
                            BATCHTXT.Text = DGV.CurrentRow.Cells(0).Value
                            BATCHTXT.Tag = DGV.CurrentRow.Tag
                        End If
                        If BATCHTXT.Text <> "" And Val(BATCHTXT.Tag) <> 0 Then
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                            Me.Close()
                        End If
                    End If
                End If
                Me.AccessibleDefaultActionDescription = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' A click copies the current row's first cell and ID into the search box. Any error, such as
    ''' there being no current row, is ignored.
    ''' </summary>
    Private Sub DGV_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV.MouseClick
        Try
            If DGV.Rows.Count <> 0 Then
                GridSearch = True
                If IsDBNull(DGV.CurrentRow.Cells(0).Value) = False Then
                    BATCHTXT.Text = DGV.CurrentRow.Cells(0).Value
                    BATCHTXT.Tag = DGV.CurrentRow.Tag
                End If
                GridSearch = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keys in the search box drive the grid while focus stays in the box: Up and Down move the
    ''' current row, Enter accepts it, and Escape cancels.
    ''' </summary>
    Private Sub SEARCHTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles BATCHTXT.KeyDown
        GridSearch = True

        ' When no cell is current, row 0 gets focus on the first of its first three cells that is
        ' visible.
        If DGV.CurrentRow Is Nothing Then
            Dim ROWINDEX As Integer = 0
            If DGV.RowCount <> 0 Then
                If DGV.Rows(0).Cells(0).Visible = True Then
                    DGV.CurrentCell = DGV.Rows(ROWINDEX).Cells(0)
                ElseIf DGV.Rows(0).Cells(1).Visible = True Then
                    DGV.CurrentCell = DGV.Rows(ROWINDEX).Cells(1)
                ElseIf DGV.Rows(0).Cells(2).Visible = True Then
                    DGV.CurrentCell = DGV.Rows(ROWINDEX).Cells(2)
                Else
                    Exit Sub
                End If
            End If
        End If
        Dim ACCFLAG As Boolean = False
        If DGV.CurrentRow Is Nothing = False Then
            If e.KeyCode = Keys.Down Then
                ' Down on the last row and Up on the first row do nothing, with no wrap around,
                ' and the column stays the same.
                If DGV.CurrentRow.Index + 1 = DGV.RowCount Then
                Else
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index + 1).Cells(DGV.CurrentCell.ColumnIndex)
                    ACCFLAG = True
                End If
            ElseIf e.KeyCode = Keys.Up Then
                If DGV.CurrentRow.Index = 0 Then
                Else
                    DGV.CurrentCell = DGV.Rows(DGV.CurrentRow.Index - 1).Cells(DGV.CurrentCell.ColumnIndex)
                    ACCFLAG = True
                End If
            End If
        End If
        ' After a move the box shows the new row's batch number, fully selected, so typing
        ' replaces it.
        If ACCFLAG = True Then
            If DGV.Rows.Count <> 0 Then
                If DGV Is Nothing = False Then
                    Try
                        BATCHTXT.Text = DGV.CurrentRow.Cells(0).Value
                        BATCHTXT.Tag = DGV.CurrentRow.Tag
                        BATCHTXT.SelectAll()
                    Catch ex As Exception
                    Finally
                    End Try
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If Me.AccessibleDefaultActionDescription <> "STOPENTER" Then
                If DGV.Rows.Count <> 0 Then
                    If DGV Is Nothing = False Then
                        Try
                            BATCHTXT.Text = DGV.CurrentRow.Cells(0).Value
                            BATCHTXT.Tag = DGV.CurrentRow.Tag
                        Catch ex As Exception
                        Finally
                        End Try
                    End If
                End If
                ' When double_batch_from_sales is set and the grid is empty, Enter leaves the
                ' dialog open.
                If double_batch_from_sales = True And DGV.Rows.Count = 0 Then
                Else
                    If Val(BATCHTXT.Tag) <> 0 And Val(BATCHTXT.Text <> "") Then
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    End If
                End If
            End If
            ' The flag is cleared on every Enter, so STOPENTER suppresses exactly one Enter.
            Me.AccessibleDefaultActionDescription = ""
        End If
        ' Setting DialogResult on a modal form closes it and returns Cancel to the caller.
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

        End If
        GridSearch = False
    End Sub
End Class
