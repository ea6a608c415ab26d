Imports DevExpress.XtraPrinting
Imports Microsoft.SqlServer.Management.Smo
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds a second batch for a product that already has a batch with this barcode. For a product
    ''' whose Batch flag is 1, it opens the batch dialog in NEW mode, preset with the product ID,
    ''' name and barcode, and allowed to duplicate the batch number. OK adds the batch held in the
    ''' dialog's BATCHTXT Tag, and Cancel returns False. A product that is not batch-wise gets no
    ''' dialog and no row, yet True is still returned.
    ''' </summary>
    Public Function ALTERNATEBARCODE_PRODUCTSEARCH(ByVal SearchPID As String, ByVal Barcode As String, ByVal INDEXFROM As String) As Boolean
        Dim PName As String = SingleString("Select Name from master_product where id='" & SearchPID & "'")
        Dim BATCHFORM As New MASTER_BATCH
        BATCHFORM.CompanyID = Val(BTN_Local_CompanyID.Tag)
        BATCHFORM.UserID = Val(BTN_Local_UserID.Tag)
        BATCHFORM.VNo = TInvoice.Text
        BATCHFORM.GridName = "MASTERBATCH_PURCHASE"
        BATCHFORM.AccessibleDescription = "NEW"
        BATCHFORM.Tag = SearchPID
        BATCHFORM.AccessibleName = PName
        BATCHFORM.AccessibleDefaultActionDescription = Barcode
        BATCHFORM.DUPLICATEBATCH = True
        BATCHFORM.BARCODESTRING = Barcode
        If SingleInteger("Select Batch From Master_Product Where ID='" & SearchPID & "'", False) = 1 Then
            If BATCHFORM.ShowDialog = DialogResult.OK Then
                Dim BQty As Decimal = 0
                Try
                    ' The dialog's first row may be missing or may lack a BQty cell. The Try then
                    ' leaves BQty at 0, which Grid_Row_BatchAdd_Only treats as leaving the
                    ' quantity to be typed.
                    BQty = Val(BATCHFORM.DGV.Rows(0).Cells("BQty").Value)
                Catch ex As Exception
                End Try
                Grid_Row_BatchAdd_Only(BATCHFORM.BATCHTXT.Tag, INDEXFROM, BQty)
            Else
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Turns a scanned or typed value into a bill row, trying in order a batch whose extra barcode,
    ''' alternate barcode or batch number matches, then a product without batches whose own barcode
    ''' matches, then the general product search. An empty value does nothing, and "." opens the
    ''' batch-info dialog. No Return runs on these two paths, so the function gives False.
    ''' </summary>
    Public Function BARCODESEARCH(ByVal BARCODEVALUE As String, ByVal Indexfrom As String) As Boolean
        If BARCODEVALUE = "" Then
        ElseIf BARCODEVALUE = "." Then
            SEARCHBATCH_INFO("TBatchNo")
        Else
            ' Quotes are doubled in each of the three places where the value enters the SQL.
            Dim EID As Integer = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE  ID In (Select BatchID from Master_Batchlist_Barcode Where Barcode='" & BARCODEVALUE.Replace("'", "''") & "') Or ( (ALTERNATEBARCODE='" & BARCODEVALUE.Replace("'", "''") & "' Or BATCHNO='" & BARCODEVALUE.Replace("'", "''") & "'))", False)
            If Not EID = 0 Then
                ' ExistBCount checks that the ID is in Master_BatchList. When it is 0, the ID goes
                ' to BATCHIDSEARCH, whose own count check then returns False.
                Dim ExistBCount As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & EID & "'", False)
                If ExistBCount = 0 Then
                    Return BATCHIDSEARCH("NEW", EID, Indexfrom)
                Else
                    ' With the ALTERNATEBARCODE option at 1, a matched barcode opens the dialog to
                    ' create another batch for the same product instead of adding the existing
                    ' one. EID1 is that batch's product ID, found with the same match as EID.
                    ' Otherwise BATCHIDSEARCH adds the matched batch after its expiry and
                    ' negative-stock checks.
                    If MAINFORM.GENERAL_OPTIONS_1.Item("ALTERNATEBARCODE") = 1 Then
                        Dim EID1 As Integer = SingleInteger("SELECT Product FROM MASTER_BATCHLIST WHERE  ID In (Select BatchID from Master_Batchlist_Barcode Where Barcode='" & BARCODEVALUE.Replace("'", "''") & "') Or (ALTERNATEBARCODE='" & BARCODEVALUE.Replace("'", "''") & "' Or BATCHNO='" & BARCODEVALUE.Replace("'", "''") & "')", False)
                        Return ALTERNATEBARCODE_PRODUCTSEARCH(EID1, BARCODEVALUE, Indexfrom)
                    Else
                        Return BATCHIDSEARCH("SELECT", EID, Indexfrom)
                    End If
                End If
            ElseIf EID = 0 Then
                ' BATCH=0 limits this lookup to products kept without batches. BATCHSEARCH then
                ' adds such a product's lowest batch ID directly, unless its Wholesale flag is 1,
                ' in which case the batch dialog opens.
                Dim EID1 As Integer = SingleInteger("SELECT ID FROM MASTER_PRODUCT WHERE BARCODE='" & BARCODEVALUE.Replace("'", "''") & "' AND BATCH=0", False)
                If EID1 = 0 Then
                    ' When no product barcode matches either, the text goes to PRODUCTSEARCH and
                    ' its result is returned unchanged.
                    If PRODUCTSEARCH(BARCODEVALUE, Indexfrom) = False Then
                        Return False
                    End If
                    Return True
                Else
                    Return BATCHSEARCH("SELECT", EID1, Indexfrom)
                End If
            Else

            End If

        End If
    End Function
    ''' <summary>
    ''' Only "TBatchNo" does anything. The Integer result is never assigned, so every call returns
    ''' 0, and any exception is swallowed.
    ''' </summary>
    Public Function SEARCHBATCH_INFO(ByVal Str_Name As String) As Integer
        Try
            Dim Ser_Value As Integer = 0
            Dim STRVALUE As String = ""
            If Str_Name = "TBatchNo" Then
                Dim result As Object
                Using FORM As New frmSEARCHDIALOG
                    FORM.Tag = "BATCHINFO"
                    result = FORM.ShowDialog()
                    ' Text and Tag are read inside the Using, before the form is disposed. Tag is
                    ' converted to Integer, so a non-numeric Tag throws into the outer Catch and
                    ' nothing is added.
                    STRVALUE = FORM.SEARCHTXT.Text
                    Ser_Value = FORM.SEARCHTXT.Tag
                End Using
                If result = DialogResult.OK Then
                    Try
                        ' When Grid_Row_BatchAdd_Only adds the batch, it moves the current cell to
                        ' that row's Quantity, so the next line writes the search text into the
                        ' new row's Barcode cell. If nothing is added, the text goes to whichever
                        ' row was current.
                        Grid_Row_BatchAdd_Only(Ser_Value, "Grid", 0)
                        PGrid.CurrentRow.Cells(Barcode.Name).Value = STRVALUE
                        PGrid.Focus()
                    Catch ex As Exception
                    End Try
                End If

            End If

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Looks for a batch ID among the bill's rows by the BatchNO cell Tag. The loop stops at
    ''' Rows.Count - 2, so the last grid row is never checked. "Qty" returns QTY plus the first
    ''' matching row's Quantity: QTY 2 with a row holding 3 gives 5. "FQty" does the same with
    ''' FreeProductQty, but only while the FreeProduct column is visible. With no match, or with any
    ''' other TYPE, QTY comes back unchanged.
    ''' </summary>
    Public Function BATCHEXIST(ByVal BatchNo As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim Exist As Boolean = False
        If TYPE = "Qty" Then
            BATCHEXIST = QTY
            For J As Integer = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(J).Cells("BatchNo").Tag) = BatchNo Then
                    BATCHEXIST = QTY + Val(PGrid.Rows(J).Cells("Quantity").Value)
                    Exist = True
                    Exit For
                End If
            Next
            If Exist = True Then Return BATCHEXIST
        ElseIf TYPE = "FQty" Then
            BATCHEXIST = QTY
            If FreeProduct.Visible Then
                For J As Integer = 0 To PGrid.Rows.Count - 2
                    If Val(PGrid.Rows(J).Cells("BatchNo").Tag) = BatchNo Then
                        BATCHEXIST = QTY + Val(PGrid.Rows(J).Cells("FreeProductQty").Value)
                        Exist = True
                        Exit For
                    End If
                Next
                If Exist = True Then Return BATCHEXIST
            End If
        ElseIf TYPE = "ExistQty" Then
            Dim TQty As Double = QTY
            For J As Integer = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(J).Cells("BatchNo").Tag) = BatchNo Then
                    Return J
                End If
            Next
            Return 10001
        End If
        Return QTY
    End Function
    ''' <summary>
    ''' Uses the same three modes as BATCHEXIST but matches on the Product cell Tag, so the first
    ''' row of that product matches whatever its batch.
    ''' </summary>
    Public Function PRODUCTEXIST(ByVal ProductID As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim Exist As Boolean = False
        If TYPE = "Qty" Then
            PRODUCTEXIST = QTY
            For J As Integer = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(J).Cells("Product").Tag) = ProductID Then
                    PRODUCTEXIST = QTY + Val(PGrid.Rows(J).Cells("Quantity").Value)
                    Exist = True
                    Exit For
                End If
            Next
            If Exist = True Then Return PRODUCTEXIST
        ElseIf TYPE = "FQty" Then
            PRODUCTEXIST = QTY
            If FreeProduct.Visible Then
                For J As Integer = 0 To PGrid.Rows.Count - 2
                    If Val(PGrid.Rows(J).Cells("Product").Tag) = ProductID Then
                        PRODUCTEXIST = QTY + Val(PGrid.Rows(J).Cells("FreeProductQty").Value)
                        Exist = True
                        Exit For
                    End If
                Next
                If Exist = True Then Return PRODUCTEXIST
            End If
        ElseIf TYPE = "ExistQty" Then
            Dim TQty As Double = QTY
            For J As Integer = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(J).Cells("Product").Tag) = ProductID Then
                    Return J
                End If
            Next
            Return 10001
        End If
        Return QTY
    End Function
    ''' <summary>
    ''' Adds an existing batch by ID. It refuses the batch when it is not in Master_BatchList, when
    ''' expired stock is barred and the batch has expired, or when NEGATIVESTOCK rejects it. Any
    ''' exception gives False.
    ''' </summary>
    Public Function BATCHIDSEARCH(ByVal AccessDesc As String, ByVal BatchID As Integer, ByVal Indexfrom As String) As Boolean
        Try
            If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "'", False) = 0 Then
                Return False
            End If
            If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                ' Dates are compared as yyyy-MM-dd text against today, so a batch expiring today
                ' still passes and one that expired yesterday is refused.
                If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "' and ExpiryDate<'" & Format(Now, "yyyy-MM-dd") & "'", False) = 1 Then
                    MsgBox("Expiry stock not allowed")
                    Return False
                End If
            End If
            If NEGATIVESTOCK("Master_BatchList", BatchID) = False Then Return False
            ' A quantity of 0 leaves the row's quantity for the user to type.
            Grid_Row_BatchAdd_Only(BatchID, Indexfrom, 0)
            If Indexfrom = "Grid" Then
                PGrid.Focus()
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' A product whose Wholesale flag is not 1 skips the dialog and every check, and its lowest
    ''' batch ID is added directly. True is returned even when that lookup yields 0 and
    ''' Grid_Row_BatchAdd_Only adds nothing.
    ''' </summary>
    Public Function BATCHSEARCH(ByVal AccessDesc As String, ByVal ProductID As Integer, ByVal Indexfrom As String) As Boolean
        If SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & ProductID & "'", False) = 0 Then
            Dim BatchID As Integer = SingleInteger("Select min(ID) From Master_BatchList Where Product='" & ProductID & "'", False)
            Grid_Row_BatchAdd_Only(BatchID, Indexfrom, 0)
            Return True
        End If
        ' Wholesale products pick their batch in the dialog, which is given the company, user,
        ' voucher number, product and the AccessDesc mode.
        Dim BATCHFORM As New MASTER_BATCH
        BATCHFORM.CompanyID = Val(BTN_Local_CompanyID.Tag)
        BATCHFORM.UserID = Val(BTN_Local_UserID.Tag)
        BATCHFORM.VNo = TInvoice.Text
        BATCHFORM.GridName = "MASTERBATCH_PURCHASE"
        BATCHFORM.AccessibleDescription = AccessDesc
        BATCHFORM.Tag = ProductID
        BATCHFORM.AccessibleName = SingleString("Select Name From Master_Product Where ID='" & ProductID & "'")
        Try
            If BATCHFORM.ShowDialog = DialogResult.OK Then
                If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BATCHFORM.BATCHTXT.Tag & "'", False) = 0 Then
                    Return False
                End If
                If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                    ' Unlike BATCHIDSEARCH, this measures expiry against the bill date in
                    ' DateValue, not against today.
                    If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BATCHFORM.BATCHTXT.Tag & "' and ExpiryDate<'" & Format(DateValue, "yyyy-MM-dd") & "'", False) = 1 Then
                        MsgBox("Expiry stock not allowed")
                        Return False
                    End If
                End If
                ' The negative-stock check runs only when TABLE is PURCHASERETURN.
                If TABLE = "PURCHASERETURN" Then
                    If NEGATIVESTOCK("Master_BatchList", BATCHFORM.BATCHTXT.Tag) = False Then
                        Return False
                    End If
                End If
                If BATCHFORM.BATCHTXT.AccessibleName Is Nothing Then
                    BATCHFORM.BATCHTXT.AccessibleName = ""
                End If
                ' A comma in BATCHTXT.AccessibleName means several batches were picked. The whole
                ' list is passed on and split by Grid_Row_BatchAdd_Only, while the existence and
                ' expiry checks above cover only the ID in BATCHTXT.Tag.
                If BATCHFORM.BATCHTXT.AccessibleName.Contains(",") Then
                    Grid_Row_BatchAdd_Only(BATCHFORM.BATCHTXT.AccessibleName, Indexfrom, 0)
                Else
                    Grid_Row_BatchAdd_Only(BATCHFORM.BATCHTXT.Tag, Indexfrom, 0)
                End If
                If Indexfrom = "Grid" Then
                    PGrid.Focus()
                End If
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Enter in the search grid copies its current row into the current bill row, and PGridSearch
    ''' chooses which cells receive it. Grid_Search_By must be "Body", which PGrid_CellENTER sets.
    ''' An empty search grid copies nothing.
    ''' </summary>
    Private Sub CGrid_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            CellEditEnded = 0
            If Grid_Search_By = "Body" Then
                TAB_Enter_By = True
                If Not CGrid Is Nothing Then
                    If CGrid.RowCount = 0 Then
                    ElseIf PGridSearch = "BENEFIT" Then
                        PGrid.CurrentRow.Cells("BENEFIT").Tag = CGrid.CurrentRow.Cells("ID").Value
                        PGrid.CurrentRow.Cells("BENEFIT").Value = CGrid.CurrentRow.Cells("Name").Value
                        PGrid.Focus()
                    ElseIf PGridSearch = "FreeProduct" Then
                        PGrid.CurrentRow.Cells("FreeProduct").Tag = CGrid.CurrentRow.Cells("ID").Value
                        PGrid.CurrentRow.Cells("FreeProduct").Value = CGrid.CurrentRow.Cells("Name").Value
                        PGrid.Focus()
                    ElseIf PGridSearch = "BatchNO" Then
                        PGrid.CurrentRow.Cells("BatchNO").Value = CGrid.CurrentRow.Cells(0).Value
                        PGrid.Focus()
                    ElseIf PGridSearch = "Unit" Then
                        PGrid.CurrentRow.Cells("Unit").Tag = CGrid.CurrentRow.Cells(0).Value
                        PGrid.CurrentRow.Cells("Unit").Value = CGrid.CurrentRow.Cells(1).Value
                        PGrid.CurrentRow.Cells("UnitQty").Tag = CGrid.CurrentRow.Cells(2).Value
                        ' A row Tag of 0 marks a product without batches. Only such rows take
                        ' their rates and free product from the chosen price-list entry, while
                        ' batch rows keep the batch's rates.
                        If PGrid.CurrentRow.Tag = 0 Then
                            PGrid.CurrentRow.Cells("DiscountRate").Value = CGrid.CurrentRow.Cells(3).Value
                            PGrid.CurrentRow.Cells("Purchaserate").Value = CGrid.CurrentRow.Cells("PurchaseRate").Value
                            PGrid.CurrentRow.Cells("Salesrate").Value = CGrid.CurrentRow.Cells("Salesrate").Value
                            PGrid.CurrentRow.Cells("MRPRate").Value = CGrid.CurrentRow.Cells(5).Value
                            PGrid.CurrentRow.Cells("FreeProduct").Tag = CGrid.CurrentRow.Cells("FP").Value
                            PGrid.CurrentRow.Cells("FreeProduct").Value = SingleString("Select Name From Master_Product Where ID='" & CGrid.CurrentRow.Cells("fp").Value & "'")
                            PGrid.CurrentRow.Cells("FreeProductQty").Tag = Val(CGrid.CurrentRow.Cells("FPQty").Value)
                        End If
                        PGrid.Focus()
                    ElseIf PGridSearch = "TAX" Then
                        ' The tax account ID goes to the TAX Tag and its rate to the TAXAmount
                        ' Tag, the same layout Grid_Row_BatchAdd_Only uses.
                        PGrid.CurrentRow.Cells("TAX").Tag = CGrid.CurrentRow.Cells(0).Value
                        PGrid.CurrentRow.Cells("TAX").Value = CGrid.CurrentRow.Cells(1).Value
                        PGrid.CurrentRow.Cells("TAXAmount").Tag = CGrid.CurrentRow.Cells(2).Value
                        PGrid.Focus()
                    End If
                End If
            End If
        End If
    End Sub
End Class
