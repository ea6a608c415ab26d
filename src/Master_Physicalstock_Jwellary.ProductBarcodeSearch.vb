' Turns a scanned or typed code into a row on the physical stock grid PGrid. BARCODESEARCH is the
' entry point. It checks wholesale product barcodes first, then batch numbers and alternate
' barcodes, and otherwise falls back to the product search dialog. PRODUCTSEARCH either adds a
' wholesale product row directly or opens the batch form, and each route that adds a row goes
' through Grid_Row_BatchAdd_Only. BATCHEXIST and PRODUCTEXIST scan the rows already in PGrid to
' merge quantities or find a row index.
Imports System.Data.SqlClient
Partial Public Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents CGrid As MyDataGridView
    Private WithEvents TMessage As DevExpress.XtraEditors.LabelControl
    Private WithEvents LPRODUCTTYPE As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Returns False when the dialog, or the batch form it opens, is cancelled, or when the typed
    ''' text is blank. It returns True in every other case, including the JUMP1 path, where no row
    ''' is added.
    ''' </summary>
    Public Function PRODUCTSEARCH(ByVal BARCODE As String, ByVal INDEXFROM As String) As Boolean

        Using frm As New frmSEARCHDIALOG
        frm.Tag = "PRODUCT"
        frm.AccessibleDescription = "STOPENTER"
        ' Passes the dialog a filter clause on the current product type, so the search is limited
        ' to products of that type.
        frm.AccessibleName = " and Type='" & LPRODUCTTYPE.Text & "'"
        Dim vcName As String = ""
        Dim CIndex As Integer = 0
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Exit Function in a Boolean function returns False.
            If frm.SEARCHTXT.Text.Replace(" ", "") = "" Then Exit Function
            ' Removes '#' characters from the text before the name lookup.
            frm.SEARCHTXT.Text = frm.SEARCHTXT.Text.Replace("#", "")
            If SingleInteger("Select ID From Master_Product Where Name=N'" & frm.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                ' When no product has this exact name, EDIT_PRODUCT is called with 0 and the text.
                ' An empty result stops here. Otherwise the returned name is looked up again to
                ' get its Id.
                vcName = EDIT_PRODUCT(0, frm.SEARCHTXT.Text)
                If vcName = "" Then Exit Function
                frm.SEARCHTXT.Text = vcName
                frm.SEARCHTXT.Tag = SingleInteger("Select Id from Master_product where name=N'" & frm.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                If Val(frm.SEARCHTXT.Tag) <> 0 Then
                    ' When the name was found at the first lookup, JUMP instead uses the Id
                    ' already held in SEARCHTXT.Tag.
                    GoTo JUMP
                Else
                    ' A zero Id jumps to JUMP1, which adds no row, and the function then returns
                    ' True.
                    GoTo JUMP1
                End If
            Else
JUMP:
                ' Wholesale products skip the batch form and are added directly with quantity 0.
                If SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & Val(frm.SEARCHTXT.Tag) & "'", False) <> 0 Then
                    Grid_Row_BatchAdd_Only(Val(frm.SEARCHTXT.Tag), "Product", 0)
                    Return True
                Else
                    CIndex = frm.SEARCHTXT.Tag
                    Using frmBatch As New MASTER_BATCH
                    frmBatch.CompanyID = Val(MAINFORM.CompanyName.Tag)
                    frmBatch.UserID = Val(MAINFORM.Username.Tag)
                    frmBatch.VNo = TInvoice.Text
                    frmBatch.GridName = "MASTERBATCH_PURCHASE"
                    frmBatch.AccessibleDescription = "NEW"
                    frmBatch.Tag = CIndex
                    frmBatch.AccessibleName = frm.SEARCHTXT.Text
                    ' The scanned barcode is handed to the batch form so the new batch can carry
                    ' it.
                    frmBatch.AccessibleDefaultActionDescription = BARCODE
                    If frmBatch.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim bbb As Decimal = 0
                        Try
                            ' If the batch grid has no first row or no BQty value, the quantity
                            ' stays 0.
                            bbb = Val(frmBatch.DGV.Rows(0).Cells("BQty").Value)
                        Catch ex As Exception
                        End Try
                        Grid_Row_BatchAdd_Only(frmBatch.BATCHTXT.Tag, INDEXFROM, bbb)
                    Else
                        Return False
                    End If
                    End Using
JUMP1:
                End If

            End If


        Else
            Return False
        End If
        End Using
        Return True
    End Function
    ''' <summary>
    ''' Opens the batch form in duplicate-batch mode for a known product Id and barcode. It does
    ''' this only when the product's Batch flag is 1. For any other flag value it returns True
    ''' without adding a row. Cancelling the form returns False.
    ''' </summary>
    Public Function ALTERNATEBARCODE_PRODUCTSEARCH(ByVal SearchPID As String, ByVal Barcode As String, ByVal INDEXFROM As String) As Boolean
        ' Fetches the product name so the batch form can show it.
        Dim SearchPName As String = SingleString("Select Name from master_product where id='" & SearchPID.Replace("'", "''") & "'")
        Using frmBatch As New MASTER_BATCH
        frmBatch.CompanyID = Val(MAINFORM.CompanyName.Tag)
        frmBatch.UserID = Val(MAINFORM.Username.Tag)
        frmBatch.VNo = TInvoice.Text
        frmBatch.GridName = "MASTERBATCH_PURCHASE"
        frmBatch.AccessibleDescription = "NEW"
        frmBatch.Tag = SearchPID
        frmBatch.AccessibleName = SearchPName
        frmBatch.AccessibleDefaultActionDescription = Barcode
        frmBatch.DUPLICATEBATCH = True
        frmBatch.BARCODESTRING = Barcode
        If SingleInteger("Select Batch From Master_Product Where ID='" & SearchPID.Replace("'", "''") & "'", False) = 1 Then
            If frmBatch.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim bbb As Decimal = 0
                Try
                    bbb = Val(frmBatch.DGV.Rows(0).Cells("BQty").Value)
                Catch ex As Exception
                End Try
                Grid_Row_BatchAdd_Only(frmBatch.BATCHTXT.Tag, INDEXFROM, bbb)
            Else
                Return False
            End If
        End If
        End Using


        Return True
    End Function
    ''' <summary>
    ''' An empty value returns False. "." opens the batch info dialog and then also returns False.
    ''' </summary>
    Public Function BARCODESEARCH(ByVal BARCODEVALUE As String, ByVal Indexfrom As String) As Boolean
        If BARCODEVALUE = "" Then Exit Function
        If BARCODEVALUE = "." Then SEARCHBATCH_INFO("TBatchNo") : Exit Function
        ' A wholesale product barcode still goes through the product search dialog in
        ' PRODUCTSEARCH rather than being added directly.
        Dim PID As Integer = SingleInteger("Select ID from Master_Product Where Wholesale=1 and Barcode='" & BARCODEVALUE.Replace("'", "''") & "'", False)
        If PID <> 0 Then
            If PRODUCTSEARCH(BARCODEVALUE, Indexfrom) = False Then
                Return False
            Else : Return True
            End If
        ElseIf PID = 0 Then
            ' Matches the value against either the alternate barcode or the batch number. A zero
            ' Id means no batch matched, so the product dialog is used.
            Dim bATCHCODE As Integer = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE   ( (ALTERNATEBARCODE='" & BARCODEVALUE.Replace("'", "''") & "' Or BATCHNO='" & BARCODEVALUE.Replace("'", "''") & "'))", False)
            If bATCHCODE = 0 Then
                If PRODUCTSEARCH(BARCODEVALUE, Indexfrom) = False Then
                    Return False
                Else : Return True
                End If
            Else
                ' Counts batch rows with the Id just found. Mode "NEW" is used only when that
                ' count is 0.
                Dim bATCHCOUNT As Integer = SingleInteger("Select Count(*) From Master_BatchList Where ID='" & bATCHCODE & "'", False)
                If bATCHCOUNT = 0 Then
                    Return BATCHIDSEARCH("NEW", bATCHCODE, Indexfrom)
                Else
                    Return BATCHIDSEARCH("SELECT", bATCHCODE, Indexfrom)
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Shows the search dialog in BATCHINFO mode. On OK, it adds the chosen batch Id to the grid
    ''' and writes the picked text into the current row's Barcode cell. Errors are swallowed, and it
    ''' returns 0 in every case.
    ''' </summary>
    Function SEARCHBATCH_INFO(ByVal Str_Name As String) As Integer
        Try
            Dim I As Integer = 0
            Dim BatchNumbers As String = ""
            If Str_Name = "TBatchNo" Then
                Dim BatchNumbFRM As New frmSEARCHDIALOG
                Dim aa As Object
                Try
                    BatchNumbFRM.Tag = "BATCHINFO"
                    aa = BatchNumbFRM.ShowDialog()
                    ' The text and Id are read before the dialog is disposed in the Finally block.
                    BatchNumbers = BatchNumbFRM.SEARCHTXT.Text
                    I = BatchNumbFRM.SEARCHTXT.Tag
                Finally
                    If Not BatchNumbFRM Is Nothing Then BatchNumbFRM.Dispose()
                End Try
                If aa = Windows.Forms.DialogResult.OK Then
                    Try
                        Grid_Row_BatchAdd_Only(I, "Grid", 0)
                        PGrid.CurrentRow.Cells(Me.Barcode.Name).Value = BatchNumbers
                        PGrid.Focus()
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Loops up to Count-2, so the last grid row is left out. In "Qty" mode it adds QTY to the
    ''' Quantity of the first row whose BatchNo tag matches; for example, QTY 2 with a row holding 5
    ''' gives 7. With no match it returns QTY. In "ExistQty" mode it returns the first matching row
    ''' index, or 10001 when no row matches. Any other TYPE returns QTY.
    ''' </summary>
    Function BATCHEXIST(ByVal BatchNo As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim Match As Boolean = False
        If TYPE = "Qty" Then
            Dim EQTY As Double = QTY
            For i = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(i).Cells("BatchNo").Tag) = BatchNo Then
                    EQTY = QTY + Val(PGrid.Rows(i).Cells("Quantity").Value)
                    Match = True
                    Exit For
                End If
            Next
            If Match = True Then Return EQTY
        ElseIf TYPE = "ExistQty" Then
            Dim EQTY As Double = QTY
            For i = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(i).Cells("BatchNo").Tag) = BatchNo Then Return i
            Next
            Return 10001
        End If
        Return QTY
    End Function
    ''' <summary>
    ''' Follows the same rules as BATCHEXIST but matches on the Product cell's Tag. For example, in
    ''' "ExistQty" mode a product in row 3 returns 3, and a product not in the grid returns 10001.
    ''' </summary>
    Function PRODUCTEXIST(ByVal ProductID As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim Match As Boolean = False
        If TYPE = "Qty" Then
            Dim EQTY As Double = QTY
            For i = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(i).Cells("Product").Tag) = ProductID Then
                    EQTY = QTY + Val(PGrid.Rows(i).Cells("Quantity").Value)
                    Match = True
                    Exit For
                End If
            Next
            If Match = True Then Return EQTY
        ElseIf TYPE = "ExistQty" Then
            Dim EQTY As Double = QTY
            For i = 0 To PGrid.Rows.Count - 2
                If Val(PGrid.Rows(i).Cells("Product").Tag) = ProductID Then Return i
            Next
            Return 10001
        End If
        Return QTY
    End Function
End Class
