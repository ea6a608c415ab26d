Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Partial Public Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens frmTENDER with the order's current payment fields and the net amount. Stopload is True
    ''' only while its boxes are filled, then set False before it is shown. On OK every payment
    ''' field is copied back and Summation recomputes tendered, balance and net amount. On Cancel
    ''' nothing changes.
    ''' </summary>
    Private Sub BTN_Tender_F9_Click(sender As Object, e As EventArgs) Handles BTN_Tender_F9.Click
        Dim Frm As New frmTENDER
        Frm.Stopload = True
        Frm.AllowBalance = True
        Frm.Bank = Bank
        Frm.Term = Term
        Frm.BankName = BankName
        Frm.Type = "Sales"
        Frm.CardType = CardTYpe
        Frm.UPIService = UPIService
        Frm.TUPI.Text = UPI
        Frm.TChequeno.Text = ChequeNo

        ' The text NULL skips the date box. Text that CDate cannot read throws, the error is
        ' caught, and the box is left as frmTENDER set it.
        If ChequeDate <> "NULL" Then
            Try
                Frm.TChequedate.EditValue = CDate(ChequeDate)
            Catch ex As Exception

            End Try
        End If

        Frm.TCash.Text = CashReceipt
        Frm.TCard.Text = Card
        Frm.TCheque.Text = Cheque
        Frm.TCredit.Text = Credit
        Frm.TVoucher.Text = Voucher
        Frm.Titletxt.Text = Val(LNetamount.Text)
        Frm.Stopload = False
        If Frm.ShowDialog() = DialogResult.OK Then
            ' BankName is taken from the bank box, then overwritten from Frm.BankName, so the
            ' dialog's property wins.
            BankName = Frm.TBankName.Text
            Bank = Val(Frm.TBankName.Tag)
            Term = Frm.TMode.Text
            BankName = Frm.BankName
            CardTYpe = Frm.TCardType.Text
            UPIService = Frm.TUPIService.Text
            UPI = Val(Frm.TUPI.Text)
            ChequeNo = Frm.TChequeno.Text
            ' An empty date box keeps the earlier ChequeDate rather than clearing it.
            If Not Frm.TChequedate.EditValue Is Nothing Then
                ChequeDate = Format(Frm.TChequedate.EditValue, "yyyy-MM-dd")
            End If
            ' Val turns blank or non-numeric boxes into 0.
            CashReceipt = Val(Frm.TCash.Text)
            Card = Val(Frm.TCard.Text)
            Cheque = Val(Frm.TCheque.Text)
            Credit = Val(Frm.TCredit.Text)
            Voucher = Val(Frm.TVoucher.Text)
            Call Summation()
        End If
    End Sub
    Private Sub GroupControl2_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl2.Paint

    End Sub
    ''' <summary>
    ''' Adds one old-gold row from the product search. The row gets the product ID in its Tag,
    ''' quantity 1 and the product's type. Its rate is the General_Settings Value1 whose description
    ''' appears in that type, read as an integer. Its purity gets the group name, with the group ID
    ''' in the Tag. Touch and its Tag both start at the group's Value, so the touch ratio in
    ''' Sub_total starts at 1. Any error is swallowed, and a cancelled search adds nothing.
    ''' </summary>
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Try
            Dim ABC As New frmSEARCHDIALOG
            ABC.Tag = "OPRODUCT"
            If ABC.ShowDialog() = DialogResult.OK Then
                OGrid.Rows.Add()
                ' The row just added is the last row in the grid.
                Dim RIndex As Integer = Val(OGrid.Rows.Count - 1)
                OGrid.Rows(RIndex).Cells(OProduct.Name).Tag = Val(ABC.SEARCHTXT.Tag)
                OGrid.Rows(RIndex).Cells(OProduct.Name).Value = ABC.SEARCHTXT.Text
                OGrid.Rows(RIndex).Cells(OQty.Name).Value = 1
                OGrid.Rows(RIndex).Cells(OType.Name).Value = SingleString("Select Type from Master_Product Where ID='" & Val(OGrid.Rows(RIndex).Cells(OProduct.Name).Tag) & "'")
                OGrid.Rows(RIndex).Cells(ORate.Name).Value = SingleInteger("select Value1  from General_Settings where '" & OGrid.Rows(RIndex).Cells(OType.Name).Value & "' Like '%'+description+'%'", False)
                OGrid.Rows(RIndex).Cells(OPurity.Name).Tag = SingleInteger("Select Purity from  Master_Product Where ID='" & Val(OGrid.Rows(RIndex).Cells(OProduct.Name).Tag) & "'", False)
                OGrid.Rows(RIndex).Cells(OPurity.Name).Value = SingleString("Select Name  from Master_Group Where ID='" & Val(OGrid.Rows(RIndex).Cells(OPurity.Name).Tag) & "'")
                OGrid.Rows(RIndex).Cells(OTouch.Name).Tag = SingleDecimal("Select Value  from Master_Group Where ID='" & Val(OGrid.Rows(RIndex).Cells(OPurity.Name).Tag) & "'")
                OGrid.Rows(RIndex).Cells(OTouch.Name).Value = Val(OGrid.Rows(RIndex).Cells(OTouch.Name).Tag)
                OGrid.Focus()
                OGrid.CurrentCell = OGrid.Rows(RIndex).Cells(OQty.Name)
                ' Only the old-gold totals are refreshed here. LBalance and LNetamount change at
                ' the next Summation call.
                Call Sub_total()
                Try
                    Dim VP As String = ""
                    If Enable_Gold_Silver_Prefix_Sales_And_Pure = 1 Then
                        ' With the prefix option at 1, the first row's type decides the prefix:
                        ' any case of "gold" in it gives G, anything else gives S. A row with an
                        ' empty type throws, and the catch leaves the label unchanged.
                        If OGrid.Rows(0).Cells(OType.Name).Value.ToString.ToLower.Contains("gold") Then
                            VP = "G"
                        Else
                            VP = "S"
                        End If

                    End If
                    LabelControl39.Text = General_Class.InvoiceID("PURCHASE_6", "Purchase_Header", "", "", 0, "", VP)
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does nothing while the total old-gold weight is 0. Otherwise it finds the purchase whose
    ''' OVNoID is this order's ID. With none it creates a numbered header, and with one it updates
    ''' that header. It then replaces all of that purchase's body rows with the current grid rows.
    ''' Every error is swallowed, so a failed write leaves no message.
    ''' </summary>
    Sub Save_Oldgold()
        VNoID = ID
        If Val(LOldGold.Text) <> 0 Then
            Try
                LabelControl39.Text = SingleString("Select VNo from Purchase_Header Where OVNoID='" & VNoID & "'")
                If LabelControl39.Text = "" Then
                    Dim VP As String = ""
                    If Enable_Gold_Silver_Prefix_Sales_And_Pure = 1 Then
                        If OGrid.Rows(0).Cells(OType.Name).Value.ToString.ToLower.Contains("gold") Then
                            VP = "G"
                        Else
                            VP = "S"
                        End If

                    End If
                    LabelControl39.Text = General_Class.InvoiceID("PURCHASE_6", "Purchase_Header", "", "", 0, "", VP)

                    ' The number is PI- followed by the highest numeric part after "PI-" plus one.
                    ' PI-7 and PI-12 give PI-13, and with no PI- purchases the Max is null, so the
                    ' first is PI-1.
                    LabelControl39.Text = "" & "PI" & "-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PI-',''))) as ID from Purchase_Header Where VNo Like 'PI-%')T", False)
                    ' The purchase's net amount and invoice value both take the old-gold total in
                    ' LOldPurchase, and its date is the order's yyyy-MM-dd date.
                    Cmd_Execute(" INSERT INTO PURCHASE_Header(VNo,OVNoID, Account,Contra,Term,PureSilver,PureGold,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,Netamount,InvoiceValue,TowardsVNo,Taxable,Company,ESTIMATEVALUE,RefVNo,Salesman,Message,Remarks6,RefDate,Remarks5,Type)VALUES ('" & LabelControl39.Text & "' ," & VNoID & "," & Val(LAccount.Tag) & " ,6,'CASH','0','0','STANDARD','" & LDate.Tag & "' ,'" & Format(Now, "hh:mm tt") & "' ,'1','" & OGrid.RowCount - 1 & "','0','" & MAINFORM.Systemname.Caption & "','" & Val(MAINFORM.Username.Tag) & "',1,37,'0','0','" & Val(LOldPurchase.Text) & "','" & Val(LOldPurchase.Text) & "','','0','1','0','',Null,N'','0','" & LDate.Tag & "',N'0.00','" & "Oldpurchase_order" & "')")
                Else
                    ' The existing header is found by the number that was read into
                    ' LabelControl39, and its amounts are refreshed from LOldPurchase.
                    Cmd_Execute("UPDATE PURCHASE_Header SET Account='" & Val(LAccount.Tag) & "' ,Contra=6,Term='CASH',Pricelist='STANDARD',Date='" & LDate.Tag & "',BillTime='" & Format(Now, "hh:mm tt") & "',Quantity='1',TotalItems='" & OGrid.RowCount - 1 & "',Tax='0',Discount='0',NetAmount='" & Val(LOldPurchase.Text) & "',Invoicevalue='" & Val(LOldPurchase.Text) & "',Systemname='WORKSTATION1',Status=0,TowardsVNo='',Taxable='0',RoundedPaise='0',CashAccount=37,CashReceipt='0',ESTIMATEVALUE='0',Message=N'',RefVNO='',RefDate=NULL,Remarks5=N'0.00'  Where VNo='" & LabelControl39.Text & "'")
                End If

                ' This local ID hides the form's ID, holding the purchase header ID used as IDV in
                ' each body row. The order's ID is kept in VNoID.
                Dim ID As Integer = SingleInteger("Select Id from Purchase_header where vno='" & LabelControl39.Text & "'", False)
                ' Deleting first and then inserting every grid row makes the stored body match the
                ' grid exactly, including removed rows.
                Cmd_Execute("Delete from PURCHASE_Body Where VNo='" & LabelControl39.Text & "' ")
                For I As Integer = 0 To OGrid.Rows.Count - 1
                    Cmd_Execute("Insert Into PURCHASE_Body(IDV,VNo,SVNo,OVNoID,ProductType,Product,Quantity,Weight,WastagesRate,Purity,PurityLessWeight,NetWeight,Touch,PureWeight,PurchaseRate,Round,Tax,NetAmount,Company,Username)Values('" & ID & "','" & LabelControl39.Text & "','" & LVNo.Text & "'," & VNoID & ",'" & OGrid.Rows(I).Cells(OType.Name).Value & "','" & OGrid.Rows(I).Cells(OProduct.Name).Tag & "','" & Val(OGrid.Rows(I).Cells(OQty.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(OWeight.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(OWaste.Name).Value) & "' ,'" & Val(OGrid.Rows(I).Cells(OPurity.Name).Tag) & "','" & Val(OGrid.Rows(I).Cells(OLessweight.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(ONetWeight.Name).Value) & "' ,'" & Val(OGrid.Rows(I).Cells(OTouch.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(OPureWt.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(ORate.Name).Value) & "','" & Val(OGrid.Rows(I).Cells(ORound.Name).Value) & "',34,'" & Val(OGrid.Rows(I).Cells(OAmount.Name).Value) & "','" & Val(MAINFORM.CompanyName.Tag) & "' ,'" & Val(MAINFORM.Username.Tag) & "')")
                Next
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Fills OGrid from the body of the purchase linked to this order by OVNoID. The number found
    ''' is also shown in LabelControl39. An error stops filling, keeps the rows already added, and
    ''' is not reported.
    ''' </summary>
    Sub Load_OldGold()
        Try
            Dim dt As New DataTable
            LabelControl39.Text = SingleString("Select VNo from Purchase_Header Where OVNoID='" & ID & "'")
            dt = Get_Datatable("Select VNo,ProductType,IsNull(Quantity,0) as Qty,Product,IsNull(Touch,0) as Touch,PureWeight,(Select Value  from Master_Group Where ID=S.Purity) as OTouch,(Select Name from Master_Product Where ID=s.product) as Name,(Select TYpe from Master_Product Where ID=s.product) as type,Convert(decimal(15,3),Weight) as Weight,WastagesRate,IsNull(Purity,0) as PurityID,(Select Name  from Master_Group Where ID=S.Purity) as purity,Convert(decimal(15,3),IsNull(NetWeight,0)) as NetWeight,IsNull(PurityLessWeight,0) as PurityLessWeight,Convert(Decimal(15,2),PurchaseRate) as PurchaseRate,Round,Convert(Decimal(15,1),NetAmount) as Netamount,Company,Username from Purchase_Body s where vno='" & LabelControl39.Text & "'")
            For I As Integer = 0 To dt.Rows.Count - 1
                OGrid.Rows.Add()
                OGrid.Rows(I).Cells(OProduct.Name).Value = dt.Rows(I)("Name")
                OGrid.Rows(I).Cells(OProduct.Name).Tag = dt.Rows(I)("Product")
                OGrid.Rows(I).Cells(OType.Name).Value = dt.Rows(I)("type")
                OGrid.Rows(I).Cells(OQty.Name).Value = dt.Rows(I)("Qty")
                OGrid.Rows(I).Cells(OWeight.Name).Value = dt.Rows(I)("Weight")
                OGrid.Rows(I).Cells(ONetWeight.Name).Value = dt.Rows(I)("NETWeight")
                OGrid.Rows(I).Cells(OWaste.Name).Value = dt.Rows(I)("WastagesRate")
                OGrid.Rows(I).Cells(OLessweight.Name).Value = Val(dt.Rows(I)("PurityLessWeight"))
                OGrid.Rows(I).Cells(ONetWeight.Name).Value = dt.Rows(I)("NetWeight")
                OGrid.Rows(I).Cells(ORate.Name).Value = dt.Rows(I)("PurchaseRate")
                OGrid.Rows(I).Cells(ORound.Name).Value = dt.Rows(I)("Round")
                OGrid.Rows(I).Cells(OAmount.Name).Value = dt.Rows(I)("NetAmount")
                OGrid.Rows(I).Cells(OPurity.Name).Value = dt.Rows(I)("Purity")
                OGrid.Rows(I).Cells(OPurity.Name).Tag = dt.Rows(I)("PurityID")
                OGrid.Rows(I).Cells(OTouch.Name).Value = Val(dt.Rows(I)("Touch"))
                ' The Tag keeps the purity group's Value, the divisor for the touch ratio in
                ' Sub_total.
                OGrid.Rows(I).Cells(OTouch.Name).Tag = dt.Rows(I)("OTouch")
                ' A stored touch of 0 falls back to the group value, which makes the ratio 1.
                If Val(OGrid.Rows(I).Cells(OTouch.Name).Value) = 0 Then
                    OGrid.Rows(I).Cells(OTouch.Name).Value = OGrid.Rows(I).Cells(OTouch.Name).Tag
                End If
                OGrid.Rows(I).Cells(OPureWt.Name).Value = Val(dt.Rows(I)("PureWeight"))
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recomputes each old-gold row and the two totals. Net weight is weight less purity-less
    ''' weight, to 3 places. Pure weight is net weight times touch divided by its Tag. The amount is
    ''' pure weight times rate less round-off, rounded to a whole number. Example: weight 10 and
    ''' less 0.5 give net 9.5, and at ratio 1 and rate 5000 that is 47500.
    ''' </summary>
    Sub Sub_total()
        Try
            Dim Amt As Decimal = 0
            Dim Wt As Decimal = 0
            For I As Integer = 0 To OGrid.RowCount - 1
                OGrid.Rows(I).Cells(ONetWeight.Name).Value = Math.Round(Val(OGrid.Rows(I).Cells(OWeight.Name).Value) - Val(OGrid.Rows(I).Cells(OLessweight.Name).Value), 3)
                ' A touch Tag of 0 makes this Decimal division throw. The catch then skips both
                ' totals, though earlier rows are already recalculated.
                Dim ovtouch As Decimal = Val(OGrid.Rows(I).Cells(OTouch.Name).Value) / Val(OGrid.Rows(I).Cells(OTouch.Name).Tag)
                OGrid.Rows(I).Cells(OPureWt.Name).Value = Math.Round(Val(OGrid.Rows(I).Cells(ONetWeight.Name).Value) * Val(ovtouch), 3)
                ' Math.Round rounds half to even by default, so 47500.5 becomes 47500.
                ' O_DGV_CellEndEdit works this formula backwards to get the rate.
                OGrid.Rows(I).Cells(OAmount.Name).Value = Math.Round(Val(OGrid.Rows(I).Cells(OPureWt.Name).Value) * Val(OGrid.Rows(I).Cells(ORate.Name).Value) - Val(OGrid.Rows(I).Cells(ORound.Name).Value), 0)
                ' The weight total adds gross weight, not net or pure weight. LOldPurchase is the
                ' old-gold offset that Summation subtracts.
                Wt += Val(OGrid.Rows(I).Cells(OWeight.Name).Value)
                Amt += Val(OGrid.Rows(I).Cells(OAmount.Name).Value)
            Next
            LOldGold.Text = Math.Round(Wt, 3)
            LOldPurchase.Text = Math.Round(Amt, 2)
        Catch ex As Exception

        End Try
    End Sub

End Class
