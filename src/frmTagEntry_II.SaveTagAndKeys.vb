' Saves a tag (a Master_BatchList row) and wires up the form's load and keyboard behaviour. The
' save handler first resolves the text of the lookup fields to master-table ids, creating missing
' style and size rows on the way. It then checks the required fields and either updates the row
' for a nonzero ID or inserts a new one, reading the new id back into ID. On load, ID decides
' between LoadData and Newdata, with flags raised around LoadData and the product-change handler.
' Ctrl shortcuts and Enter-to-Tab route keys to the existing handlers.
#Region "Imports"
Imports Newtonsoft.Json

Imports System.Data.SqlTypes
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports SelnoNix.General_Class
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Controls

#End Region

Partial Public Class frmTagEntry_II
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        ' ID 0 means a new tag, so only new tags get the duplicate Batchno check; any nonzero
        ' count blocks the save, and the UPDATE below never changes BATCHNO.
        If ID = 0 Then
            Dim bATNO As Integer = SingleInteger("Select count(*) from Master_Batchlist where Batchno='" & TagNo.Text.Replace("'", "''") & "'", 0)
            If bATNO <> 0 Then
                Cus_Msg_Box("Tag", "Tag No Already Exist")
                Exit Sub
            End If
        End If
        ' The product id goes into Productname.Tag, and later checks test Val(Tag) = 0 for a
        ' missing product.
        Productname.Tag = SingleInteger("Select Id from Master_Product Where Name='" & Productname.Text.Replace("'", "''") & "'")
        Try
            ' Stripping spaces skips a style made only of blanks; a style missing for this product
            ' is created, and any error is swallowed so the save carries on.
            If Style.Text.Replace(" ", "") <> "" Then
                If SingleInteger("Select Id from Master_Style Where Name='" & Style.Text.Replace("'", "''") & "' and Product In (select id from Master_Product where name='" & Productname.Text.Replace("'", "''") & "')") = 0 Then
                    Cmd_Execute("Insert Into Master_Style(Product,Name,Description,Type)Values('" & Productname.Tag & "','" & Style.Text.Replace("'", "''") & "','','')")
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' Sizes are matched on name plus LType; Value stores Val(Size.Text), so "18" stores 18
            ' and "M" stores 0.
            If Size.Text.Replace(" ", "") <> "" Then
                If SingleInteger("Select Id from Master_Size Where Name='" & Size.Text.Replace("'", "''") & "' and Type='" & LType.Text.Replace("'", "''") & "'") = 0 Then
                    Cmd_Execute("Insert Into Master_Size(Name,Value,Description,Type)Values('" & Size.Text.Replace("'", "''") & "','" & Val(Size.Text) & "','','" & LType.Text.Replace("'", "''") & "')")
                End If
            End If
        Catch ex As Exception
        End Try

        ' Each optional reference starts as the literal text NULL so it can be joined unquoted
        ' into the SQL below; only LOC maps a zero id back to NULL.
        Dim StUnitId As String = "NULL" : If StUnit.Text <> "" Then StUnitId = SingleInteger("Select Id from Master_Unit Where Name='" & StUnit.Text.Replace("'", "''") & "'")
        ' Appending "" turns a Nothing tag into an empty string, so an unset tag stays NULL.
        Dim PVNoValue As String = "NULL" : If PVNo.Tag & "" <> "" Then PVNoValue = PVNo.Tag
        Dim OVNoValue As String = "NULL" : If OVNo.Tag & "" <> "" Then OVNoValue = OVNo.Tag
        Dim SizeId As String = "NULL" : If Size.Text <> "" Then SizeId = SingleInteger("Select Id from Master_Size Where Name='" & Size.Text.Replace("'", "''") & "' and Type='" & LType.Text.Replace("'", "''") & "'")
        Dim PTAX As String = "NULL" : If Tax.Text <> "" Then PTAX = SingleInteger("Select Id from Master_Account Where Name='" & Tax.Text.Replace("'", "''") & "'")
        ' The style lookup uses the product id and runs after the insert above, so a style created
        ' just now is found.
        Dim StyleId As String = "NULL" : If Style.Text <> "" Then StyleId = SingleInteger("Select Id from Master_Style Where Name='" & Style.Text.Replace("'", "''") & "' and Product='" & Val(Productname.Tag) & "'")
        Dim DdUnitId As String = "NULL" : If DdUnit.Text <> "" Then DdUnitId = SingleInteger("Select Id from Master_Unit Where Name='" & DdUnit.Text.Replace("'", "''") & "'")
        ' The second If sits inside the first Then clause, so it runs only when Location has text.
        Dim LOC As String = "NULL" : If Location.Text <> "" Then LOC = SingleInteger("Select Id from Master_Location Where Name='" & Location.Text.Replace("'", "''") & "'") : If Val(LOC) = 0 Then LOC = "NULL"
        Purity.Tag = SingleInteger("Select Id from Master_Group Where Name='" & Purity.Text.Replace("'", "''") & "'")

        ' Checks run in order: product, pieces, size (only when Sizestock is "YES"), purity,
        ' weight, rate. The first failure shows a message and exits, by which point style and size
        ' rows may already have been inserted.
        If Val(Productname.Tag) = 0 Then Cus_Msg_Box("Product", "Product Missing") : Exit Sub
        If Val(Pieces.Text) = 0 Then Cus_Msg_Box("Pcs", "Pcs Missing") : Pieces.Focus() : Exit Sub

        If Sizestock = "YES" Then
            If Val(SizeId) = 0 Then Cus_Msg_Box("Size", "Size Missing") : Size.Focus() : Exit Sub
        End If

        If Val(Purity.Tag) = 0 Then Cus_Msg_Box("Purity", "Purity Missing") : Pieces.Focus() : Exit Sub

        ' Weight is required for every price type except piece-wise rate.
        If Pricetype.Text.ToUpper() <> "PIECE WISE RATE" Then
            If Val(GrsWeight.Text) = 0 Then Cus_Msg_Box("Weight", "Weight Missing") : GrsWeight.Focus() : Exit Sub
        End If

        If Pricetype.Text.ToUpper() <> "PIECE WISE RATE" Then
            ' GrsWeight.Tag holds a balance weight, and zero means no limit; with Tag 50, an entry
            ' of 52.5 is rejected and 50 is accepted.
            If Val(GrsWeight.Tag) <> 0 Then

                If Val(GrsWeight.Text) > Val(GrsWeight.Tag) Then
                    Cus_Msg_Box("Weight", "Weight exceeded by actual " & vbNewLine & " and your balance weight =" & Val(GrsWeight.Tag)) : GrsWeight.Focus() : Exit Sub
                End If

            End If
        End If
        ' Piece-wise and fixed pricing need a nonzero sales rate; when it is zero, nothing is
        ' saved.
        If (Pricetype.Text.ToUpper() = "PIECE WISE RATE" Or Pricetype.Text.ToUpper() = "FIXED") And Val(SalesRate.Text) = 0 Then
            Cus_Msg_Box("Rate", "Rate Missing") : Salesvalue.Focus()
        Else
            Dim Storeimageaddress As String = "", SQLSTRING As String = ""
            Dim STATUS As Boolean = False
            ' The hallmark charge comes from the Purchase_Body row whose vno is the lot's BillNo.
            Dim HMcharge = SingleDecimal("Select HMRate     " &
        "from Purchase_Body   where vno=(Select BillNo   " &
        "from Master_LotEntry  where ID=" & LotNo & ")  ")
            If ID <> 0 Then
                ' The UPDATE rewrites every editable column by ID; MRP and DISCOUNT are forced to
                ' 0.
                SQLSTRING = "UPDATE Master_BatchList SET PRODUCT='" & Val(Productname.Tag) & "' ,Purity='" & Val(Purity.Tag) & "',OpeningStock='" & Val(Pieces.Text) & "',OpeningWeight='" & Val(GrsWeight.Text) & "',Touch='" & Val(TTouch.Text) & "',Location=" & LOC & ",BDescription='" & Description.Text.Replace("'", "''") & "',BWeight='" & Val(GrsWeight.Text) & "',LessWeight='" & Val(LessWeight.Text) & "',NetWeight='" & Val(NetWeight.Text) & "',HUID='" & HUID.Text.Replace("'", "''") & "',Wastages='" & Val(MaxWastagesRate.Text) & "',MinWa='" & Val(MinWa.Text) & "',OtherCharges='" & Val(OtherCharges.Text) & "',MakingCharge='" & Val(MaxMc.Text) & "',MinMC='" & Val(MinMC.Text) & "',StWt='" & Val(StWt.Text) & "',StCost='" & Val(StCost.Text) & "',StInfo='" & StInfo.Text.Replace("'", "''") & "',StPcs='" & Val(StPcs.Text) & "',StUnit=" & StUnitId & ",DdUnit=" & DdUnitId & ",DdInfo='" & DdInfo.Text.Replace("'", "''") & "',DdPcs='" & DdPcs.Text.Replace("'", "''") & "',DdCost='" & Val(DdCost.Text) & "',DdWt='" & Val(DdWt.Text) & "',SALESRATE='" & Val(SalesRate.Text) & "',PURCHASERATE='" & Val(PurchaseRate.Tag) & "',PURCHASEvalue='" & Val(PurchaseRate.Text) & "',MRP='" & Val(0) & "',PTAX=" & PTAX & ",DISCOUNT='" & Val(0) & "',SIZE=" & SizeId & ",STYLE=" & StyleId & ",PVNo=" & PVNoValue & ",OVNo=" & OVNoValue & ",PureRate='" & Val(PureRate) & "',P_HMCharges='" & HMcharge & "',PurchaseTouch='" & Val(PurchaseTouch.Text) & "' WHERE ID='" & ID & "'"
                STATUS = Cmd_Execute(SQLSTRING)
                ' Setting DialogResult on a form opened with ShowDialog closes it.
                If STATUS = True Then Cus_Msg_Box("Update", "Update Successfully") : DialogResult = Windows.Forms.DialogResult.OK
            Else
                ' Supplier, VNo and BatchDate are copied from the lot by subquery, and PX is the
                ' Shortname of the lot designer's account; PATTERN is inserted as NULL.
                SQLSTRING = "INSERT INTO Master_BatchList(LotNo,PurchaseTouch,Touch,BATCHNO,PRODUCT,HUID,BWeight,LessWeight,NetWeight,Wastages,MakingCharge,StWt ,BDescription,SALESRATE,PURCHASERATE,Purchasevalue,MRP,PTAX,DISCOUNT,Supplier,SIZE,PATTERN,STYLE,CompanyName,UserName,VNo,BatchDate,Purity,OpeningStock,OpeningWeight,StInfo,StPcs,StCost,StUnit,DdInfo,DdPcs,DdWt,DdCost,DdUnit,MinWa,MinMc,OtherCharges,Location,PVno,Ovno,PureRate,P_HMCharges,PX)" &
                               "VALUES('" & LotNo & "','" & Val(PurchaseTouch.Text) & "','" & TTouch.Text.Replace("'", "''") & "','" & TagNo.Text.Replace("'", "''") & "','" & Val(Productname.Tag) & "','" & HUID.Text.Replace("'", "''") & "','" & Val(GrsWeight.Text) & "','" & Val(LessWeight.Text) & "','" & Val(NetWeight.Text) & "','" & Val(MaxWastagesRate.Text) & "','" & Val(MaxMc.Text) & "','" & Val(StWt.Text) & "','" & Description.Text.Replace("'", "''") & "','" & Val(SalesRate.Text) & "','" & Val(PurchaseRate.Tag) & "','" & Val(PurchaseRate.Text) & "','" & Val(0) & "'," & PTAX & ",'" & Val(0) & "',(Select Designer from Master_LotEntry Where ID='" & LotNo & "')," & SizeId & ",NULL," & StyleId & "," & Val(MAINFORM.CompanyName.Tag) & "," & Val(MAINFORM.Username.Tag) & ",(Select BillNo from Master_LotEntry Where ID='" & LotNo & "'),(Select Date from Master_LotEntry Where ID='" & LotNo & "'),'" & Val(Purity.Tag) & "','" & Val(Pieces.Text) & "','" & Val(GrsWeight.Text) & "','" & StInfo.Text.Replace("'", "''") & "','" & Val(StPcs.Text) & "','" & Val(StCost.Text) & "'," & StUnitId & ",'" & DdInfo.Text.Replace("'", "''") & "','" & Val(DdPcs.Text) & "','" & Val(DdWt.Text) & "','" & Val(DdCost.Text) & "'," & DdUnitId & ",'" & Val(MinWa.Text) & "','" & Val(MinMC.Text) & "','" & Val(OtherCharges.Text) & "'," & LOC & "," & PVNoValue & "," & OVNoValue & ",'" & Val(PureRate) & "','" & HMcharge & "',(Select Shortname from Master_Account where ID=(Select Designer from Master_LotEntry Where ID='" & LotNo & "')))"
                STATUS = Cmd_Execute(SQLSTRING)
                ' The new id is read back by batch number into ID, so the image write targets this
                ' row and any later save takes the UPDATE branch.
                If STATUS = True Then TagNo.Tag = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE BATCHNO= '" & TagNo.Text.Replace("'", "''") & "'") : ID = TagNo.Tag
                ' Stone details are saved whether or not the insert succeeded.
                Save_Stonedetails()
                If STATUS = True Then Cus_Msg_Box("Stored", "Stored Successfully") : DialogResult = Windows.Forms.DialogResult.OK
            End If
            ' An image is written only after a successful save and only when TImage.Tag is
            ' non-empty.
            If STATUS = True Then If TImage.Tag <> "" Then WriteImage(TImage.Tag, "Image", "ID=" & ID, "Master_Batchlist")


        End If
    End Sub

    Private Sub frmTagEntry_II_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The Ctrl state is read from My.Computer.Keyboard rather than from e.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            If e.KeyCode = Keys.T Then LTag_Click(sender, e)
            If e.KeyCode = Keys.S Then BTNSave_Click(sender, e)
            If e.KeyCode = Keys.D Then BTNDelete_Click(sender, e)
        End If
    End Sub
    Private Sub frmTagEntry_II_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure to read the option is ignored, leaving SUB_ITEM_BASIS_TAG_PREFIX unchanged.
        Try : SUB_ITEM_BASIS_TAG_PREFIX = Val(MAINFORM.GENERAL_OPTIONS_1!SUB_ITEM_BASIS_TAG_PREFIX) : Catch ex As Exception : End Try
        If ID <> 0 Then
            ' nochange is true only while LoadData runs.
            nochange = True : LoadData() : nochange = False
        Else
            Newdata()
        End If
        ' Size stays enabled only when Sizestock is "YES", the same case in which the save
        ' requires a size.
        If Sizestock <> "YES" Then Size.Enabled = False
        Loads = True
        ' Loads is true only for this one call to the product handler, then Load_Stonedetails runs
        ' for both new and existing tags.
        Productname_SelectedIndexChanged(sender, e)
        Loads = False
        Load_Stonedetails()
    End Sub

    Private Sub TagNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OtherCharges.KeyDown, MinMC.KeyDown, MaxWastagesRate.KeyDown, MaxMc.KeyDown, StUnit.KeyDown, StWt.KeyDown, StPcs.KeyDown, GrsWeight.KeyDown, HUID.KeyDown, TagNo.KeyDown, DdInfo.KeyDown, DdCost.KeyDown, DdUnit.KeyDown, DdWt.KeyDown, DdPcs.KeyDown, MinWa.KeyDown, StInfo.KeyDown, StCost.KeyDown, Salesvalue.KeyDown, Pieces.KeyDown, SalesRate.KeyDown, NetWeight.KeyDown, LessWeight.KeyDown, Purity.KeyDown, Size.KeyDown, Style.KeyDown, Location.KeyDown, Tax.KeyDown, Description.KeyDown, PurchaseRate.KeyDown, LType.KeyDown
        ' Pressing Enter in any listed field sends Tab, moving focus to the next control.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

End Class
