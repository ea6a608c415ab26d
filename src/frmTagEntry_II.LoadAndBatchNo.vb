Partial Public Class frmTagEntry_II
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the pick lists (products, purity groups, sizes, locations, tax accounts and units).
    ''' </summary>
    Private Sub LoadLists()
        ' Each pair holds a query whose first column supplies the items and the name of the combo
        ' box that receives them; StUnit and DdUnit are both filled from the same unit query.
        Dim Lists As String()() = {
            New String() {"Select Name From Master_Product Where IsNull(IsGroup,0)=0 Order By Name", "Productname"},
            New String() {"Select Name From Master_Group Where Category='Purity' Order By Name", "Purity"},
            New String() {"Select Name From Master_Size Order By Name", "Size"},
            New String() {"Select Name From Master_Location Order By Name", "Location"},
            New String() {"Select Name From Master_Account Where AccountType=50 And IsGroup=0 Order By Name", "Tax"},
            New String() {"Select Name From Master_Unit Order By Name", "StUnit"},
            New String() {"Select Name From Master_Unit Order By Name", "DdUnit"}}
        ' Each list has its own Try, so a failing query or a name that Find cannot resolve
        ' (indexing the empty result throws) skips only that box and the rest are still filled.
        For Each L As String() In Lists
            Try
                Dim Box As DevExpress.XtraEditors.ComboBoxEdit = CType(Me.Controls.Find(L(1), True)(0), DevExpress.XtraEditors.ComboBoxEdit)
                ' Clearing first lets LoadData and Newdata call this repeatedly without
                ' duplicating items.
                Box.Properties.Items.Clear()
                Dim DT As DataTable = Get_Datatable(L(0))
                For i As Integer = 0 To DT.Rows.Count - 1
                    Box.Properties.Items.Add(DT.Rows(i)(0))
                Next
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Shows the saved tag ID (Master_BatchList) in the controls, the reverse of BTNSave_Click.
    ''' </summary>
    Sub LoadData()
        LoadLists()
        ' One query returns the batch row plus a display name for each stored ID through
        ' correlated subqueries; an ID with no match gives a null name, which V turns into "".
        Dim DT As DataTable = Get_Datatable("Select B.*,(Select Name From Master_Product Where ID=B.Product) as ProductName,(Select Name From Master_Group Where ID=B.Purity) as PurityName,(Select Name From Master_Size Where ID=B.Size) as SizeName,(Select Name From Master_Style Where ID=B.Style) as StyleName,(Select Name From Master_Location Where ID=B.Location) as LocationName,(Select Name From Master_Account Where ID=B.PTax) as TaxName,(Select Name From Master_Unit Where ID=B.StUnit) as StUnitName,(Select Name From Master_Unit Where ID=B.DdUnit) as DdUnitName From Master_BatchList B Where B.ID='" & Val(ID) & "'")
        ' An ID with no row leaves every control as it was.
        If DT.Rows.Count = 0 Then Exit Sub
        Dim R As DataRow = DT.Rows(0)
        ' V returns "" both for a null value and for a column the row lacks, because the failed
        ' index is caught, so one missing column never stops the load.
        Dim V = Function(Col As String) As String
                    Try
                        If IsDBNull(R(Col)) Then Return ""
                        Return R(Col).ToString
                    Catch ex As Exception
                        Return ""
                    End Try
                End Function
        ' Numeric fields pass through Val, so an empty or null value becomes 0.
        LotNo = Val(V("LotNo"))
        PureRate = Val(V("PureRate"))
        TagNo.Text = V("BatchNo")
        ' TagNo.Tag keeps the record ID beside the displayed batch number.
        TagNo.Tag = ID
        Productname.Text = V("ProductName")
        Productname.Tag = Val(V("Product"))
        LID.Text = Val(V("Product"))
        ' Type, price type and size flag are read by product ID here, while
        ' Productname_SelectedIndexChanged reads them by name.
        LType.Text = SingleString("Select Type from Master_Product Where ID='" & Val(V("Product")) & "'")
        Pricetype.Text = SingleString("Select PriceType from Master_Product Where ID='" & Val(V("Product")) & "'")
        Sizestock = SingleString("Select Size from Master_Product Where ID='" & Val(V("Product")) & "'")
        Purity.Text = V("PurityName")
        Size.Text = V("SizeName")
        Style.Text = V("StyleName")
        Location.Text = V("LocationName")
        Tax.Text = V("TaxName")
        HUID.Text = V("HUID")
        Description.Text = V("BDescription")
        Pieces.Text = Val(V("OpeningStock"))
        ' Setting these texts raises StWt_TextChanged unless nochange is True; LessWeight and
        ' NetWeight are assigned right after, so the stored values overwrite whatever that handler
        ' derived.
        GrsWeight.Text = Val(V("BWeight"))
        LessWeight.Text = Val(V("LessWeight"))
        NetWeight.Text = Val(V("NetWeight"))
        TTouch.Text = V("Touch")
        PurchaseTouch.Text = Val(V("PurchaseTouch"))
        MaxWastagesRate.Text = Val(V("Wastages"))
        MinWa.Text = Val(V("MinWa"))
        MaxMc.Text = Val(V("MakingCharge"))
        MinMC.Text = Val(V("MinMC"))
        OtherCharges.Text = Val(V("OtherCharges"))
        StInfo.Text = V("StInfo")
        StPcs.Text = Val(V("StPcs"))
        StWt.Text = Val(V("StWt"))
        StCost.Text = Val(V("StCost"))
        StUnit.Text = V("StUnitName")
        DdInfo.Text = V("DdInfo")
        DdPcs.Text = Val(V("DdPcs"))
        DdWt.Text = Val(V("DdWt"))
        DdCost.Text = Val(V("DdCost"))
        DdUnit.Text = V("DdUnitName")
        ' Salesvalue is not read from the row; setting SalesRate raises SalesRate_TextChanged,
        ' which computes it from the price type loaded above.
        SalesRate.Text = Val(V("SalesRate"))
        ' Tag gets the per-weight purchase rate that StWt_TextChanged multiplies by gross weight,
        ' while Text shows the stored value.
        PurchaseRate.Tag = Val(V("PurchaseRate"))
        PurchaseRate.Text = Val(V("PurchaseValue"))
        PVNo.Tag = V("PVNo") : PVNo.Text = V("PVNo")
        OVNo.Tag = V("OVNo") : OVNo.Text = V("OVNo")
        ' Titletxt decides which products LabelControl32_Click offers once product choice is
        ' unlocked.
        Titletxt.Text = Productname.Text
        ' Disabling LTag keeps a saved tag's number from being replaced manually.
        LTag.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts a new tag: empty fields, and from the lot (LotNo) its product, purity, touch,
    ''' wastage and the weight still to be tagged; then a new tag number.
    ''' </summary>
    Sub Newdata()
        LoadLists()
        For Each T As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() {TagNo, HUID, Description, Pieces, GrsWeight, LessWeight, NetWeight, TTouch, PurchaseTouch, MaxWastagesRate, MinWa, MaxMc, MinMC, OtherCharges, StInfo, StPcs, StWt, StCost, DdInfo, DdPcs, DdWt, DdCost, SalesRate, Salesvalue, PurchaseRate}
            T.Text = ""
        Next
        ' Purity and Productname are not cleared here; they keep their current text unless the lot
        ' supplies new values.
        Size.Text = "" : Style.Text = "" : Location.Text = "" : Tax.Text = "" : StUnit.Text = "" : DdUnit.Text = ""
        TImage.Tag = "" : TImage.ImageLocation = Nothing
        ' A zero Tag makes StWt_TextChanged use the typed rate for piece-wise pricing; a lot below
        ' may set it instead.
        GrsWeight.Tag = 0
        If LotNo <> 0 Then
            ' The IsNull wrappers give "" or 0 for missing lot values, but PurityName has none,
            ' hence the null check below.
            Dim DT As DataTable = Get_Datatable("Select IsNull((Select Name From Master_Product Where ID=L.ProductName),'') as ProductName,IsNull(GrsWeight,0) as GrsWeight,IsNull(PTouch,0) as PTouch,IsNull(PWastagesRate,0) as PWastagesRate,(Select Name From Master_Group Where ID=L.PPurity) as PurityName,IsNull(BillNo,'') as BillNo,IsNull(WeightRate,0) as WeightRate From Master_LotEntry L Where ID='" & LotNo & "'")
            ' For example, a lot gross weight of 100 with 60 already tagged under this LotNo
            ' leaves a Tag of 40.
            If DT.Rows.Count <> 0 Then
                Productname.Text = DT.Rows(0)("ProductName")
                Titletxt.Text = DT.Rows(0)("ProductName")
                If Not IsDBNull(DT.Rows(0)("PurityName")) Then Purity.Text = DT.Rows(0)("PurityName")
                PurchaseTouch.Text = Val(DT.Rows(0)("PTouch"))
                MaxWastagesRate.Text = Val(DT.Rows(0)("PWastagesRate"))
                ' A PureRate already set is kept; only zero is replaced by the lot's WeightRate.
                If PureRate = 0 Then PureRate = Val(DT.Rows(0)("WeightRate"))
                ' The weight still to be tagged from this lot limits the weight of the new tag.
                GrsWeight.Tag = Val(DT.Rows(0)("GrsWeight")) - SingleDecimal("Select IsNull(Sum(BWeight),0) From Master_BatchList Where LotNo='" & LotNo & "'")
            End If
        End If
        ' The product ID is resolved from the name whether or not a lot supplied it.
        Productname.Tag = SingleInteger("Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "'", False)
        LID.Text = Val(Productname.Tag)
        Sizestock = SingleString("Select Size from Master_Product Where ID='" & Val(Productname.Tag) & "'")
        ' The number is generated last so it follows the final product name.
        NEWBATCHNO(0)
    End Sub

    ''' <summary>
    ''' Puts the next free tag number for the product in TagNo: with the Barcode_Number_System
    ''' option, the next number of the configured range; otherwise the product's prefix followed
    ''' by the next number used with it.
    ''' </summary>
    Public Sub NEWBATCHNO(ByVal I As Integer)
        ' The displayed LID follows the product name; when the ID is 0 TagNo is left unchanged.
        Dim ProductID As Integer = SingleInteger("Select Id from Master_Product Where Name='" & Replace(Productname.Text, "'", "''") & "'", False)
        LID.Text = ProductID
        If ProductID = 0 Then Exit Sub
        Dim PostFix As String = ""
        Dim FROM_BATCH As Integer = 0
        Dim TO_BATCH As Integer = 99999
        Dim BarCode_Number_System As Integer = 0
        Try
            ' A failure reading the option leaves 0, which selects the prefix scheme.
            BarCode_Number_System = Val(MAINFORM.GENERAL_OPTIONS_1("Barcode_Number_System"))
        Catch ex As Exception
        End Try
        If BarCode_Number_System = 1 Then
            PostFix = MAINFORM.GENERAL_OPTIONS_2("Barcode_Number_System")
            FROM_BATCH = Val(MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System"))
            TO_BATCH = Val(MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System"))
            ' An upper bound of 0 is treated as unset and replaced by 99999.
            If TO_BATCH = 0 Then TO_BATCH = 99999
        Else
            PostFix = SingleString("SELECT Prefix FROM Master_Product WHERE ID=" & ProductID)
        End If
        ' The escaped prefix is used only inside SQL literals; TagNo receives the unescaped one.
        Dim SqlPostFix As String = Replace(PostFix, "'", "''")
        Dim RepetitiveNo As String = ""
        If BarCode_Number_System = 1 Then
            Do While True
                ' When the range is empty or inverted the upper bound grows by 1000 on this pass,
                ' for example 5000–5000 becomes 5000–6000.
                If FROM_BATCH >= TO_BATCH Then TO_BATCH = TO_BATCH + 1000
                Try
                    Dim MySql As String
                    ' The query finds the highest numeric value among batch numbers and alternate
                    ' barcodes that start with the prefix and, after dbo.removechar, lie in the
                    ' range; with none it returns FROM_BATCH - 1, so the first number issued is
                    ' FROM_BATCH.
                    MySql = "Select IsNull(MAX(BatchNo),'" & FROM_BATCH - 1 & "') from ("
                    MySql = MySql & " SELECT (CASE WHEN ISNUMERIC(REPLACE(BatchNO,'',' '))=1 THEN REPLACE(BatchNO,'',' ') ELSE 0 END) as BatchNo FROM "
                    MySql = MySql & " ( "
                    MySql = MySql & " Select dbo.removechar(BatchNo) as BatchNo from Master_BatchList Where IsNull(BatchNo ,'')<>'' And dbo.removechar(BatchNo) Between " & FROM_BATCH & " And " & TO_BATCH & " And Batchno Like '" & SqlPostFix & "%'"
                    MySql = MySql & " Union All "
                    MySql = MySql & " Select dbo.removechar(AlternateBarCode) from Master_BatchList Where IsNull(AlternateBarcode ,'')<>''  And dbo.removechar(AlternateBarcode) Between " & FROM_BATCH & " And " & TO_BATCH & "  And AlternateBarcode Like '" & SqlPostFix & "%'"
                    MySql = MySql & " )T)K "
                    MySql = MySql & " Where Convert(Decimal,BatchNo) Between " & FROM_BATCH & " And  " & TO_BATCH
                    RepetitiveNo = SingleInteger(MySql, False) + 1
                    ' When the highest value equals the upper bound, both bounds move up 100 in
                    ' General_Settings and in memory and the search repeats; for a full range
                    ' 1000–2000 the retry uses 1100–2100, finds 2000 again and issues 2001.
                    If Val(RepetitiveNo) - 1 = TO_BATCH Then
                        Cmd_Execute("update General_Settings set Value3='" & FROM_BATCH + 100 & "',Value4='" & TO_BATCH + 100 & "' WHERE  Description ='Barcode_Number_System'")
                        MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System") = FROM_BATCH + 100
                        MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System") = TO_BATCH + 100
                        FROM_BATCH = FROM_BATCH + 100
                        TO_BATCH = TO_BATCH + 100
                    Else
                        Exit Do
                    End If
                Catch ex As Exception
                    Exit Do
                End Try
            Loop
            ' Numbers shorter than four digits are zero-padded, for example 7 becomes 0007; longer
            ' ones are kept as they are.
            If RepetitiveNo.Length = 1 Then
                RepetitiveNo = "000" & RepetitiveNo
            ElseIf RepetitiveNo.Length = 2 Then
                RepetitiveNo = "00" & RepetitiveNo
            ElseIf RepetitiveNo.Length = 3 Then
                RepetitiveNo = "0" & RepetitiveNo
            End If
        Else
            ' Every occurrence of the prefix is removed, and the numeric maximum among batch
            ' numbers starting with it gives the next number; for prefix R with R9 and R12 saved
            ' the result is 13, and with none it is 1, unpadded.
            RepetitiveNo = SingleString("SELECT ISNULL((SELECT MAX(CONVERT(BIGINT,REPLACE(BATCHNO,'" & SqlPostFix & "',''))) FROM Master_BatchList WHERE ISNUMERIC (REPLACE(BATCHNO,'" & SqlPostFix & "','') )=1 AND BATCHNO LIKE '" & SqlPostFix & "%')  ,0)+1")
        End If
        TagNo.Text = PostFix & RepetitiveNo
    End Sub

End Class
