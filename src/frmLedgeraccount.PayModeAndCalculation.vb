' This partial form is a ledger entry dialog. On load it reads two general options, fills the
' bank, tax, remarks and product lists from master tables, and restores any values passed in.
' ModeofPay then shows or hides input panels for the selected TMode. Cal derives net weight, tax
' and amount from the visible fields whenever an amount or weight box changes, and the OK button
' checks the bank and product before closing. The shared Stopload flag makes Cal return early
' while the load routine fills fields, and LEDGER_ACCOUNT_SHOW_ALL_PRODUCT must be read before
' LoadBank builds the product list.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmLedgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' First hides every optional panel and keeps only PAmount visible, so each mode only has to
    ''' switch on its own panels. Modes not tested below, such as Cash or Voucher, end up with just
    ''' the amount panel unless the tax option further down applies.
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

        ' The pure modes show weight, touch, tax, product and stock panels and relabel the rate
        ' caption to MC/Gram.
        If TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay" Then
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
            ' Net weight is shown but locked here because Cal derives it as amount divided by
            ' rate.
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
        Try
            ' The option lists entry types. Spaces are stripped and a substring test is made
            ' against the upper-cased Entrytype. A match forces rate and tax visible whatever the
            ' mode, which is what lets Cal's money-mode branch compute tax. If reading the option
            ' fails, the panels stay as set above.
            Dim General_Option As String = MAINFORM.GENERAL_OPTIONS_1("ACCOUNTS_ENTRY_TAX_VISIBILITY")
            If General_Option.ToString.Replace(" ", "").Contains(Entrytype.ToUpper) Then
                PRate.Visible = True
                PTax.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each list is filled in its own Try, so a failed query leaves only that list as it was and
    ''' the later lists still load.
    ''' </summary>
    Sub LoadBank()
        Try
            Dim DtBankName As New DataTable
            ' Accounts of type 5 fill the bank names and accounts of type 50 fill the tax names.
            DtBankName = General_Class.Get_Datatable("Select Name from Master_Account Where AccountType=5")
            TBankName.Properties.Items.Clear()
            For i As Integer = 0 To DtBankName.Rows.Count - 1
                TBankName.Properties.Items.Add(DtBankName.Rows(i)(0))
            Next
        Catch ex As Exception

        End Try
        'Tax Typr
        Try
            Dim DtBank As New DataTable
            DtBank = General_Class.Get_Datatable("Select Name from Master_Account Where AccountType=50")
            TTax.Properties.Items.Clear()
            For i As Integer = 0 To DtBank.Rows.Count - 1
                TTax.Properties.Items.Add(DtBank.Rows(i)(0))
            Next
        Catch ex As Exception

        End Try
        'Remarks
        Try
            Dim dtrem As New DataTable
            ' Sales orders whose SalesVNo is null or zero become remark choices. Loadremarks later
            ' replaces them when AccountType is 6.
            dtrem = General_Class.Get_Datatable("Select VNo  from Sales_Order_Header sh Where IsNull(SalesVNo,0)=0")
            TRemarks.Properties.Items.Clear()
            For i As Integer = 0 To dtrem.Rows.Count - 1
                TRemarks.Properties.Items.Add(dtrem.Rows(i)(0))
            Next
        Catch ex As Exception

        End Try
        Try
            ' Products are limited to Wholesale = 1 unless the option equals 1. The fixed GOLD and
            ' SILVER rows come first, so index 0 is GOLD, which the load routine selects for a new
            ' entry (ID = 0).
            Dim vstock As String = " where Wholesale =1"
            If LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = 1 Then vstock = ""
            Dim Product As New DataTable
            Product = General_Class.Get_Datatable("select 'GOLD' AS Name Union All select 'SILVER' uNION aLL select Name  from Master_Product " & vstock)
            TProduct.Properties.Items.Clear()
            For i As Integer = 0 To Product.Rows.Count - 1
                TProduct.Properties.Items.Add(Product.Rows(i)(0))
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmLedgeraccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The amount and bank are captured before LoadBank clears the lists and before later field
        ' changes can fire Cal, so both can be restored further down.
        OldAmount = Val(TAmount.Text)
        BankName = TBankName.Text
        FIXED_PURITY_SALES = Val(MAINFORM.GENERAL_OPTIONS_1("FIXED_PURITY_SALES"))
        LEDGER_ACCOUNT_SHOW_ALL_PRODUCT = Val(MAINFORM.GENERAL_OPTIONS_1("LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"))
        LoadBank()
        If ID = 0 Then
            TProduct.SelectedIndex = 0
        End If
        Stopload = True
        ' TTax.Tag holds the tax account id. When it is zero, it defaults to the account whose
        ' taxrate is 0, and in either case the shown name is looked up from that id.
        If Val(TTax.Tag) = 0 Then
            TTax.Tag = General_Class.SingleInteger("Select id from Master_account where taxrate=0", False)
            TTax.Text = General_Class.SingleString("Select Name from Master_Account Where Id='" & TTax.Tag & "'")
        Else
            TTax.Text = General_Class.SingleString("Select Name from Master_Account Where Id='" & TTax.Tag & "'")
        End If
        ' A Product value passed in wins; otherwise the product type is read from the Cash_Body
        ' row for ID. Stopload is raised around this so Cal returns early.
        If Product = "" Then
            TProduct.Text = General_Class.SingleString("Select ProductType from Cash_Body Where ID='" & ID & "'")
        Else
            TProduct.Text = Product
        End If
        Stopload = False
        LType.Text = General_Class.SingleString("Select Type from Master_Product Where Name='" & TProduct.Text.Replace("'", "''") & "'")
        ' A new entry is always treated as an ACCOUNT entry of type GOLD, overriding the lookup
        ' just done.
        If ID = 0 Then
            LStock.Text = "ACCOUNT"
            LType.Text = "GOLD"
        End If
        TMode.SelectedIndex = 0
        If ID <> 0 Then Stopload = True
        Fixed_Purity()
        If ID <> 0 Then Stopload = False
        ' The first item of each list is selected, then any non-empty Term, BankName, CardType or
        ' UPIService passed in replaces that default.
        TBankName.SelectedIndex = 0
        TCardType.SelectedIndex = 0
        TUPIService.SelectedIndex = 0
        If Term <> "" Then TMode.Text = Term
        If BankName <> "" Then TBankName.Text = BankName
        If CardType <> "" Then TCardType.Text = CardType
        If UPIService <> "" Then TUPIService.Text = UPIService
        ' With PanelControl9 enabled, all six weight-based modes are removed, leaving only money
        ' modes. Account type 1 also loses Cash.
        If PanelControl9.Enabled = True Then
            TMode.Properties.Items.Remove("Pure Rec")
            TMode.Properties.Items.Remove("Pure Pay")
            TMode.Properties.Items.Remove("Amt To Pure Rec")
            TMode.Properties.Items.Remove("Amt To Pure Pay")
            TMode.Properties.Items.Remove("Pure Melt Pay")
            TMode.Properties.Items.Remove("Pure Melt Rec")
        End If
        If AccountType = 1 Then
            TMode.Properties.Items.Remove("Cash")
        End If


        ' Called after Term is applied so the panels match the final mode.
        ModeofPay()


        Stopload = True
        Cal()
        Stopload = False
        Loadremarks()
        ' An existing entry gets its original amount back, undoing anything the mode and field
        ' changes during load wrote into TAmount.
        If ID <> 0 Then TAmount.Text = OldAmount

    End Sub
    Sub Loadremarks()
        ' For account type 6, remarks become staff holiday names, newest first, and typing is
        ' disabled so only listed names can be picked. Other account types keep their list, but
        ' its drop-down item height is set to 0.
        If AccountType = 6 Then
            TRemarks.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            Dim Dtstaffholiday As New DataTable
            Dtstaffholiday = General_Class.Get_Datatable("Select Name from Staffholidays_Master Order by date  desc")
            TRemarks.Properties.Items.Clear()
            For i = 0 To Dtstaffholiday.Rows.Count - 1
                TRemarks.Properties.Items.Add(Dtstaffholiday.Rows(i)(0))
            Next
            If TRemarks.Properties.Items.Count <> 0 Then TRemarks.SelectedIndex = 0
        Else
            TRemarks.Properties.DropDownItemHeight = 0
        End If
    End Sub
    Private Sub frmLedgeraccount_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TMode.Focus()
    End Sub

    Private Sub Butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok_btn.Click
        Status.Text = ""
        ' Nothing happens, and the dialog stays open, unless Val(Bal) is zero or negative.
        If Val(Bal) <= 0 Then
            If PBank.Visible = True Then
                ' The bank is only checked when its panel is visible. An id of 0 means no account
                ' has that name.
                TBankName.Tag = General_Class.SingleInteger("Select ID from Master_Account Where Name='" & TBankName.Text.Replace("'", "''") & "'", False)
                If Val(TBankName.Tag) = 0 Then
                    Status.Text = "Invalid Bank"
                    Exit Sub
                End If
            End If
            TProduct.Tag = General_Class.SingleInteger("Select Id from Master_Product Where Name='" & TProduct.Text.Replace("'", "''") & "'", False)
            ' An empty product text forces tag 0, so the entry counts as ACCOUNT.
            If TProduct.Text = "" Then TProduct.Tag = 0
            If Val(TProduct.Tag) <> 0 Then
                LStock.Text = "STOCK"
            Else
                LStock.Text = "ACCOUNT"
            End If
            LType.Text = General_Class.SingleString("Select TYPE from Master_Product Where ID='" & Val(TProduct.Tag) & "'")
            ' GOLD and SILVER have no Master_Product type and fall back to their own text. A
            ' product that does have a type must have a non-zero piece count.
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
            If LStock.Text = "ACCOUNT" Then
                ' Account entries carry no quantity, so any typed pieces are cleared.
                TQty.Text = 0
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_btn.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Cash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAmount.TextChanged, TNetweight.TextChanged, TGrossweight.TextChanged, TRoundoff.TextChanged, TMeltloss.TextChanged, TCopper.TextChanged, GTouch.TextChanged
        Cal()
    End Sub

    ''' <summary>
    ''' Cal recomputes fields from the current mode. Any error is swallowed, leaving the fields as
    ''' they were.
    ''' </summary>
    Sub Cal()
        Try
            If Stopload Then Exit Sub
            Try
                ' For example, an amount of 50000 at a rate of 5000 gives a net weight of 10.000.
                If TMode.Text = "Amt To Pure Rec" Or TMode.Text = "Amt To Pure Pay" Then
                    'NETWEIGHT = AMT / RATE
                    If Val(TRate.Text) <> 0 Then TNetweight.Text = Math.Round(Val(TAmount.Text) / Val(TRate.Text), 3)
                ElseIf TMode.Text = "Pure Rec" Or TMode.Text = "Pure Pay" Then
                    'AMT = RATE + TAXAMT
                    'TAXAMT=RATE*TAXPER
                    '1000/100*1.5 = 15
                    TTaxamount.Text = Val(TRate.Text) * Val(TTaxamount.Tag) * 0.01
                    ' TTaxamount.Tag holds the tax percent. For example, rate 1000 with Tag 1.5
                    ' gives tax 15, and a round-off of 0.5 gives an amount of 1014.50.
                    TAmount.Text = Math.Round(Val(TTaxamount.Text) + Val(TRate.Text) - Val(TRoundoff.Text), 2)
                    'NETWGT = (GROSS wgt -MELTLOSS - COPPER)*(GOLD TOUCH / PURE TOUCH)
                    TNetweight.Text = Math.Round(((Val(TGrossweight.Text) - Val(TMeltloss.Text) - Val(TCopper.Text)) * (Val(GTouch.Text) / Val(GTouch.Tag))), 3)
                ElseIf TMode.Text = "Cash" Or TMode.Text = "Bank" Or TMode.Text = "Card" Or TMode.Text = "UPI" Or TMode.Text = "Cheque" Or TMode.Text = "Voucher" Then
                    'AMT = RATE + TAXAMT
                    'TAXAMT=RATE*TAXPER
                    '1000/100*1.5 = 15
                    If PTax.Visible And PRate.Visible And Val(TRate.Text) <> 0 Then
                        TTaxamount.Text = Val(TRate.Text) * Val(TTaxamount.Tag) * 0.01
                        TAmount.Text = Math.Round(Val(TTaxamount.Text) + Val(TRate.Text) - Val(TRoundoff.Text), 2)
                    End If
                Else
                    ' The remaining modes, including both melt modes, use net = gross × touch ÷
                    ' GTouch.Tag and amount = rate × net. For example, 10 × 92 ÷ 100 = 9.200, and
                    ' at rate 6000 that gives 55200.00.
                    TNetweight.Text = Math.Round(Val(TGrossweight.Text) * (Val(GTouch.Text) / Val(GTouch.Tag)), 3)
                    TAmount.Text = Math.Round(Val(TRate.Text) * Val(TNetweight.Text), 2)
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMode.SelectedIndexChanged
        ModeofPay()
        LoadCal()
    End Sub
End Class
