' Lets the batch master form move a batch to another product and switch sales on or off for a
' batch. The batch ID comes from the selected grid row's Tag, and the current product ID comes
' from LID. Moving a batch first totals each stock movement for the batch under the old product.
' It then re-points the batch list entry and every movement body row to the new product. For each
' movement it subtracts that total from the old product's running figure in Master_Product and
' adds it to the new one. The stop and start buttons set the Stopsales flag in Master_BatchList
' and colour the row to match.
Imports System.Data.SqlClient
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Changeproduct is cleared on entry and set True only after every update has been issued, so
    ''' callers can tell whether a move happened.
    ''' </summary>
    Private Sub BTN_Changeproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Changeproduct.Click
        Changeproduct = False
        ' The option must be exactly 1; any other value leaves the handler before anything is read
        ' or changed.
        If MAINFORM.GENERAL_OPTIONS_1("ALLOW_CHANGE_BATCH_PRODUCT") <> 1 Then Exit Sub
        Try
            ' A row whose BatchNo reads TEMPBATCH in any letter case cannot be moved to another
            ' product.
            If DGV.CurrentRow.Cells("BatchNo").Value.ToString.ToUpper = "TEMPBATCH" Then Exit Sub
            Dim product As Object, Current_ProductID As Integer
            ' Val turns a blank or non-numeric LID into 0.
            Current_ProductID = Val(LID.Text)
            Dim _result As Object
            Dim ProductName As String = ""
            ' The chosen name is read from SEARCHTXT inside the Using block, while the dialog
            ' still exists and before it is disposed.
            Using frm As New frmSEARCHDIALOG
                frm.Tag = "PRODUCT"
                _result = frm.ShowDialog
                ProductName = frm.SEARCHTXT.Text

            End Using

            ' Only an OK result from the search dialog continues; cancelling leaves the batch
            ' unchanged.
            If _result = Windows.Forms.DialogResult.OK Then
                product = General_Class.Get_TableID("Master_Product", "Name", ProductName)
                ' The target product's Batch column must be non-zero, so a batch can only be moved
                ' to a product that carries batches.
                If General_Class.SingleInteger("Select Batch From Master_Product Where ID='" & product & "'", False) = 0 Then Exit Sub
                ' Picking the product the batch already belongs to does nothing.
                If product <> Current_ProductID Then
                    If MsgBox("Confirm To Change " & DGV.CurrentRow.Cells("BatchNo").Value & " ; " & LProduct.Text & "  To " & ProductName & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Dim Physicalstock, Openingstock, Sales, Salesreturn As Decimal
                        Dim Purchase, Purchasereturn, Physicalvariance, ProductionIssued, ProductionReceipt As Decimal
                        Dim Shortages, Excess, Damaged, ConsumptionProduct As Decimal
                        ' These totals are read before any body row is re-pointed, because
                        ' afterwards the rows no longer match Current_ProductID and the sums would
                        ' come back as 0. Each one sums Quantity over the batch's rows for the old
                        ' product, and IsNull makes a batch with no rows give 0.
                        Physicalstock = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Physicalstock_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)
                        ProductionReceipt = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Production_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)
                        ProductionIssued = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Rawmaterial_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)

                        ConsumptionProduct = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from InternalConsumption_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)
                        Shortages = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Shortages_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)
                        Excess = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Excess_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)
                        Damaged = General_Class.SingleInteger("select IsNull(Sum(Quantity),0) from Damaged_Body Where Product='" & Current_ProductID & "' And BatchNo='" & Val(DGV.CurrentRow.Tag) & "'", False)


                        ' Looks up a Master_Pricelist ID for the new product and writes it into
                        ' each moved body row's Unit.
                        Dim Unit As String = General_Class.SingleInteger("select ID from Master_Pricelist  Where Productname='" & product & "'", False)
                        ' When no price list entry is found, the text NULL is spliced unquoted
                        ' into the updates. For example, a lookup returning 0 produces
                        ' "Unit=NULL", which clears the column.
                        If Val(Unit) = 0 Then Unit = "NULL"
                        Dim BatchListID As Integer
                        ' The row Tag is the Master_BatchList ID, and the body tables store that
                        ' same ID in BatchNo.
                        BatchListID = Val(DGV.CurrentRow.Tag)
                        ' The batch list entry is re-pointed first, and then each movement is
                        ' handled as a group of three statements: subtract from the old product,
                        ' add to the new one, and re-point the body rows.
                        General_Class.Cmd_Execute("Update Master_BatchList Set Product='" & product & "'  Where ID='" & BatchListID & "'")
                        ' Worked example: if the batch holds 25 counted units, an old product
                        ' total of 100 becomes 75 and a new product total of 10 becomes 35. IsNull
                        ' treats a missing total as 0 before the arithmetic.
                        General_Class.Cmd_Execute("Update Master_Product Set Physicalstock=IsNull(Physicalstock,0)-" & Physicalstock & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Physicalstock=IsNull(Physicalstock,0)+" & Physicalstock & " Where ID='" & product & "'")
                        ' Only rows that belong to both this batch and the old product are moved;
                        ' the product's rows in other batches keep their product.
                        General_Class.Cmd_Execute("Update Physicalstock_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "' And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Openingstock=IsNull(Openingstock,0)-" & Openingstock & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Openingstock=IsNull(Openingstock,0)+" & Openingstock & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Openingstock_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Sales=IsNull(Sales,0)-" & Sales & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Sales=IsNull(Sales,0)+" & Sales & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Sales_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Salesreturn=IsNull(Salesreturn,0)-" & Salesreturn & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Salesreturn=IsNull(Salesreturn,0)+" & Salesreturn & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Salesreturn_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Purchase=IsNull(Purchase,0)-" & Purchase & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Purchase=IsNull(Purchase,0)+" & Purchase & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Purchase_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Purchasereturn=IsNull(Purchasereturn,0)-" & Purchasereturn & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Purchasereturn=IsNull(Purchasereturn,0)+" & Purchasereturn & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Purchasereturn_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        ' The InternalConsumption column is adjusted by the ConsumptionProduct
                        ' total read from InternalConsumption_Body.
                        General_Class.Cmd_Execute("Update Master_Product Set InternalConsumption=IsNull(InternalConsumption,0)-" & ConsumptionProduct & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set InternalConsumption=IsNull(InternalConsumption,0)+" & ConsumptionProduct & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update InternalConsumption_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        ' The ProductionIssued figure comes from Rawmaterial_Body, and
                        ' ProductionReceipt (below) comes from Production_Body.
                        General_Class.Cmd_Execute("Update Master_Product Set ProductionIssued=IsNull(ProductionIssued,0)-" & ProductionIssued & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set ProductionIssued=IsNull(ProductionIssued,0)+" & ProductionIssued & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Rawmaterial_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set ProductionReceipt=IsNull(ProductionReceipt,0)-" & ProductionReceipt & " Where ID='" & Current_ProductID & "' ")
                        General_Class.Cmd_Execute("Update Master_Product Set ProductionReceipt=IsNull(ProductionReceipt,0)+" & ProductionReceipt & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Production_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Shortages=IsNull(Shortages,0)-" & Shortages & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Shortages=IsNull(Shortages,0)+" & Shortages & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Shortages_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Excess=IsNull(Excess,0)-" & Excess & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Excess=IsNull(Excess,0)+" & Excess & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Excess_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Damaged=IsNull(Damaged,0)-" & Damaged & " Where ID='" & Current_ProductID & "'")
                        General_Class.Cmd_Execute("Update Master_Product Set Damaged=IsNull(Damaged,0)+" & Damaged & " Where ID='" & product & "'")
                        General_Class.Cmd_Execute("Update Damaged_Body Set Product='" & product & "',Unit=" & Unit & " Where Product='" & Current_ProductID & "'  And BatchNo='" & BatchListID & "'")
                        Changeproduct = True
                        ' Setting DialogResult to OK closes the form when it was opened with
                        ' ShowDialog and reports success to the caller.
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BATCHTXT_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BATCHTXT.GotFocus
        ' Gives the batch text box a bisque background while it has focus.
        BATCHTXT.BackColor = Color.Bisque
    End Sub

    Private Sub BATCHTXT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BATCHTXT.KeyPress
        Dim KEYPrs As String
        KEYPrs = e.KeyChar
    End Sub

    ''' <summary>
    ''' Stops sales for the selected batch by setting its Stopsales flag to 1.
    ''' </summary>
    Private Sub BTNStopsales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNStopsales.Click
        Try
            Dim batchID As Integer = Val(DGV.CurrentRow.Tag)
            ' The row turns red only when Cmd_Execute reports True, so the grid colour follows
            ' what was stored.
            If General_Class.Cmd_Execute("Update Master_BatchList Set Stopsales='1'  Where ID='" & batchID & "'") = True Then
                DGV.CurrentRow.DefaultCellStyle.ForeColor = Color.Red
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reverses the stop: the flag goes back to 0 and the row is drawn black again once the update
    ''' reports True.
    ''' </summary>
    Private Sub BTNStartSales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNStartSales.Click
        Try
            Dim batchID As Integer = Val(DGV.CurrentRow.Tag)
            If General_Class.Cmd_Execute("Update Master_BatchList Set Stopsales='0'  Where ID='" & batchID & "'") = True Then

                DGV.CurrentRow.DefaultCellStyle.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
