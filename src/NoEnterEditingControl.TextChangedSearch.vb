Imports System.Windows.Forms.DataGridView
Partial Public Class NoEnterEditingControl

    Inherits TextBox
    Implements IDataGridViewEditingControl

    ''' <summary>
    ''' Runs on every edit of the cell text. It marks the cell dirty, raises the base TextChanged,
    ''' then refills the lookup grid CGrid of the form named by MAINFORM.Current_Grid_Form, choosing
    ''' the query by the column being edited. Each keystroke therefore costs at least one database
    ''' round trip. If Current_Grid_Form matches no branch, only the dirty marking and the base
    ''' event happen.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        ' The change flag is set and the hosting DataGridView is told the current cell holds an
        ' uncommitted edit before any lookup runs. The edit is therefore registered even when a
        ' later query throws.
        valueIsChanged = True
        Me.EditingControlDataGridView.NotifyCurrentCellDirty(True)

        ' Calling the base here means TextChanged subscribers run before CGrid is refilled below.
        MyBase.OnTextChanged(e)
        ' Doubling each single quote keeps the typed text inside the quoted SQL literals it is
        ' concatenated into: O'Brien becomes O''Brien, which the server reads back as O'Brien. The
        ' LIKE pattern characters % and _ are left as typed, so they keep their pattern meaning.
        Dim Search_Text As String = Me.Text.Replace("'", "''")
        ' Purchase branch: everything reads and writes
        ' MAINFORM.PurchaseList(MAINFORM.PurchaseFNO). The other branches repeat this structure
        ' against their own list and index.
        If MAINFORM.Current_Grid_Form = "PURCHASE" Then
            ' An exception in any step ends the branch without a message and leaves CGrid as it
            ' stood at that moment. One example is CurrentCell being Nothing.
            Try
                Dim PCGrid_Col_Name As String
                ' The name of the PGrid column holding the current cell selects the lookup. It is
                ' written to PGridSearch before any query runs, so it is recorded even when no
                ' case below matches or the query fails.
                PCGrid_Col_Name = MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGrid.Columns(MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGrid.CurrentCell.ColumnIndex).Name
                MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGridSearch = PCGrid_Col_Name

                ' BENEFIT searches Master_Benefit by Name. It is the first use of the two-part
                ' ranking query that most cases below share.
                If PCGrid_Col_Name = "BENEFIT" Then
                    ' T holds at most TOPSEARCH benefits whose Name contains the text, numbered by
                    ' TID in name order. The first SELECT of the UNION ALL returns the rows whose
                    ' Name starts with the text. The second returns the rest of T, found by
                    ' excluding those TIDs. For text "ca" and names cap, decal and card, the first
                    ' part yields cap and card and the second yields decal.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Name) As TID,MP.ID, MP.Description1, MP.Description2,MP.Description3, MP.Name From Master_Benefit MP Where Mp.Name Like '%" & Search_Text & "%' ) Select ID,Name,Description1,Description2,Description3 From T Where Name Like '" & Search_Text & "%' Union All Select  ID,Name,Description1,Description2,Description3  From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%')")
                    ' ID stays in the bound table, so each row still carries its key, but only the
                    ' descriptive columns are shown.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "Product" Then
                    ' Unbinding first means CGrid shows no rows, instead of the previous lookup,
                    ' if the query below throws.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = Nothing
                    ' Products are ranked by OID and capped at 30 after sorting, so the best
                    ' matches survive the cap. An exact Barcode scores 1, an exact Name 2, a Name
                    ' prefix 3, and any other contains-match on Name or Barcode 4. For text 123:
                    ' barcode 123 scores 1, a product named "123 soap" scores 3, and barcode 91234
                    ' scores 4.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("Select Top(30) ID,Name,Barcode as Code,Case When Barcode='" & Search_Text & "' then 1 When Name='" & Search_Text & "' Then 2 When Name Like '" & Search_Text & "%' Then 3 Else 4 End as OID from Master_Product Where Name Like '%" & Search_Text & "%' Or Barcode Like '%" & Search_Text & "%'  Order By OID")
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("ID").Visible = False
                    ' OID exists only to order the rows, so it is hidden along with the key.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("OID").Visible = False
                    ' With ID and OID hidden, Name and Code are the only visible columns. When the
                    ' grid sizes columns by fill weight, their widths split 80:20.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("Name").Fillweight = 80
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("Code").Fillweight = 20

                ElseIf PCGrid_Col_Name = "FreeProduct" Then
                    ' Unbound first for the same reason as in the Product case.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = Nothing
                    ' Matches products whose ShortName, Parent or Name contains the text, with
                    ' group rows excluded by ISGroup='False'. T is numbered in ShortName order. A
                    ' row goes to the first part when any of the three fields starts with the
                    ' text. Quantity is shown under the name BALANCE.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False') Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "BatchNO" Then

                    ' SalesType decides which counter a batch must have above zero. SALES RETURN
                    ' uses Sales, and every other type uses Quantity.
                    If MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).SalesType.Text = "SALES RETURN" Then
                        ' Batches are limited to the product whose key sits in the Tag of the
                        ' current row's Product cell, so that cell must already be filled. The
                        ' search is a contains-match on BatchNO, with prefix matches in the first
                        ' part as in BENEFIT. Parent and Name come from the joined Master_Product
                        ' row.
                        MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where  B.Sales>0 And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO) )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                    Else
                        ' Same query as the SALES RETURN case except that the filter is Quantity>0
                        ' instead of Sales>0.
                        MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where B.Quantity >0  And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO)  )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                    End If
                ElseIf PCGrid_Col_Name = "Unit" Then
                    ' Lists the price-list units of the product in the current row's Product Tag.
                    ' The unit name is fetched from Master_Unit by a correlated subquery, repeated
                    ' in the ordering, the select list and the filter. Units whose name starts
                    ' with the text come first. Purchase shows PurchaseRate alongside the sales
                    ' and MRP rates.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As ( Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By (Select Name From Master_Unit Where ID=P.Unit)) As TID,ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,PurchaseRate ,MRPRate,SalesRate,Freeproduct as FP,Freeproductqty as FPQty  From  Master_Pricelist P Where ProductName ='" & MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGrid.CurrentRow.Cells("Product").Tag & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Search_Text & "%') Select ID,Name,Qty ,DiscountRate,PurchaseRate ,MRPRate,SalesRate,FP,FPQty From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,Qty,DiscountRate,PurchaseRate ,MRPRate,SalesRate,FP,FPQty  From T Where TID Not In (Select TID From T Where  Name Like '" & Search_Text & "%')")
                    ' Only the key is hidden; every rate column stays visible.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("ID").Visible = False

                ElseIf PCGrid_Col_Name = "TAX" Then
                    ' Tax accounts are Master_Account rows with AccountType=50. Unlike the sales
                    ' branch, this query has no isgroup condition. Prefix matches on Name come
                    ' first.
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 And Name Like '%" & Search_Text & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,TaxRate From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%') ")
                    MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Columns("ID").Visible = False
                End If

            Catch ex As Exception

            End Try
        ElseIf MAINFORM.Current_Grid_Form = "SALES" Then
            ' Sales branch: the same column dispatch against SalesList(SalesFNO). It differs in
            ' the Product query, in the empty-result handling and in the extra Salesman case.
            Try
                Dim PCGrid_Col_Name As String

                ' The current PGrid column name is both the case selector and the value stored in
                ' PGridSearch.
                PCGrid_Col_Name = MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.Columns(MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.CurrentCell.ColumnIndex).Name
                MAINFORM.SalesList(MAINFORM.SalesFNO).PGridSearch = PCGrid_Col_Name
                ' BENEFIT is identical to the purchase case, bound to the sales form's CGrid.
                If PCGrid_Col_Name = "BENEFIT" Then
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Name) As TID,MP.ID, MP.Description1, MP.Description2,MP.Description3, MP.Name From Master_Benefit MP Where Mp.Name Like '%" & Search_Text & "%' ) Select ID,Name,Description1,Description2,Description3 From T Where Name Like '" & Search_Text & "%' Union All Select  ID,Name,Description1,Description2,Description3  From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%')")
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "Product" Then

                    ' An empty S_Benefit appends nothing, so products are then not filtered by
                    ' benefit.
                    Dim S_Benefit As String = ""
                    ' The benefit filter applies only when General_Settings has exactly one
                    ' BENEFIT_SEARCH row with VALUE1=1 and the form's BENEFIT_SEARCH is 1. A count
                    ' of 2 turns it off. VB's And evaluates both sides, so the settings query runs
                    ' on every keystroke even when the form flag is 0.
                    If General_Class.SingleInteger("SELECT COUNT(*)  FROM General_Settings  WHERE Description ='BENEFIT_SEARCH' AND VALUE1=1", False) = 1 And MAINFORM.SalesList(MAINFORM.SalesFNO).BENEFIT_SEARCH = 1 Then
                        ' The filter compares BENEFITNAME with the Tag of the current row's
                        ' Benefit cell. A Tag of 7 gives " And BENEFITNAME='7'", appended after
                        ' the ISGroup condition.
                        S_Benefit = " And BENEFITNAME='" & MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.CurrentRow.Cells("Benefit").tag & "'"

                    End If

                    ' Unbinding before the query leaves CGrid empty if it fails.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = Nothing
                    ' No TOP and no ranking here. Every non-group product whose ShortName or Name
                    ' contains the text is returned, with only ID and NAME. Any benefit condition
                    ' is appended after the group filter.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("SELECT MP.ID,MP.NAME From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False' " & S_Benefit)

                    ' Hiding ID leaves NAME as the only visible column.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "FreeProduct" Then
                    ' Unbound first for the same reason as in the Product case.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = Nothing
                    ' Same query as the purchase FreeProduct case.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False') Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")
                    ' With no matches, the text is cleared. Because the text changes,
                    ' OnTextChanged runs again with an empty search. LIKE '%%' then matches every
                    ' row with a non-null field, so CGrid is refilled with up to TOPSEARCH
                    ' products. If that is also empty, setting an already empty Text raises no
                    ' further change, so the re-entry stops there.
                    If MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                    ' This runs after the possible re-entry, so the hidden state applies to
                    ' whichever table is bound last.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False

                ElseIf PCGrid_Col_Name = "BatchNO" Then
                    ' Same SalesType switch between Sales>0 and Quantity>0 as in the purchase
                    ' branch.
                    If MAINFORM.SalesList(MAINFORM.SalesFNO).SalesType.Text = "SALES RETURN" Then
                        ' Batch rows are limited to the product key in the current row's Product
                        ' Tag.
                        MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where  B.Sales>0 And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.SalesList(MAINFORM.SalesFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO) )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")

                    Else
                        ' Only the stock filter differs from the SALES RETURN query above.
                        MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where B.Quantity >0  And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.SalesList(MAINFORM.SalesFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO)  )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                    End If
                    ' An empty batch result clears the text. The re-entered call then lists the
                    ' product's batches with no text filter, up to TOPSEARCH rows.
                    If MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""


                ElseIf PCGrid_Col_Name = "Unit" Then
                    ' Sales units show Salesrate1 and Salesrate2 as well. PurchaseRate is exposed
                    ' under the column name Code, so the purchase rate appears in this grid
                    ' labelled Code.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As ( Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By (Select Name From Master_Unit Where ID=P.Unit)) As TID,ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,Salesrate ,MRPRate,Freeproduct as FP,Freeproductqty as FPQty,PurchaseRate as Code,Salesrate1,Salesrate2 From  Master_Pricelist P Where ProductName ='" & MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.CurrentRow.Cells("Product").Tag & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Search_Text & "%') Select ID,Name,Qty ,DiscountRate,Salesrate ,MRPRate,FP,FPQty,Code,Salesrate1,Salesrate2 From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,Qty,DiscountRate,Salesrate ,MRPRate,FP,FPQty,Code,Salesrate1,Salesrate2 From T Where TID Not In (Select TID From T Where  Name Like '" & Search_Text & "%')")
                    ' ID is hidden before the empty check, so the hidden state holds until the
                    ' re-entered call rebinds the grid.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False
                    ' With no unit matching, the text is cleared. The re-entered call then lists
                    ' every unit of the product, capped at TOPSEARCH.
                    If MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""

                ElseIf PCGrid_Col_Name = "TAX" Then
                    ' Sales adds isgroup=0, so group accounts of type 50 are left out here, unlike
                    ' in the other branches.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 and isgroup=0 And Name Like '%" & Search_Text & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,TaxRate From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%') ")
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "Salesman" Then
                    ' Despite its name, Product_Name holds the Tag of the current row's product
                    ' cell, which is used below as a Master_Product ID.
                    Dim Product_Name As String = MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.CurrentRow.Cells("product").tag
                    ' Salesmen are Master_Account rows with AccountType=6 that are not groups,
                    ' have a Name containing the text, and share the same Parent as the product in
                    ' the current row. There is no cap and no prefix ranking.
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.DataSource = General_Class.Get_Datatable("Select ID,Name  From Master_Account Where AccountType=6 and isgroup=0 And Name Like '%" & Search_Text & "%'  And Parent=(Select Parent from Master_Product Where ID='" & Product_Name & "')")
                    MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Columns("ID").Visible = False
                End If

            Catch ex As Exception

            End Try
        ElseIf MAINFORM.Current_Grid_Form = "INVENTORY" Then
            ' Inventory branch: the same structure against InventoryList(InventoryFNO).
            Try
                Dim PCGrid_Col_Name As String
                ' The column name selects the case and is stored in PGridSearch first.
                PCGrid_Col_Name = MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.Columns(MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.CurrentCell.ColumnIndex).Name
                MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGridSearch = PCGrid_Col_Name

                ' Same benefit lookup as the other branches.
                If PCGrid_Col_Name = "BENEFIT" Then
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Name) As TID,MP.ID, MP.Description1, MP.Description2,MP.Description3, MP.Name From Master_Benefit MP Where Mp.Name Like '%" & Search_Text & "%' ) Select ID,Name,Description1,Description2,Description3 From T Where Name Like '" & Search_Text & "%' Union All Select  ID,Name,Description1,Description2,Description3  From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%')")
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Columns("ID").Visible = False
                ElseIf PCGrid_Col_Name = "Product" Then
                    ' The benefit filter is built under the same two conditions as in the sales
                    ' branch.
                    Dim S_Benefit As String = ""
                    If General_Class.SingleInteger("SELECT COUNT(*)  FROM General_Settings  WHERE Description ='BENEFIT_SEARCH' AND VALUE1=1", False) = 1 And MAINFORM.InventoryList(MAINFORM.InventoryFNO).BENEFIT_SEARCH = 1 Then
                        ' The Benefit cell Tag supplies the BENEFITNAME value.
                        S_Benefit = " And BENEFITNAME='" & MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.CurrentRow.Cells("Benefit").tag & "'"

                    End If
                    ' Unbinding first leaves CGrid empty if the query throws.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = Nothing

                    ' This uses the ranked FreeProduct-style query rather than the plain sales
                    ' one. S_Benefit is inserted inside T's WHERE, so the benefit condition limits
                    ' the candidate set before the prefix split.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False' " & S_Benefit & " ) Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")

                    ' Only ID is hidden; name, short name, parent, description and balance stay
                    ' visible.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Columns("ID").Visible = False


                ElseIf PCGrid_Col_Name = "FreeProduct" Then
                    ' Unbound first so a failed query leaves no stale rows.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = Nothing

                    ' Same query as the other FreeProduct cases, with no benefit condition.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False') Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")

                    ' An empty result clears the text and re-enters with an empty search, as in
                    ' the sales branch.
                    If MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Columns("ID").Visible = False

                ElseIf PCGrid_Col_Name = "BatchNO" Then
                    ' SalesType selects Sales>0 or Quantity>0 here too.
                    If MAINFORM.InventoryList(MAINFORM.InventoryFNO).SalesType.Text = "SALES RETURN" Then
                        ' Product key from the Tag of the current row's Product cell.
                        MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where  B.Sales>0 And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.InventoryList(MAINFORM.InventoryFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO) )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                    Else
                        ' Stock-on-hand variant: Quantity>0.
                        MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where B.Quantity >0  And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.InventoryList(MAINFORM.InventoryFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO)  )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                    End If
                    ' Clearing on an empty result re-lists the product's batches unfiltered.
                    If MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""

                ElseIf PCGrid_Col_Name = "Unit" Then
                    ' Inventory units show only Qty, DiscountRate, Salesrate and MRPRate, with no
                    ' purchase or free-product columns.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As ( Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By (Select Name From Master_Unit Where ID=P.Unit)) As TID,ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,Salesrate ,MRPRate From  Master_Pricelist P Where ProductName ='" & MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.CurrentRow.Cells("Product").Tag & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Search_Text & "%') Select ID,Name,Qty ,DiscountRate,Salesrate ,MRPRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,Qty,DiscountRate,Salesrate ,MRPRate From T Where TID Not In (Select TID From T Where  Name Like '" & Search_Text & "%')")
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Columns("ID").Visible = False
                    ' Same clear-and-re-enter behaviour on an empty unit list.
                    If MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                ElseIf PCGrid_Col_Name = "TAX" Then
                    ' Same query as the purchase TAX case, without the isgroup condition.
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 And Name Like '%" & Search_Text & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,TaxRate From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%') ")
                    MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Columns("ID").Visible = False
                End If

            Catch ex As Exception

            End Try

        ElseIf MAINFORM.Current_Grid_Form = "PRODUCTION" Then
            ' Production has two grids. AccessibleInfo names the one being edited, and each grid
            ' has its own Try block.
            Try
                ' Only the value "PGRID" routes to the PGrid columns.
                If MAINFORM.ProductionList(MAINFORM.ProductionFNO).AccessibleInfo = "PGRID" Then
                    Dim PCGrid_Col_Name As String
                    ' The current PGrid column name selects the case and is stored in PGridSearch.
                    PCGrid_Col_Name = MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.Columns(MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.CurrentCell.ColumnIndex).Name
                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGridSearch = PCGrid_Col_Name

                    ' Same benefit lookup as the other branches.
                    If PCGrid_Col_Name = "BENEFIT" Then
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Name) As TID,MP.ID, MP.Description1, MP.Description2,MP.Description3, MP.Name From Master_Benefit MP Where Mp.Name Like '%" & Search_Text & "%' ) Select ID,Name,Description1,Description2,Description3 From T Where Name Like '" & Search_Text & "%' Union All Select  ID,Name,Description1,Description2,Description3  From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%')")
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False

                    ElseIf PCGrid_Col_Name = "Product" Then
                        ' The benefit filter is built as in the sales and inventory branches.
                        Dim S_Benefit As String = ""
                        If General_Class.SingleInteger("SELECT COUNT(*)  FROM General_Settings  WHERE Description ='BENEFIT_SEARCH' AND VALUE1=1", False) = 1 And MAINFORM.ProductionList(MAINFORM.ProductionFNO).BENEFIT_SEARCH = 1 Then
                            ' BENEFITNAME is compared with the Benefit cell Tag of the current
                            ' PGrid row.
                            S_Benefit = " And BENEFITNAME='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.CurrentRow.Cells("Benefit").tag & "'"

                        End If
                        ' Unbinding first leaves CGrid empty if the query throws.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = Nothing

                        ' Same ranked query as the inventory Product case, with S_Benefit inside
                        ' T.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False' " & S_Benefit & " ) Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")

                        ' The key stays in the bound table but is hidden.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False


                    ElseIf PCGrid_Col_Name = "FreeProduct" Then
                        ' Unbound first so a failed query leaves no stale rows.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = Nothing

                        ' Same FreeProduct query as the other branches.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False') Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")

                        ' An empty result clears the text, and the re-entered call lists free
                        ' products with no text filter.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False

                    ElseIf PCGrid_Col_Name = "BatchNO" Then
                        ' SALES RETURN again switches the batch filter from Quantity>0 to Sales>0.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).SalesType.Text = "SALES RETURN" Then
                            ' The product key comes from the Product cell Tag of the current PGrid
                            ' row.
                            MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where  B.Sales>0 And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO) )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                        Else
                            ' The Quantity>0 form of the same query.
                            MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where B.Quantity >0  And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).pGrid.CurrentRow.Cells("Product").tag & "') Order By DBO.REMOVECHAR(B.BatchNO)  )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                        End If
                        ' Clearing on an empty result re-lists this product's batches.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""

                    ElseIf PCGrid_Col_Name = "Unit" Then
                        ' Production units include the free-product columns FP and FPQty but no
                        ' purchase rate.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As ( Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By (Select Name From Master_Unit Where ID=P.Unit)) As TID,ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,Salesrate ,MRPRate,Freeproduct as FP,Freeproductqty as FPQty From  Master_Pricelist P Where ProductName ='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.CurrentRow.Cells("Product").Tag & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Search_Text & "%') Select ID,Name,Qty ,DiscountRate,Salesrate ,MRPRate,FP,FPQty From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,Qty,DiscountRate,Salesrate ,MRPRate,FP,FPQty From T Where TID Not In (Select TID From T Where  Name Like '" & Search_Text & "%')")
                        ' Only ID is hidden.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False
                        ' Same clear-and-re-enter behaviour as the other unit lookups.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                    ElseIf PCGrid_Col_Name = "TAX" Then
                        ' Same TAX query as purchase and inventory.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 And Name Like '%" & Search_Text & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,TaxRate From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%') ")
                        ' ID hidden; Name and TaxRate stay visible.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False
                    End If
                End If
            Catch ex As Exception

            End Try
            ' The second grid's lookups run in their own Try, so a failure in the PGrid block does
            ' not stop this check.
            Try
                ' Only "PIGRID" routes here. Since AccessibleInfo holds one value, at most one of
                ' the two production blocks matches.
                If MAINFORM.ProductionList(MAINFORM.ProductionFNO).AccessibleInfo = "PIGRID" Then
                    Dim PCGrid_Col_Name As String
                    ' Column names in PiGrid carry a P prefix: PProduct, PBatchNO, PUnit.
                    PCGrid_Col_Name = MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.Columns(MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.CurrentCell.ColumnIndex).Name
                    ' PiGrid's column name is also stored in PGridSearch, the same field the PGrid
                    ' block writes.
                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGridSearch = PCGrid_Col_Name


                    ' PProduct uses the ranked product query with no benefit condition.
                    If PCGrid_Col_Name = "PProduct" Then
                        ' Unbinding first leaves CGrid empty if the query throws.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = Nothing
                        ' Same candidate set and prefix split as the FreeProduct queries.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False' ) Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")
                        ' ID is hidden as in every product lookup.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False

                    ElseIf PCGrid_Col_Name = "PBatchNO" Then
                        ' The batch filter still follows the form's SalesType, as for PGrid.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).SalesType.Text = "SALES RETURN" Then
                            ' The product key is the Tag of the current PiGrid row's PProduct
                            ' cell, not PGrid's Product cell.
                            MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where  B.Sales>0 And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.CurrentRow.Cells("PProduct").tag & "') Order By DBO.REMOVECHAR(B.BatchNO) )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                        Else
                            ' Quantity>0 form, keyed by the PProduct Tag.
                            MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By DBO.REMOVECHAR(B.BatchNO)) As TID,BatchNO,P.Parent,P.Name,B.Package,B.Quantity ,B.SalesRate ,B.ExpiryDate  From Master_BatchList B Left Join Master_Product P On B.PID =P.ID Where B.Quantity >0  And B.BatchNO  Like  '%" & Search_Text & "%' And (B.PID='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.CurrentRow.Cells("PProduct").tag & "') Order By DBO.REMOVECHAR(B.BatchNO)  )  Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where BatchNo Like '" & Search_Text & "%' Union All Select BatchNo,Parent,Name,Package,Quantity,SalesRate,ExpiryDate From T Where TID Not In(Select TID From  T Where BatchNo Like '" & Search_Text & "%')")
                        End If
                        ' An empty batch result clears the text and re-enters with an empty
                        ' search.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""

                    ElseIf PCGrid_Col_Name = "FreeProduct" Then
                        ' Unbound first so a failed query leaves no stale rows.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = Nothing

                        ' Same FreeProduct query as the PGrid block.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By MP.Shortname) As TID, MP.ID,MP.NAME, MP.SHORTNAME,MP.PARENT,MP.DESCRIPTION,MP.QUANTITY AS BALANCE  From Master_Product MP Where (Mp.ShortName Like '%" & Search_Text & "%' Or MP.Parent   Like '%" & Search_Text & "%' OR MP.Name  Like '%" & Search_Text & "%' ) AND MP.ISGroup='False') Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where (Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%') Union All Select ID,NAME,SHORTNAME,PARENT,DESCRIPTION,BALANCE From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%' Or ShortName Like '" & Search_Text & "%' OR Parent Like '" & Search_Text & "%')")

                        ' An empty result clears the text before ID is hidden.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False

                    ElseIf PCGrid_Col_Name = "PUnit" Then
                        ' PUnit lists units of the PProduct key with the same reduced columns as
                        ' the inventory unit lookup.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As ( Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") Row_Number() Over (Order By (Select Name From Master_Unit Where ID=P.Unit)) As TID,ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,Salesrate ,MRPRate From  Master_Pricelist P Where ProductName ='" & MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.CurrentRow.Cells("PProduct").Tag & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Search_Text & "%') Select ID,Name,Qty ,DiscountRate,Salesrate ,MRPRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,Qty,DiscountRate,Salesrate ,MRPRate From T Where TID Not In (Select TID From T Where  Name Like '" & Search_Text & "%')")
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False
                        ' Same clear-and-re-enter behaviour.
                        If MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource.Rows.Count = 0 Then Me.Text = ""
                    ElseIf PCGrid_Col_Name = "TAX" Then
                        ' Same TAX query as in the PGrid block.
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.DataSource = General_Class.Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 And Name Like '%" & Search_Text & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Search_Text & "%' Union All Select ID,Name,TaxRate From T Where TID Not In (Select TID From T Where Name Like '" & Search_Text & "%') ")
                        MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Columns("ID").Visible = False
                    End If
                End If
            Catch ex As Exception

            End Try

        ElseIf MAINFORM.Current_Grid_Form = "CASH" Then
            ' Cash branch: works on CashList(CashFNO) and compares lowercase column names.
            Try
                ' ToLower makes the comparisons below match whatever casing the column names use,
                ' so the literals are written in lowercase.
                Dim PCGrid_Col_Name As String = MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Columns(MAINFORM.CashList(MAINFORM.CashFNO).PGrid.CurrentCell.ColumnIndex).Name.ToLower
                Dim PCGrid_Values As String = MAINFORM.CashList(MAINFORM.CashFNO).Text
                ' The lowercase name is what gets stored in PGridSearch.
                MAINFORM.CashList(MAINFORM.CashFNO).PGridSearch = PCGrid_Col_Name
                ' Account lookup for a body row.
                If PCGrid_Col_Name = "account" Then
                    ' Nothing is searched until TAccount's Tag holds a non-zero value, so the
                    ' header account must be chosen first.
                    If Not Val(MAINFORM.CashList(MAINFORM.CashFNO).Taccount.tag) = 0 Then

                        ' Accounts here are matched by name prefix only, not contains. The header
                        ' account's own ID is excluded. Types are limited to the comma-separated
                        ' list in TAccount.Properties.AccessibleDescription. A null Status counts
                        ' as 0. The first 30 by name are returned.
                        MAINFORM.CashList(MAINFORM.CashFNO).CGrid.DataSource = General_Class.Get_Datatable("Select Top(30) ID,Name  from Master_Account Where ISGroup='False' And (Name Like '" & Search_Text & "%' ) And ID NOT In ('" & Val(MAINFORM.CashList(MAINFORM.CashFNO).TAccount.Tag) & "') And AccountType In (" & MAINFORM.CashList(MAINFORM.CashFNO).TAccount.Properties.AccessibleDescription & ") And ISNull(Status,0)=0 Order By Name")
                        MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Columns("ID").Visible = False
                        ' Tagging CGrid with "Body" records that its rows belong to the body
                        ' grid's account column.
                        MAINFORM.CashList(MAINFORM.CashFNO).CGRID.Tag = "Body"

                    End If

                ElseIf PCGrid_Col_Name = "balancevno" Then
                    ' An empty S_Qry1 adds no sign condition on NetAmount.
                    Dim S_Qry1 As String = ""

                    ' With no Tag on the row's TYPE cell, no balance lookup runs at all.
                    If MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Currentrow.Cells("TYPE").Tag IsNot Nothing Then
                        ' "+" is tested before "-", so a Tag containing both gets NetAmount<0. A
                        ' Tag containing neither gets no sign filter. For example, "+1" yields "
                        ' And NetAmount <0".
                        If MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Currentrow.Cells("TYPE").Tag.ToString.Contains("+") Then
                            S_Qry1 = " And NetAmount <0"
                        ElseIf MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Currentrow.Cells("TYPE").Tag.ToString.Contains("-") Then
                            S_Qry1 = " And NetAmount >0"
                        End If
                        ' Lists up to TOPSEARCH BalanceREPORT rows for the account in the current
                        ' row's Account Tag whose VNo contains the text, earliest date first.
                        ' NetAmount appears as Balance.
                        MAINFORM.CashList(MAINFORM.CashFNO).CGrid.DataSource = General_Class.Get_Datatable("SELECT TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ")VNo,TotalItems,Date,DueDays,Billamount,LastPaid,NetAmount as Balance,Contra,Description  FROM BalanceREPORT WHERE Account='" & MAINFORM.CashList(MAINFORM.CashFNO).PGrid.CurrentRow.Cells("Account").Tag & "' And VNO Like '%" & Search_Text & "%' " & S_Qry1 & " Order By Date")
                    End If
                End If
            Catch ex As Exception
            Finally
            End Try

        ElseIf MAINFORM.Current_Grid_Form = "LAB" Then


            ' LAB branch: reads and writes the CashList form at CashFNO, the same instance as the
            ' cash branch.
            Try
                ' The lowercase column name is compared below and stored in PGridSearch.
                Dim PCGrid_Col_Name As String = MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Columns(MAINFORM.CashList(MAINFORM.CashFNO).PGrid.CurrentCell.ColumnIndex).Name.ToLower
                Dim PCGrid_Values As String = MAINFORM.CashList(MAINFORM.CashFNO).Text
                MAINFORM.CashList(MAINFORM.CashFNO).PGridSearch = PCGrid_Col_Name

                ' labproduct is the only column with a lookup here.
                If PCGrid_Col_Name = "labproduct" Then
                    ' Spaces, dots and hyphens are stripped from PName, but not from the search
                    ' text. PName "Vit. B-12" becomes "VitB12", which contains "B12" but not
                    ' "B-12". There is no cap and no ranking.
                    MAINFORM.CashList(MAINFORM.CashFNO).CGrid.DataSource = General_Class.Get_Datatable("Select ID,PName as Name,GroupName,NormalValue,Fees  from Master_LabProduct Where (replace(replace(replace(PName, ' ',''),'.',''),'-','') Like '%" & Search_Text & "%' )")
                    ' ID hidden; name, group, normal value and fees stay visible.
                    MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Columns("ID").Visible = False
                End If
            Catch ex As Exception
            Finally
            End Try


        End If


    End Sub

End Class
