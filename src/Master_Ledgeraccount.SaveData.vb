' Opens the ledger entry dialog for one voucher and saves its result as a Cash_Header row plus a
' Cash_Body row. The dialog is pre-filled from an existing Cash_body row, or given the next free
' voucher number. Savedata picks the counter account from the payment mode chosen in the dialog
' and splits the amount into debit or credit by the entry mode. It builds most SQL by
' concatenation, passing text values through SqlText. An edit rewrites both rows matched by
' voucher number after a confirmation, while a new entry inserts the header first and the body
' only if the header went in. The ledger list reloads after a successful save or a cancelled
' dialog.
Imports Newtonsoft.Json
Imports DevExpress.Printing.Core
Imports DevExpress.LookAndFeel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal. Convert.ToString
    ''' turns Nothing into an empty string, and the result has no surrounding quotes, so callers add
    ''' their own.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Mode names the entry kind, such as Receipt, Payment or Pure Rec, and is overwritten by the
    ''' stored Type when ID is non-zero. ID zero means a new entry, and only then does Prefix
    ''' matter, as the lead of the generated voucher number.
    ''' </summary>
    Sub Savedata(ByVal Mode As String, Optional ID As Integer = 0, Optional ByVal Prefix As String = "")
        Try
            ' An empty Prefix falls back to AV, or to AV followed by cprefix when Companywise is
            ' 1, so each prefix keeps its own number series in the query below.
            If Not Prefix = "" Then

            Else
                Prefix = "AV"
                If Companywise = 1 Then Prefix = "AV" & cprefix
            End If
            ' The dialog gets the ledger account from LAccount.Tag and the row ID, and a non-zero
            ' ID makes it an edit.
            Dim FORM As New frmLedgeraccount
            FORM.AccessibleDescription = "Ledger Entry"
            FORM.ID = ID
            FORM.Account = LAccount.Tag
            Dim TYPE As String = ""
            If Not FORM.ID = 0 Then
                Dim dt_grid As New DataTable
                ' Joins the body row to its batch, product, bank, purity group, tax account and
                ' style. IsNull defaults keep most fields non-null, and only the first row is
                ' used.
                dt_grid = General_Class.Get_Datatable("Select ID, VNo,Date,IsNull((Select Batchno from Master_batchlist where b.Batchno=ID),0) as Batchname, IsNull(Batchno,0) as Batchno,isNull(Stock,'ACCOUNT') as Stock,IsNull(Quantity,0) as Quantity,Type,ProductType,IsNull((Select Name from Master_Product where b.Product =ID),'') as Product,isnull((Select Name from Master_Account where b.contra =ID),'') as Bank,IsNull(B.Contra,0) as BankID,ChequeDate ,ChequeNo ,UPI,Weight ,Purity,(Select Name from Master_Group Where ID=b.Purity) as Purityname,(Select Value from Master_Group Where ID=b.Purity) as OTouch,Touch,NetWeight ,Rate,Amount,IsNull(Tax,0) as Tax,IsNull((Select Name from Master_Account where ID=b.Tax),'') as TaxName,(Select TaxRate from Master_Account where ID=b.Tax) as TaxRate,IsNull(Taxamount,0) as Taxamount,IsNull(MeltLoss,0) as MeltLoss,IsNull(Copper,0) as Copper,IsNull(b.Comment1,'') as Comment1,Isnull(Discount,0) as Discount, Isnull(TaxType,'') as TaxType,IsNull(Comment2,'') as Comment2,(Select iSnULL((Select Name from Master_Style Where M.Style=ID),'')+' '+Convert(nvarchar(20),ISNULL(purchasetOUCH,'0')) from Master_Batchlist M where ID=B.Batchno) as Style  from Cash_body b Where ID='" & ID & "'")
                If Not dt_grid.Rows.Count = 0 Then
                    ' The stored Type replaces the caller's Mode, so all later branching follows
                    ' what the row was saved as.
                    Mode = dt_grid.Rows(0).Item("Type")

                    FORM.LVNo.Text = dt_grid.Rows(0).Item("VNo")
                    FORM.TProduct.Text = dt_grid.Rows(0).Item("Product")
                    FORM.Product = dt_grid.Rows(0).Item("Product")
                    FORM.ttag.Tag = dt_grid.Rows(0).Item("Batchno")
                    FORM.ttag.Text = dt_grid.Rows(0).Item("Batchname")
                    FORM.LStock.Text = dt_grid.Rows(0).Item("Stock")
                    FORM.TPurity.Tag = Val(dt_grid.Rows(0).Item("Purity"))
                    ' If Purityname is NULL the assignment throws, so the touch is left unset
                    ' along with it.
                    Try
                        FORM.TPurity.Text = dt_grid.Rows(0).Item("Purityname")
                        FORM.GTouch.Tag = 100
                        FORM.GTouch.Text = Val(dt_grid.Rows(0).Item("Touch"))
                    Catch ex As Exception

                    End Try

                    ' The Tag keeps the ISO form used in SQL, and the Text shows the day-first
                    ' form. A row without a cheque date (a cash entry) leaves both empty.
                    If Not IsDBNull(dt_grid.Rows(0).Item("ChequeDate")) Then
                        FORM.TChequedate.Tag = Format(dt_grid.Rows(0).Item("ChequeDate"), "yyyy-MM-dd")
                        FORM.TChequedate.Text = Format(dt_grid.Rows(0).Item("ChequeDate"), "dd/MM/yyyy")
                    End If
                    FORM.TChequeno.Text = dt_grid.Rows(0).Item("ChequeNo")
                    FORM.TQty.Text = dt_grid.Rows(0).Item("Quantity")
                    FORM.TUPIService.Text = dt_grid.Rows(0).Item("UPI")
                    FORM.TBankName.Text = dt_grid.Rows(0).Item("Bank")
                    FORM.TTaxType.Text = dt_grid.Rows(0).Item("TaxType")
                    TYPE = dt_grid.Rows(0).Item("ProductType")
                    ' And binds tighter than Or, so the bank account is loaded for Pure Rec, for
                    ' Pure Pay, and for a Voucher only when its product type is Receipt.
                    If Mode = "Pure Rec" Or Mode = "Voucher" And TYPE = "Receipt" Or Mode = "Pure Pay" Then
                        FORM.TAccount.Tag = dt_grid.Rows(0).Item("Bankid")
                        FORM.TAccount.Text = dt_grid.Rows(0).Item("Bank")
                    End If

                    FORM.TGrossweight.Text = dt_grid.Rows(0).Item("Weight")
                    FORM.TNetweight.Text = dt_grid.Rows(0).Item("NetWeight")
                    FORM.LApproval.Text = dt_grid.Rows(0).Item("Comment2")
                    Try
                        FORM.LRemarks.Text = dt_grid.Rows(0).Item("Style")
                    Catch ex As Exception

                    End Try
                    ' Any failure in this block, including the option lookup, skips the rate as
                    ' well as the tax fields.
                    Try
                        Dim taxvisible As String = MAINFORM.GENERAL_OPTIONS_1("ACCOUNTS_ENTRY_TAX_VISIBILITY")

                        Try
                            If taxvisible Is Nothing Then
                                taxvisible = ""
                            End If
                        Catch ex As Exception

                        End Try

                        ' Tax, copper, melt loss and round-off load only in the two pure modes or
                        ' when the option text, stripped of spaces and upper-cased, contains the
                        ' product type. For example, an option of "Sales, Purchase" becomes
                        ' SALES,PURCHASE and matches a Purchase row. Because this is a substring
                        ' test, an empty product type matches any option.
                        If taxvisible.ToString.Replace(" ", "").ToUpper.Contains(TYPE.ToUpper) Or Mode = "Pure Rec" Or Mode = "Pure Pay" Then
                            FORM.TTax.Tag = dt_grid.Rows(0).Item("Tax")
                            FORM.TTax.Text = dt_grid.Rows(0).Item("TaxName")



                            FORM.TTaxamount.Text = dt_grid.Rows(0).Item("TaxAmount")
                            ' The tax rate is kept in the amount box's Tag, apart from the amount
                            ' shown in its text.
                            FORM.TTaxamount.Tag = dt_grid.Rows(0).Item("TaxRate")
                            FORM.TTaxamount.ToolTip = dt_grid.Rows(0).Item("TaxAmount")

                            FORM.TCopper.Text = dt_grid.Rows(0).Item("Copper")

                            FORM.TMeltloss.Text = dt_grid.Rows(0).Item("MeltLoss")

                            FORM.TRoundoff.Text = dt_grid.Rows(0).Item("Discount")
                        End If
                        FORM.TRate.Text = dt_grid.Rows(0).Item("Rate")
                    Catch ex As Exception

                    End Try
                    FORM.TRemarks.Text = dt_grid.Rows(0).Item("Comment1")
                    FORM.TAmount.Text = dt_grid.Rows(0).Item("Amount")

                    ' A row tied to a batch is treated as stock: product and tag are locked,
                    ' quantity is shown and editable, and the stock label is forced to STOCK over
                    ' the loaded value.
                    If Val(FORM.ttag.Tag) <> 0 Then
                        FORM.TProduct.Enabled = False
                        FORM.TQty.Enabled = True
                        FORM.ttag.Enabled = False
                        FORM.TRate.Focus()
                        FORM.LStock.Text = "STOCK"
                        FORM.TQty.Visible = True
                        FORM.LabelControl1.Visible = True
                    End If
                End If
            Else
                ' The next number is the largest numeric suffix under this prefix plus one. With
                ' AV-7 and AV-12 on file this gives AV-13. With none, Max is NULL, IsNull turns it
                ' into 0, and the first voucher is AV-1. Suffixes are cast to a decimal, so they
                ' must be numeric.
                FORM.LVNo.Text = Prefix & "-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'" & SqlText(Prefix) & "-',''))) as ID from Cash_Header Where VNo Like '" & SqlText(Prefix) & "-%')T", False)
            End If
            ' The tag scan panel is hidden for entries without a batch when the business is
            ' wholesale or the option turns it off.
            If Val(FORM.ttag.Tag) = 0 Then
                If BUSINESSTYPE = "WHOLESALE" Then
                    FORM.Panel3.Visible = False
                End If
                If Val(MAINFORM.GENERAL_OPTIONS_1("No_Need_Tag_Scan_In_Ledger_Account")) = 1 Then
                    FORM.Panel3.Visible = False
                End If
            End If
            ' Any mode other than plain Receipt or Payment goes to the dialog as its Term and
            ' locks PanelControl9.
            If Not (Mode = "Receipt" Or Mode = "Payment") Then
                FORM.Term = Mode
                FORM.PanelControl9.Enabled = False
            End If
            ' TYPE is set only from a loaded row. A row whose product type is Receipt or Payment
            ' takes that as its mode and unlocks the panel again, so this step must follow the
            ' check above.
            If TYPE = "Receipt" Or TYPE = "Payment" Then
                Mode = TYPE
                FORM.PanelControl9.Enabled = True
            End If
            FORM.Entrytype = Mode
            If FORM.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim RES As Boolean = False
                Dim type1 As String = ""
                Dim ACTYPE As Integer = 0
                Dim accountid As Integer = 0
                ' accountid ends up holding an account type and ACTYPE an account ID, as the
                ' lookups below show. Cash, and any mode whose text contains Gold or Silver, use
                ' the fixed pair 1 and 37.
                If FORM.TMode.Text = "Cash" Or FORM.TMode.Text.Contains("Gold") Or FORM.TMode.Text.Contains("Silver") Then
                    accountid = 1
                    ACTYPE = 37
                ElseIf FORM.TMode.Text = "Voucher" Then
                    If Mode = "Receipt" Then
                        accountid = General_Class.SingleInteger("Select accounttype from Master_Account Where ID='" & SqlText(FORM.TAccount.Tag) & "'", False)
                        ACTYPE = Val(FORM.TAccount.Tag)
                    End If
                    If ACTYPE = 0 Then
                        accountid = 306
                        ACTYPE = 17
                    End If
                ElseIf FORM.TMode.Text = "Bank" Or FORM.TMode.Text = "Cheque" Or FORM.TMode.Text = "Card" Or FORM.TMode.Text = "UPI" Then
                    ' Bank, cheque, card and UPI entries post against the bank picked in the
                    ' dialog, with its account type read from Master_Account.
                    accountid = General_Class.SingleInteger("Select accounttype from Master_Account Where ID='" & SqlText(FORM.TBankName.Tag) & "'", False)
                    ACTYPE = Val(FORM.TBankName.Tag)
                ElseIf FORM.TMode.Text = "Pure Pay" Or FORM.TMode.Text = "Pure Rec" Then
                    accountid = General_Class.SingleInteger("Select accounttype from Master_Account Where ID='" & SqlText(FORM.TAccount.Tag) & "'", False)
                    ACTYPE = Val(FORM.TAccount.Tag)
                    If ACTYPE = 0 Then
                        accountid = 306
                        ACTYPE = 17
                    End If
                Else
                    accountid = 306
                    ACTYPE = 17
                End If
                ' CHEQUEDATE, BATCHID and PRODUCT hold ready SQL fragments: either a quoted value
                ' or the bare word NULL, which is spliced unquoted into the statements.
                Dim CHEQUEDATE As String = "NULL"

                If FORM.TChequedate.Tag <> "" And FORM.TChequedate.Tag <> "NULL" Then CHEQUEDATE = "'" & SqlText(FORM.TChequedate.Tag) & "'"
                Dim BATCHID As String = "NULL"
                If Not Val(FORM.ttag.Tag) = 0 Then BATCHID = "'" & SqlText(FORM.ttag.Tag) & "'"
                Dim PRODUCT As String = "NULL"
                If Not Val(FORM.TProduct.Tag) = 0 Then PRODUCT = "'" & SqlText(FORM.TProduct.Tag) & "'"
                Dim creditamt As Decimal = 0
                Dim debitamt As Decimal = 0

                ' At most one amount is set. Receipt and the modes named by AmtToPurePay and
                ' PureRec fill the debit, while Payment and the modes named by AmtToPureRec and
                ' PurePay fill the credit. A mode matching none of these leaves both at zero.
                If Mode = Receipt.Text Or Mode = AmtToPurePay.Text Or Mode = PureRec.Text Then debitamt = Val(FORM.TAmount.Text)
                If Mode = Payment.Text Or Mode = AmtToPureRec.Text Or Mode = PurePay.Text Then creditamt = Val(FORM.TAmount.Text)

                ' Plain receipts and payments store their mode as the product type and never carry
                ' a product.
                If Mode = Receipt.Text Or Mode = Payment.Text Then
                    FORM.LType.Text = Mode
                    PRODUCT = "NULL"
                End If
                ' With no tax chosen, the entry points at the account whose tax rate is 0 instead
                ' of storing the bare value 0.
                If Val(FORM.TTax.Tag) = 0 Then
                    FORM.TTax.Tag = General_Class.SingleInteger("Select id from Master_account where taxrate=0", False)
                End If
                ' This is the account type of the ledger being posted to, which the body row and
                ' the inserted header store.
                Dim lacttype As Integer = General_Class.SingleInteger("Select accounttype from Master_Account Where ID='" & Val(LAccount.Tag) & "'", False)

                If Not FORM.ID = 0 Then
                    If MsgBox("Want You Update Details?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' The header stores the counter account as Account and the ledger as
                        ' Contra. The body swaps both of these and also swaps debit and credit, so
                        ' the two rows mirror each other. Both rows are matched by voucher number,
                        ' not by the ID that opened the dialog.
                        RES = General_Class.Cmd_Execute("UPDATE Cash_Header  SET Type='" & SqlText(FORM.TMode.Text) & "',Debit='" & Val(debitamt) & "',Credit='" & Val(creditamt) & "',ChequeDate=" & CHEQUEDATE & ",ChequeNo='" & SqlText(FORM.TChequeno.Text) & "',CardType='" & SqlText(FORM.TCardType.Text) & "',UPI='" & SqlText(FORM.TUPIService.Text) & "',AccountType='" & accountid & "',Account='" & Val(ACTYPE) & "',Contra='" & Val(LAccount.Tag) & "', Username='" & Val(MAINFORM.Username.Tag) & "',Company='" & Val(MAINFORM.CompanyName.Tag) & "',Remarks='" & SqlText(FORM.TRemarks.Text) & "' WHERE VNO='" & SqlText(FORM.LVNo.Text) & "'")
                        If RES = True Then
                            ' Runs only after the header update succeeds.
                            RES = General_Class.Cmd_Execute("Update Cash_Body SET Contra='" & Val(ACTYPE) & "',Stock='" & SqlText(FORM.LStock.Text) & "',Quantity='" & Val(FORM.TQty.Text) & "',Type='" & SqlText(FORM.TMode.Text) & "',Product=" & PRODUCT & ",Batchno=" & BATCHID & ",ProductType='" & SqlText(FORM.LType.Text) & "',Account='" & Val(LAccount.Tag) & "',AccountType='" & Val(lacttype) & "',Debit='" & Val(creditamt) & "',Credit='" & Val(debitamt) & "',ChequeDate=" & CHEQUEDATE & ",ChequeNo='" & SqlText(FORM.TChequeno.Text) & "',CardType='" & SqlText(FORM.TCardType.Text) & "',UPI='" & SqlText(FORM.TUPIService.Text) & "',Weight='" & Val(FORM.TGrossweight.Text) & "',Touch='" & Val(FORM.GTouch.Text) & "',Purity='" & Val(FORM.TPurity.Tag) & "',NetWeight='" & Val(FORM.TNetweight.Text) & "',Rate='" & Val(FORM.TRate.Text) & "',Amount='" & Val(FORM.TAmount.Text) & "',Tax='" & Val(FORM.TTax.Tag) & "',TaxAmount='" & Val(FORM.TTaxamount.Text) & "',MeltLoss='" & Val(FORM.TMeltloss.Text) & "',Copper='" & Val(FORM.TCopper.Text) & "',Comment1='" & SqlText(FORM.TRemarks.Text) & "',Username='" & Val(MAINFORM.Username.Tag) & "',Company='" & Val(MAINFORM.CompanyName.Tag) & "',Discount='" & Val(FORM.TRoundoff.Text) & "',TaxType='" & SqlText(FORM.TTaxType.Text) & "',Comment2='" & SqlText(FORM.LApproval.Text) & "' Where VNo='" & SqlText(FORM.LVNo.Text) & "'")
                        End If

                        type1 = "update"
                    Else
                        ' Declining the prompt leaves without saving or reloading the list.
                        Exit Sub
                    End If
                Else
                    ' LDate.Tag supplies the voucher date. The header takes its debit and credit
                    ' as computed, while the body below takes them swapped.
                    RES = General_Class.Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Account,Contra,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Remarks,Username,Company)VALUES ('" & SqlText(LDate.Tag) & "','" & SqlText(FORM.TMode.Text) & "','" & SqlText(FORM.LVNo.Text) & "','" & Val(ACTYPE) & "','" & Val(LAccount.Tag) & "','" & lacttype & "','" & Val(debitamt) & "','" & Val(creditamt) & "'," & CHEQUEDATE & ",'" & SqlText(FORM.TChequeno.Text) & "','" & SqlText(FORM.TCardType.Text) & "','" & SqlText(FORM.TUPIService.Text) & "','" & SqlText(FORM.TRemarks.Text) & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "')")
                    If RES = True Then
                        ' The body's date is the voucher date with the current time of day
                        ' appended.
                        RES = General_Class.Cmd_Execute("INSERT INTO Cash_Body (Date,VNo,Contra,Type,Account,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Product,Batchno,ProductType,Weight,Purity,Touch,NetWeight,Rate,Amount,Comment1,Username,Company,Stock,Quantity,Tax,Taxamount,MeltLoss,Copper,Discount,TaxType,Comment2) VALUES ('" & SqlText(LDate.Tag) & " " & Format(Now, "hh:mm ttt") & "','" & SqlText(FORM.LVNo.Text) & "','" & Val(ACTYPE) & "','" & SqlText(FORM.TMode.Text) & "','" & Val(LAccount.Tag) & "','" & Val(lacttype) & "','" & Val(creditamt) & "','" & Val(debitamt) & "'," & CHEQUEDATE & ",'" & SqlText(FORM.TChequeno.Text) & "','" & SqlText(FORM.TCardType.Text) & "','" & SqlText(FORM.TUPIService.Text) & "'," & PRODUCT & "," & BATCHID & ",'" & SqlText(FORM.LType.Text) & "','" & Val(FORM.TGrossweight.Text) & "','" & Val(FORM.TPurity.Tag) & "','" & Val(FORM.GTouch.Text) & "','" & Val(FORM.TNetweight.Text) & "','" & Val(FORM.TRate.Text) & "','" & Val(FORM.TAmount.Text) & "','" & SqlText(FORM.TRemarks.Text) & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & SqlText(FORM.LStock.Text) & "','" & Val(FORM.TQty.Text) & "','" & Val(FORM.TTax.Tag) & "','" & Val(FORM.TTaxamount.Text) & "','" & Val(FORM.TMeltloss.Text) & "','" & Val(FORM.TCopper.Text) & "','" & Val(FORM.TRoundoff.Text) & "','" & SqlText(FORM.TTaxType.Text) & "','" & SqlText(FORM.LApproval.Text) & "')")
                        ' A body that fails to go in takes its header out again, so no voucher stands without its line.
                        If RES = False Then General_Class.Cmd_Execute_Params("DELETE FROM Cash_Header WHERE ID=(SELECT MAX(ID) FROM Cash_Header WHERE VNo=@VNo)", General_Class.Text_Param("@VNo", FORM.LVNo.Text))
                        type1 = "insert"
                    End If
                End If
                ' A successful save refreshes the ledger. A false result from the header or body
                ' statement shows the not-saved message instead.
                If RES = True Then
                    If RES = True Then LoadData()

                Else
                    Cus_Msg_Box("Could not Save", "Ledger Entry Not Saved", False, "", "OK")
                End If
            Else
                ' A cancelled dialog still reloads the list.
                LoadData()
            End If

        Catch ex As Exception
            ' Exceptions from the queries, from the casts of loaded columns or from the dialog all
            ' end here, with their message shown.
            Cus_Msg_Box("Error", ex.Message, False, "", "OK")
        End Try
    End Sub
End Class
