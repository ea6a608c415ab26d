' Lets the user search for or create a product, then adds one of its batches to the purchase grid.
' A name found in Master_Product goes straight to batch handling; an unknown name goes to
' EDIT_PRODUCT first. Wholesale products reuse their lowest batch ID, while all other products
' open MASTER_BATCH to enter a batch. The chosen batch and quantity are passed to
' Grid_Row_BatchAdd_Only.
Imports System
Imports DevExpress.DataAccess.ObjectBinding
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    Function PRODUCTSEARCH(ByVal BARCODE As String, ByVal INDEXFROM As String) As Boolean
        Using SELR As New frmSEARCHDIALOG
        SELR.Tag = "PRODUCT"
        SELR.AccessibleDescription = "STOPENTER"
        If SELR.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Text that is empty or only spaces returns False before any query runs.
            If SELR.SEARCHTXT.Text.Replace(" ", "") = "" Then Return False
            SELR.SEARCHTXT.Text = SELR.SEARCHTXT.Text.Replace("#", "")
            ' Doubling single quotes keeps apostrophes in names inside the SQL literal; a result
            ' of 0 means no product has this exact name.
            If SingleInteger("Select ID From Master_Product Where Name=N'" & SELR.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                Dim ID As String = EDIT_PRODUCT(0, SELR.SEARCHTXT.Text)
                If ID = "" Then Return False
                SELR.SEARCHTXT.Text = ID
                SELR.SEARCHTXT.Tag = SingleInteger("Select Id from Master_product where name=N'" & SELR.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                ' A nonzero ID goes on to batch entry; a zero ID returns True without adding a
                ' row.
                If Val(SELR.SEARCHTXT.Tag) <> 0 Then GoTo BatchEntry
                Return True
            End If


' Names found at the first lookup also arrive here, with SEARCHTXT.Tag used as the product ID.
BatchEntry:
            If SingleInteger("Select count(*) From Master_Product Where Wholesale=1 and ID='" & Val(SELR.SEARCHTXT.Tag) & "'", False) <> 0 Then
                Dim BATCH_ID As Integer = SingleInteger("Select min(ID) From Master_BatchList Where Product='" & Val(SELR.SEARCHTXT.Tag) & "'", False)
                ' Wholesale products skip the batch dialog and are added with quantity 0.
                Grid_Row_BatchAdd_Only(BATCH_ID, INDEXFROM, 0)
                Return True
            End If

            Dim PROD As Integer = SELR.SEARCHTXT.Tag
            Using MB As New MASTER_BATCH
            MB.CompanyID = Val(BTN_Local_CompanyID.Tag)
            MB.UserID = Val(BTN_Local_UserID.Tag)
            MB.VNo = TInvoice.Text
            MB.GridName = "MASTERBATCH_PURCHASE"
            MB.AccessibleDescription = "NEW"
            MB.Tag = PROD
            MB.AccessibleName = SELR.SEARCHTXT.Text
            MB.AccessibleDefaultActionDescription = BARCODE
            If MB.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim TOTQTY As Decimal = 0
                Try
                    ' If the first row or its BQty cell can't be read, TOTQTY stays 0.
                    TOTQTY = Val(MB.DGV.Rows(0).Cells("BQty").Value)
                Catch ex As Exception

                End Try
                Grid_Row_BatchAdd_Only(MB.BATCHTXT.Tag, INDEXFROM, TOTQTY)
            Else
                Return False
            End If
            End Using
        Else
            Return False
        End If
        End Using
        Return True
    End Function

End Class
