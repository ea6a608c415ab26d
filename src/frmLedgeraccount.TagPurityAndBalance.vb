' Backs a ledger, payment and receipt entry dialog: it picks the account, works out running
' balances, loads stock tags into a metal line, fills purity and touch, deletes a voucher and
' moves focus on Enter. Control Text holds what the user sees, while Tag holds the database ID or
' a raw value that later steps read back. LoadCal stores unsigned baseline balances in the balance
' labels' Tags, and LoadCal2 adds the current amount to them each time it runs. Tag_Load and
' ttag_KeyDown fill the same line controls and then run Fixed_Purity, which fills purity only
' while TPurity.Tag is 0. The Stopload flag is set around the tax lookup and read by the product
' handler before it clears purity.
Partial Public Class frmLedgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The two blocks are independent. When both conditions hold, two search dialogs open in turn,
    ''' and the later pick overwrites TAccount.
    ''' </summary>
    Private Sub TAccount_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.DoubleClick
        If ID <> 0 And Me.Entrytype = "AccountsEntry" Then
            Try
                Using search = New frmSEARCHDIALOG
                    search.Tag = "ACCOUNT"
                    search.Text = "ACCOUNT"
                    ' The search receives an extra SQL condition, starting with AND, that limits
                    ' the list to these account types.
                    search.AccessibleDescription = " AND accounttype IN (1,6,5,9,10,12,19)"
                    If search.ShowDialog() = DialogResult.OK Then
                        ' Val gives 0 for a missing or non-numeric Tag, so a pick without an ID
                        ' counts as invalid and leaves TAccount unchanged.
                        If Val(search.SEARCHTXT.Tag) = 0 Then
                            Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            Me.TAccount.Text = search.SEARCHTXT.Text
                            Me.TAccount.Tag = Val(search.SEARCHTXT.Tag)
                            ' EditEntry is set only when the account really changes, not when the
                            ' dialog is cancelled.
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
                Cus_Msg_Box(ex.Message, "ACCOUNT", False, "", "OK")
            End Try
        End If
        ' For pure metal and voucher modes on a Ledger Entry form, only account types 9 and 10 are
        ' offered, and any error here is ignored without a message.
        If (TMode.Text = "Pure Rec" Or TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay" Or TMode.Text = "Voucher") And Me.AccessibleDescription = "Ledger Entry" Then
            Try
                Using search = New frmSEARCHDIALOG
                    search.Tag = "ACCOUNT"
                    search.Text = "ACCOUNT"
                    ' This filter is narrower than the one above, so it can replace an account
                    ' picked from the wider list.
                    search.AccessibleDescription = " AND accounttype IN (9,10)"
                    If search.ShowDialog() = DialogResult.OK Then
                        If Val(search.SEARCHTXT.Tag) = 0 Then
                            Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            Me.TAccount.Text = search.SEARCHTXT.Text
                            Me.TAccount.Tag = Val(search.SEARCHTXT.Tag)
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub TTax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTax.SelectedIndexChanged
        ' Stopload is true only while the tax account's ID is looked up.
        Me.Stopload = True
        Me.TTax.Tag = SingleInteger("Select Id from Master_Account Where Name='" & Replace(TTax.Text, "'", "''") & "'", False)
        Me.Stopload = False
        ' The tax rate is read from the same Master_Account row by name and kept in
        ' TTaxamount.Tag, so Cal works from the rate and not from a displayed value.
        Me.TTaxamount.Tag = SingleDecimal("Select TaxRate from Master_Account Where Name='" & Replace(TTax.Text, "'", "''") & "'")
        Cal()
    End Sub

    Private Sub TBankName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBankName.SelectedIndexChanged
        LoadCal()
    End Sub
    ''' <summary>
    ''' Fetches the raw balances once and keeps them in the labels' Tags, so LoadCal2 can add the
    ''' amount again on each edit without counting it twice. Errors are swallowed, and the labels
    ''' then keep their previous values.
    ''' </summary>
    Sub LoadCal()
        Try
            ' Only a new Payment or Receipt shows balances; any other case hides the panel.
            If ID = 0 And (Me.Text = "Payment" Or Me.Text = "Receipt") Then
                ' Cash uses ledger account 37 (debit minus credit); every other mode uses the
                ' chosen bank's receipts minus payments from SubsidaryBook.
                If TMode.Text = "Cash" Then
                    Me.LContaBalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=37")
                Else
                    Me.LContaBalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook where Account=(select id from Master_account where name='" & Replace(TBankName.Text, "'", "''") & "')")
                End If
                ' Account types 1 and 5 take their balance from SubsidaryBook. All other types use
                ' S_B_AccountLedger, where the sign is debit minus credit.
                Dim type As Integer = SingleInteger("Select Accounttype from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "'", False)
                If type = 1 Or type = 5 Then
                    Me.LAccountbalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook Where Account=(select id from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "')")
                Else
                    Me.LAccountbalance.Tag = SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=(select id from Master_account where name='" & Replace(Me.TAccount.Text, "'", "''") & "')")
                End If
                ' These plain figures are overwritten straight away by LoadCal2 in Dr/Cr form.
                Me.LAccountbalance.Text = Val(Me.LAccountbalance.Tag)
                Me.LContaBalance.Text = Val(Me.LContaBalance.Tag)
                LoadCal2()
            Else
                Me.PanelControl3.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns the stored baselines plus the signed amount into Dr/Cr labels. A payment adds the
    ''' amount to the account and takes it from the contra. Any other form text does the reverse.
    ''' </summary>
    Sub LoadCal2()
        ' Example for a Payment: account Tag 500, contra Tag 2000 and amount 300 give U1 = 800,
        ' shown as "800.Dr", and L1 = 1700, shown as "1700.Dr".
        Dim Debit As Integer = 1
        Dim Credit As Integer = 1
        If Me.Text = "Payment" Then
            Credit = -1
        Else
            Debit = -1
        End If
        ' Existing entries (ID not 0) keep their labels untouched.
        If ID = 0 Then
            Dim U1, L1 As Decimal
            U1 = Math.Round(Val(Val(Me.LAccountbalance.Tag) + Val(TAmount.Text) * Debit), 2)
            L1 = Math.Round(Val(Me.LContaBalance.Tag) + Val(TAmount.Text) * Credit, 2)
            ' The test is strictly greater than zero, so a balance of exactly 0 shows as "0.Cr".
            If U1 > 0 Then
                Me.LAccountbalance.Text = Math.Abs(U1) & ".Dr"
            Else
                Me.LAccountbalance.Text = Math.Abs(U1) & ".Cr"
            End If
            If L1 > 0 Then
                Me.LContaBalance.Text = Math.Abs(L1) & ".Dr"
            Else
                Me.LContaBalance.Text = Math.Abs(L1) & ".Cr"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each amount edit recomputes from the unchanged Tag baselines, so repeated edits do not add
    ''' up.
    ''' </summary>
    Private Sub TAmount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAmount.EditValueChanged
        LoadCal2()
    End Sub

    ''' <summary>
    ''' Lets a Pure Pay entry pull a tag held on approval by this account and load it with the
    ''' approved weight.
    ''' </summary>
    Private Sub ApprovalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApprovalToolStripMenuItem.Click
        Try
            If TMode.Text = "Pure Pay" Then
                Dim DATA1 As String = ""
                Using search = New frmSEARCHDIALOG
                    search.Table_Name = "SALESORDER_HEADER "
                    search.Tag = "BATCHINFO APPROVAL"
                    ' The current account is passed to the search so that it lists only this
                    ' account's approvals.
                    search.AccessibleDescription = Me.Account
                    If search.ShowDialog() = DialogResult.OK Then
                        Try
                            ' The picked Tag is split on "." and only its first part is used, as
                            ' the batch ID.
                            Dim data() As String = search.SEARCHTXT.Tag.ToString.Split(".")
                            ' A batch ID of 0 loads nothing.
                            If Val(data(0)) = 0 Then

                            Else
                                Tag_Load(Val(data(0)), "APPROVAL")
                            End If
                        Catch ex As Exception
                            Cus_Msg_Box(ex.Message, "APPROVAL", False, "", "OK")
                        End Try
                        ' AccessibleName is cleared after any OK pick, whether or not a tag was
                        ' loaded.
                        Me.AccessibleName = ""
                    End If
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills purity and touch from the configured fixed sales purity, but only when the option is 1
    ''' and no purity ID is set yet. Errors are swallowed.
    ''' </summary>
    Sub Fixed_Purity()
        Try
            If FIXED_PURITY_SALES = 1 Then
                If Val(TPurity.Tag) = 0 Then
                    Dim FIXED_PURITY_VALUE As Decimal = 0
                    FIXED_PURITY_VALUE = MAINFORM.GENERAL_OPTIONS_3("FIXED_PURITY_SALES")
                    Dim P_Name As String = General_Class.SingleString("Select Type from Master_PRODUCT Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
                    ' A product with no Type falls back to its own name, so GOLD and SILVER match
                    ' Master_group rows typed by that name.
                    If P_Name = "" Then P_Name = TProduct.Text
                    ' The purity row is the one whose Value equals the configured option and whose
                    ' Type matches the product type.
                    TPurity.Tag = General_Class.SingleInteger("Select ID from Master_group Where Value='" & FIXED_PURITY_VALUE & "' and Type='" & P_Name & "' ", False)
                    TPurity.Text = General_Class.SingleString("Select Name from Master_group Where ID='" & TPurity.Tag & "'")
                    GTouch.Tag = 100
                    ' Touch is filled from the purity's value only while it is still 0, so a touch
                    ' already entered is kept.
                    If Val(GTouch.Text) = 0 Then GTouch.Text = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & TPurity.Tag & "'")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the tag (Master_BatchList row BatchID) into the entry as a stock line: product, purity, touch
    ''' and weight. For "APPROVAL" the weight is what this account still holds of the tag on approval
    ''' (ApprovalPending), and the entry is marked APPROVAL (saved in Comment2); otherwise it is the tag's
    ''' stock weight.
    ''' </summary>
    Sub Tag_Load(ByVal BatchID As Integer, ByVal LoadType As String)
        ' By default the weight is the tag's net stock: received weight minus issued weight for
        ' this batch, with missing sums counted as 0.
        Dim WeightQuery As String = "(select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where BatchNo =M.ID)"
        ' For approvals the weight is what is pending on approval for this tag with the current
        ' account instead.
        If LoadType = "APPROVAL" Then WeightQuery = "(Select IsNull(Sum(Weight),0) from ApprovalPending Where BatchNo=M.ID And Account='" & Val(Account) & "')"
        Dim dt As DataTable = General_Class.Get_Datatable(" select ID,BatchNO,Product,Purity ,(Select Name from Master_Group Where ID=M.Purity ) as Purityname,(Select Value  from Master_Group Where ID=M.Purity ) as OTouch,Touch,(Select Name from Master_Product where ID=M.Product) as Name," & WeightQuery & " as Weight,1 as Quantity from Master_BatchList M Where ID='" & BatchID & "'")
        ' An unknown batch ID leaves every field as it was.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
        ttag.Tag = dt.Rows(0)("ID")
        ttag.Text = dt.Rows(0)("BatchNO") & ""
        TProduct.Text = dt.Rows(0)("Name") & ""
        TProduct.Tag = dt.Rows(0)("Product")
        TPurity.Text = dt.Rows(0)("Purityname") & ""
        TPurity.Tag = Val(dt.Rows(0)("Purity") & "")
        GTouch.Text = Val(dt.Rows(0)("Touch") & "")
        ' GTouch.Tag is set to 100 here, as in every other path that sets purity.
        GTouch.Tag = 100
        TGrossweight.Text = Math.Round(Val(dt.Rows(0)("Weight") & ""), 3)
        LWeight.Text = TGrossweight.Text
        ' Quantity is always 1 on this path, unlike the Enter-key path, which reads the stock
        ' quantity.
        TQty.Text = dt.Rows(0)("Quantity")
        LPcs.Text = TQty.Text
        ' Product and tag are locked so that the line stays bound to the loaded tag, while
        ' quantity stays editable.
        TProduct.Enabled = False
        TQty.Enabled = True
        ttag.Enabled = False
        LStock.Text = "STOCK"
        TQty.Visible = True
        LabelControl1.Visible = True
        If LoadType = "APPROVAL" Then LApproval.Text = LoadType
        ' In fixed-purity mode the tag's own purity and touch are discarded so Fixed_Purity can
        ' refill them. Unlike ttag_KeyDown, this path does not rebuild the purity list.
        If FIXED_PURITY_SALES = 1 Then
            TPurity.Tag = 0
            GTouch.Text = 0
        End If
        Fixed_Purity()
        TRate.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the whole voucher this line belongs to, after an ADMIN or MANAGER password, and closes
    ''' the dialog with No so the caller knows the voucher is gone.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using FRM As New PASSWORDFORM
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The typed password must match at least one ADMIN or MANAGER user. With no match
                ' the method exits without a message.
                If 0 = General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(FRM.TextBox1.Text, "'", "''") & "'", False) Then
                    Exit Sub
                End If
                If MsgBox("Confirm To Delete This " & LVNo.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Body lines are deleted first and then the header, both matched by voucher
                    ' number.
                    General_Class.Cmd_Execute("Delete from Cash_Body Where Vno='" & Replace(LVNo.Text, "'", "''") & "'")
                    General_Class.Cmd_Execute("Delete from Cash_Header Where Vno='" & Replace(LVNo.Text, "'", "''") & "'")
                    ' Setting DialogResult closes the modal form. Cancelling the password or the
                    ' confirmation leaves the form open with nothing deleted.
                    DialogResult = Windows.Forms.DialogResult.No
                End If
            End If
        End Using
    End Sub

    Public Sub LoadPurity()
        TPurity.Text = General_Class.SingleString("Select name from master_Group where id='" & Val(TPurity.Tag) & "'")
        ' The list is cleared first, so repeated calls do not stack duplicate entries.
        TPurity.Properties.Items.Clear()
        Dim PuritySTR As String
        Dim PURITY As New DataTable
        ' Purities of the product's type; GOLD and SILVER have no product row and use their own name.
        PuritySTR = "Select Name From Master_Group Where   (select Max(Type) from Master_product where id='" & Val(TProduct.Tag) & "') Like '%'+Type+'%' aND Category ='Purity'  Order by Value Desc"
        If TProduct.Text = "GOLD" Or TProduct.Text = "SILVER" Then
            PuritySTR = "Select Name From Master_Group Where Category ='Purity' and type='" & TProduct.Text & "'  Order by Value Desc"
        End If
        PURITY = General_Class.Get_Datatable(PuritySTR)
        For Fi = 0 To PURITY.Rows.Count - 1
            TPurity.Properties.Items.Add(PURITY.Rows(Fi)(0))
        Next
        ' When the stored ID gives no name, the first item is selected, which is the highest Value
        ' because of the descending order. Its ID then becomes the Tag.
        If TPurity.Text = "" And TPurity.Properties.Items.Count <> 0 Then
            TPurity.SelectedIndex = 0
            TPurity.Tag = General_Class.SingleString("Select ID from Master_group Where Name='" & Replace(TPurity.Text, "'", "''") & "'")
            GTouch.Tag = 100
            ' Touch is filled from the purity only if it is still 0.
            If Val(GTouch.Text) = 0 Then GTouch.Text = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & Val(TPurity.Tag) & "'  ")
        End If
    End Sub

    ''' <summary>
    ''' Enter on the tag box loads that tag (Pure Rec: the tag's own weight; Pure Pay: what is still in
    ''' stock). An empty tag moves on to the product.
    ''' </summary>
    Private Sub ttag_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ttag.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If ttag.Text.Trim = "" Then
            TProduct.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        Dim STR As String = ""
        ' Net stock weight and pieces are received minus issued for the batch, with missing sums
        ' taken as 0.
        Dim StockWeight As String = "(select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where BatchNo =M.ID)"
        Dim StockQty As String = "(select (IsNull(SUM(RQty),0)-IsNull(SUM(IQty ),0)) from Torlarel_Stock Where BatchNo =M.ID)"
        If TMode.Text = "Pure Rec" Then
            ' Pure Rec takes the tag's own BWeight and a quantity of 1 and does not check stock.
            STR = " select ID,BatchNO,Product,Purity ,(Select Name from Master_Group Where ID=M.Purity ) as Purityname,(Select Value  from Master_Group Where ID=M.Purity ) as OTouch,Touch,(Select Name from Master_Product where ID=M.Product) as Name,BWeight as Weight,1  as Quantity  from Master_BatchList M Where batchno='" & Replace(ttag.Text, "'", "''") & "' "
        ElseIf TMode.Text = "Pure Pay" Then
            ' Pure Pay matches only tags with some stock left in pieces or weight. A fully issued
            ' tag therefore shows "Invalid Tag".
            STR = " select ID,BatchNO,Product,Purity ,(Select Name from Master_Group Where ID=M.Purity ) as Purityname,(Select Value  from Master_Group Where ID=M.Purity ) as OTouch,Touch,(Select Name from Master_Product where ID=M.Product) as Name," & StockWeight & " as  Weight," & StockQty & "  as Quantity  from Master_BatchList M Where batchno='" & Replace(ttag.Text, "'", "''") & "' and (" & StockQty & "<>0 or " & StockWeight & "<>0)"
        Else
            ' In any other mode a non-empty tag is ignored.
            Exit Sub
        End If
        dt = General_Class.Get_Datatable(STR)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Status.Text = "Invalid Tag"
            Exit Sub
        End If
        Status.Text = ""
        ttag.Tag = dt.Rows(0)("ID")
        ttag.Text = dt.Rows(0)("BatchNO") & ""
        TProduct.Text = dt.Rows(0)("Name") & ""
        TProduct.Tag = dt.Rows(0)("Product")
        TPurity.Text = dt.Rows(0)("Purityname") & ""
        TPurity.Tag = Val(dt.Rows(0)("Purity") & "")
        GTouch.Text = Val(dt.Rows(0)("Touch") & "")
        GTouch.Tag = 100
        TGrossweight.Text = Math.Round(Val(dt.Rows(0)("weight") & ""), 3)
        LWeight.Text = TGrossweight.Text
        ' Stock quantity is rounded to whole pieces.
        TQty.Text = Math.Round(Val(dt.Rows(0)("Quantity") & ""), 0)
        LPcs.Text = TQty.Text
        TProduct.Enabled = False
        TQty.Enabled = True
        ttag.Enabled = False
        LStock.Text = "STOCK"
        TQty.Visible = True
        LabelControl1.Visible = True
        If FIXED_PURITY_SALES = 1 Then
            TPurity.Tag = 0
            GTouch.Text = 0
        End If
        Fixed_Purity()
        ' LoadPurity runs after Fixed_Purity so that the list and the shown name follow whatever
        ' ID is now in TPurity.Tag.
        LoadPurity()
        TRate.Focus()
    End Sub

    ''' <summary>
    ''' Unlike LoadPurity, a manual purity pick always overwrites touch with that purity's value and
    ''' then recalculates.
    ''' </summary>
    Private Sub TPurity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPurity.SelectedIndexChanged
        TPurity.Tag = General_Class.SingleInteger("Select ID from master_Group where Name='" & Replace(TPurity.Text, "'", "''") & "'", False)
        GTouch.Tag = 100
        GTouch.Text = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & Val(TPurity.Tag) & "'")
        Cal()
    End Sub

    Private Sub TProduct_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TProduct.SelectedIndexChanged
        ' A purity kept from the saved entry survives the load; a new pick clears it.
        If Stopload = False Then TPurity.Tag = 0
        ' An empty product Type marks account metal. A non-empty Type shows tagged stock.
        LType.Text = General_Class.SingleString("Select Type from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
        TProduct.Tag = General_Class.SingleString("Select ID from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
        If LType.Text = "" Then
            ' GOLD and SILVER are account metal: the balance shown is untagged stock.
            If TProduct.Text = "GOLD" Then
                LType.Text = "GOLD"
            ElseIf TProduct.Text = "SILVER" Then
                LType.Text = "SILVER"
            End If
            TQty.Visible = False
            LabelControl1.Visible = False
            LStock.Text = "ACCOUNT"
            ' Untagged net weight for this product ID, plus any product whose Type equals LType.
            ' For a product with no type other than GOLD or SILVER, NullIf turns '' into NULL,
            ' which matches nothing, so only the product's own ID counts.
            LWeight.Text = CDec(General_Class.Single_String_Params("select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where (Product ='" & Val(TProduct.Tag) & "' Or Product In (Select ID from Master_Product Where Type=NullIf(@Type,''))) and TagType='Un Tag'", General_Class.Text_Param("@Type", LType.Text)))
            LPcs.Text = CDec(General_Class.Single_String_Params("select (IsNull(SUM(RQty),0)-IsNull(SUM(IQty),0)) from Torlarel_Stock Where (Product ='" & Val(TProduct.Tag) & "' Or Product In (Select ID from Master_Product Where Type=NullIf(@Type,''))) and TagType='Un Tag'", General_Class.Text_Param("@Type", LType.Text)))
        Else
            LStock.Text = "STOCK"
            TQty.Visible = True
            LabelControl1.Visible = True
        End If
        ' Fixed_Purity runs before LoadPurity so that the fixed purity's name is what LoadPurity
        ' displays.
        Fixed_Purity()
        LoadPurity()
        GTouch.Tag = 100
    End Sub

    ''' <summary>
    ''' Enter moves to the next field the current mode shows, top to bottom as the panels stand:
    ''' mode, tag, product, bank details, gross weight, touch, purity, melt loss, copper, net weight,
    ''' rate, amount, remarks and then OK.
    ''' </summary>
    Private Sub TMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TMode.KeyDown, TBankName.KeyDown, TChequedate.KeyDown, TChequeno.KeyDown, TCardType.KeyDown, TUPIService.KeyDown, TProduct.KeyDown, TGrossweight.KeyDown, GTouch.KeyDown, TPurity.KeyDown, TMeltloss.KeyDown, TCopper.KeyDown, TNetweight.KeyDown, TRate.KeyDown, TAmount.KeyDown, TRemarks.KeyDown
        Try
            If e.KeyCode <> Keys.Enter Then Exit Sub
            ' The sender's Name decides the next stop, because one handler serves every field
            ' listed.
            Dim Nextcontrol As String = sender.Name
            If TMode.Name = Nextcontrol Then
                ' Bank-based modes take the bank name before any other field.
                If TMode.Text = "UPI" Or TMode.Text = "Cheque" Or TMode.Text = "Card" Or TMode.Text = "Bank" Or TMode.Text = "Multipay" Then
                    TBankName.Focus()
                ElseIf Panel3.Visible Then
                    ttag.Focus()
                ElseIf PanelControl2.Visible Then
                    TProduct.Focus()
                Else
                    TAmount.Focus()
                End If
            ElseIf TBankName.Name = Nextcontrol Then
                ' Each bank mode then goes to its own detail field. Bank and Multipay have none
                ' and go to the amount.
                If TMode.Text = "Cheque" Then
                    TChequedate.Focus()
                ElseIf TMode.Text = "Card" Then
                    TCardType.Focus()
                ElseIf TMode.Text = "UPI" Then
                    TUPIService.Focus()
                Else
                    TAmount.Focus()
                End If
            ElseIf TChequedate.Name = Nextcontrol Then
                TChequeno.Focus()
            ElseIf TChequeno.Name = Nextcontrol Or TCardType.Name = Nextcontrol Or TUPIService.Name = Nextcontrol Then
                TAmount.Focus()
            ElseIf TProduct.Name = Nextcontrol Then
                ' Hidden weight or rate panels are skipped so focus never lands on an invisible
                ' field.
                If PGrossweight.Visible Then
                    TGrossweight.Focus()
                ElseIf PRate.Visible Then
                    TRate.Focus()
                Else
                    TAmount.Focus()
                End If
            ElseIf TGrossweight.Name = Nextcontrol Then
                GTouch.Focus()
            ElseIf GTouch.Name = Nextcontrol Then
                TPurity.Focus()
            ElseIf TPurity.Name = Nextcontrol Then
                ' Melt loss and copper are visited only while the ProductIssue panel is shown.
                If ProductIssue.Visible Then
                    TMeltloss.Focus()
                Else
                    TNetweight.Focus()
                End If
            ElseIf TMeltloss.Name = Nextcontrol Then
                TCopper.Focus()
            ElseIf TCopper.Name = Nextcontrol Then
                TNetweight.Focus()
            ElseIf TNetweight.Name = Nextcontrol Then
                TRate.Focus()
            ElseIf TRate.Name = Nextcontrol Then
                TAmount.Focus()
            ElseIf TAmount.Name = Nextcontrol Then
                TRemarks.Focus()
            ElseIf TRemarks.Name = Nextcontrol Then
                Ok_btn.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
