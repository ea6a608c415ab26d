' Backs the product form's save path and its button states. LoadCombo fills the pick lists, and
' AssignBatchPrefix(0) turns the chosen names into ids held in each combo's Tag. SpecialConditions
' then checks those Tags and the name before Save_Click runs an update or an insert. Barcodes for
' new products, or for products moved to another group, come from AssignBatchPrefix(1). LoadMode,
' EditMode and NewMode set which buttons show, and Save_Click does nothing while the Save button
' is hidden.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Partial Public Class frmProduct
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal. A null value
    ''' becomes an empty string through Convert.ToString.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Return Replace(Convert.ToString(Value), "'", "''")
    End Function

    ''' <summary>
    ''' An ID of 0 (Val of blank or non-numeric text also gives 0) starts a new product. Any other
    ''' ID is passed to SupplierView.
    ''' </summary>
    Sub GoToEdit()
        If Val(IDTxt.Text) = 0 Then
            NEWPRODUCT_Click(Nothing, Nothing)
        Else
            SupplierView(Val(IDTxt.Text))
        End If
    End Sub

    ''' <summary>
    ''' Each combo is cleared before it is refilled, so repeated calls do not duplicate entries. The
    ''' category and purity lists are filtered by the TypeTxt text at the moment of the call.
    ''' </summary>
    Sub LoadCombo()

        Dim DT As New DataTable
        DT = Get_Datatable("Select Name From Master_Account Where AccountType=50")
        TaxTxt.Properties.Items.Clear()
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            TaxTxt.Properties.Items.Add(DT.Rows(I).Item(0))
        Next
        DT = Get_Datatable("Select Name From Master_Location ")
        Stocklocationtxt.Properties.Items.Clear()
        Dim K As Integer
        For K = 0 To DT.Rows.Count - 1
            Stocklocationtxt.Properties.Items.Add(DT.Rows(K).Item(0))
        Next
        DT = Get_Datatable("Select Name From Master_Unit ")
        UnitTxt.Properties.Items.Clear()
        Dim H As Integer
        For H = 0 To DT.Rows.Count - 1
            UnitTxt.Properties.Items.Add(DT.Rows(H).Item(0))
        Next
        DT = Get_Datatable("Select Name From Master_Group Where Type='" & SqlText(TypeTxt.Text) & "'  And Category='Product' ")
        CategoryTxt.Properties.Items.Clear()
        Dim J As Integer
        For J = 0 To DT.Rows.Count - 1
            CategoryTxt.Properties.Items.Add(DT.Rows(J).Item(0))
        Next
        ' Preselects the first category whenever the filtered list is not empty.
        If CategoryTxt.Properties.Items.Count > 0 Then CategoryTxt.SelectedIndex = 0
        DT = Get_Datatable("Select Name From Master_Group Where Type ='" & SqlText(TypeTxt.Text) & "' aND Category ='Purity'")
        PurityTxt.Properties.Items.Clear()
        Dim TC As Integer
        For TC = 0 To DT.Rows.Count - 1
            PurityTxt.Properties.Items.Add(DT.Rows(TC).Item(0))
        Next

    End Sub



    ''' <summary>
    ''' Builds the prefix from the initials of up to three space-separated words, so "GOLD RING"
    ''' gives "GR". A single word gives its first two characters.
    ''' </summary>
    Sub Prefix()
        Try
            If NameTxt.Text.Split(" ").Length > 2 Then
                PrefixTxt.Text = NameTxt.Text.Split(" ")(0).Substring(0, 1) & NameTxt.Text.Split(" ")(1).Substring(0, 1) & NameTxt.Text.Split(" ")(2).Substring(0, 1)
            ElseIf NameTxt.Text.Split(" ").Length > 1 Then
                PrefixTxt.Text = NameTxt.Text.Split(" ")(0).Substring(0, 1) & NameTxt.Text.Split(" ")(1).Substring(0, 1)
            Else
                PrefixTxt.Text = NameTxt.Text.Substring(0, 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An argument of 1 produces a barcode. An argument of 0 fills the prefix and resolves the
    ''' combo names into id Tags. Any other value does nothing.
    ''' </summary>
    Sub AssignBatchPrefix(ByVal INT As Integer)
        If INT = 1 Then
            Dim Str As String = ""
            Dim SUB1 As String = ""
            If WHOLESALEITEM = 1 Then
                Str = " WHERE Wholesale=1"
            Else
                ' Non-wholesale barcodes are numbered within the parent group and prefixed with
                ' the parent's Barcode plus a dot.
                Str = " WHERE Wholesale=0 And Parent='" & SqlText(GroupNameTxt.Text) & "'"
                SUB1 = SingleInteger("Select Barcode from Master_Product Where Name='" & SqlText(GroupNameTxt.Text) & "' ", False) & "."
            End If
            ' Numbering starts at the sibling count plus one and steps up until no product has
            ' that barcode. For example, a parent with barcode 12 and four children tries "12.5",
            ' then "12.6" if that is taken.
            Dim N As Integer = SingleInteger("Select Count(*) from Master_Product " & Str, False) + 1
            While Get_TableID("Master_Product", "BarCode", SUB1 & N) <> 0
                N += 1
            End While
            BarcodeTxt.Text = SUB1 & N
        End If

        If INT = 0 Then
            If PrefixTxt.Text = "" Then Prefix()
            TaxTxt.Tag = SingleInteger("Select id FROM mASTER_ACCOUNT WHERE NAME='" & SqlText(TaxTxt.Text) & "'", False)
            Stocklocationtxt.Tag = SingleInteger("Select id FROM Master_Location WHERE NAME='" & SqlText(Stocklocationtxt.Text) & "'", False)
            UnitTxt.Tag = SingleInteger("Select id FROM Master_unit WHERE NAME='" & SqlText(UnitTxt.Text) & "'", False)
            ' A missing or unknown tax name falls back to the account whose TaxRate is 0.
            If Val(TaxTxt.Tag) = 0 Then TaxTxt.Tag = SingleInteger("Select Id from Master_Account Where TaxRate=0", False)
        End If

    End Sub

    ''' <summary>
    ''' Expects the Tags to have been set by AssignBatchPrefix(0). A Tag of 0 means the name was not
    ''' found.
    ''' </summary>
    Function SpecialConditions() As Boolean
        ' The duplicate-name check excludes the row with the current ID, so an edited product can
        ' keep its own name.
        If SingleInteger("SELECT COUNT(*) FROM MASTER_PRODUCT WHERE ID<>'" & SqlText(IDTxt.Text) & "' AND Name='" & SqlText(NameTxt.Text) & "'", False) > 0 Then
            MsgBox("Already Exist,Change Name", MsgBoxStyle.Exclamation)
            NameTxt.Focus()
            Return False
        End If
        ' A blank group defaults to "PRODUCT" before the save.
        If GroupNameTxt.Text = "" Then GroupNameTxt.Text = "PRODUCT"
        If Val(UnitTxt.Tag) = 0 Then MsgBox("Invalid Unit!", MsgBoxStyle.Exclamation) : Return False
        If Val(TaxTxt.Tag) = 0 Then MsgBox("Invalid Tax!", MsgBoxStyle.Exclamation) : Return False
        If Val(Stocklocationtxt.Tag) = 0 Then MsgBox("Invalid Location!", MsgBoxStyle.Exclamation) : Return False
        Return True
    End Function

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        If BTNSave.Visible = False Then Exit Sub
        ' Order matters: the grid check comes first, then the Tags are resolved, and only then
        ' validated.
        If CHECK_ERROR_GRID() = False Then Exit Sub
        AssignBatchPrefix(0)
        If Not SpecialConditions() Then Exit Sub
        Dim RESULT As Boolean = False
        Dim MAXID As Integer = IDTxt.Text
        If Not Val(IDTxt.Text) = 0 Then
            If Wholesalechk.CheckState = CheckState.Checked Then

            Else
                ' GroupNameTxt.Tag holds the group as it was loaded. A non-wholesale product moved
                ' to another group gets a new barcode numbered under its new parent.
                If GroupNameTxt.Tag <> GroupNameTxt.Text Then AssignBatchPrefix(1)
            End If
            RESULT = Cmd_Execute("Update Master_Product Set Category='" & SqlText(CategoryTxt.Text) & "',BarCode=N'" & SqlText(BarcodeTxt.Text) & "',WholeSale='" & Wholesalechk.CheckState & "' ,Parent=N'" & SqlText(GroupNameTxt.Text) & "' ,Name=N'" & SqlText(NameTxt.Text.ToUpper) & "' ,Prefix='" & SqlText(PrefixTxt.Text) & "',Shortname='" & SqlText(Shortnametxt.Text) & "',Type=N'" & SqlText(TypeTxt.Text) & "',Purity=N'" & Val(PurityTxt.Tag) & "',MakingCharge=N'" & SqlText(MakingChargetxt.Text) & "',Wastage=N'" & SqlText(WastagesTxt.Text) & "' ,Location=N'" & Stocklocationtxt.Tag & "',Tax=N'" & TaxTxt.Tag & "',HSNCode=N'" & SqlText(HSNCodetxt.Text) & "' ,Pricetype=N'" & SqlText(Pricetypetxt.Text) & "',Description=N'" & SqlText(DescriptionTxt.Text) & "',Unit=N'" & UnitTxt.Tag & "',SIZE='" & SqlText(Sizestockchk.Text) & "',Assorted='" & SqlText(AssortedCHK.Text) & "',Status='" & ActiveCHK.CheckState & "',Zeropcs='" & SqlText(Zeropcschk.Text) & "',TaxInclusive='" & SqlText(TaxInclusiveChk.Text) & "',VaType='" & SqlText(VATypeCMB.Text) & "',VaTable='" & SqlText(VATableTxt.Text) & "',CalNetGrs='" & SqlText(CalNetGrs.Text) & "',SubItems='" & Val(CHKSubItems.CheckState) & "' Where ID='" & SqlText(IDTxt.Text) & "'")
            ' After a successful update, when SUBITEMS is above 1, child rows that point to the
            ' old name (kept in NameTxt.Tag) are re-pointed to the new upper-cased name.
            If SUBITEMS > 1 Then If RESULT = True Then Cmd_Execute("Update Master_Product Set Parent='" & SqlText(NameTxt.Text.ToUpper) & "' Where Parent='" & SqlText(NameTxt.Tag) & "'")
        Else
            ' A new product always gets a fresh barcode before the insert.
            AssignBatchPrefix(1)
            RESULT = Cmd_Execute("INSERT INTO Master_Product(BarCode,Wholesale,Parent ,Name ,Prefix,Type,Purity,MakingCharge,Wastage ,Location,Tax,HSNCode ,Pricetype,Description,Unit,Shortname,Category,Status,Size,Assorted,Zeropcs,TaxInclusive,VaType,VaTable,CalNetGrs,Subitems) VALUES('" & SqlText(BarcodeTxt.Text) & "','" & Wholesalechk.CheckState & "','" & SqlText(GroupNameTxt.Text) & "',N'" & SqlText(NameTxt.Text.ToUpper) & "','" & SqlText(PrefixTxt.Text) & "','" & SqlText(TypeTxt.Text) & "','" & Val(PurityTxt.Tag) & "','" & SqlText(MakingChargetxt.Text) & "','" & SqlText(WastagesTxt.Text) & "','" & Stocklocationtxt.Tag & "','" & TaxTxt.Tag & "','" & SqlText(HSNCodetxt.Text) & "','" & SqlText(Pricetypetxt.Text) & "',N'" & SqlText(DescriptionTxt.Text) & "',N'" & Val(UnitTxt.Tag) & "',N'" & SqlText(Shortnametxt.Text) & "',N'" & SqlText(CategoryTxt.Text) & "','" & ActiveCHK.CheckState & "','" & SqlText(Sizestockchk.Text) & "','" & SqlText(AssortedCHK.Text) & "','" & SqlText(Zeropcschk.Text) & "','" & SqlText(TaxInclusiveChk.Text) & "','" & SqlText(VATypeCMB.Text) & "','" & SqlText(VATableTxt.Text) & "','" & SqlText(CalNetGrs.Text) & "','" & Val(CHKSubItems.CheckState) & "')")
            ' Reads the new row's ID back by name, taking the highest match, and shows it in
            ' IDTxt.
            MAXID = SingleInteger("Select Max(ID) From Master_Product Where Name='" & SqlText(NameTxt.Text) & "'", False)
            IDTxt.Text = MAXID
        End If
        ' The dialog closes with OK only when the update or insert reported success. A failed save
        ' leaves the form open.
        If RESULT = True Then Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Read-only state: Save is hidden, so Save_Click exits at once.
    ''' </summary>
    Sub LoadMode()
        BTNSave.Visible = False
        BTNDELETE.Visible = False
        BTNCANCEL.Visible = False
        BTNNEW.Visible = True
        BTNEDIT.Visible = True
    End Sub
    ''' <summary>
    ''' Editing an existing record allows save, delete and cancel.
    ''' </summary>
    Sub EditMode()
        BTNSave.Visible = True
        BTNDELETE.Visible = True
        BTNCANCEL.Visible = True
        BTNNEW.Visible = True
        BTNEDIT.Visible = False
    End Sub
    ''' <summary>
    ''' Creating a record hides delete, since there is nothing saved to remove yet.
    ''' </summary>
    Sub NewMode()
        BTNSave.Visible = True
        BTNDELETE.Visible = False
        BTNCANCEL.Visible = True
        BTNNEW.Visible = False
        BTNEDIT.Visible = False
    End Sub
End Class
