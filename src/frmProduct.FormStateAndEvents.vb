' Backs the product master form: it loads one Master_Product row into the editors, clears them,
' and switches them between locked and editable, while button and shortcut handlers run the new,
' edit and delete flows. SupplierView fills the controls and then calls DISABLE, and the new and
' edit handlers call a mode routine, then Clear and ENABLE as needed, then rebuild the lookup
' lists. Several members share state: WHOLESALEITEM gates sub-item and category editing,
' IDTxt.Text = 0 marks an unsaved product, FormKeyDown arms the form shortcuts, and
' GroupNameTxt.Tag serves as a marker. CHECK_ERROR_GRID validates the name and resolves the purity
' name to an ID stored in PurityTxt.Tag.
Imports Core_Library_Retailer_TELVIRIX_Jwel_APP
Partial Public Class frmProduct
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The argument is matched against the ID column, not the product name. A missing row (Rows(0)
    ''' throws) or any failed assignment sends control to the Catch, which blanks the form. IdStatus
    ''' is False only while ID and barcode are written, and is set back to True on both paths.
    ''' </summary>
    Public Sub SupplierView(ByVal ProductName As String)
        Call Clear()
        Try
            Call LoadMode()
            Dim Wherecndt As String = ""
            ' IsNull supplies defaults for optional columns, such as Category 'Universal' and Size
            ' 'NO'. Parent, Type, Name, HSNCode, Prefix and UnitName have no default, so a NULL in
            ' them fails the string assignment below and ends in the Catch.
            Using Dt_View = Get_Datatable("SELECT ID,BarCode,Assorted ,IsNull(Wholesale,0) as Wholesale,IsNull(Subitems,0) as SubItems,iSnull(Category,'Universal') as Category,Parent,Type ,Name ,Supplier,IsNull(ShortName,'') as Shortname,Prefix,IsNull((Select Name from Master_Group Where ID=M.Purity),'') as Purity,MakingCharge,Wastage ,iSnULL((Select Name from Master_Location Where ID=M.Location),'') as LocationName,iSnULL(Location,'') AS Location,(Select Name from Master_Unit Where ID=M.Unit) as UnitName,Unit,Tax,HSNCode ,Pricetype,Description ,MINQty,MaxQty ,Points,Receipt,Issued ,Status,IsNull(Assorted,'NO') as Assorted,IsNull(ZeroPcs,'') as ZeroPcs,IsNull(Size,'NO') as Size,IsNull(TaxInclusive,'NO') as TaxInclusive,Isnull(vatype,'') as vatype FROM Master_Product M Where ID=N'" & Replace(ProductName, "'", "''") & "'")
                IdStatus = False
                IDTxt.Text = Dt_View.Rows(0).Item("ID").ToString
                BarcodeTxt.Text = Dt_View.Rows(0).Item("Barcode").ToString
                IdStatus = True

                ' An already entered group name is kept. GroupNameTxt.Tag always receives Parent.
                If GroupNameTxt.Text = "" Then GroupNameTxt.Text = Dt_View.Rows(0).Item("Parent")
                NameTxt.Tag = Dt_View.Rows(0).Item("Name")
                NameTxt.Text = Dt_View.Rows(0).Item("Name")
                GroupNameTxt.Tag = Dt_View.Rows(0).Item("Parent")
                CategoryTxt.Text = Dt_View.Rows(0).Item("Category")
                TypeTxt.Text = Dt_View.Rows(0).Item("Type")
                Shortnametxt.Text = Dt_View.Rows(0).Item("Shortname")
                TaxTxt.Tag = Dt_View.Rows(0).Item("TAX")
                ' The Tax column holds a Master_Account ID: the ID stays in Tag and the account
                ' name is looked up for display.
                TaxTxt.Text = SingleString("Select Name From Master_Account Where ID='" & Replace(Dt_View.Rows(0).Item("TAX").ToString, "'", "''") & "'")
                PurityTxt.Text = Dt_View.Rows(0).Item("Purity")
                MakingChargetxt.Text = Dt_View.Rows(0).Item("MakingCharge")
                DescriptionTxt.Text = Dt_View.Rows(0).Item("Description").ToString
                WastagesTxt.Text = Dt_View.Rows(0).Item("Wastage")
                Stocklocationtxt.Text = Dt_View.Rows(0).Item("LocationName")
                ' An empty location, defaulted to '' by the query, becomes 0 through Val.
                Stocklocationtxt.Tag = Val(Dt_View.Rows(0).Item("Location"))
                HSNCodetxt.Text = Dt_View.Rows(0).Item("HSNCode")
                Pricetypetxt.Text = Dt_View.Rows(0).Item("Pricetype")
                PrefixTxt.Text = Dt_View.Rows(0).Item("Prefix")
                UnitTxt.Text = Dt_View.Rows(0).Item("UnitName")
                Sizestockchk.Text = Dt_View.Rows(0).Item("Size")
                UnitTxt.Tag = Dt_View.Rows(0).Item("Unit")
                ' The 0/1 flags map onto CheckState values, 0 Unchecked and 1 Checked.
                Wholesalechk.CheckState = Val(Dt_View.Rows(0).Item("Wholesale"))
                CHKSubItems.CheckState = Val(Dt_View.Rows(0).Item("SubItems"))
                Zeropcschk.Text = Dt_View.Rows(0).Item("ZeroPCS")
                AssortedCHK.Text = Dt_View.Rows(0).Item("Assorted")
                VATypeCMB.Text = Dt_View.Rows(0).Item("vatype")

                ' WHOLESALEITEM is only raised here, never lowered, so a 1 left by an earlier load
                ' persists.
                If Wholesalechk.CheckState = CheckState.Checked Then
                    WHOLESALEITEM = 1
                End If

                ' A loaded record is shown read-only until BTNEDIT_Click.
                Call DISABLE()
            End Using
        Catch ex As Exception
            Clear()
            IdStatus = True
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Resetting ID to 0 marks the form as unsaved for the delete, edit, load, shown and group
    ''' handlers. Type, group name, barcode and the check boxes are not reset, and the tax list
    ''' defaults to its second entry.
    ''' </summary>
    Public Sub Clear()
        IDTxt.Text = 0
        NameTxt.Text = ""

        Call AssignBatchPrefix(1)
        UnitTxt.SelectedIndex = 0
        PurityTxt.SelectedIndex = 0
        CategoryTxt.Text = ""
        MakingChargetxt.Text = 0
        DescriptionTxt.Text = ""
        WastagesTxt.Text = 0
        Stocklocationtxt.SelectedIndex = 0
        HSNCodetxt.Text = ""
        Pricetypetxt.SelectedIndex = 0
        PrefixTxt.Text = ""
        Shortnametxt.Text = ""
        TaxTxt.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Wholesalechk, CategoryTxt and GroupNameTxt are left as they are.
    ''' </summary>
    Public Sub DISABLE(Optional ByVal Group As Boolean = False)
        NameTxt.Enabled = False
        BarcodeTxt.Enabled = False
        TaxInclusiveChk.Enabled = False
        PurityTxt.Enabled = False
        MakingChargetxt.Enabled = False
        DescriptionTxt.Enabled = False
        WastagesTxt.Enabled = False
        Stocklocationtxt.Enabled = False
        VATypeCMB.Enabled = False
        CalNetGrs.Enabled = False
        VATableTxt.Enabled = False
        HSNCodetxt.Enabled = False
        Pricetypetxt.Enabled = False
        AssortedCHK.Enabled = False
        Zeropcschk.Enabled = False
        ActiveCHK.Enabled = False
        PrefixTxt.Enabled = False
        TaxTxt.Enabled = False
        Shortnametxt.Enabled = False
        UnitTxt.Enabled = False
        Sizestockchk.Enabled = False
        CHKSubItems.Enabled = False
    End Sub

    ''' <summary>
    ''' The barcode stays locked even in edit mode. CHKSubItems is enabled only when WHOLESALEITEM
    ''' and SUBITEMS are both 1. Wholesalechk is only ever enabled here, when the group and product
    ''' names differ, never disabled.
    ''' </summary>
    Public Sub ENABLE()
        NameTxt.Enabled = True
        BarcodeTxt.Enabled = False
        TaxInclusiveChk.Enabled = True
        VATypeCMB.Enabled = True
        VATableTxt.Enabled = True
        CalNetGrs.Enabled = True
        ActiveCHK.Enabled = True
        AssortedCHK.Enabled = True
        PurityTxt.Enabled = True
        MakingChargetxt.Enabled = True
        Sizestockchk.Enabled = True
        DescriptionTxt.Enabled = True
        WastagesTxt.Enabled = True
        Stocklocationtxt.Enabled = True
        HSNCodetxt.Enabled = True
        Pricetypetxt.Enabled = True
        PrefixTxt.Enabled = True
        TaxTxt.Enabled = True
        Shortnametxt.Enabled = True
        UnitTxt.Enabled = True
        Zeropcschk.Enabled = True
        If WHOLESALEITEM = 1 Then
            If SUBITEMS = 1 Then
                CHKSubItems.Enabled = True
            Else
                CHKSubItems.Enabled = False
            End If

        Else
            CHKSubItems.Enabled = False
        End If
        If GroupNameTxt.Text <> NameTxt.Text Then
            Wholesalechk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True when valid. As a side effect it stores the purity ID in PurityTxt.Tag. Each
    ''' failure overwrites ERROR_DESCRIPTION, so an empty name plus an unknown purity shows only
    ''' "PURITY REQUIRED,".
    ''' </summary>
    Function CHECK_ERROR_GRID() As Boolean
        Dim ERROR_DESCRIPTION As String = ""
        Dim ERROR_STATUS As Boolean = True
        If NameTxt.Text = "" Then ERROR_DESCRIPTION = "NAME REQUIRED," : ERROR_STATUS = False
        If PurityTxt.Text <> "" Then
            PurityTxt.Tag = SingleInteger("Select ID from Master_Group Where Name='" & Replace(PurityTxt.Text, "'", "''") & "'", False)
            ' Purity is checked only when text is present; a name with no Master_Group match
            ' yields 0.
            If Val(PurityTxt.Tag) = 0 Then ERROR_DESCRIPTION = "PURITY REQUIRED," : ERROR_STATUS = False
        End If

        If ERROR_STATUS = False Then
            MsgBox(ERROR_DESCRIPTION)
        End If
        Return ERROR_STATUS
    End Function

    ''' <summary>
    ''' Clear leaves TypeTxt unchanged, so no SelectedIndexChanged fires. The handler is called
    ''' directly to rebuild the purity and category lists for the current type.
    ''' </summary>
    Private Sub NEWPRODUCT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNEW.Click
        Call NewMode()
        Call Clear()
        Call ENABLE()
        TypeTxt.Focus()
        Call TypeTxt_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Declining the prompt or having ID 0 leaves DeleteCheck False, so the user then sees "Could
    ''' Not Deleted!". Cmd_Execute's Boolean result decides which message appears.
    ''' </summary>
    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Dim DeleteCheck As Boolean = False
        If IDTxt.Text <> 0 Then
            If MsgBox(NameTxt.Text & " Can I Delete IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then DeleteCheck = Cmd_Execute("DELETE FROM Master_Product WHERE ID='" & Replace(IDTxt.Text, "'", "''") & "'")
        End If
        If DeleteCheck = False Then
            MsgBox(NameTxt.Text & " Could Not Deleted!")
        Else
            MsgBox(NameTxt.Text & " Deleted!")
            Call Clear()
            Call DISABLE()
        End If
    End Sub

    ''' <summary>
    ''' While FormKeyDown is False, a key press only arms the flag and triggers nothing.
    ''' Text_KeyDown also arms it. WEditMode is reset on every key.
    ''' </summary>
    Private Sub frmProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        WEditMode = False
        If FormKeyDown = False Then
            FormKeyDown = True
        Else
            ' Ctrl+S saves, Ctrl+N starts a new product and moves focus to the name (overriding
            ' NEWPRODUCT_Click's focus on type), Ctrl+D deletes, Ctrl+E edits and Ctrl+G opens the
            ' group search.
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.S Then
                    Call Save_Click(sender, e)
                End If
                If e.KeyCode = Keys.N Then
                    Call NEWPRODUCT_Click(sender, e)
                    NameTxt.Focus()
                End If
                If e.KeyCode = Keys.D Then
                    Call BTNDELETE_Click(sender, e)
                End If
                If e.KeyCode = Keys.E Then
                    Call BTNEDIT_Click(sender, e)
                End If
                If e.KeyCode = Keys.G Then
                    Call GroupNameTxt_Click(sender, e)
                End If
            End If
            ' Escape closes the form through DialogResult Cancel, whether or not Ctrl is held.
            If e.KeyCode = Keys.Escape Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Val's number is read as a Boolean, so ID "0" does nothing and any nonzero ID enters edit
    ''' mode.
    ''' </summary>
    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        If Val(IDTxt.Text) Then
            Call EditMode()
            Call ENABLE()
            NameTxt.Focus()
            ' Only wholesale items may change category and prefix. For other items CHKSubItems is
            ' forced off after ENABLE.
            If WHOLESALEITEM = 1 Then
                CategoryTxt.Enabled = True
                PrefixTxt.Enabled = True
            Else
                CHKSubItems.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the Sales, SalesReturn, Purchase, OpeningStock and PurchaseReturn totals of every
    ''' product by summing UnitQty plus FreeProductQty in the matching body table.
    ''' </summary>
    Private Sub BTN_Repairproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Tablename As String
        If Val(InputBox("Enter Password", "Password")) <> "1234" Then
            MsgBox("Wrong Password")
            Exit Sub
        End If
        Dim Dt_Stock As New DataTable
        Dim Qty As Double
        Dim Id As Integer
        Dim Status As Boolean = False
        Dt_Stock = Get_Datatable("SELECT ID FROM MASTER_PRODUCT")

        ' Each product is handled on its own, and Qty is reset before each table's total is read.
        For K As Integer = 0 To Dt_Stock.Rows.Count - 1
            Qty = 0
            Id = Dt_Stock.Rows(K).Item(0)

            Qty = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From Sales_Body Where Product='" & Id & "'")
            Status = Cmd_Execute("Update Master_Product Set Sales='" & Qty & "' Where ID='" & Id & "'")

            Qty = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From SalesReturn_Body Where Product='" & Id & "'")
            Status = Cmd_Execute("Update Master_Product Set SalesReturn='" & Qty & "' Where ID='" & Id & "'")

            Qty = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From Purchase_Body Where Product='" & Id & "'")
            Status = Cmd_Execute("Update Master_Product Set Purchase='" & Qty & "' Where ID='" & Id & "'")

            Qty = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From OpeningStock_Body Where Product='" & Id & "'")
            Status = Cmd_Execute("Update Master_Product Set OpeningStock='" & Qty & "' Where ID='" & Id & "'")

            Qty = SingleDouble("Select SUM(UnitQty)+Sum(FreeProductQty) From PurchaseReturn_Body Where Product='" & Id & "'")
            Status = Cmd_Execute("Update Master_Product Set PurchaseReturn='" & Qty & "' Where ID='" & Id & "'")
        Next
        ' Status holds only the last update's result, so the success message reflects the final
        ' product's PurchaseReturn update.
        If Status = True Then MsgBox("Repaired Successfully", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' The tag is cleared and NameData prefilled before GoToEdit. The branches below run only if
    ''' the form is still unsaved (ID 0) afterwards.
    ''' </summary>
    Private Sub frmProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadCombo()

        Wholesalechk.CheckState = CheckState.Unchecked
        Wholesalechk.Enabled = False
        CategoryTxt.Enabled = False
        GroupNameTxt.Tag = ""
        If NameData <> "" Then NameTxt.Text = NameData
        Call GoToEdit()
        If Val(IDTxt.Text) = 0 Then
            ' A new wholesale item starts checked and can hold sub-items. A new child instead
            ' copies category, type and prefix from the product whose Name equals the group name,
            ' and its Assorted choice is fixed.
            If WHOLESALEITEM = 1 Then
                GroupNameTxt.Enabled = False
                Wholesalechk.CheckState = CheckState.Checked
                CategoryTxt.Enabled = True
                CHKSubItems.CheckState = CheckState.Checked
            Else
                CategoryTxt.Text = SingleString("Select Category from Master_Product Where Name='" & Replace(GroupNameTxt.Text, "'", "''") & "'")
                TypeTxt.Text = SingleString("Select Type from Master_Product Where Name='" & Replace(GroupNameTxt.Text, "'", "''") & "'")
                PrefixTxt.Text = SingleString("Select Prefix from Master_Product Where Name='" & Replace(GroupNameTxt.Text, "'", "''") & "'")
                AssortedCHK.ReadOnly = True
                AssortedCHK.SelectedIndex = 1
                CHKSubItems.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub
    Private Sub frmProduct_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' A new wholesale item starts at the type selector; every other case starts at the name.
        If WHOLESALEITEM = 1 And Val(IDTxt.Text) = 0 Then
            TypeTxt.Focus()
        Else
            NameTxt.Focus()
        End If
    End Sub
    Private Sub GroupNameTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTxt.Leave
        ' Together with GotFocus, Tag reads "YES" while the group field has focus and "" after it
        ' loses focus.
        GroupNameTxt.Tag = ""
    End Sub

    Private Sub GroupNameTxt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTxt.GotFocus
        GroupNameTxt.Tag = "YES"
    End Sub

    Private Sub GroupNameTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupNameTxt.Click
        ' The group picker is offered only for a saved item that is not wholesale. Cancelling
        ' leaves the group unchanged.
        If WHOLESALEITEM = 0 And Val(IDTxt.Text) <> 0 Then
            Using Dig As New frmSEARCHDIALOG
                Dig.Tag = "GPRODUCT"
                ' The extra filter limits choices to products of the same type whose SubItems flag
                ' is 1.
                Dig.AccessibleName = " and Type='" & Replace(TypeTxt.Text, "'", "''") & "' and IsNull(Subitems,0)=1"
                If Dig.ShowDialog = Windows.Forms.DialogResult.OK Then
                    GroupNameTxt.Text = Dig.SEARCHTXT.Text
                Else
                    Exit Sub
                End If
            End Using
        End If
    End Sub

    Private Sub NameTxt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTxt.EditValueChanged
        ' The group text mirrors the name, uppercased, only while GroupNameTxt.Tag equals the name
        ' text. For example, a Tag of "RING" from SupplierView and a typed name "RING" set the
        ' group to "RING".
        If WHOLESALEITEM = 1 And GroupNameTxt.Tag = NameTxt.Text Then
            GroupNameTxt.Text = NameTxt.Text.ToUpper
        End If
    End Sub

    Private Sub TypeTxt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeTxt.SelectedIndexChanged
        ' Purity choices are Master_Group rows of category 'Purity' for the selected type, and the
        ' first one is preselected. The same table then supplies the 'Product' rows for the
        ' category list, which gets no selection.
        Dim PurityDT As DataTable = Get_Datatable("Select Name From Master_Group Where Type ='" & Replace(TypeTxt.Text, "'", "''") & "' aND Category ='Purity'")
        PurityTxt.Properties.Items.Clear()
        For K As Integer = 0 To PurityDT.Rows.Count - 1
            PurityTxt.Properties.Items.Add(PurityDT.Rows(K).Item(0))
        Next
        PurityTxt.SelectedIndex = 0
        PurityDT = Get_Datatable("Select Name From Master_Group Where Type='" & Replace(TypeTxt.Text, "'", "''") & "'  And Category='Product' ")
        CategoryTxt.Properties.Items.Clear()
        For K As Integer = 0 To PurityDT.Rows.Count - 1
            CategoryTxt.Properties.Items.Add(PurityDT.Rows(K).Item(0))
        Next
    End Sub

    Private Sub CategoryTxt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryTxt.SelectedIndexChanged
        ' The HSN code comes from the Value column of the Master_Group product row that matches
        ' the chosen category.
        HSNCodetxt.Text = SingleInteger("Select Value From Master_Group Where Name ='" & Replace(CategoryTxt.Text, "'", "''") & "' And Category='Product' ", False)
    End Sub

    Private Sub Text_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameTxt.KeyDown, BarcodeTxt.KeyDown, Stocklocationtxt.KeyDown, PurityTxt.KeyDown, TypeTxt.KeyDown, CategoryTxt.KeyDown, Pricetypetxt.KeyDown, HSNCodetxt.KeyDown, DescriptionTxt.KeyDown, TaxTxt.KeyDown, PrefixTxt.KeyDown, UnitTxt.KeyDown, Shortnametxt.KeyDown, VATypeCMB.KeyDown, CalNetGrs.KeyDown, VATableTxt.KeyDown, WastagesTxt.KeyDown, MakingChargetxt.KeyDown, Sizestockchk.KeyDown, AssortedCHK.KeyDown, Zeropcschk.KeyDown, TaxInclusiveChk.KeyDown
        ' Shared by the editors listed. For NameTxt every key runs Prefix, and any exception from
        ' it is ignored. Enter is turned into Tab to move to the next control, and FormKeyDown is
        ' armed so form-level shortcuts respond.
        Dim NameCheck As String = sender.Name
        If NameCheck = NameTxt.Name Then
            Try
                Call Prefix()
            Catch ex As Exception
            End Try
        End If
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
        FormKeyDown = True

    End Sub

End Class
