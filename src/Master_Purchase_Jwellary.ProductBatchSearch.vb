' Turns a scanned or typed value into purchase grid lines. A barcode is matched first against
' batch barcodes, alternate barcodes and batch numbers, then against product barcodes, and finally
' falls back to an interactive product search. Each path ends in Grid_Row_BatchAdd_Only with a
' batch or product ID and a source label. Some paths first run expiry and negative-stock checks
' driven by MAINFORM.GENERAL_OPTIONS_1. Depending on the product's Wholesale and Batch columns,
' some paths first open the MASTER_BATCH dialog, filled with company, user, the invoice number
' from TInvoice and the product. BATCHEXIST and PRODUCTEXIST look up existing PGrid lines, and
' Grid_Row_Clear resets one row.
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Its text becomes a product Type filter in PRODUCTSEARCH.
    ''' </summary>
    Private WithEvents LPRODUCTTYPE As DevExpress.XtraEditors.LabelControl
    Private WithEvents BillWeight As DevExpress.XtraEditors.LabelControl
    Private WithEvents BillPcs As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Its text is passed as the voucher number to every MASTER_BATCH dialog opened here.
    ''' </summary>
    Private WithEvents TInvoice As DevExpress.XtraEditors.LabelControl

#Region "Search"
    ''' <summary>
    ''' Returns False when the dialog is cancelled, left blank or product creation yields no name.
    ''' It returns True once a line is handed on, and also when a created product still resolves to
    ''' ID 0.
    ''' </summary>
    Public Function PRODUCTSEARCH(ByVal BARCODE As String, ByVal INDEXFROM As String) As Boolean
        Dim TEXT As String
        Dim SearchDialog As New frmSEARCHDIALOG
        SearchDialog.Tag = "PRODUCT"
        SearchDialog.AccessibleDescription = "STOPENTER"
        ' AccessibleName carries an SQL fragment that limits the search to the current product
        ' type; quotes are doubled, so O'Ring becomes O''Ring.
        SearchDialog.AccessibleName = " and Type='" & LPRODUCTTYPE.Text.Replace("'", "''") & "'"
        If SearchDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Text made only of spaces counts as no selection.
            If SearchDialog.SEARCHTXT.Text.Replace(" ", "") = "" Then Return False
            SearchDialog.SEARCHTXT.Text = SearchDialog.SEARCHTXT.Text.Replace("#", "")
            ' Zero means no product has exactly this name, so EDIT_PRODUCT is called with 0 and
            ' the text, and the name it returns is looked up again to get the new ID.
            If SingleInteger("Select ID From Master_Product Where Name=N'" & SearchDialog.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                TEXT = EDIT_PRODUCT(0, SearchDialog.SEARCHTXT.Text)
                If TEXT = "" Then Return False
                SearchDialog.SEARCHTXT.Text = TEXT
                SearchDialog.SEARCHTXT.Tag = SingleInteger("Select Id from Master_product where name=N'" & SearchDialog.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                If Val(SearchDialog.SEARCHTXT.Tag) <> 0 Then GoTo SEARCHENTER
                Return True
            End If
' Reached from an existing name match or a newly created product; both use SEARCHTXT.Tag as the
' product ID.
SEARCHENTER:

            ' Products with Wholesale=1 skip the batch dialog and are added by product ID with
            ' zero quantity.
            Dim CheckBatch As Integer = SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & Val(SearchDialog.SEARCHTXT.Tag) & "'", False)
            If CheckBatch <> 0 Then
                Call Grid_Row_BatchAdd_Only(Val(SearchDialog.SEARCHTXT.Tag), "Product", 0)
                Return True
            Else
                Dim PID As Integer = SearchDialog.SEARCHTXT.Tag
                Dim BatchObject As New MASTER_BATCH
                BatchObject.CompanyID = Val(MAINFORM.CompanyName.Tag)
                BatchObject.UserID = Val(MAINFORM.Username.Tag)
                BatchObject.VNo = TInvoice.Text
                BatchObject.GridName = "MASTERBATCH_PURCHASE"
                BatchObject.AccessibleDescription = "NEW"
                BatchObject.Tag = PID
                BatchObject.AccessibleName = SearchDialog.SEARCHTXT.Text
                BatchObject.AccessibleDefaultActionDescription = BARCODE
                If BatchObject.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim OpenQty As Decimal = 0
                    Try
                        ' If the dialog grid has no first row or the read fails, the empty Catch
                        ' leaves OpenQty at 0.
                        OpenQty = Val(BatchObject.DGV.Rows(0).Cells("BQty").Value)
                    Catch ex As Exception

                    End Try
                    Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.Tag, INDEXFROM, OpenQty)
                Else
                    Return False
                End If

            End If
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Opens the batch dialog with DUPLICATEBATCH set and the scanned barcode only when the
    ''' product's Batch column is 1. Any other product returns True without adding a line.
    ''' </summary>
    Public Function ALTERNATEBARCODE_PRODUCTSEARCH(ByVal SearchPID As String, ByVal Barcode As String, ByVal INDEXFROM As String) As Boolean
        Dim TEXT As String = SingleString("Select Name from master_product where id='" & Convert.ToString(SearchPID).Replace("'", "''") & "'")
        Dim BatchObject As New MASTER_BATCH
        BatchObject.CompanyID = Val(MAINFORM.CompanyName.Tag)
        BatchObject.UserID = Val(MAINFORM.Username.Tag)
        BatchObject.VNo = TInvoice.Text
        BatchObject.GridName = "MASTERBATCH_PURCHASE"
        BatchObject.AccessibleDescription = "NEW"
        BatchObject.Tag = SearchPID
        BatchObject.AccessibleName = TEXT
        BatchObject.AccessibleDefaultActionDescription = Barcode
        BatchObject.DUPLICATEBATCH = True
        BatchObject.BARCODESTRING = Barcode
        If SingleInteger("Select Batch From Master_Product Where ID='" & Convert.ToString(SearchPID).Replace("'", "''") & "'", False) = 1 Then
            If BatchObject.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim OpenQty As Decimal = 0
                Try
                    OpenQty = Val(BatchObject.DGV.Rows(0).Cells("BQty").Value)
                Catch ex As Exception

                End Try
                Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.Tag, INDEXFROM, OpenQty)
            Else
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Empty input does nothing, and "." opens the batch info search. Both fall through with the
    ''' default False.
    ''' </summary>
    Public Function BARCODESEARCH(ByVal BARCODEVALUE As String, ByVal Indexfrom As String) As Boolean
        Dim BID As Integer
        If BARCODEVALUE = "" Then
        ElseIf BARCODEVALUE = "." Then
            SEARCHBATCH_INFO("TBatchNo")
        Else
            ' One query matches the barcode table, ALTERNATEBARCODE or BATCHNO. Scanning a value
            ' stored as a batch number returns that batch's ID, and 0 means no match.
            BID = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE  ID In (Select BatchID from Master_Batchlist_Barcode Where Barcode='" & BARCODEVALUE.Replace("'", "''") & "') Or ( (ALTERNATEBARCODE='" & BARCODEVALUE.Replace("'", "''") & "' Or BATCHNO='" & BARCODEVALUE.Replace("'", "''") & "'))", False)
            If BID <> 0 Then
                Dim BExist As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BID & "'", False)
                If BExist = 0 Then
                    Return BATCHIDSEARCH("NEW", BID, Indexfrom)
                Else
                    ' With the ALTERNATEBARCODE option at 1, the matched batch's product is
                    ' fetched and the batch dialog is opened instead of adding the batch directly.
                    If MAINFORM.GENERAL_OPTIONS_1.Item("ALTERNATEBARCODE") = 1 Then
                        Dim PID As Integer = SingleInteger("SELECT Product FROM MASTER_BATCHLIST WHERE  ID In (Select BatchID from Master_Batchlist_Barcode Where Barcode='" & BARCODEVALUE.Replace("'", "''") & "') Or (ALTERNATEBARCODE='" & BARCODEVALUE.Replace("'", "''") & "' Or BATCHNO='" & BARCODEVALUE.Replace("'", "''") & "')", False)
                        Return ALTERNATEBARCODE_PRODUCTSEARCH(PID, BARCODEVALUE, Indexfrom)
                    Else
                        Return BATCHIDSEARCH("SELECT", BID, Indexfrom)
                    End If
                End If
            ElseIf BID = 0 Then
                Dim PID As Integer
                ' No batch matched, so the value is tried as a product barcode.
                PID = SingleInteger("SELECT ID FROM MASTER_PRODUCT WHERE BARCODE='" & BARCODEVALUE.Replace("'", "''") & "' ", False)
                If PID = 0 Then
                    ' Nothing matched, so the scanned value goes to the product search as the
                    ' barcode for a new batch.
                    If PRODUCTSEARCH(BARCODEVALUE, Indexfrom) = False Then Return False Else Return True
                Else
                    ' A product barcode match adds the product's line through BATCHSEARCH.
                    Return BATCHSEARCH("SELECT", PID, Indexfrom)

                End If
            Else

            End If
        End If

    End Function


    ''' <summary>
    ''' Acts only for "TBatchNo". The chosen batch ID is added from the grid and its text is written
    ''' into the current row's Barcode cell.
    ''' </summary>
    Public Function SEARCHBATCH_INFO(ByVal Str_Name As String) As Integer
        Try
            Dim Code As Integer = 0
            Dim BatchName As String = ""
            Dim OB As Object
            If Str_Name = "TBatchNo" Then
                Using SEARCHFORM As New frmSEARCHDIALOG
                    SEARCHFORM.Tag = "BATCHINFO"
                    ' The result, text and Tag are read inside the Using block because the form is
                    ' disposed at End Using.
                    OB = SEARCHFORM.ShowDialog()
                    BatchName = SEARCHFORM.SEARCHTXT.Text
                    Code = SEARCHFORM.SEARCHTXT.Tag
                End Using
                If OB = Windows.Forms.DialogResult.OK Then
                    Try
                        Grid_Row_BatchAdd_Only(Code, "Grid", 0)
                        ' Failures here, such as PGrid having no current row, are swallowed after
                        ' the row add.
                        PGrid.CurrentRow.Cells(Barcode.Name).Value = BatchName
                        PGrid.Focus()
                    Catch ex As Exception

                    End Try

                End If

            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' With "Qty", returns QTY plus the Quantity of the first row whose BatchNo tag matches, else
    ''' QTY. With "ExistQty", returns the matching row index or 10001 when none matches. Any other
    ''' TYPE returns QTY.
    ''' </summary>
    Public Function BATCHEXIST(ByVal BatchNo As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim RESULT As Boolean = False
        Dim EXRESULT As Double
        Dim EXISTQUT As Double
        Dim I As Integer
        If TYPE = "Qty" Then
            EXRESULT = QTY
            ' The loop stops at Count - 2, so the grid's last row is never examined.
            For I = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then

                    ' Example: QTY 2 and an existing row with Quantity 5 gives 7.
                    EXRESULT = QTY + Val(PGrid.Rows(I).Cells("Quantity").Value)
                    RESULT = True
                    Exit For
                End If

            Next
            If RESULT = True Then
                Return EXRESULT
            End If

        ElseIf TYPE = "ExistQty" Then
            EXISTQUT = QTY
            For I = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then
                    Return I
                End If

            Next
            ' 10001 is returned only when no row matches, so callers can tell it apart from a
            ' found index.
            Return 10001
        End If
        Return QTY
    End Function

    ''' <summary>
    ''' Same contract as BATCHEXIST but keyed on the Product cell tag. With "Qty", QTY 3 on a
    ''' product already at 4 returns 7.
    ''' </summary>
    Public Function PRODUCTEXIST(ByVal ProductID As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim RESULT As Boolean = False
        Dim EXRESULT As Double
        Dim EXISTQUT As Double
        Dim I As Integer
        If TYPE = "Qty" Then
            EXRESULT = QTY
            For I = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(I).Cells("Product").Tag) = ProductID Then
                    EXRESULT = QTY + Val(PGrid.Rows(I).Cells("Quantity").Value)
                    RESULT = True
                    Exit For
                End If
            Next
            If RESULT = True Then
                Return EXRESULT
            End If
            Return QTY
        ElseIf TYPE = "ExistQty" Then
            EXISTQUT = QTY
            For I = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(I).Cells("Product").Tag) = ProductID Then
                    Return I
                End If

            Next
            Return 10001
        End If
        Return QTY
    End Function

    ''' <summary>
    ''' Adds an existing batch after expiry and negative-stock checks. Any exception returns False.
    ''' </summary>
    Public Function BATCHIDSEARCH(ByVal AccessDesc As String, ByVal BatchID As Integer, ByVal Indexfrom As String) As Boolean
        Try
            Dim BExist As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "'", False)
            If BExist = 0 Then
                Return False
            End If
            If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                ' Dates are compared as yyyy-MM-dd. With strict "<", a batch that expired
                ' yesterday is refused and one expiring today is accepted.
                If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BatchID & "' and ExpiryDate<'" & Format(Now, "yyyy-MM-dd") & "'", False) = 1 Then
                    MsgBox("Expiry stock not allowed")
                    Return False
                End If
            End If
            ' A False from NEGATIVESTOCK stops the add before any grid change.
            If NEGATIVESTOCK("Master_BatchList", BatchID) = False Then Return False
            Grid_Row_BatchAdd_Only(BatchID, Indexfrom, 0)
            If Indexfrom = "Grid" Then PGrid.Focus()
            Return True
        Catch ex As Exception
            Return False
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Products whose Wholesale is not 1 are added directly by ID. Wholesale ones go through the
    ''' batch dialog in the mode given by AccessDesc.
    ''' </summary>
    Public Function BATCHSEARCH(ByVal AccessDesc As String, ByVal ProductID As Integer, ByVal Indexfrom As String) As Boolean
        If SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & ProductID & "'", False) = 0 Then
            Call Grid_Row_BatchAdd_Only(ProductID, "PRODUCT", 0)
            Return True
        Else

            Dim BatchObject As New MASTER_BATCH
            BatchObject.CompanyID = Val(MAINFORM.CompanyName.Tag)
            BatchObject.UserID = Val(MAINFORM.Username.Tag)
            BatchObject.VNo = TInvoice.Text
            BatchObject.GridName = "MASTERBATCH_PURCHASE"
            BatchObject.AccessibleDescription = AccessDesc
            BatchObject.Tag = ProductID
            BatchObject.AccessibleName = SingleString("Select Name From Master_Product Where ID='" & ProductID & "'")
            Try
                If BatchObject.ShowDialog() = Windows.Forms.DialogResult.OK Then


                    ' The batch chosen in the dialog must exist in Master_BatchList before any
                    ' check or add.
                    If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & Convert.ToString(BatchObject.BATCHTXT.Tag).Replace("'", "''") & "'", False) = 0 Then Return False

                    If MAINFORM.GENERAL_OPTIONS_1.Item("EXPIRYPRODUCT") = "NOT ALLOW" Then
                        ' Expiry here is checked against DateValue rather than the current date.
                        If SingleInteger("Select Count(*) From Master_BatchList Where ID='" & Convert.ToString(BatchObject.BATCHTXT.Tag).Replace("'", "''") & "' and ExpiryDate<'" & Format(DateValue, "yyyy-MM-dd") & "'", False) = 1 Then
                            MsgBox("Expiry stock not allowed")
                            Return False
                        End If
                    End If

                    ' The negative-stock check runs only when TABLE is PURCHASERETURN.
                    If TABLE = "PURCHASERETURN" Then
                        If NEGATIVESTOCK("Master_BatchList", BatchObject.BATCHTXT.Tag) = False Then Return False
                    End If
                    ' A Nothing AccessibleName is turned into "" so the Contains call below cannot
                    ' fail.
                    If BatchObject.BATCHTXT.AccessibleName Is Nothing Then BatchObject.BATCHTXT.AccessibleName = ""
                    ' A comma in AccessibleName means the dialog returned a list, which is passed
                    ' whole instead of the single Tag ID.
                    If BatchObject.BATCHTXT.AccessibleName.Contains(",") Then
                        Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.AccessibleName, Indexfrom, 0)
                    Else
                        Call Grid_Row_BatchAdd_Only(BatchObject.BATCHTXT.Tag, Indexfrom, 0)
                    End If

                    If Indexfrom = "Grid" Then PGrid.Focus()
                    Return True
                Else
                    Return False

                End If
            Catch ex As Exception
                Return False
            End Try
        End If
    End Function


#End Region

    ''' <summary>
    ''' Resets row RN's text cells to "" and numeric cells to 0, including the Unit and Tax tags. RN
    ''' must be a valid row index of PGrid.
    ''' </summary>
    Public Sub Grid_Row_Clear(ByVal RN As Integer)
        PGrid.Rows(RN).Cells("Package").Value = ""
        PGrid.Rows(RN).Cells("BatchNO").Value = ""
        PGrid.Rows(RN).Cells("Quantity").Value = 0
        PGrid.Rows(RN).Cells("Unit").Value = ""
        PGrid.Rows(RN).Cells("Unit").Tag = ""
        PGrid.Rows(RN).Cells("SalesRate").Value = ""
        PGrid.Rows(RN).Cells("MRPRate").Value = ""
        PGrid.Rows(RN).Cells("Code").Value = ""
        PGrid.Rows(RN).Cells("PurchaseRate").Value = 0
        PGrid.Rows(RN).Cells("DiscountAmount").Value = 0
        PGrid.Rows(RN).Cells("DiscountRate").Value = 0
        PGrid.Rows(RN).Cells("TaxAmount").Value = 0
        PGrid.Rows(RN).Cells("Tax").Value = ""
        PGrid.Rows(RN).Cells("Tax").Tag = ""
        PGrid.Rows(RN).Cells(Taxable.Name).Value = 0
        PGrid.Rows(RN).Cells("NetAmount").Value = 0
        PGrid.Rows(RN).Cells("BDescription").Value = ""
    End Sub


End Class
