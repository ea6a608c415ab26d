''' <summary>
''' Records one weighed item of a lot as a dialog. The caller sets the public fields (ID, LotNo,
''' Datevalue, Mode, Code) before showing it. Load fills the product, purity and batch controls from
''' the Master_BatchList row matching Code. On OK the code finds or creates the PURCHASE_Header row
''' for LotNo. It then updates body row ID when Mode is "EDIT", or inserts a new body row otherwise.
''' The DialogResult returns OK after a save or delete and Abort on cancel.
''' </summary>
Public Class frmWholesale_Lot_Batch
    Public ID As Integer = 0, SL As Integer = 0 : Public PURCHASETYPE As String = "", LotNo As String = "", Datevalue As String = "", Mode As String = "" : Public Code As Integer = 0

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The typed purity name is resolved to its Master_Group ID; an unknown name yields 0, so
        ' the check below stops before anything is written.
        Purity.Tag = SingleInteger("Select ID from Master_Group Where Name='" & SqlText(Purity.Text) & "'", False)
        If Val(Purity.Tag) = 0 Then MsgBox("Invalid Purity") : Exit Sub
        ' Val returns 0 for blank or non-numeric text, so "abc" is rejected the same as zero.
        If Val(Grossweight.Text) = 0 Then MsgBox("Invalid Weight") : Exit Sub
        Try
            Dim PURCHASE_ID As Integer = 0
            ' An empty LotNo leaves the sub without setting DialogResult, so the dialog stays
            ' open.
            If LotNo = "" Then Exit Sub
            PURCHASE_ID = SingleInteger("Select ID from Purchase_Header Where VNo='" & SqlText(LotNo) & "'", False)
            ' No header exists yet, so one is inserted, and the new ID is then read back by VNo
            ' for use as IDV in the body row.
            If PURCHASE_ID = 0 Then
                Cmd_Execute(" INSERT INTO PURCHASE_Header(VNo, Account,Contra,Term,PureSilver,PureGold,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Discount,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,Netamount,InvoiceValue,TowardsVNo,Taxable,Company,ESTIMATEVALUE,RefVNo,Salesman,Message,Remarks6,RefDate,Remarks5)" & _
                "VALUES ('" & SqlText(LotNo) & "',NULL ,6,'CASH','0','0','STANDARD','" & SqlText(Datevalue) & "' ,'" & Format(Now, "hh:mm tt") & "' ,'1','0','0','0','" & SqlText(MAINFORM.Systemname.Caption) & "','" & Val(MAINFORM.Username.Tag) & "',1,37,'0','0','0','0','','0','1','0','',Null,N'','0','" & SqlText(Datevalue) & "',N'LOT ENTRY')")
                PURCHASE_ID = SingleInteger("Select ID from Purchase_Header Where VNo='" & SqlText(LotNo) & "'", False)
            Else
                ' An existing header keeps its ID but is reset to lot-entry values.
                Cmd_Execute("UPDATE PURCHASE_Header SET Account=NULL ,Contra=6,Term='CASH',Pricelist='STANDARD',Date='" & SqlText(Datevalue) & "',BillTime='" & Format(Now, "hh:mm tt") & "',Quantity='1',TotalItems=0,Tax='0',NetAmount=0,Invoicevalue=0,Systemname='WORKSTATION01',Status=0,TowardsVNo='',Taxable='0',RoundedPaise='0',CashAccount=37,CashReceipt='0',ESTIMATEVALUE='0',Message=N'',RefVNO='',RefDate=NULL,Remarks5=N'LOT ENTRY'  Where VNo='" & SqlText(LotNo) & "'")
            End If
            ' The product ID is re-resolved from the item name text, replacing any value LoadCode
            ' put in the Tag; an unknown name gives 0.
            Itemname.Tag = SingleInteger("Select Id from Master_Product Where Name='" & SqlText(Itemname.Text) & "'", False)
            If Mode = "EDIT" Then
                ' Edit mode changes only the weight, writing the same gross value into both Weight
                ' and NetWeight.
                Cmd_Execute("Update PURCHASE_Body SET Weight='" & Val(Grossweight.Text) & "',NetWeight='" & Val(Grossweight.Text) & "' Where ID='" & ID & "' ")
            Else
                ' The gross weight fills Weight, NetWeight and PureWeight alike. BatchNo takes
                ' TagNo.Tag, which is the batch ID set by LoadCode, or 0 when none was loaded.
                Cmd_Execute("Insert Into PURCHASE_Body(IDV,VNo,SVNo,VNoID,ProductType,Product,Quantity,Weight,WastagesRate,Touch,PurityLessWeight,NetWeight,PureWeight,PurchaseRate,Round,Tax,NetAmount,Company,Username,Purity,BatchNo)" & _
                                 "Values('" & PURCHASE_ID & "','" & SqlText(LotNo) & "','NULL',NULL,'" & SqlText(Itemtype.Text) & "','" & Itemname.Tag & "','" & Val(Pcs.Text) & "','" & Val(Grossweight.Text) & "','" & 0 & "' ,'" & 0 & "','" & 0 & "','" & Val(Grossweight.Text) & "','" & Val(Grossweight.Text) & "' ,'" & Val(0) & "','" & Val(0) & "',34,'" & Val(0) & "','" & Val(MAINFORM.CompanyName.Tag) & "' ,'" & Val(MAINFORM.Username.Tag) & "','" & Val(Purity.Tag) & "','" & Val(TagNo.Tag) & "')")
            End If
        Catch ex As Exception
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK : Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Abort lets the caller tell a cancel apart from the OK returned after a save or delete.
        Me.DialogResult = Windows.Forms.DialogResult.Abort : Me.Close()
    End Sub

    Sub LoadCode(ByVal Code As String)
        Try
            Dim DT As New DataTable
            ' Scalar subqueries fetch the product type, category, name and the purity name for one
            ' batch row; an unmatched Code returns no rows and the controls keep their values.
            DT = Get_Datatable("Select ID,M.Product as ProductID,BatchNo,(Select Type from Master_Product Where ID=M.Product) as Type,(Select Category from Master_Product Where ID=M.Product) as Category,(Select Name from Master_Product Where ID=M.Product) as Name,(Select Name from Master_Group Where ID=M.Purity) as Purity,M.Purity as PurityID,(Select Value from Master_Group Where ID=M.Purity) as Touch " & _
            " from Master_BatchList M Where id='" & SqlText(Code) & "'")
            If DT.Rows.Count <> 0 Then
                Itemtype.Text = DT.Rows(0).Item("Type")
                Itemcategory.Text = DT.Rows(0).Item("Category")
                Itemname.Text = DT.Rows(0).Item("Name")
                Itemname.Tag = DT.Rows(0).Item("ProductID")
                Purity.Text = DT.Rows(0).Item("Purity")
                Purity.Tag = DT.Rows(0).Item("PurityID")
                TagNo.Text = DT.Rows(0).Item("BatchNo")
                ' The batch row ID is held here and is later written as PURCHASE_Body.BatchNo.
                TagNo.Tag = DT.Rows(0).Item("ID")
                Pcs.Focus()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmWholesale_Lot_Batch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Mode = "EDIT" Then
            ' In edit mode the purity text comes from the control's ToolTip; LoadCode runs
            ' afterwards and overwrites it when Code matches a batch.
            Purity.Text = Purity.ToolTip
            Pcs.Focus()
        Else
            Itemname.Focus()
        End If
        LoadCode(Code)
    End Sub

    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        If Cus_Msg_Box_Result("Delete", "Confirm to delete?", False, "", "YESNO") = Windows.Forms.DialogResult.Yes Then
            ' The form closes with OK only when Cmd_Execute returns True; otherwise it stays open.
            If Cmd_Execute("Delete from Purchase_body  Where ID='" & ID & "' ") Then Me.DialogResult = Windows.Forms.DialogResult.OK : Me.Close()
        End If
    End Sub
End Class
