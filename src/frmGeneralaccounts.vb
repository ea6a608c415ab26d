' Collects one accounts entry: the payment mode chosen in TMode decides which panels ModeofPay
' shows, and Cal recomputes weights and amounts whenever a linked box changes. On load, the lookup
' lists are filled from the database and the values passed in by the caller (Term, BankName,
' CardType, UPIService, Product, ID) are pushed into the controls. While these values are being
' set in code, the Stopload flag is raised, so Cal and the product handler do not react to them.
' Pressing Enter moves focus along a chain of fields that depends on the mode. OK resolves the
' bank and product names to IDs kept in the controls' Tag, then closes with DialogResult.OK.
Partial Public Class frmGeneralaccounts
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Hides every optional panel first and then reveals only the ones the current mode needs, so
    ''' switching modes never leaves panels from the previous mode showing; PAmount stays visible in
    ''' every mode.
    ''' </summary>
    Sub ModeofPay()
        PBank.Visible = False
        PChequedate.Visible = False
        PChequeno.Visible = False
        PTax.Visible = False
        PUPIService.Visible = False
        PNetweight.Visible = False
        ProductIssue.Visible = False
        PCardType.Visible = False
        PGrossweight.Visible = False
        PTouch.Visible = False
        PNetweight.Visible = False
        PRate.Visible = False
        PAmount.Visible = True
        Panel3.Visible = False
        pstockbalance.Visible = False
        PanelControl2.Visible = False

        ' The instrument modes are separate Ifs; each one shows the bank panel plus its own detail
        ' panel.
        If TMode.Text = "Cheque" Then
            PBank.Visible = True
            PChequedate.Visible = True
            PChequeno.Visible = True
        End If
        If TMode.Text = "Bank" Then
            PBank.Visible = True
        End If
        If TMode.Text = "UPI" Then
            PBank.Visible = True
            PUPIService.Visible = True

        End If
        If TMode.Text = "Card" Then
            PBank.Visible = True
            PCardType.Visible = True
        End If

        ' The "Pure" pair shows gross weight, touch, tax, net weight, rate and stock balance, and
        ' relabels the rate as a per-gram charge; the "Amt To Pure" pair shows only net weight and
        ' rate, with the net weight panel disabled because Cal derives it from amount divided by
        ' rate.
        If (TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay") Then
            PanelControl2.Visible = True
            PGrossweight.Visible = True
            PTouch.Visible = True
            PTax.Visible = True
            PNetweight.Visible = True
            ProductIssue.Visible = True
            PRate.Visible = True
            pstockbalance.Visible = True
            LRate.Text = "MC/Gram"
            Panel3.Visible = True

        ElseIf TMode.Text = "Amt To Pure Rec" Or TMode.Text = "Amt To Pure Pay" Then
            PanelControl2.Visible = True
            PNetweight.Visible = True
            PRate.Visible = True
            PNetweight.Enabled = False
        ElseIf TMode.Text = "Pure Melt Pay" Then
            PRate.Visible = True
            PanelControl2.Visible = True
            PGrossweight.Visible = True
            PTouch.Visible = True
            ProductIssue.Visible = True
            PNetweight.Visible = True
            LabelControl7.Text = "Purity(%)"
            PAmount.Visible = True

        ElseIf TMode.Text = "Pure Melt Rec" Then
            PRate.Visible = True
            PAmount.Visible = True
            PanelControl2.Visible = True
            PGrossweight.Visible = True
            PTouch.Visible = True
            ProductIssue.Visible = True
            PNetweight.Visible = True
            LabelControl7.Text = "Purity(%)"
        End If

        ' A configuration option can force the rate panel visible in every mode; if the option
        ' lookup fails, the exception is swallowed and the mode-based layout stands.
        Try
            If MAINFORM.GENERAL_OPTIONS_1("ACCOUNTS_ENTRY_TAX_VISIBILITY") = "ACCOUNTS ENTRY" Then
                PRate.Visible = True

            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Fills three dropdowns: bank accounts (AccountType 5), tax accounts (AccountType 50) and
    ''' products. Each list is cleared before it is refilled, and each block has its own Try, so a
    ''' failing query does not stop the other lists from loading.
    ''' </summary>
    Sub LoadBank()
        Try
            Dim dt As New DataTable
            Dim i As Integer
            dt = General_Class.Get_Datatable("Select Name from Master_Account Where AccountType=5")
            TBankName.Properties.Items.Clear()
            For i = 0 To dt.Rows.Count - 1

                TBankName.Properties.Items.Add(dt.Rows(i)(0))

            Next
        Catch ex As Exception

        End Try
        Try
            Dim dt As New DataTable
            Dim i As Integer
            dt = General_Class.Get_Datatable("Select Name from Master_Account Where AccountType=50")
            TTax.Properties.Items.Clear()
            For i = 0 To dt.Rows.Count - 1

                TTax.Properties.Items.Add(dt.Rows(i)(0))

            Next
        Catch ex As Exception

        End Try
        Try
            ' Unless LEDGER_ACCOUNT_SHOW_ALL_PRODUCT is 1, only products with Wholesale = 1 are
            ' listed; literal GOLD and SILVER rows are always added to the product names.
            Dim WholesaleCondition As String = " where Wholesale =1"
            If LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = 1 Then WholesaleCondition = ""
            Dim dt As New DataTable
            Dim i As Integer
            dt = General_Class.Get_Datatable("select 'GOLD' AS Name Union All select 'SILVER' uNION aLL select Name  from Master_Product " & WholesaleCondition)
            TProduct.Properties.Items.Clear()
            For i = 0 To dt.Rows.Count - 1

                TProduct.Properties.Items.Add(dt.Rows(i)(0))

            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: both options are read before LoadBank, which uses
    ''' LEDGER_ACCOUNT_SHOW_ALL_PRODUCT to filter the products.
    ''' </summary>
    Private Sub frmTENDER_Load(sender As Object, e As EventArgs)
        ' Amount and bank name are captured before LoadBank and the SelectedIndex resets overwrite
        ' the controls; BankName is put back into TBankName further down.
        OldAmount = Val(TAmount.Text)
        BankName = TBankName.Text
        FIXED_PURITY_SALES = Val(MAINFORM.GENERAL_OPTIONS_1("FIXED_PURITY_SALES"))
        LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = Val(MAINFORM.GENERAL_OPTIONS_1("LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"))
        LoadBank()
        ' A new entry (ID 0) starts on the first product in the list.
        If ID = 0 Then TProduct.SelectedIndex = 0
        ' Raised while the tax and product text is set, so TProduct_SelectedIndexChanged keeps
        ' TPurity.Tag and Cal does not run.
        Stopload = True
        ' A zero tax tag means no tax account was supplied, so the first account with tax rate 0
        ' is used; otherwise the account name is looked up from the ID.
        If Val(TTax.Tag) = 0 Then
            TTax.Tag = General_Class.SingleInteger("Select id from Master_account where taxrate=0", False)
        Else
            TTax.Text = General_Class.SingleString("Select Name from Master_Account Where Id='" & TTax.Tag & "'")
        End If

        ' When no Product was passed in, the product type stored on the Cash_Body row for this ID
        ' is shown.
        If Product = "" Then
            TProduct.Text = General_Class.SingleString("Select ProductType from Cash_Body Where ID='" & ID & "'")

        Else
            TProduct.Text = Product
        End If
        Stopload = False
        LType.Text = General_Class.SingleString("Select Type from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
        ' New entries are forced to an ACCOUNT line of type GOLD, whatever the product lookup
        ' returned.
        If ID = 0 Then
            LStock.Text = "ACCOUNT"
            LType.Text = "GOLD"

        End If
        ' Each combo is reset to its first item and then replaced by the caller's value, so an
        ' empty string keeps the default.
        TMode.SelectedIndex = 0
        Call Fixed_Purity()
        TBankName.SelectedIndex = 0
        TCardType.SelectedIndex = 0
        TUPIService.SelectedIndex = 0
        If Term <> "" Then TMode.Text = Term
        If BankName <> "" Then TBankName.Text = BankName
        If CardType <> "" Then TCardType.Text = CardType
        If UPIService <> "" Then TUPIService.Text = UPIService
        ' When PanelControl9 is enabled, all six metal modes are removed, leaving only the money
        ' modes.
        If PanelControl9.Enabled = True Then
            TMode.Properties.Items.Remove("Pure Rec")
            TMode.Properties.Items.Remove("Pure Pay")
            TMode.Properties.Items.Remove("Amt To Pure Rec")
            TMode.Properties.Items.Remove("Amt To Pure Pay")
            TMode.Properties.Items.Remove("Pure Melt Pay")
            TMode.Properties.Items.Remove("Pure Melt Rec")
        End If
        ' AccountType 1 cannot use the Cash mode.
        If AccountType = 1 Then
            TMode.Properties.Items.Remove("Cash")
        End If
        Call ModeofPay()
        Stopload = True
        Call Cal()
        Stopload = False
        Call Loadremarks()


    End Sub
    ''' <summary>
    ''' For AccountType 6, remarks become a pick-list of Staffholidays_Master names, newest date
    ''' first, with the first one preselected; for every other type the dropdown items are given
    ''' zero height.
    ''' </summary>
    Sub Loadremarks()
        If AccountType = 6 Then
            CType(Me.TRemarks.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable("Select Name from Staffholidays_Master Order by date  desc")
            Dim I As Integer
            For I = 0 To dt.Rows.Count - 1
                TRemarks.Properties.Items.Add(dt.Rows(I)(0))

            Next
            TRemarks.SelectedIndex = 0

        Else
            TRemarks.Properties.DropDownItemHeight = 0
        End If

    End Sub

    Private Sub frmTENDER_Shown(sender As Object, e As EventArgs)
        TMode.Focus()
    End Sub

    ''' <summary>
    ''' The entry is accepted only when Bal is zero or negative; otherwise the click does nothing
    ''' and the form stays open.
    ''' </summary>
    Private Sub Butt_Click(sender As Object, e As EventArgs) Handles Ok_btn.Click
        Status.Text = ""
        If Val(Bal) <= 0 Then
            ' Whenever the bank panel is visible, the bank name must resolve to a Master_Account
            ' ID, which is stored in TBankName.Tag; an unknown name stops with a status message.
            If PBank.Visible = True Then
                TBankName.Tag = General_Class.SingleInteger("Select ID from Master_Account Where Name='" & Replace(TBankName.Text, "'", "''") & "'", False)
                If Val(TBankName.Tag) = 0 Then
                    Status.Text = "Invalid Bank"
                    Exit Sub
                End If
            End If


            ' A product with a Master_Product ID makes this a STOCK line; an empty name, or one
            ' with no ID, makes it an ACCOUNT line.
            TProduct.Tag = General_Class.SingleInteger("Select Id from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'", False)
            If TProduct.Text = "" Then TProduct.Tag = 0
            If Val(TProduct.Tag) <> 0 Then
                LStock.Text = "STOCK"
            Else
                LStock.Text = "ACCOUNT"
            End If
            ' A product that has a type requires a non-zero piece count; GOLD and SILVER without a
            ' stored type use their own name as the type and skip that check.
            LType.Text = General_Class.SingleString("Select TYPE from Master_Product Where ID='" & Val(TProduct.Tag) & "'")
            If LType.Text = "" Then
                If TProduct.Text = "GOLD" Then
                    LType.Text = "GOLD"
                ElseIf TProduct.Text = "SILVER" Then
                    LType.Text = "SILVER"
                End If
            Else

                If Val(TQty.Text) = 0 Then
                    Status.Text = "Invalid Pcs"
                    Exit Sub
                End If
            End If
            ' ACCOUNT lines never carry a quantity, so TQty is zeroed before closing.
            If LStock.Text = "ACCOUNT" Then TQty.Text = 0
            Me.DialogResult = DialogResult.OK
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Cancel_btn.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' Cal's own writes to TAmount and TNetweight come back through this handler as well.
    ''' </summary>
    Private Sub Cash_TextChanged(sender As Object, e As EventArgs) Handles GTouch.TextChanged, TAmount.TextChanged, TCopper.TextChanged, TGrossweight.TextChanged, TMeltloss.TextChanged, TNetweight.TextChanged, TRoundoff.TextChanged
        Call Cal()
    End Sub
    ''' <summary>
    ''' Derives fields according to the mode. Example for "Amt To Pure": amount 10000 with rate 5000
    ''' gives a net weight of 2.000. The money modes change nothing, because their amounts are typed
    ''' in directly. Any failure inside is swallowed and leaves the fields as they were.
    ''' </summary>
    Sub Cal()
        Try
            ' Stopload stops all recalculation while code is setting fields.
            If Stopload = True Then Exit Sub
            Try
                If TMode.Text = "Amt To Pure Rec" Or TMode.Text = "Amt To Pure Pay" Then
                    ' The conversion runs only when a rate is set, so a zero rate leaves the
                    ' previous net weight in place.
                    If Val(TRate.Text) <> 0 Then TNetweight.Text = Math.Round(Val(TAmount.Text) / Val(TRate.Text), 3)
                ElseIf TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay" Then
                    ' TTaxamount.Tag holds a percentage. Example: rate 1000 with tag 3 gives tax
                    ' 30, and with roundoff 0 the amount is 1030.
                    TTaxamount.Text = (Val(TRate.Text) * Val(TTaxamount.Tag)) * 0.01
                    TAmount.Text = Math.Round(Val(TTaxamount.Text) + Val(TRate.Text) - Val(TRoundoff.Text), 2)
                    ' Only the touch product is rounded, and melt loss and copper are applied
                    ' afterwards. Example: gross 10, touch 91.6 and GTouch.Tag 100 give 9.16; with
                    ' melt loss 0.1 and copper 0 the net weight is 9.06.
                    TNetweight.Text = Math.Round(Val(TGrossweight.Text) * (Val(GTouch.Text) / Val(GTouch.Tag)), 3) - Val(TMeltloss.Text) + Val(TCopper.Text)
                ElseIf TMode.Text = "Cash" Or TMode.Text = "Bank" Or TMode.Text = "Card" Or TMode.Text = "UPI" Or TMode.Text = "Cheque" Or TMode.Text = "Voucher" Then
                Else
                    ' The melt modes and any other mode value price the pure weight directly.
                    ' Example: 9.16 at rate 6000 gives an amount of 54960.
                    TNetweight.Text = Math.Round(Val(TGrossweight.Text) * (Val(GTouch.Text) / Val(GTouch.Tag)), 3)
                    TAmount.Text = Math.Round(Val(TRate.Text) * Val(TNetweight.Text), 2)
                End If

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A mode change reapplies the panel layout first and then calls LoadCal.
    ''' </summary>
    Private Sub TMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TMode.SelectedIndexChanged
        Call ModeofPay()
        Call LoadCal()
    End Sub

    ''' <summary>
    ''' Enter moves focus according to the control and the mode: mode goes to bank (instrument
    ''' modes) or amount (Cash); bank goes to cheque date, card type, UPI service or amount; cheque
    ''' date goes to cheque number; cheque number, card type and UPI service go to amount; gross
    ''' weight goes to touch; net weight goes to rate, then amount, remarks and OK. Other keys, and
    ''' the controls not named in the chain, change nothing.
    ''' </summary>
    Private Sub TMode_KeyDown(sender As Object, e As KeyEventArgs) Handles TRemarks.KeyDown, GTouch.KeyDown, TAmount.KeyDown, TCardType.KeyDown, TCopper.KeyDown, TGrossweight.KeyDown, TMeltloss.KeyDown, TMode.KeyDown, TNetweight.KeyDown, TUPIService.KeyDown, TBankName.KeyDown, TChequeno.KeyDown, TChequedate.KeyDown, TRate.KeyDown
        Try
            Dim Nextcontrol As String
            ' sender is used late-bound, so every control wired to this handler must expose Name.
            Nextcontrol = sender.Name
            If e.KeyCode = Keys.Enter Then

                If TMode.Name = Nextcontrol Then

                    If TMode.Text = "UPI" Or TMode.Text = "Cheque" Or TMode.Text = "Card" Or TMode.Text = "Multipay" Or TMode.Text = "Bank" Then
                        TBankName.Focus()
                    ElseIf TMode.Text = "Cash" Then
                        TAmount.Focus()
                    End If
                ElseIf TBankName.Name = Nextcontrol Then

                    If TMode.Text = "Cheque" Then
                        TChequedate.Focus()
                    ElseIf TMode.Text = "Card" Then
                        TCardType.Focus()
                    ElseIf TMode.Text = "UPI" Then
                        TUPIService.Focus()
                    ElseIf TMode.Text = "Bank" Then
                        TAmount.Focus()
                    End If
                ElseIf TChequedate.Name = Nextcontrol Then

                    TChequeno.Focus()


                ElseIf TChequeno.Name = Nextcontrol Or TCardType.Name = Nextcontrol Or TUPIService.Name = Nextcontrol Then
                    TAmount.Focus()


                ElseIf TGrossweight.Name = Nextcontrol Then
                    GTouch.Focus()

                ElseIf TNetweight.Name = Nextcontrol Then
                    TRate.Focus()
                ElseIf TRate.Name = Nextcontrol Then
                    TAmount.Focus()

                ElseIf TAmount.Name = Nextcontrol Then

                    TRemarks.Focus()


                ElseIf TRemarks.Name = Nextcontrol Then

                    Ok_btn.Focus()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only a change made by the user (Stopload False) clears TPurity.Tag before Fixed_Purity and
    ''' LoadPurity run; during load the supplied purity is kept.
    ''' </summary>
    Private Sub TProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TProduct.SelectedIndexChanged
        If Stopload = False Then TPurity.Tag = 0
        LType.Text = General_Class.SingleString("Select Type from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
        TProduct.Tag = General_Class.SingleString("Select ID from Master_Product Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
        ' A name without a Master_Product type becomes an ACCOUNT line with the quantity hidden,
        ' and it shows the untagged stock balance as received minus issued weight and pieces.
        If LType.Text = "" Then
            If TProduct.Text = "GOLD" Then
                LType.Text = "GOLD"
            ElseIf TProduct.Text = "SILVER" Then
                LType.Text = "SILVER"
            End If
            TQty.Visible = False
            LabelControl1.Visible = False

            LStock.Text = "ACCOUNT"
            ' Matches the product ID or any product whose type equals LType; NullIf turns an empty
            ' type into NULL, so then only the ID can match. Example: for GOLD, Val of the tag is
            ' 0 when no ID exists, so every product of type GOLD is summed.
            LWeight.Text = CDec(General_Class.Single_String_Params("select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where (Product ='" & Val(TProduct.Tag) & "' Or Product In (Select ID from Master_Product Where Type=NullIf(@Type,''))) and TagType='Un Tag'", General_Class.Text_Param("@Type", LType.Text)))
            LPcs.Text = CDec(General_Class.Single_String_Params("select (IsNull(SUM(RQty),0)-IsNull(SUM(IQty),0)) from Torlarel_Stock Where (Product ='" & Val(TProduct.Tag) & "' Or Product In (Select ID from Master_Product Where Type=NullIf(@Type,''))) and TagType='Un Tag'", General_Class.Text_Param("@Type", LType.Text)))

        Else

            LStock.Text = "STOCK"
            TQty.Visible = True
            LabelControl1.Visible = True
        End If
        Call Fixed_Purity()

        Call LoadPurity()
        ' Cal divides touch by GTouch.Tag, which is read from master_Group for whatever
        ' TPurity.Tag holds after the purity calls above.
        GTouch.Tag = General_Class.SingleString("Select Value from master_Group where ID='" & Val(TPurity.Tag) & "'")

    End Sub
End Class
