Imports System.Data.SqlClient
Imports System.Drawing.Printing
''' <summary>
''' Batch editor for one product: lists that product's batches in DGV, lets the user edit, save,
''' delete and renumber them, and can move a batch to another product. The product ID comes from
''' Me.Tag when loading and from LID.Text when numbering. The mode strings sit in
''' AccessibleDescription ("NEW", "SELECT", "EDIT") and AccessibleDefaultActionDescription (a
''' batch-number seed such as "a").
''' </summary>
Public Class MASTER_BATCH_new
    Public GridFrom As String = ""
    Private STRURL As String = ""
    Private QUERY As String = ""
    Private QRY As String = ""
    Private GridSearch As Boolean = False
    Public Table_Name As String = ""
    ''' <summary>
    ''' When True, LOADDATA also copies each batch's expiry date into the BExpiryDate cell;
    ''' otherwise that cell is left unfilled.
    ''' </summary>
    Private ExpiryProduct As Boolean = False
    Public CompanyID As String = 0
    Public UserID As String = 0
    Public VNo As String = ""
    ''' <summary>
    ''' Appended as raw SQL after the stock filter in LOADDATA's WHERE clause, so it must be empty
    ''' or start with a connector such as " and ...".
    ''' </summary>
    Public BatchIdinfo As String = ""
    Public RawMaterial As Boolean = False
    ''' <summary>
    ''' When True, Shown clears the "STOPENTER" seed it would otherwise set in
    ''' AccessibleDefaultActionDescription.
    ''' </summary>
    Public Cancel_Stop_Enter As Boolean = False
    ''' <summary>
    ''' Only the value "Sales" is tested, in Template, where it hides the purchase-rate column.
    ''' </summary>
    Public Callbatchfrom As String = "" 'Sales or others
    Public Panel_Search_V As Boolean = True
    ''' <summary>
    ''' Copied from AccessibleDescription each time Shown runs; Control_KeyDown allows Ctrl+Delete
    ''' only while it equals "EDIT".
    ''' </summary>
    Public BTN_info As String = ""
    Dim ACCOUNTNO As String = ""
    Public DUPLICATEBATCH As Boolean = False
    ''' <summary>
    ''' Copied into ALTERNATE_BARCODE on the first Shown of a NEW purchase grid, which then switches
    ''' the form to SELECT mode.
    ''' </summary>
    Public BARCODESTRING As String = ""
    ''' <summary>
    ''' When True, LOADDATA drops its net-stock filter, so batches whose received minus issued
    ''' quantity is zero are listed too.
    ''' </summary>
    Public Zerostock As Boolean = False
    Dim Firstload As Integer = 0

    Public Autobatch_Assign As Boolean = False
    Private ModeChange As Boolean = False
    Dim S_txt_count As Integer = 0
    Dim be As Integer = 0
    Public double_batch_from_sales As Boolean = False
    ''' <summary>
    ''' Guards the one-time block in Shown, because BTN_Select_Click calls Shown again later.
    ''' </summary>
    Dim FirstOpenCheck As Integer = 0
    Dim ALTERNATE_BARCODE As String = ""
    ''' <summary>
    ''' Key into the GridAdjustment table for the saved column layout; Template and the
    ''' template-save button both treat an empty value as "MASTERBATCH".
    ''' </summary>
    Public GridName As String = ""
    ''' <summary>
    ''' When True, the next key press in the grid keeps AccessibleDefaultActionDescription; that key
    ''' press then resets this flag to False, so it protects only one key press.
    ''' </summary>
    Public FirstStop As Boolean = False
    'ChangeProduct
    Dim OldProduct As String
    ''' <summary>
    ''' Set True only after BTN_Changeproduct_Click has moved a batch to another product and closed
    ''' the form with OK.
    ''' </summary>
    Public Changeproduct As Boolean = False
   
    ''' <summary>
    ''' Kept as a public entry point that simply reloads the grid.
    ''' </summary>
    Public Sub LOADQUERY()
        LOADDATA()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from Master_BatchList for the product in Me.Tag. Each grid row's Tag holds
    ''' the batch ID that every save, delete and flag update later uses.
    ''' </summary>
    Public Sub LOADDATA()
        Try
            ' Clearing first means every load replaces the rows completely, so unsaved edits and
            ' orange "modified" markers are lost.
            DGV.Rows.Clear()
            ' Net stock is the sum of RQty minus the sum of IQty in Torlarel_Stock for the batch.
            ' For example, 10 received and 4 issued gives 6, which is listed; 10 and 10 gives 0,
            ' which is hidden unless Zerostock is set.
            Dim DT As New DataTable : Dim CD1 As String = " and (Select IsNull(Sum(RQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo)<>0"
            If Zerostock = True Then CD1 = ""
            ' Only batches with a non-zero OpeningStock are returned. The lookup names (tax,
            ' supplier, location and so on) come from correlated subqueries, so a missing master
            ' row yields NULL rather than dropping the batch.
            DT = General_Class.Get_Datatable("SELECT ID,Image,isNull(Purity,'') as Purity,IsNull(Location,0) as Location,(Select Name from Master_Location Where ID=B.Location) as LocationName,isnull(Supplier,0) as Supplier,(Select Name from Master_Account where B.Supplier=ID) as Suppliername,IsNull(HUID,'') as HUID,(Select Type from Master_Product Where ID=B.Product) as Type,IsNull(BWeight,0) as BWeight" & _
           ",B.Wastages,B.MakingCharge,B.StoneWeight,IsNull(WSQty,0) as WSQty,BATCHNO,IsNull(Alternatebarcode,'') as Alternatebarcode,IsNull(SPLInclRate,0) as SPLInclRate" & _
           ",IsNull(Freedescriptions,'') as Freedescriptions,PACKAGE,IsNull(BDescription,'') as BDescription,IsNull(FreeManualQty,0) as FreeManualQty" & _
           ",SALESRATE,SALESRATE1,SALESRATE2,SALESRATE3,PURCHASERATE,MRP,CONVERT(NVARCHAR(20),EXPIRYDATE,103) AS EXPIRYDATE,STAX,PTAX,DISCOUNT,MANUFACTURER,COLOR,STYLE,SIZE,PATTERN" & _
           ",(Select Name From Master_Account Where ID=B.STax)As TaxName,(Select Name From Master_Account Where ID=B.PTax)As PTaxName,(Select Name From Master_Manufacturer Where ID=B.Manufacturer)As ManufacturerName,(Select Name From Master_Size Where ID=B.Size) As SizeName,(Select Name From Master_Color Where ID=B.Color) As CoLoRName,(Select Name From Master_Pattern Where ID=B.Pattern) As Patternname,(Select Name From Master_Style Where ID=B.Style) As StyleName" & _
           ",FreePRODUCT,(Select Name From Master_Product Where ID=B.FreePRODUCT) As FreePRODUCTName,FreePRODUCTQty,IsNull(OpeningStock,0) As OpeningStock,IsNull(Receipt,0) As Receipt,IsNull(Issued,0) As Issued" & _
           ",(Select IsNull(Sum(rQty),0)-IsNull(sum(IQty),0) from Torlarel_Stock where B.ID=BatchNo) As Quantity" & _
           ",Comment1,Comment2,Comment3,IsNull(Stopsales,0) as Stopsales FROM MASTER_BATCHLIST B WHERE OpeningStock<>0 AND PRODUCT='" & Val(Me.Tag) & "' " & CD1 & BatchIdinfo)
            Dim i As Integer = 0
            For i = 0 To DT.Rows.Count - 1
                ' Rows.Add raises RowsAdded, so in NEW mode NEWBATCHNO fills this row first. The
                ' assignments below then overwrite the batch number and most of the defaults it
                ' wrote.
                DGV.Rows.Add()

                DGV.Rows(i).Tag = DT.Rows(i).Item("ID")


                ' The product Type is stored on the BatchNo cell's Tag; GET_MASTER uses it to
                ' limit SIZE and STYLE lookups, and NEWBATCHNO sets it the same way for new rows.
                DGV.Rows(i).Cells("BatchNo").Tag = DT.Rows(i).Item("Type")

                DGV.Rows(i).Cells("BatchNo").Value = DT.Rows(i).Item("BatchNo")
                DGV.Rows(i).Cells("BDescription").Value = DT.Rows(i).Item("BDescription")

                DGV.Rows(i).Cells("BSalesRate").Value = Val(DT.Rows(i).Item("SalesRate"))
                DGV.Rows(i).Cells("BPurchaseRate").Value = Val(DT.Rows(i).Item("PurchaseRate"))
                DGV.Rows(i).Cells("BQuantity").Value = Val(DT.Rows(i).Item("Quantity"))

                DGV.Rows(i).Cells(Purity.Name).Value = DT.Rows(i).Item("PURITY")
                DGV.Rows(i).Cells(BSupplier.Name).Value = DT.Rows(i).Item("SupplierName")
                ' Lookup cells keep the ID in Tag and the display name in Value; BTN_CHANGE_Click
                ' saves the Tag, not the text.
                DGV.Rows(i).Cells(BSupplier.Name).Tag = Val(DT.Rows(i).Item("Supplier"))

                DGV.Rows(i).Cells("BMrp").Value = Val(DT.Rows(i).Item("Mrp"))
                If ExpiryProduct = True Then DGV.Rows(i).Cells("BExpiryDate").Value = DT.Rows(i).Item("ExpiryDate")
                DGV.Rows(i).Cells("BDiscount").Value = Val(DT.Rows(i).Item("Discount"))
                DGV.Rows(i).Cells("Location").Value = DT.Rows(i).Item("LocationName")
                DGV.Rows(i).Cells("Location").Tag = Val(DT.Rows(i).Item("Location"))
                ' A failure filling the tax cells is swallowed so that one bad row does not stop
                ' the rest of the load.
                Try
                    DGV.Rows(i).Cells("BPTax").Tag = DT.Rows(i).Item("PTax")
                    DGV.Rows(i).Cells("BPTax").Value = DT.Rows(i).Item("PTaxName")
                Catch ex As Exception

                End Try
                DGV.Rows(i).Cells("BSize").Tag = DT.Rows(i).Item("Size")
                DGV.Rows(i).Cells("BStyle").Tag = DT.Rows(i).Item("Style")
                DGV.Rows(i).Cells("BPattern").Tag = DT.Rows(i).Item("Pattern")
                DGV.Rows(i).Cells("BManufacturer").Tag = DT.Rows(i).Item("Manufacturer")
                DGV.Rows(i).Cells("BManufacturer").Value = DT.Rows(i).Item("ManufacturerName")
                DGV.Rows(i).Cells("BSize").Value = DT.Rows(i).Item("SizeName")
                DGV.Rows(i).Cells("BStyle").Value = DT.Rows(i).Item("StyleName")
                DGV.Rows(i).Cells("BPattern").Value = DT.Rows(i).Item("PatternName")
                DGV.Rows(i).Cells("BWeight").Value = DT.Rows(i).Item("BWeight")


                DGV.Rows(i).Cells(HUID.Name).Value = DT.Rows(i).Item(HUID.Name)
                DGV.Rows(i).Cells(Wastages.Name).Value = DT.Rows(i).Item("Wastages")
                DGV.Rows(i).Cells(MakingCharges.Name).Value = DT.Rows(i).Item("MakingCharge")
                DGV.Rows(i).Cells(StoneWeight.Name).Value = DT.Rows(i).Item("StoneWeight")
                Try
                    If Not IsDBNull(DT.Rows(i).Item("Image")) Then
                        ' The Wastages cell's Tag doubles as the holder for the batch image bytes,
                        ' which DGV_CellEnter and the end of this method hand to
                        ' General_Class.Get_Image.
                        DGV.Rows(i).Cells(Wastages.Name).Tag = DT.Rows(i).Item("Image")
                    End If
                Catch ex As Exception

                End Try

                Try
                    ' Stopsales = 1 is shown by painting the whole row red, the same colour that
                    ' BTNStopsales_Click applies.
                    If Val(DT.Rows(i).Item("Stopsales")) = 1 Then DGV.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                Catch ex As Exception

                End Try
            Next
            ' Header numbering runs after all rows exist so that the numbers match the final row
            ' order.
            ASIGNINDEX()
            ' Resetting V to a value no row index will match makes the next DGV_CellEnter reload
            ' the image even if the same row index is entered again.
            V = 999
            If DT.Rows.Count <> 0 Then

                ' The first row's image is shown straight away because no CellEnter has fired yet
                ' for the freshly loaded grid.
                If Not IsDBNull(Me.DGV.Rows(0).Cells(Wastages.Name).Tag) Then
                    TImage.Image = General_Class.Get_Image(Me.DGV.Rows(0).Cells(Wastages.Name).Tag)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Turns off column sorting so that row order stays as loaded, and writes 1-based row numbers
    ''' into the headers; for example, three rows get "1", "2" and "3".
    ''' </summary>
    Public Sub ASIGNINDEX()
        If DGV Is Nothing = False Then
            For i As Integer = 0 To DGV.ColumnCount - 1
                DGV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For i As Integer = 0 To DGV.Rows.Count - 1
                ' Rows whose header tooltip is "Free" keep their own header text and are not
                ' numbered.
                If Me.DGV.Rows(i).HeaderCell.ToolTipText <> "Free" Then
                    Me.DGV.Rows(i).HeaderCell.Value = (i + 1).ToString
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' The orange header is the only marker BTN_CHANGE_Click uses to decide which rows to save, so
    ''' every edit start flags its row even if nothing ends up changing.
    ''' </summary>
    Private Sub DGV_CellBeginEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV.CellBeginEdit
        DGV.CurrentRow.HeaderCell.Style.BackColor = Color.Orange
        ' Lookup columns are not typed into. Instead a modal search dialog opens for them, keyed
        ' by a table name that GET_MASTER translates.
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
    ''' Opens frmSEARCHDIALOG for row I, column J, and writes the chosen ID into the cell's Tag and
    ''' the chosen name into its Value.
    ''' </summary>
    Sub GET_MASTER(ByVal I As Integer, ByVal J As Integer, ByVal TableName As String)
        Dim DIALOG As New frmSEARCHDIALOG()
        ' The Purity column passes its own column name, which is mapped to the dialog key
        ' "PURITY". Its current text is kept rather than blanked.
        If TableName = Purity.Name Then

            DIALOG.Tag = "PURITY"
        Else
            DIALOG.Tag = TableName

            ' Size and style choices are narrowed to the row's product Type, which LOADDATA and
            ' NEWBATCHNO keep on the BatchNo cell's Tag.
            If TableName = "SIZE" Or TableName = "STYLE" Then DIALOG.AccessibleDescription = " And Type='" & Me.DGV.Rows(I).Cells(BatchNo.Name).Tag & "'"
            ' Suppliers are looked up in the account list with the extra filter Accounttype=4.
            If TableName = "SUPPLIER" Then DIALOG.Tag = "ACCOUNT" : DIALOG.AccessibleDescription = " And Accounttype=4"
            If TableName = "LOCATION" Then DIALOG.Tag = "LOCATION"
            ' The visible text is blanked before the dialog opens. If the dialog is cancelled, the
            ' Value stays blank while the Tag keeps its earlier ID, and the save uses the Tag.
            Me.DGV.Rows(I).Cells(J).Value = ""
        End If

        If DIALOG.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.DGV.Rows(I).Cells(J).Tag = DIALOG.SEARCHTXT.Tag
            Me.DGV.Rows(I).Cells(J).Value = DIALOG.SEARCHTXT.Text

            ' After a pick, focus is sent on with a Tab key press so that editing continues in the
            ' next cell.
            SendKeys.Send("{Tab}")
        End If
    End Sub

    ''' <summary>
    ''' Loading errors here are swallowed; LOADDATA already reports its own errors in a message box.
    ''' </summary>
    Private Sub MASTER_BATCH_new_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            LOADDATA()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies the saved column layout and sets the mode strings every time it runs. The
    ''' purchase-grid sizing and barcode hand-off run only on the first call.
    ''' </summary>
    Private Sub MASTER_BATCH_new_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        If FirstOpenCheck = 0 Then
            If GridName = "MASTERBATCH_PURCHASE" Then

                Me.Width = 850
                ' A NEW purchase grid that arrives with a barcode string switches to SELECT mode,
                ' so BTN_info below records "SELECT" instead of "NEW".
                If Me.AccessibleDescription = "NEW" Then
                    If BARCODESTRING <> "" Then
                        ALTERNATE_BARCODE = BARCODESTRING
                    End If
                    If ALTERNATE_BARCODE <> "" Then Me.AccessibleDescription = "SELECT"
                End If
            End If

            FirstOpenCheck = 1
        End If
        Me.BringToFront()
        Template()
        BTN_info = Me.AccessibleDescription
        ' "STOPENTER" is the default seed that NEWBATCHNO writes as the batch number;
        ' Control_KeyDown clears it on the next key press unless FirstStop is set.
        Me.AccessibleDefaultActionDescription = "STOPENTER"
        If Cancel_Stop_Enter = True Then Me.AccessibleDefaultActionDescription = ""
    End Sub
    Sub NEWBATCHNO(ByVal I As Integer)
        Try
            ' A Nothing value is turned into an empty string so that the ToLower call below cannot
            ' throw.
            If Me.AccessibleDefaultActionDescription Is Nothing Then Me.AccessibleDefaultActionDescription = ""
        Catch ex As Exception
        End Try
        If Not General_Class.SingleString("SELECT count(*) FROM Master_Product WHERE ID=" & Val(Me.LID.Text)) = 0 And Me.AccessibleDefaultActionDescription.ToLower = "a" Then
            Dim BATCHNUMBER As String = ""
            Dim CDIGIT As Integer = 0
            Dim BLIMIT As Integer = 99999
            ' Barcode_Number_System option 1 takes the prefix, start number and upper limit from
            ' the general options; any other value uses the product's own Prefix with no range.
            Dim BarcodeSystem As Integer = CInt(Val(MAINFORM.GENERAL_OPTIONS_1("Barcode_Number_System")))
            If BarcodeSystem = 1 Then
                BATCHNUMBER = MAINFORM.GENERAL_OPTIONS_2("Barcode_Number_System")
                CDIGIT = CInt(Val(MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System")))
                BLIMIT = CInt(Val(MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System")))
                ' An unset limit of 0 falls back to 99999.
                If BLIMIT = 0 Then BLIMIT = 99999
            Else
                BATCHNUMBER = General_Class.SingleString("SELECT Prefix FROM Master_Product WHERE ID=" & Val(Me.LID.Text))
            End If
            Dim NumberPart As String = ""
            If BarcodeSystem = 1 Then
                While True
                    ' If the start has already reached the limit, the limit is widened by 1000 so
                    ' the search range is never empty.
                    If CDIGIT >= BLIMIT Then BLIMIT = BLIMIT + 1000
                    Try
                        Dim str01 As String
                        ' Takes the highest numeric code in the range across both BatchNo and
                        ' AlternateBarcode entries that start with the prefix; with none found it
                        ' returns CDIGIT - 1, so the first number issued is CDIGIT. For example,
                        ' start 100, limit 200 and codes 100 to 105 already used give 106.
                        str01 = "Select IsNull(MAX(BatchNo),'" & CDIGIT - 1 & "') from ("
                        str01 = str01 & " SELECT (CASE WHEN ISNUMERIC(REPLACE(BatchNO,'" & "" & "',' '))=1 THEN REPLACE(BatchNO,'" & "" & "',' ') ELSE 0 END) as BatchNo FROM "
                        str01 = str01 & " ( "
                        str01 = str01 & " Select dbo.removechar(BatchNo) as BatchNo from Master_BatchList Where IsNull(BatchNo ,'')<>'' And dbo.removechar(BatchNo) Between " & CDIGIT & " And " & BLIMIT & " And Batchno Like '" & SqlText(BATCHNUMBER) & "%'"
                        str01 = str01 & " Union All "
                        str01 = str01 & " Select dbo.removechar(AlternateBarCode) from Master_BatchList Where IsNull(AlternateBarcode ,'')<>''  And dbo.removechar(AlternateBarcode) Between " & CDIGIT & " And " & BLIMIT & "  And AlternateBarcode Like '" & SqlText(BATCHNUMBER) & "%'"
                        str01 = str01 & " )T)K "
                        str01 = str01 & " Where Convert(Decimal,BatchNo) Between " & CDIGIT & " And  " & BLIMIT & ""
                        NumberPart = General_Class.SingleInteger(str01, False) + 1
                        ' A result of limit + 1 means the range is full. For example, start 100,
                        ' limit 200, highest used 200: both move up by 100 to 200 and 300, are
                        ' saved to General_Settings and the in-memory options, and the search
                        ' repeats.
                        If Val(NumberPart) - 1 = BLIMIT Then
                            General_Class.Cmd_Execute("update General_Settings set Value3='" & CDIGIT + 100 & "',Value4='" & BLIMIT + 100 & "' WHERE  Description ='Barcode_Number_System'")
                            MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System") = CDIGIT + 100
                            MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System") = BLIMIT + 100
                            CDIGIT = CDIGIT + 100
                            BLIMIT = BLIMIT + 100
                            Continue While : End If
                    Catch ex As Exception
                    End Try
                    ' Reached after a normal result or after any exception, which ends the loop
                    ' with NumberPart holding whatever it had last.
                    Exit While
                End While
            Else
                ' Strips the product prefix from each matching batch number, takes the highest
                ' numeric remainder and adds 1. For example, prefix "AB" with AB7 and AB12 gives
                ' 13, so the new batch is AB13; with no matches the result is 1.
                NumberPart = General_Class.SingleString("SELECT ISNULL((SELECT MAX(CONVERT(BIGINT,REPLACE(BATCHNO,'" & SqlText(BATCHNUMBER) & "',''))) FROM Master_BatchList WHERE ISNUMERIC (REPLACE(BATCHNO,'" & SqlText(BATCHNUMBER) & "','') )=1 AND BATCHNO LIKE '" & SqlText(BATCHNUMBER) & "%')  ,0)+1")
            End If
            If BarcodeSystem = 1 Then
                ' Option-1 numbers are left-padded to four digits, so 7 becomes "0007" and 42
                ' becomes "0042"; numbers of four or more digits are unchanged.
                If NumberPart.Length = 1 Then
                    NumberPart = "000" & NumberPart
                ElseIf NumberPart.Length = 2 Then
                    NumberPart = "00" & NumberPart
                ElseIf NumberPart.Length = 3 Then
                    NumberPart = "0" & NumberPart
                End If
            End If

            Dim FullBatch As String = BATCHNUMBER & NumberPart
            Me.DGV.Rows(I).Cells("BatchNo").Value = FullBatch
        Else
            Me.DGV.Rows(I).Cells("BatchNo").Value = Me.AccessibleDefaultActionDescription
        End If
        Try
            ' The remaining defaults are copied from the product master: the type, wastage, making
            ' charge, purity, tax, location, and a margin read from the tax account. Any lookup
            ' failure leaves the cells that follow it unset.
            Me.DGV.Rows(I).Cells(BatchNo.Name).Tag = General_Class.SingleString("Select Type from master_product where Id='" & Val(Me.LID.Text) & "'")
            Me.DGV.Rows(I).Cells(Wastages.Name).Value = General_Class.SingleInteger("Select Wastage from master_product where Id='" & Val(Me.LID.Text) & "'", False)
            Me.DGV.Rows(I).Cells(MakingCharges.Name).Value = General_Class.SingleInteger("Select MakingCharge from master_product where Id='" & Val(Me.LID.Text) & "'", False)

            Me.DGV.Rows(I).Cells(Purity.Name).Value = General_Class.SingleString("Select Purity from master_product where Id='" & Val(Me.LID.Text) & "'")
            Me.DGV.Rows(I).Cells(BPTax.Name).Tag = General_Class.SingleInteger("Select Tax from master_product where Id='" & Val(Me.LID.Text) & "'", False)
            Me.DGV.Rows(I).Cells(BPTax.Name).Value = General_Class.SingleString("Select name from master_account where id='" & Me.DGV.Rows(I).Cells("BPTAX").Tag & "'")
            Me.DGV.Rows(I).Cells(Location.Name).Tag = General_Class.SingleInteger("Select Location from master_Product where Id='" & Val(Me.LID.Text) & "'", False)
            Me.DGV.Rows(I).Cells(Location.Name).Value = General_Class.SingleString("Select (Select Name from Master_Location Where id=M.Location) from master_Product m where Id='" & Val(Me.LID.Text) & "'")
            Me.DGV.Rows(I).Cells(Margin.Name).Value = General_Class.SingleDecimal("Select Margin from master_account where id='" & Me.DGV.Rows(I).Cells("BPTAX").Tag & "'")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Saves every orange-marked row back to Master_BatchList, then closes with OK if at least one
    ''' update succeeded.
    ''' </summary>
    Private Sub BTN_CHANGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_CHANGE.Click
        Dim Update_Bool As Boolean = False
        Dim STR As String = ""
        Dim State As String = ""
        Try
            For i As Integer = 0 To DGV.Rows.Count - 1
                Try
                    ' The mode strings "a", "." and "stopenter" are seeds NEWBATCHNO can write as
                    ' a batch number. Saving stops entirely if any row still holds one. A row
                    ' whose value is Nothing throws inside the inner Try and is passed over.
                    If DGV.Rows(i).Cells(BatchNo.Name).Value.ToString.Replace(" ", "").ToLower = "a" Or DGV.Rows(i).Cells(BatchNo.Name).Value.ToString.ToLower = "." Or DGV.Rows(i).Cells(BatchNo.Name).Value.ToString.ToLower = "stopenter" Then MsgBox("a,.(dot),stopenter are not supported") : Exit Sub
                Catch ex As Exception

                End Try

                State = State & DGV.Rows(i).ErrorText
            Next
        Catch ex As Exception

        End Try

        Dim NOTMODIFIED As New Integer
        Dim FLAG As Boolean = False
        NOTMODIFIED = 0
        ' Only rows whose header was turned orange by DGV_CellBeginEdit are written.
        For i As Integer = 0 To DGV.Rows.Count - 1
            If Not Me.DGV.Rows(i).HeaderCell.Style.BackColor = Color.Orange Then
                NOTMODIFIED = 1
            Else
                NOTMODIFIED = 0 : FLAG = True
                ' Missing lookup IDs and numbers are normalised before the SQL is built, so that
                ' ID columns get a number or the literal Null and price columns get 0.
                AssignInfo(i)
                ' Rows without a saved batch ID (Tag 0) are passed over; this button only updates
                ' existing batches.
                If Val(Me.DGV.Rows(i).Tag) = 0 Then
                Else
                    ' ID columns are inserted without quotes, so a Tag holding "Null" from
                    ' ASSINGNULLVALUE clears that column in the database.
                    STR = "UPDATE Master_BatchList SET Purity='" & SqlText(Me.DGV.Rows(i).Cells("Purity").Value) & "',BDescription='" & SqlText(Me.DGV.Rows(i).Cells("BDescription").Value) & "',BWeight='" & SqlText(Me.DGV.Rows(i).Cells("BWeight").Value) & "',HUID='" & SqlText(Me.DGV.Rows(i).Cells(HUID.Name).Value) & "',Wastages='" & SqlText(Me.DGV.Rows(i).Cells("Wastages").Value) & "',MakingCharge='" & SqlText(Me.DGV.Rows(i).Cells(MakingCharges.Name).Value) & "',StoneWeight='" & Val(Me.DGV.Rows(i).Cells("StoneWeight").Value) & "',SALESRATE='" & SqlText(Me.DGV.Rows(i).Cells("BSALESRATE").Value) & "',PURCHASERATE='" & SqlText(Me.DGV.Rows(i).Cells("BPURCHASERATE").Value) & "',MRP='" & SqlText(Me.DGV.Rows(i).Cells("BMRP").Value) & "',PTAX=" & Me.DGV.Rows(i).Cells("BPTAX").Tag & ",DISCOUNT='" & Val(Me.DGV.Rows(i).Cells("BDISCOUNT").Value) & "',MANUFACTURER=" & Me.DGV.Rows(i).Cells("BManufacturer").Tag & ",SIZE=" & Me.DGV.Rows(i).Cells("BSize").Tag & ",PATTERN=" & Me.DGV.Rows(i).Cells("BPattern").Tag & ",STYLE=" & Me.DGV.Rows(i).Cells("BStyle").Tag & " ,Supplier=" & Me.DGV.Rows(i).Cells(BSupplier.Name).Tag & " ,Location=" & Me.DGV.Rows(i).Cells(Location.Name).Tag & "   WHERE ID='" & Val(Me.DGV.Rows(i).Tag) & "'"
                    ' The result is ORed in so that one successful row is enough to report
                    ' success, even if later rows fail.
                    Update_Bool = General_Class.Cmd_Execute(STR) Or Update_Bool
                End If
            End If
        Next
        If Update_Bool = True Then MsgBox("Update Successfully") : Me.DialogResult = Windows.Forms.DialogResult.OK
        ' NOTMODIFIED reflects only the last row, and FLAG is False only when no row was orange.
        ' With rows present but none edited, the user gets "No Chages" and a Cancel result; with
        ' no rows at all, neither message appears.
        If NOTMODIFIED = 1 AndAlso FLAG = False Then MsgBox("No Chages Made..") : Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    ''' <summary>
    ''' Treats a lookup cell's Tag as missing when it is Nothing, DBNull or numerically 0. It then
    ''' substitutes a default ID or the SQL literal "Null" so that the unquoted values in the UPDATE
    ''' stay valid.
    ''' </summary>
    Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim NULLVALUE As Boolean = False
        If Me.DGV.Rows(I).Cells(COLNAME).Tag Is Nothing Then NULLVALUE = True
        If NULLVALUE = False Then If IsDBNull(Me.DGV.Rows(I).Cells(COLNAME).Tag) Then NULLVALUE = True
        If NULLVALUE = False Then If Val(Me.DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then NULLVALUE = True
        If COLNAME = "BPTAX" Then
            ' A missing tax falls back to an account with accounttype 50 and TAXRATE 0; if none
            ' exists the Tag becomes "Null".
            If NULLVALUE = True Then Me.DGV.Rows(I).Cells(COLNAME).Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50  AND TAXRATE=0", False)
            If Val(Me.DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then Me.DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        ElseIf COLNAME.ToUpper = "LOCATION" Then
            ' A missing location falls back to an ID from Master_Location. The query has no ORDER
            ' BY, so which ID comes back is up to the server.
            If NULLVALUE = True Then Me.DGV.Rows(I).Cells(COLNAME).Tag = General_Class.SingleInteger("SELECT ID FROM Master_Location", False)
            If Val(Me.DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then Me.DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        Else
            If NULLVALUE = True Then Me.DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        End If

    End Sub
    ''' <summary>
    ''' Replaces Nothing, DBNull or anything Val reads as 0 with the number 0. For example, an empty
    ''' or "abc" price becomes 0 before it is quoted into the UPDATE.
    ''' </summary>
    Sub ASSIGNZEROVALUE(ByVal I As Integer, ByVal COLNAME As String)
        If Me.DGV.Rows(I).Cells(COLNAME).Value Is Nothing Then
            Me.DGV.Rows(I).Cells(COLNAME).Value = 0
        ElseIf IsDBNull(Me.DGV.Rows(I).Cells(COLNAME).Value) Then
            Me.DGV.Rows(I).Cells(COLNAME).Value = 0
        ElseIf Val(Me.DGV.Rows(I).Cells(COLNAME).Value) = 0 Then
            Me.DGV.Rows(I).Cells(COLNAME).Value = 0
        End If
    End Sub


    Sub AssignInfo(ByVal I As Integer)
        ASSINGNULLVALUE(I, "BPTAX")
        ASSINGNULLVALUE(I, "BSupplier")
        ASSINGNULLVALUE(I, "Location")
        ASSINGNULLVALUE(I, "BStyle")
        ASSINGNULLVALUE(I, "BPattern")
        ASSINGNULLVALUE(I, "BSize")
        ASSINGNULLVALUE(I, "BManufacturer")
        ASSIGNZEROVALUE(I, "BSalesrate")
        ASSIGNZEROVALUE(I, "BPurchaserate")
        ASSIGNZEROVALUE(I, "BMrp")
        ASSIGNZEROVALUE(I, "BDiscount")
       

    End Sub
    ''' <summary>
    ''' In NEW mode every added row, including the ones LOADDATA adds, gets a batch number and
    ''' product defaults from NEWBATCHNO.
    ''' </summary>
    Private Sub DGV_RowsAdded(sender As Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        If Me.AccessibleDescription = "NEW" Then NEWBATCHNO(e.RowIndex)
    End Sub

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LProduct.MouseDown

        ' Releases the label's mouse capture and passes a synthesized message for the form's
        ' handle to the default window procedure on a left-button press.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            LProduct.Capture = False
            MyBase.DefWndProc(Message.Create(Handle, 161, New IntPtr(2), IntPtr.Zero))
        End If
    End Sub
    ''' <summary>
    ''' Saves the grid's current column layout under GridName in GridAdjustment, which Template
    ''' reads back on the next Shown.
    ''' </summary>
    Private Sub Btn_updatetemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_UpTempate.Click
        Dim STR As String = ""
        Dim FLAG As Boolean = False
        ' The delete runs before the empty GridName is defaulted, so an empty name deletes rows
        ' for "" while the inserts below go to "MASTERBATCH".
        General_Class.Cmd_Execute("Delete From GridAdjustment Where GridName='" & SqlText(GridName) & "'")
        If GridName = "" Then GridName = "MASTERBATCH"
        For i As Integer = 0 To Me.DGV.ColumnCount - 1
            ' Because this grid's rows were just deleted, each column normally takes the insert
            ' branch; the update branch only changes the width.
            If General_Class.SingleInteger("Select Count(*) From GridAdjustment Where Field='" & SqlText(Me.DGV.Columns(i).Name) & "' And GridName='" & SqlText(GridName) & "'", False) = 0 Then
                STR = "Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & SqlText(GridName) & "','" & SqlText(Me.DGV.Columns(i).Name) & "','" & Me.DGV.Columns(i).Width & "','" & SqlText(Me.DGV.Columns(i).HeaderText) & "','" & Me.DGV.Columns(i).Visible & "','" & Me.DGV.Columns(i).DisplayIndex & "')"
                FLAG = General_Class.Cmd_Execute(STR)
            Else
                STR = "Update GridAdjustment Set Width='" & Me.DGV.Columns(i).Width & "' Where Field='" & SqlText(Me.DGV.Columns(i).Name) & "' And GridName='" & SqlText(GridName) & "'"
                FLAG = General_Class.Cmd_Execute(STR)
            End If

        Next
        ' FLAG holds only the last command's result, so the message reflects the final column.
        If FLAG = True Then MsgBox("Stored successfully") Else MsgBox("Stored failed")
    End Sub
    ''' <summary>
    ''' Hides every column, then shows only the ones listed in GridAdjustment for GridName, applying
    ''' the stored width, caption and position in Display_At order. With no saved layout, every
    ''' column stays hidden.
    ''' </summary>
    Sub Template()
        For i As Integer = 0 To Me.DGV.ColumnCount - 1
            Me.DGV.Columns(i).Visible = False
        Next
        Dim DT As New DataTable
        If GridName = "" Then GridName = "MASTERBATCH"
        ' A NULL Visiblity is read as 'True', so a listed column is shown unless it was explicitly
        ' saved as hidden.
        DT = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & SqlText(GridName) & "' Order By Display_At")
        For i As Integer = 0 To DT.Rows.Count - 1
            Try
                ' A saved field with no matching column throws, and the Try below skips just that
                ' entry.
                Me.DGV.Columns.Item(DT.Rows(i).Item(0)).Width = Val(DT.Rows(i).Item(1))
                Me.DGV.Columns.Item(DT.Rows(i).Item(0)).Visible = DT.Rows(i).Item(2)
                Me.DGV.Columns.Item(DT.Rows(i).Item(0)).HeaderText = DT.Rows(i).Item(3)
                Me.DGV.Columns.Item(DT.Rows(i).Item(0)).DisplayIndex = Val(DT.Rows(i).Item(4))
                Me.DGV.Columns.Item(DT.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception

            End Try
        Next
        ' These overrides run after the saved layout: Sales callers never see the purchase rate,
        ' but the RawMaterial check comes second, so it shows the column again even for Sales.
        If Callbatchfrom = "Sales" Then Me.DGV.Columns("BPurchaserate").Visible = False
        Try
            If RawMaterial = True Then Me.DGV.Columns("BPurchaserate").Visible = True
        Catch ex As Exception

        End Try
       
    End Sub

    ''' <summary>
    ''' Shared key handler for the grid and the save button: Ctrl+S saves, Ctrl+O selects, and
    ''' Ctrl+Delete deletes the current batch in EDIT mode only. Escape cancels the form.
    ''' </summary>
    Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown, BTN_CHANGE.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then
                BTN_CHANGE_Click(sender, e)
            End If
            If e.KeyCode = Keys.O Then
                BTN_Select_Click(sender, e)
            End If
            If BTN_info = "EDIT" Then
                If e.KeyCode = Keys.Delete Then

                    If MsgBox("Confirm to delete it?" & Me.DGV.CurrentRow.Cells("BatchNo").Value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        DeleteInfo(Me.DGV.CurrentRow.Tag)
                    End If
                End If
            End If
         
        End If
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Any key press clears the batch-number seed unless FirstStop is set, so new rows added
        ' afterwards get an empty batch number rather than "STOPENTER" or "a".
        If FirstStop = False Then Me.AccessibleDefaultActionDescription = ""
        FirstStop = False
    End Sub
    ''' <summary>
    ''' Deletes the batch with ID Id and removes the current grid row on success, returning 1. It
    ''' returns 0 for a DBNull ID or a failed delete.
    ''' </summary>
    Function DeleteInfo(ByVal Id As Object) As Integer

        If IsDBNull(Id) Then
            DeleteInfo = 0
        Else
            Dim PayVoucherPosting As Boolean = False
            PayVoucherPosting = General_Class.Cmd_Execute("Delete from Master_BatchLIST Where ID=" & Id)
            If PayVoucherPosting = True Then
                MsgBox("Deleted Successfully")
                ' Removes the current row rather than searching for Id, which relies on the caller
                ' passing the current row's Tag.
                Me.DGV.Rows.RemoveAt(Me.DGV.CurrentRow.Index)
                DeleteInfo = 1
            Else

            End If
        End If


    End Function
    Private Sub BTNCancel_Click(sender As System.Object, e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Switches to SELECT mode and reruns Shown. Since FirstOpenCheck is already 1, only the layout
    ''' and the mode fields are refreshed, and BTN_info becomes "SELECT", which turns off
    ''' Ctrl+Delete.
    ''' </summary>
    Private Sub BTN_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Select.Click
        Me.AccessibleDescription = "SELECT"
        MASTER_BATCH_new_Shown(sender, e)

    End Sub

    ''' <summary>
    ''' Reloads the whole grid on each call unless GridSearch is True.
    ''' </summary>
    Private Sub SEARCHTXT_TextChanged(sender As System.Object, e As System.EventArgs)
        If GridSearch = True Then Exit Sub
        LOADDATA()
    End Sub

    Private Sub MASTER_BATCH_new_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Up and Down arrows pressed on the form move focus to the grid so that row navigation
        ' works from anywhere.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Me.DGV.Focus()
        End If
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' Recalculates the tax-inclusive purchase rate whenever the purchase rate or tax cell finishes
    ''' editing.
    ''' </summary>
    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit

        Try
            If Me.DGV.Columns(e.ColumnIndex).Name = BPurchaserate.Name Or Me.DGV.Columns(e.ColumnIndex).Name = BPTax.Name Then
                Try
                    Dim PurchaseRate As New Decimal(Val(Me.DGV.CurrentRow.Cells(BPurchaserate.Name).Value))
                    ' The tax percentage is read from the start of the tax name. Val parses
                    ' leading digits, so "12% GST" gives 12, while a name that does not start with
                    ' a number gives 0 and the inclusive rate equals the plain rate.
                    Dim Tax As New Decimal(Val(Me.DGV.CurrentRow.Cells(BPTax.Name).Value.ToString.Replace("%", "")))
                    ' Inclusive rate = rate + rate × tax / 100; for example, 100 at 12 gives 112.
                    Dim TaxAmt As Decimal = ((PurchaseRate * (Tax / 100)) + PurchaseRate)

                    Me.DGV.CurrentRow.Cells(InclPurchase.Name).Value = TaxAmt
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current batch after confirmation and removes its row only if the delete
    ''' succeeded; the label control triggers the same action.
    ''' </summary>
    Private Sub BTNDelete_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl1.Click, BTNDelete.Click
        Try
            If MsgBox("Confirm To Delete " & Me.DGV.CurrentRow.Cells("BatchNo").Value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim FLAG As Boolean = False
                FLAG = General_Class.Cmd_Execute("Delete From Master_BatchList Where ID='" & Me.DGV.CurrentRow.Tag & "'")
                If FLAG = True Then Me.DGV.Rows.RemoveAt(Me.DGV.CurrentRow.Index)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Moves the current batch to another product chosen in a search dialog, re-tagging its
    ''' transaction lines and shifting the stock counters on Master_Product. Only runs when the
    ''' ALLOW_CHANGE_BATCH_PRODUCT option is 1.
    ''' </summary>
    Private Sub BTN_Changeproduct_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Changeproduct.Click
        Changeproduct = False
        If MAINFORM.GENERAL_OPTIONS_1("ALLOW_CHANGE_BATCH_PRODUCT") = 1 Then
            Try
                ' A batch named "TEMPBATCH" in any case is never moved.
                If Me.DGV.CurrentRow.Cells("BatchNo").Value.ToString.ToUpper = "TEMPBATCH" Then Exit Sub
                Dim Old_ID As Integer = Val(Me.LID.Text)
                Dim Status As Object
                Dim Name As String = ""
                Using dialog As New frmSEARCHDIALOG()
                    dialog.Tag = "PRODUCT"
                    Status = dialog.ShowDialog
                    Name = dialog.SEARCHTXT.Text
                End Using
                If Status = Windows.Forms.DialogResult.OK Then
                    Dim New_ID As Object = General_Class.Get_TableID("Master_Product", "Name", Name)
                    ' The target product must have a non-zero Batch flag, and it must differ from
                    ' the current one.
                    If General_Class.SingleInteger("Select Batch From Master_Product Where ID='" & New_ID & "'", False) = 0 Then
                        Exit Sub
                    End If
                    If New_ID <> Old_ID Then

                        If MsgBox("Confirm To Change " & Me.DGV.CurrentRow.Cells("BatchNo").Value & " ; " & Me.LProduct.Text & "  To " & Name & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim OpeningStock, OpeningQty, Sales, SalesReturn, Purchase, PurchaseReturn, ProductionReceipt, Consumption, InternalConsumption, Shortages, Excess, Damaged As New Decimal
                            OpeningQty = 0 : Sales = 0 : SalesReturn = 0 : Purchase = 0 : PurchaseReturn = 0 : OpeningStock = 0 : Shortages = 0
                            Excess = 0 : ProductionReceipt = 0 : Consumption = 0 : InternalConsumption = 0 : Damaged = 0


                            ' Each sum is this batch's quantity in one transaction table under the
                            ' old product; it is computed before any row is re-tagged, because the
                            ' updates below change the Product column these queries filter on.
                            OpeningStock = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Physicalstock_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            ProductionReceipt = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Production_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            Consumption = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Rawmaterial_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            InternalConsumption = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from InternalConsumption_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            Shortages = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Shortages_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            Excess = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Excess_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            Damaged = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Damaged_Body Where Product='" & Old_ID & "' And BatchNo='" & Val(Me.DGV.CurrentRow.Tag) & "'", False)
                            ' Body lines take the new product's first price-list ID as their unit;
                            ' with none found, the literal NULL is written.
                            Dim Unit As String = General_Class.SingleInteger("select ID from Master_Pricelist  Where Productname='" & New_ID & "'", False)


                            If Val(Unit) = 0 Then Unit = "NULL"

                            Dim BatchNoId As Integer = Val(Me.DGV.CurrentRow.Tag)

                            ' The batch itself is re-pointed first. Each counter then follows as a
                            ' pair: subtract from the old product, add to the new one, then re-tag
                            ' that table's lines. For example, a Shortages sum of 3 lowers the old
                            ' product's Shortages by 3 and raises the new product's by 3.
                            General_Class.Cmd_Execute("Update Master_BatchList Set Product='" & New_ID & "'  Where ID='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Physicalstock=IsNull(Physicalstock,0)-" & OpeningStock & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Physicalstock=IsNull(Physicalstock,0)+" & OpeningStock & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Physicalstock_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "' And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Openingstock=IsNull(Openingstock,0)-" & OpeningQty & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Openingstock=IsNull(Openingstock,0)+" & OpeningQty & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Openingstock_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Sales=IsNull(Sales,0)-" & Sales & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Sales=IsNull(Sales,0)+" & Sales & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Sales_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Salesreturn=IsNull(Salesreturn,0)-" & SalesReturn & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Salesreturn=IsNull(Salesreturn,0)+" & SalesReturn & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Salesreturn_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Purchase=IsNull(Purchase,0)-" & Purchase & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Purchase=IsNull(Purchase,0)+" & Purchase & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Purchase_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Purchasereturn=IsNull(Purchasereturn,0)-" & PurchaseReturn & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Purchasereturn=IsNull(Purchasereturn,0)+" & PurchaseReturn & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Purchasereturn_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set InternalConsumption=IsNull(InternalConsumption,0)-" & InternalConsumption & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set InternalConsumption=IsNull(InternalConsumption,0)+" & InternalConsumption & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update InternalConsumption_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            ' The raw-material consumption sum is moved through the
                            ' ProductionIssued counter and the Rawmaterial_Body lines.
                            General_Class.Cmd_Execute("Update Master_Product Set ProductionIssued=IsNull(ProductionIssued,0)-" & Consumption & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set ProductionIssued=IsNull(ProductionIssued,0)+" & Consumption & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Rawmaterial_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set ProductionReceipt=IsNull(ProductionReceipt,0)-" & ProductionReceipt & " Where ID='" & Old_ID & "' ")
                            General_Class.Cmd_Execute("Update Master_Product Set ProductionReceipt=IsNull(ProductionReceipt,0)+" & ProductionReceipt & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Production_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Shortages=IsNull(Shortages,0)-" & Shortages & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Shortages=IsNull(Shortages,0)+" & Shortages & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Shortages_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Excess=IsNull(Excess,0)-" & Excess & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Excess=IsNull(Excess,0)+" & Excess & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Excess_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            General_Class.Cmd_Execute("Update Master_Product Set Damaged=IsNull(Damaged,0)-" & Damaged & " Where ID='" & Old_ID & "'")
                            General_Class.Cmd_Execute("Update Master_Product Set Damaged=IsNull(Damaged,0)+" & Damaged & " Where ID='" & New_ID & "'")

                            General_Class.Cmd_Execute("Update Damaged_Body Set Product='" & New_ID & "',Unit=" & Unit & " Where Product='" & Old_ID & "'  And BatchNo='" & BatchNoId & "'")

                            ' The caller can read Changeproduct after the OK result to learn that
                            ' the batch left this product.
                            Changeproduct = True
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        End If
                    End If

                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub BATCHTXT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim K As String = e.KeyChar

    End Sub

    ''' <summary>
    ''' Sets Stopsales to 1 for the current batch and paints its row red, the same colour LOADDATA
    ''' uses for stopped batches.
    ''' </summary>
    Private Sub BTNStopsales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStopsales.Click
        Try
            Dim BatchNoId As Integer = Val(Me.DGV.CurrentRow.Tag)
            If General_Class.Cmd_Execute("Update Master_BatchList Set Stopsales='1'  Where ID='" & BatchNoId & "'") = True Then
                Me.DGV.CurrentRow.DefaultCellStyle.ForeColor = Color.Red
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears Stopsales for the current batch and restores the row's text colour to black.
    ''' </summary>
    Private Sub BTNStartSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStartSales.Click
        Try
            Dim BatchNoId As Integer = Val(Me.DGV.CurrentRow.Tag)
            If General_Class.Cmd_Execute("Update Master_BatchList Set Stopsales='0'  Where ID='" & BatchNoId & "'") = True Then
                Me.DGV.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the current batch's free-product settings in the database and blanks its row header,
    ''' which is where free information may be shown.
    ''' </summary>
    Private Sub RemoveAllFreeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemoveAllFreeToolStripMenuItem.Click
        Try
            If MsgBox("Confirm To Clear It's Free?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                General_Class.Cmd_Execute("Update master_batchlist Set FreeProduct=Null ,FreeProductQty=0 ,FreeManualQty=0,Freedescriptions='' Where ID='" & Val(Me.DGV.CurrentRow.Tag) & "'")
                Me.DGV.CurrentRow.HeaderCell.Value = ""
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Renames the current batch number. The password must match at least one user of type ADMIN or
    ''' MANAGER; it is not tied to the logged-in user.
    ''' </summary>
    Private Sub BTN_ChangeBarcode_Click(sender As System.Object, e As System.EventArgs) Handles BTN_ChangeBarcode.Click
        Try
            Using PASSWORD As New PASSWORDFORM()
                If PASSWORD.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & SqlText(PASSWORD.TextBox1.Text) & "'", False) Then
                        ' The prompt is prefilled with the current batch number; an empty answer,
                        ' which is also what Cancel returns, leaves everything unchanged.
                        Dim inputValue As String = InputBox("Enter Barcode?", "Barcode", Me.DGV.CurrentRow.Cells(BatchNo.Name).Value, 0, -1)
                        If inputValue = "" Then Exit Sub
                        If MsgBox("Confirm To Change This Barcode,Old: " & Me.DGV.CurrentRow.Cells(BatchNo.Name).Value & " New:" & inputValue, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim ID As Integer
                            ID = Val(Me.DGV.CurrentRow.Tag)
                            ' The grid cell is updated only when the database update reports
                            ' success.
                            If General_Class.Cmd_Execute("Update Master_BatchList Set BatchNo='" & SqlText(inputValue) & "' Where ID=" & ID) = True Then
                                Me.DGV.CurrentRow.Cells(BatchNo.Name).Value = inputValue
                            End If
                        End If
                    End If
                End If
            End Using
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Bulk repair of four-character alternate barcodes. It finds rows whose four-character
    ''' AlternateBarcode equals another batch's BatchNo where that batch has an alternate barcode of
    ''' at least ten characters.
    ''' </summary>
    Private Sub BTNChangeAlternate_Click(sender As System.Object, e As System.EventArgs) Handles BTNChangeAlternate.Click
        Try
            If MsgBox("Confirm TO AlternateBarcode ReSET?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim Dt As New DataTable()
                Dt = General_Class.Get_Datatable("Select AlternateBarcode from Master_BatchList M where Len(ALTERNATEBARCODE)=4 And  Len(BatchNo)=4 And (Select COUNT(*) from Master_BatchList where m.ALTERNATEBARCODE =batchno  And Len(AlternateBarcode)>=10)>=1")
                If MsgBox(Dt.Rows.Count & " Record Found,Can ReSET?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim GET_A_BarCode As String
                    For I As Integer = 0 To Dt.Rows.Count - 1
                        ' For example, a row with alternate code "0012", where batch "0012" has
                        ' alternate "1234567890", gets "1234567890" as its own alternate barcode.
                        GET_A_BarCode = General_Class.SingleString("Select AlternateBarcode from Master_BatchList M where BatchNO ='" & SqlText(Dt.Rows(I).Item(0)) & "'")
                        Dim BarcodeNumber As Decimal
                        ' NumberStyles.None accepts only plain digits, so a long code containing
                        ' letters, signs or spaces is left alone.
                        If GET_A_BarCode.Length >= 10 AndAlso Decimal.TryParse(GET_A_BarCode, System.Globalization.NumberStyles.None, System.Globalization.CultureInfo.InvariantCulture, BarcodeNumber) Then
                            General_Class.Cmd_Execute("Update  Master_BatchList Set ALTERNATEBARCODE =" & BarcodeNumber.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where ALTERNATEBARCODE ='" & SqlText(Dt.Rows(I).Item(0)) & "'")
                        End If
                    Next
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the current batch's alternate barcode, with the same ADMIN or MANAGER password check as
    ''' the barcode change. The prompt is prefilled with the batch number, and the grid is not
    ''' reloaded afterwards.
    ''' </summary>
    Private Sub BTN_ChangeAlternateBarcode_Click(sender As System.Object, e As System.EventArgs) Handles BTN_ChangeAlternateBarcode.Click
        Try
            Using PASSWORD As New PASSWORDFORM()
                If PASSWORD.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If 0 <> General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & SqlText(PASSWORD.TextBox1.Text) & "'", False) Then
                        Dim inputValue As String = InputBox("Enter ALTERNATEBARCODE?", "ALTERNATEBARCODE", Me.DGV.CurrentRow.Cells(BatchNo.Name).Value, 0, -1)
                        If inputValue = "" Then Exit Sub
                        If MsgBox("Confirm To Change This ALTERNATEBARCODE,Old: " & Me.DGV.CurrentRow.Cells(BatchNo.Name).Value & " New:" & inputValue, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Dim ID As Integer
                            ID = Val(Me.DGV.CurrentRow.Tag)
                            General_Class.Cmd_Execute("Update Master_BatchList Set ALTERNATEBARCODE='" & SqlText(inputValue) & "' Where ID=" & ID)
                        End If
                    End If
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Arrow keys, or the Alt key (Keys.Menu), pressed or released on the Select button send focus
    ''' back to the grid.
    ''' </summary>
    Private Sub BTNPREVIOUS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BTN_Select.KeyDown, BTN_Select.KeyUp

        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Menu Then
            Me.DGV.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Delegates column adjustment for this GridName to General_Class.GridAdjust.
    ''' </summary>
    Private Sub BTN_GridAdjust_Click(sender As System.Object, e As System.EventArgs) Handles BTN_GridAdjust.Click
        General_Class.GridAdjust(GridName, sender, e, "Rep_Grid")
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file and previews it. It is stored in Master_Batchlist only for
    ''' a saved batch (non-zero row Tag); unsaved rows get only the preview.
    ''' </summary>
    Private Sub LabelControl2_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl2.Click
        Dim file As New OpenFileDialog()
        file.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png"

        If file.ShowDialog = Windows.Forms.DialogResult.OK Then
            TImage.ImageLocation = file.FileName : TImage.Tag = file.FileName

            If Not Val(Me.DGV.CurrentRow.Tag) = 0 Then
                If TImage.Tag <> "" Then General_Class.WriteImage(TImage.Tag, "Image", "ID=" & Val(Me.DGV.CurrentRow.Tag), "Master_Batchlist", False, 512000)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index of the row whose image is currently shown, so that moving between cells of the same
    ''' row does not reload it; LOADDATA resets it to 999.
    ''' </summary>
    Dim V As Integer = 9999
    Private Sub DGV_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        If V = e.RowIndex Then Exit Sub
        ' Rows whose Wastages Tag holds DBNull keep showing the previous image rather than
        ' clearing it.
        If Not IsDBNull(Me.DGV.Rows(e.RowIndex).Cells(Wastages.Name).Tag) Then
            TImage.Image = General_Class.Get_Image(Me.DGV.Rows(e.RowIndex).Cells(Wastages.Name).Tag)
        End If
        V = e.RowIndex
    End Sub

    ''' <summary>
    ''' Makes a value safe to place inside single-quoted SQL text by doubling quotes; for example,
    ''' it's becomes it''s. Nothing or DBNull returns an empty string.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value).Replace("'", "''")
    End Function
End Class
