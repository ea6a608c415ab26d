' Saves a jewellery tag row in Master_BatchList and wires up the form's load and keyboard
' handling. The save handler checks that a new tag number is unique and creates missing style and
' size master rows. It then turns typed names into master IDs and checks the required fields one
' by one, stopping at the first failure, before it updates or inserts the row and writes its
' image. ID is shared form state: 0 means a new tag, and a successful insert sets it to the new
' row's ID. Productname.Tag and Purity.Tag carry looked-up IDs between steps.
Imports Gen = SelnoNix.General_Class

Partial Public Class frmTagEntry
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        ' Only new tags (ID 0) are checked for a duplicate number, so an edited tag keeps its own
        ' number without matching itself; if "A1" already exists the count is 1 and saving stops.
        If ID = 0 Then
            Dim cnt As Integer = Gen.SingleInteger("Select count(*) from Master_Batchlist where Batchno='" & TagNo.Text.Replace("'", "''") & "'", False)
            If cnt <> 0 Then
                Gen.Cus_Msg_Box("Tag", "Tag No Already Exist", False, "", "OK")
                Exit Sub
            End If
        End If
        ' The product ID is stored in the control's Tag because the style insert below and the
        ' product check further down both read it; a name that isn't found leaves 0.
        Productname.Tag = Gen.SingleInteger("Select Id from Master_Product Where Name='" & Productname.Text.Replace("'", "''") & "'", False)
        Try
            ' Removing spaces keeps a blank or spaces-only style from being created; any error in
            ' this auto-create step is swallowed so the save goes on.
            If Style.Text.Replace(" ", "") <> "" Then
                Dim serchtagnoid As Integer
                ' Styles belong to a product, so the same style name under another product counts
                ' as missing and gets its own row.
                serchtagnoid = Gen.SingleInteger("Select Id from Master_Style Where Name='" & Style.Text.Replace("'", "''") & "' and Product In (select id from Master_Product where name='" & Productname.Text.Replace("'", "''") & "')", False)
                If serchtagnoid = 0 Then
                    Gen.Cmd_Execute("Insert Into Master_Style(Product,Name,Description,Type)Values('" & Productname.Tag & "','" & Style.Text.Replace("'", "''") & "','','')")
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            If Size.Text.Replace(" ", "") <> "" Then
                Dim serchtagnoid As Integer
                serchtagnoid = Gen.SingleInteger("Select Id from Master_Size Where Name='" & Size.Text.Replace("'", "''") & "' and Type='" & LType.Text.Replace("'", "''") & "'", False)
                If serchtagnoid = 0 Then
                    ' Sizes are keyed by name plus LType, and Value takes the leading number of
                    ' the text, so "12 mm" stores 12.
                    Gen.Cmd_Execute("Insert Into Master_Size(Name,Value,Description,Type)Values('" & Size.Text.Replace("'", "''") & "','" & Val(Size.Text) & "','','" & LType.Text.Replace("'", "''") & "')")
                End If
            End If
        Catch ex As Exception
        End Try
        Dim SQL As String
        Dim VALUE As String
        ' These hold SQL fragments, not numbers: the literal NULL is spliced in unquoted, so an
        ' empty field stores a database NULL and a lookup replaces it with the ID.
        Dim DdUnitId As String = "NULL"
        Dim pid As String = "NULL"
        Dim OvId As String = "NULL"
        Dim SizeId As String = "NULL"
        Dim Tag As String = "NULL"
        Dim StyleId As String = "NULL"
        Dim LocationId As String = "NULL"
        Dim LotUnit As String = "NULL"
        If StUnit.Text <> "" Then LotUnit = Gen.SingleInteger("Select Id from Master_Unit Where Name='" & StUnit.Text.Replace("'", "''") & "'", False)
        ' Appending an empty string turns an unset Tag into "", so a voucher that was never picked
        ' leaves the column NULL.
        If PVNo.Tag & "" <> "" Then pid = PVNo.Tag
        If OVNo.Tag & "" <> "" Then OvId = OVNo.Tag
        ' This runs after the auto-create above, so a size typed for the first time resolves to
        ' its new ID.
        If Size.Text <> "" Then SizeId = Gen.SingleInteger("Select Id from Master_Size Where Name='" & Size.Text.Replace("'", "''") & "' and Type='" & LType.Text.Replace("'", "''") & "'", False)
        ' The tax account's ID is kept in a local named Tag and written to the PTAX column.
        If Tax.Text <> "" Then Tag = Gen.SingleInteger("Select Id from Master_Account Where Name='" & Tax.Text.Replace("'", "''") & "'", False)
        If Style.Text <> "" Then StyleId = Gen.SingleInteger("Select Id from Master_Style Where Name='" & Style.Text.Replace("'", "''") & "' and Product='" & Val(Productname.Tag) & "'", False)
        If DdUnit.Text <> "" Then DdUnitId = Gen.SingleInteger("Select Id from Master_Unit Where Name='" & DdUnit.Text.Replace("'", "''") & "'", False)
        If Location.Text <> "" Then
            LocationId = Gen.SingleInteger("Select Id from Master_Location Where Name='" & Location.Text.Replace("'", "''") & "'", False)
            ' A location name that isn't found goes back to NULL instead of being stored as 0.
            If Val(LocationId) = 0 Then LocationId = "NULL"
        End If
        Purity.Tag = Gen.SingleInteger("Select Id from Master_Group Where Name='" & Purity.Text.Replace("'", "''") & "'", False)
        ' The checks run in a fixed order: product, pieces, size (only in size-stock mode),
        ' purity, weight, balance weight, rate. Each failure shows a message and saves nothing.
        If Val(Productname.Tag) = 0 Then
            Gen.Cus_Msg_Box("Product", "Product Missing", False, "", "OK")
        ElseIf Val(Pieces.Text) = 0 Then
            Gen.Cus_Msg_Box("Pcs", "Pcs Missing", False, "", "OK")
            Pieces.Focus()
        Else
            ' The empty first branch means size is required only when Sizestock is "YES".
            If Not Sizestock = "YES" Then
            Else
                If Val(SizeId) = 0 Then
                    Gen.Cus_Msg_Box("Size", "Size Missing", False, "", "OK")
                    Size.Focus()
                    Exit Sub
                End If
            End If
            If Val(Purity.Tag) = 0 Then
                Gen.Cus_Msg_Box("Purity", "Purity Missing", False, "", "OK")
                Purity.Focus()
            Else
                ' Only a price type of exactly "PIECE", in any case, skips the weight check;
                ' "PIECE WISE RATE" still needs a weight.
                If Not Pricetype.Text.ToUpper = "PIECE" Then
                    If Val(GrsWeight.Text) = 0 Then
                        Gen.Cus_Msg_Box("Weight", "Weight Missing", False, "", "OK")
                        GrsWeight.Focus()
                        Exit Sub
                    End If
                End If
                If Not Pricetype.Text.ToUpper = "PIECE" Then
                    ' GrsWeight.Tag holds the balance weight still available, and 0 turns the
                    ' limit off; with a balance of 10 and 12 entered, the save is refused.
                    If Val(GrsWeight.Tag) <> 0 Then
                        If Val(GrsWeight.Text) > Val(GrsWeight.Tag) Then
                            Gen.Cus_Msg_Box("Weight", "Weight exceeded by actual " & vbCrLf & " and your balance weight =" & Val(GrsWeight.Tag), False, "", "OK")
                            GrsWeight.Focus()
                            Exit Sub
                        End If
                    End If
                End If
                ' A sales rate is required only for the piece-wise and fixed price types.
                If (Pricetype.Text.ToUpper = "PIECE WISE RATE" Or Pricetype.Text.ToUpper = "FIXED") And Val(SalesRate.Text) = 0 Then
                    Gen.Cus_Msg_Box("Rate", "Rate Missing", False, "", "OK")
                    Salesvalue.Focus()
                Else
                    SQL = ""
                    VALUE = ""
                    ' SAVE records whether the database write worked, and the image step depends
                    ' on it.
                    Dim SAVE As Boolean = False
                    ' HMRate is read from Purchase_Body and written to P_HMCharges on both the
                    ' update and the insert path.
                    Dim P_HMCharges As Decimal = Gen.SingleDecimal("Select HMRate     from Purchase_Body   where vno=(Select BillNo   from Master_LotEntry  where Master_batchlist.LotNo=" & LotNo & ")  ")
                    If ID <> 0 Then
                        ' The update leaves BatchNo, LotNo, Supplier, VNo and BatchDate as they
                        ' were. Numeric fields go through Val and are quoted, while the ID
                        ' fragments are spliced in bare so NULL still works.
                        SQL = "UPDATE Master_BatchList SET PRODUCT='" & Val(Productname.Tag) & "'" _
                         & " ,Purity='" & Val(Purity.Tag) & "'" _
                         & ",OpeningStock='" & Val(Pieces.Text) & "',OpeningWeight='" & Val(GrsWeight.Text) & "',Touch='" & Val(TTouch.Text) & "',Location=" & LocationId & ",BDescription='" & Description.Text.Replace("'", "''") & "',BWeight='" & Val(GrsWeight.Text) & "',LessWeight='" & Val(LessWeight.Text) & "',NetWeight='" & Val(NetWeight.Text) & "',HUID='" & HUID.Text.Replace("'", "''") & "',Wastages='" & Val(MaxWastagesRate.Text) & "',MinWa='" & Val(MinWa.Text) & "',OtherCharges='" & Val(OtherCharges.Text) & "',MakingCharge='" & Val(MaxMc.Text) & "',MinMC='" & Val(MinMC.Text) & "',StWt='" & Val(StWt.Text) & "',StCost='" & Val(StCost.Text) & "',StInfo='" & StInfo.Text.Replace("'", "''") & "',StPcs='" & Val(StPcs.Text) & "',StUnit=" & LotUnit & ",DdUnit=" & DdUnitId & ",DdInfo='" & DdInfo.Text.Replace("'", "''") & "',DdPcs='" & DdPcs.Text.Replace("'", "''") & "',DdCost='" & Val(DdCost.Text) & "',DdWt='" & Val(DdWt.Text) & "',SALESRATE='" & Val(SalesRate.Text) & "',PURCHASERATE='" & Val(PurchaseRate.Tag) & "',PURCHASEvalue='" & Val(PurchaseRate.Text) & "',MRP='" & Val(0) & "',PTAX=" & Tag & ",DISCOUNT='" & Val(0) & "',SIZE=" & SizeId & ",STYLE=" & StyleId & ",PVNo=" & pid & ",OVNo=" & OvId & ",PureRate='" & Val(PureRate) & "',P_HMCharges='" & P_HMCharges & "',PurchaseTouch='" & Val(PurchaseTouch.Text) & "' WHERE ID='" & ID & "'"
                        SAVE = Gen.Cmd_Execute(SQL)
                        If SAVE = True Then
                            Gen.Cus_Msg_Box("Update", "Update Successfully", False, "", "OK")
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    Else
                        ' Supplier, VNo, BatchDate and PX are taken from the lot's Master_LotEntry
                        ' row by subqueries on LotNo, so they are only set when the tag is
                        ' created. Company and user come from the main form's tags.
                        SQL = "INSERT INTO Master_BatchList(LotNo,PurchaseTouch,Touch,BATCHNO,PRODUCT,HUID,BWeight,LessWeight,NetWeight,Wastages,MakingCharge,StWt ,BDescription,SALESRATE,PURCHASERATE,Purchasevalue,MRP,PTAX,DISCOUNT,Supplier,SIZE,PATTERN,STYLE,CompanyName,UserName,VNo,BatchDate,Purity,OpeningStock,OpeningWeight,StInfo,StPcs,StCost,StUnit,DdInfo,DdPcs,DdWt,DdCost,DdUnit,MinWa,MinMc,OtherCharges,Location,PVno,Ovno,PureRate,P_HMCharges,PX)VALUES('" & LotNo & "','" & Val(PurchaseTouch.Text) & "','" & TTouch.Text.Replace("'", "''") & "','" & TagNo.Text.Replace("'", "''") & "','" & Val(Productname.Tag) & "','" & HUID.Text.Replace("'", "''") & "','" & Val(GrsWeight.Text) & "','" & Val(LessWeight.Text) & "','" & Val(NetWeight.Text) & "','" & Val(MaxWastagesRate.Text) & "','" & Val(MaxMc.Text) & "','" & Val(StWt.Text) & "','" & Description.Text.Replace("'", "''") & "','" & Val(SalesRate.Text) & "','" & Val(PurchaseRate.Tag) & "','" & Val(PurchaseRate.Text) & "','" & Val(0) & "'," & Tag & ",'" & Val(0) & "',(Select Designer from Master_LotEntry Where ID='" & LotNo & "')," & SizeId & ",NULL," & StyleId & "," & Val(MAINFORM.CompanyName.Tag) & "," & Val(MAINFORM.Username.Tag) & ",(Select BillNo from Master_LotEntry Where ID='" & LotNo & "'),(Select Date from Master_LotEntry Where ID='" & LotNo & "'),'" & Val(Purity.Tag) & "','" & Val(Pieces.Text) & "','" & Val(GrsWeight.Text) & "','" & StInfo.Text.Replace("'", "''") & "','" & Val(StPcs.Text) & "','" & Val(StCost.Text) & "'," & LotUnit & ",'" & DdInfo.Text.Replace("'", "''") & "','" & Val(DdPcs.Text) & "','" & Val(DdWt.Text) & "','" & Val(DdCost.Text) & "'," & DdUnitId & ",'" & Val(MinWa.Text) & "','" & Val(MinMC.Text) & "','" & Val(OtherCharges.Text) & "'," & LocationId & "," & pid & "," & OvId & ",'" & Val(PureRate) & "','" & P_HMCharges & "',(Select Shortname from Master_Account where ID=(Select Designer from Master_LotEntry Where ID='" & LotNo & "')))"
                        SAVE = Gen.Cmd_Execute(SQL)
                        If SAVE = True Then
                            ' The new row's ID is read back by batch number so the image write
                            ' below targets it, and a later save from this form becomes an update.
                            TagNo.Tag = Gen.SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE BATCHNO= '" & TagNo.Text.Replace("'", "''") & "'", False)
                            ID = TagNo.Tag
                        End If
                        If SAVE = True Then
                            Gen.Cus_Msg_Box("Stored", "Stored Successfully", False, "", "OK")
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    End If
                    If SAVE = True Then
                        ' An empty TImage.Tag means there is no image to store; otherwise it is
                        ' passed to WriteImage together with the row's ID.
                        If TImage.Tag <> "" Then
                            Gen.WriteImage(TImage.Tag, "Image", "ID=" & ID, "Master_Batchlist", False, 512000L)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+T, Ctrl+S and Ctrl+D run the same handlers as their buttons, so the save rules above
    ''' also apply to Ctrl+S.
    ''' </summary>
    Private Sub frmTagEntry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.T Then LTag_Click(sender, e)
            If e.KeyCode = Keys.S Then BTNSave_Click(sender, e)
            If e.KeyCode = Keys.D Then BTNDelete_Click(sender, e)
        End If
    End Sub
    Private Sub frmTagEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the option can't be read, the error is ignored and the prefix keeps its earlier
            ' value.
            SUB_ITEM_BASIS_TAG_PREFIX = Val(MAINFORM.GENERAL_OPTIONS_1("SUB_ITEM_BASIS_TAG_PREFIX"))
        Catch ex As Exception
        End Try
        If ID <> 0 Then
            ' NoChange is raised while saved values are loaded, so change handlers fired by
            ' LoadData can tell a load from a user edit.
            NoChange = True
            LoadData()
            NoChange = False
        Else
            Newdata()
        End If
        ' Outside size-stock mode the size field is locked, which matches the save rule that a
        ' size is required only in that mode.
        If Sizestock <> "YES" Then Size.Enabled = False

        ' Loads is raised only for this call, so the product handler can tell it is running during
        ' form load.
        Loads = True
        Productname_SelectedIndexChanged(sender, e)
        Loads = False
    End Sub
    Private Sub TagNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OtherCharges.KeyDown, MinMC.KeyDown, MaxWastagesRate.KeyDown, MaxMc.KeyDown, StUnit.KeyDown, StWt.KeyDown, StPcs.KeyDown, GrsWeight.KeyDown, HUID.KeyDown, TagNo.KeyDown, DdInfo.KeyDown, DdCost.KeyDown, DdUnit.KeyDown, DdWt.KeyDown, DdPcs.KeyDown, MinWa.KeyDown, StInfo.KeyDown, StCost.KeyDown, Salesvalue.KeyDown, Pieces.KeyDown, SalesRate.KeyDown, NetWeight.KeyDown, LessWeight.KeyDown, Purity.KeyDown, Size.KeyDown, Style.KeyDown, Location.KeyDown, Tax.KeyDown, Description.KeyDown, PurchaseRate.KeyDown, LType.KeyDown
        ' Enter moves to the next field like Tab in every editor listed in Handles.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
