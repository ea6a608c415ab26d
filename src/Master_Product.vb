' Lists the products of one type (the text on BTN_TYPE) in the DGV grid and opens the dialogs that
' edit them. Master_Product_Load builds the SQL in QUERY, fetches the rows with Get_Datatable, and
' GridSettings rebuilds the grid, drawing group rows and item rows differently. Pressing Enter, or
' clicking an action cell, calls EDITPRODUCT or the batch dialog, and each OK from a product
' dialog refills the grid from QUERY. QUERY therefore has to be set by a load before any dialog
' refresh runs. Each row's Tag holds its product ID, the Product cell Tag holds its parent group,
' and the HSNCode cell Tag holds its sub-item count.
Imports DevExpress.XtraEditors

Public Class Master_Product
    Dim GridSearch As Boolean = False
    ''' <summary>
    ''' Bold 9pt font for group rows, built once on first use and reused by every later row and
    ''' reload.
    ''' </summary>
    Dim GroupFont As Font
    ''' <summary>
    ''' SQL text set by each load and reused by the dialog handlers when they refresh.
    ''' </summary>
    Dim QUERY As String = ""
    Public Sub GridSettings(ByVal dt As DataTable)

        ' The grid is filled by hand rather than data-bound, so old rows are removed first. Index
        ' then stays equal to intR, because each Rows.Add appends one row at the end.
        Me.DGV.Rows.Clear()
        Dim Index As Integer = 0
        Dim subitems As String = ""
        Dim bool As Boolean
        Dim Grid_br As Color


        bool = False

        For intR = 0 To dt.Rows.Count - 1
            bool = False
            Me.DGV.Rows.Add()


            ' The ID is stored through Val, so it comes back as a number. Handlers read it with
            ' Val, and an ID of 0 counts as "no product".
            Me.DGV.Rows(Index).Tag = Val(dt.Rows(intR)("ID"))

            Me.DGV.Rows(Index).Cells(Product.Name).Value = dt.Rows(intR)("Name")
            ' The parent group name travels in the cell Tag and is read back by EDITPRODUCT as the
            ' default group.
            Me.DGV.Rows(Index).Cells(Product.Name).Tag = dt.Rows(intR)("Parent")
            Me.DGV.Rows(Index).Cells(Barcode.Name).Value = dt.Rows(intR)("BarCode")
            Me.DGV.Rows(Index).Cells(HSNCode.Name).Value = dt.Rows(intR)("HSNCode")
            Me.DGV.Rows(Index).Cells(Tax.Name).Value = dt.Rows(intR)("Tax")
            Me.DGV.Rows(Index).Cells(Stock.Name).Value = dt.Rows(intR)("Stock")
            Me.DGV.Rows(Index).Cells(TotalStock.Name).Value = dt.Rows(intR)("TotalStock")
            ' The number of products whose Parent equals this name rides in the HSNCode cell Tag.
            ' A click on the action cell passes it to EDITPRODUCT as subitems.
            Me.DGV.Rows(Index).Cells(HSNCode.Name).Tag = dt.Rows(intR)("Subitems")

            ' A WholeSale value of 0 marks an item row, which is right-aligned under its group and
            ' offers "Edit Product" and "Edit Tag". Any other value marks a group row.
            If 0D = Val(dt.Rows(intR)("WholeSale")) Then
                Me.DGV.Rows(Index).Cells(Product.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.DGV.Rows(Index).Cells(Nosil.Name).Value = "Edit Product"
                Me.DGV.Rows(Index).Cells(TotalStock.Name).Value = ""
                Me.DGV.Rows(Index).Cells(Batch.Name).Value = "Edit Tag"
                Me.DGV.Rows(Index).Cells(Type.Name).Value = dt.Rows(intR)("Purity")
                Me.DGV.Rows(Index).Cells(Category.Name).Value = "Wa:" & dt.Rows(intR)("Wastage") & "%"

                If Val(dt.Rows(intR)("Wholesale")) = 1 Then
                    Me.DGV.Rows(Index).Cells(Prefix.Name).Value = "W"
                End If

            Else

                Try
                    ' If the Barcode column has no font of its own, FontFamily throws. The empty
                    ' Catch then leaves the row in the grid's default font.
                    If GroupFont Is Nothing Then GroupFont = New Font(Me.DGV.Columns(Barcode.Name).DefaultCellStyle.Font.FontFamily, 9, FontStyle.Bold)
                    Me.DGV.Rows(Index).DefaultCellStyle.Font = GroupFont
                Catch ex As Exception
                End Try

                Me.DGV.Rows(Index).DefaultCellStyle.BackColor = Color.LightGreen
                Me.DGV.Rows(Index).DefaultCellStyle.ForeColor = Color.DarkBlue
                Me.DGV.Rows(Index).Cells(Category.Name).Value = dt.Rows(intR)("Category")
                Me.DGV.Rows(Index).Cells(Type.Name).Value = dt.Rows(intR)("Type")
                Me.DGV.Rows(Index).Cells(Nosil.Name).Value = "Edit Group"

                ' A group row gets the "tag" link only when the Batch count from the query is
                ' nonzero. Otherwise its Batch cell stays empty.
                If Val(dt.Rows(intR)("batch")) <> 0D Then
                    Me.DGV.Rows(Index).Cells(Batch.Name).Value = "tag"
                End If
                Me.DGV.Rows(Index).Cells(Prefix.Name).Value = dt.Rows(intR)("Prefix")
            End If

            Index += 1

        Next

    End Sub

    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            ' Mirrors the current row's name and ID into MPName and MPID. The Try covers the case
            ' where the grid has no current row.
            MPName.Text = Me.DGV.CurrentRow.Cells(Product.Name).Value
            MPID.Text = Me.DGV.CurrentRow.Tag
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shared by the handlers below. ID is overwritten by each Enter key or click before
    ''' EDITPRODUCT runs.
    ''' </summary>
    Dim Qry As String = ""
    Dim S_txt_count As Integer = 0
    Dim ID As Integer = 0
    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Me.DGV.CurrentRow IsNot Nothing Then
            ID = Val(Me.DGV.CurrentRow.Tag)
            If ID <> 0 Then
                EDITPRODUCT(ID)
            End If
        End If
    End Sub

    Private Sub Master_Product_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.DGV.DataSource = Nothing
    End Sub
    Private Sub Master_Product_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Parent is the row's own name when Wholesale = 1, so a group sorts together with its
        ' items. "Wholesale Desc" then puts the group first. For example, group "Rings" (1) and
        ' item "Ring A" (0) both carry Parent "Rings", so "Rings" is listed above "Ring A". Stock
        ' and Totalstock are always 0 here. Quotes in the type are doubled before the text goes
        ' into the LIKE filter.
        QUERY = "select ID,Name as Name,ShortName,(Case When Wholesale =1 Then Name Else Parent End) as Parent,BarCode,(Select Name from master_account where m.tax=id) as Tax,WholeSale,HSNCode,(Select Name from Master_Group Where ID=m.Purity) as Purity,Type,(Select Name from Master_Location where m.Location =ID) as Location,MakingCharge,Wastage,0 as Stock,0 as Totalstock,Prefix,Category,(Select Count(*) from Master_Product Where Parent=M.name) as Subitems,IsNull(Subitems,'') as Sub_Items,IsNull((Select Count(*) from Master_Batchlist where m.id=Product),0) as Batch from Master_Product m Where Type Like '%" & Me.BTN_TYPE.Text.Replace("'", "''") & "%' Order By Parent ,Wholesale  Desc,dbo.removechar(Barcode),Name"

        If GridSearch = False Then
            If QUERY <> "" Then
                Qry = QUERY.Replace("#Values#", "")
                GridSettings(Get_Datatable(Qry))
            End If
        End If

    End Sub
    Public Sub EDITPRODUCT(ByVal ID As Integer, Optional ByVal subitems As Integer = 0)
        Dim Group As String = ""

        If Me.DGV.Rows.Count <> 0 Then
            ' Defaults the group to the current row's parent, so a product edited from the grid
            ' opens under its own group.
            Group = Me.DGV.CurrentRow.Cells(Product.Name).Tag
        End If


        ' An ID of 0 means a new product. The user must first pick a group of the current type
        ' whose Subitems is 1. Cancelling ends the method without opening the product form.
        If ID = 0 Then
            Using dailogSearchEntrys As New frmSEARCHDIALOG
                dailogSearchEntrys.Tag = "GPRODUCT"
                dailogSearchEntrys.AccessibleName = " and Type='" & BTN_TYPE.Text.Replace("'", "''") & "' and IsNull(Subitems,0)=1"
                If dailogSearchEntrys.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Group = dailogSearchEntrys.SEARCHTXT.Text
                Else
                    Exit Sub
                End If
            End Using
        End If



        Using dialogSaleEntry As New frmProduct


            ' This path locks category, type, short name and prefix. The group path in
            ' MPGroup_Click instead locks the wholesale check.
            dialogSaleEntry.IDTxt.Text = ID
            dialogSaleEntry.GroupNameTxt.Text = Group
            dialogSaleEntry.CategoryTxt.Enabled = False
            dialogSaleEntry.TypeTxt.Enabled = False
            dialogSaleEntry.Shortnametxt.Enabled = False
            dialogSaleEntry.PrefixTxt.Enabled = False
            dialogSaleEntry.SUBITEMS = subitems

            ' The grid is reloaded only on OK, so cancelling keeps the current rows and selection.
            If dialogSaleEntry.ShowDialog = Windows.Forms.DialogResult.OK Then
                Qry = QUERY.Replace("#Values#", dialogSaleEntry.GroupNameTxt.Text)
                GridSettings(Get_Datatable(Qry))
            End If

        End Using
    End Sub

    Private Sub DGV_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV.MouseClick
        Try
            ' Works on the current cell, not on the mouse position. Item rows show "Edit Tag" and
            ' group rows with batches show "tag", and both contain "tag" once lowercased. "And"
            ' evaluates both sides, so an empty Batch cell (a Nothing value) throws on ToString.
            ' The Catch swallows that and the click does nothing.
            If Me.DGV.Columns(Me.DGV.CurrentCell.ColumnIndex).Name = Batch.Name And Me.DGV.Rows(Me.DGV.CurrentCell.RowIndex).Cells(Me.DGV.CurrentCell.ColumnIndex).Value.ToString.ToLower.Contains("tag") Then

                Using dialogSaleEntry As New MASTER_BATCH_new
                    dialogSaleEntry.GridName = "MASTERBATCH_PRODUCT"
                    dialogSaleEntry.Tag = Val(Me.DGV.CurrentRow.Tag)
                    dialogSaleEntry.AccessibleDescription = "EDIT"
                    dialogSaleEntry.ShowDialog()
                    dialogSaleEntry.Close()
                End Using
            ElseIf Me.DGV.Columns(Me.DGV.CurrentCell.ColumnIndex).Name = Nosil.Name And (Me.DGV.Rows(Me.DGV.CurrentCell.RowIndex).Cells(Me.DGV.CurrentCell.ColumnIndex).Value = "Edit Product" Or Me.DGV.Rows(Me.DGV.CurrentCell.RowIndex).Cells(Me.DGV.CurrentCell.ColumnIndex).Value = "Edit Group") Then
                ID = Val(Me.DGV.CurrentRow.Tag)
                If ID <> 0 Then
                    ' The sub-item count read from the HSNCode cell Tag becomes the subitems
                    ' argument.
                    EDITPRODUCT(ID, Val(Me.DGV.CurrentRow.Cells(HSNCode.Name).Tag))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    
    Private Sub DGV_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
    End Sub

    Private Sub MPGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MPGroup.Click
        Using dialogSaleEntry As New frmProduct
            dialogSaleEntry.Wholesalechk.Enabled = False
            ' Marks the new entry as a group (wholesale item) and stops the user from unticking
            ' it.
            dialogSaleEntry.WHOLESALEITEM = 1
            If dialogSaleEntry.ShowDialog = Windows.Forms.DialogResult.OK Then
                Qry = QUERY.Replace("#Values#", dialogSaleEntry.GroupNameTxt.Text)
                GridSettings(Get_Datatable(Qry))
            End If
        End Using

    End Sub

    Private Sub BTN_Newproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Newproduct.Click
        ' Passing ID 0 makes EDITPRODUCT ask for a group first.
        EDITPRODUCT(0, 0)
    End Sub

    Private Sub BTN_Tax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tax.Click
        Using dialogsalesentry As New MASTER_TAX
            dialogsalesentry.ShowDialog()
            dialogsalesentry.Close()
        End Using
    End Sub

    Private Sub BTN_Searchproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Searchproduct.Click

        Using dialogSearchEntrys As New frmSEARCHDIALOG
        dialogSearchEntrys.Tag = "PRODUCT"
        dialogSearchEntrys.AccessibleName = " and Type='" & BTN_TYPE.Text.Replace("'", "''") & "'"

        If dialogSearchEntrys.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Selects the first row whose Product text equals the chosen name. Setting CurrentCell
            ' raises CellEnter, which updates MPName and MPID. Exit Sub still disposes the dialog
            ' through the Using block.
            For Index = 0 To Me.DGV.Rows.Count - 1
                Try
                    If dialogSearchEntrys.SEARCHTXT.Text = Me.DGV.Rows(Index).Cells(Product.Name).Value Then
                        Me.DGV.CurrentCell = Me.DGV.Rows(Index).Cells(Product.Name)
                        Exit Sub
                    End If

                Catch ex As Exception

                End Try


            Next
        End If
        End Using

    End Sub



    Private Sub BTN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click
        ' Reruns the load, so the query is rebuilt with the type currently shown.
        Master_Product_Load(sender, e)
    End Sub
    Sub LoadManualStock()
        ' The value is kept in the button's Tag and shown through Val, so an empty result displays
        ' as 0.
        SimpleButton1.Tag = SingleDecimal("Select Creditlimit from Master_Account Where iD=21")
        SimpleButton1.Text = "Manual Cl.Stock:" & Val(SimpleButton1.Tag)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        Using dialogsalesentry As New MASTER_Unit
            dialogsalesentry.ShowDialog()
            dialogsalesentry.Close()
        End Using
    End Sub

    Private Sub BTN_Tank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Size.Click

        Using dialogsaleentry As New MASTER_Size
            dialogsaleentry.type = Me.BTN_TYPE.Text
            dialogsaleentry.ShowDialog()
            dialogsaleentry.Close()

        End Using

    End Sub

    Private Sub BTN_Style_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Style.Click
        Using dialogsaleentry As New MASTER_Style
            dialogsaleentry.type = Me.BTN_TYPE.Text
            dialogsaleentry.ShowDialog()
            dialogsaleentry.Close()
        End Using
    End Sub

    Private Sub BTN_Tank_Measurement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_TYPE.Click
        Using dialogsaleentry As New frmSEARCH
        ' The type list is fixed to three literal rows. Choosing one changes the filter and
        ' reloads the grid.
        dialogsaleentry.Query = "Select 0 as ID,'GOLD' as Type Union All Select 0 as ID,'SILVER' as Type Union All Select 0 as ID,'OTHERS' as Type "
        If dialogsaleentry.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.BTN_TYPE.Text = dialogsaleentry.Quota
            Master_Product_Load(sender, e)
        End If
        End Using
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        Using dialogsaleentry As New frmSEARCHDIALOG
        dialogsaleentry.Tag = "BATCH"
        ' The type is quote-doubled and passed with a closing parenthesis, as text the search
        ' dialog uses for the BATCH search.
        dialogsaleentry.AccessibleName = "'" & BTN_TYPE.Text.Replace("'", "''") & "')"
        If dialogsaleentry.ShowDialog = Windows.Forms.DialogResult.OK Then


            Try
                Using dialogstagentry As New frmTagEntry
                ' The chosen batch's ID comes from the search text box's Tag. The product grid is
                ' not reloaded afterwards.
                dialogstagentry.ID = Val(dialogsaleentry.SEARCHTXT.Tag)
                If dialogstagentry.ShowDialog() = Windows.Forms.DialogResult.OK Then


                End If
                End Using

            Catch ex As Exception

            End Try

        End If
        End Using

    End Sub

    Private Sub BTN_Table_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Table.Click

        Using ff As New MASTER_TABLEFORMAT
        If ff.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
        End Using
    End Sub

    
End Class
