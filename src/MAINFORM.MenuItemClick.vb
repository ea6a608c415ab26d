Imports DevExpress.XtraBars

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Menu ItemClick"
    ''' <summary>
    ''' Opens a job's window inside the main window, as the voucher openers do.
    ''' </summary>
    Sub OpenChild(ByVal frm As Form)
        ' Hiding MainPanel comes first, so the home panel is cleared before the child window
        ' appears. The physical stock, purchase and sales openers below call their own routines
        ' instead of OpenChild, so they repeat these first two steps by hand.
        MainPanel.Visible = False
        RibbonMinMize()
        ' MdiParent is set before Show, so the window opens inside this form and not as a separate
        ' top-level window. Show does not wait for the window to close, so any code after an
        ' OpenChild call runs against a window that is already on screen.
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub Menu_Logout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Logout.ItemClick
        ' Logout runs LOGOUTDETAILS, the same routine the form's Load runs as its last step.
        LOGOUTDETAILS()
    End Sub

    Private Sub Menu_NewCompany_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_NewCompany.ItemClick
        ' New and edit use the same company dialog, and only its button text differs. ShowDialog
        ' holds this handler until the dialog closes.
        Dim frm As New frmCOMPANY
        frm.BTN_COMPANY.Text = "NEW COMPANY"
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Company_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Company.ItemClick
        Dim frm As New frmCOMPANY
        ' The button reads SAVE COMPANY here. Nothing else is passed to the dialog to mark which
        ' mode it is in.
        frm.BTN_COMPANY.Text = "SAVE COMPANY"
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Settings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Settings.ItemClick
        ' This item only collapses the ribbon and opens no window.
        RibbonMinMize()
    End Sub

    Private Sub Menu_GeneralOption_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_GeneralOption.ItemClick
        ' The setup windows from here down to the voucher settings are modal dialogs, not MDI
        ' children. MainPanel stays visible and the ribbon is left as it was.
        Dim frm As New frmGENERALOPTION
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Usersettings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Usersettings.ItemClick
        Dim frm As New USERRIGHTS
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Users_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Users.ItemClick
        Dim frm As New frmUsers
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Voucherprefix_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Voucherprefix.ItemClick
        Dim frm As New VOUCHERPREFIX
        frm.ShowDialog()
    End Sub

    Private Sub Menu_SMS_Settings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_SMS_Settings.ItemClick
        Dim frm As New SMSSETTINGS
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Graphics_Bill_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Graphics_Bill.ItemClick
        Dim frm As New frmSET_GUI_BILL
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Text_Bill_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Text_Bill.ItemClick
        Dim frm As New frmSET_EVSANO_BILL
        frm.ShowDialog()
    End Sub

    Private Sub Menu_Voucher_Settings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Menu_Voucher_Settings.ItemClick
        Dim frm As New frmVoucher_Settings
        frm.ShowDialog()
    End Sub

    Private Sub MENU_Design_Graphics_BILL_ItemClick(sender As Object, e As ItemClickEventArgs) Handles MENU_Design_Graphics_BILL.ItemClick
        ' My.Forms returns the project's default instance, so a second click reuses the same
        ' designer window while it is open. The handlers that pass New forms get a fresh window on
        ' every click.
        OpenChild(My.Forms.GUI_Voucher)
    End Sub

    Private Sub MENU_Design_Text_BILL_ItemClick(sender As Object, e As ItemClickEventArgs) Handles MENU_Design_Text_BILL.ItemClick
        OpenChild(My.Forms.EVSANO_Voucher)
    End Sub

    ''' <summary>Customer (3), supplier (4) and employee (6) accounts share one list window.</summary>
    Private Sub AccountList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_CUSTOMER.ItemClick, AC_SUPPLIER.ItemClick, PL_EMPLOYEEACCONT.ItemClick
        Dim frm As New frmMastercustomer
        ' The clicked item is compared by reference. Any item wired to this handler that is not
        ' tested here falls into the customer branch.
        If e.Item Is AC_SUPPLIER Then
            frm.Accounttype = "4" : frm.Root = "SUPPLIER"
        ElseIf e.Item Is PL_EMPLOYEEACCONT Then
            frm.Accounttype = "6" : frm.Root = "EMPLOYEE"
        Else
            frm.Accounttype = "3" : frm.Root = "CUSTOMER"
        End If
        frm.Text = e.Item.Caption
        OpenChild(frm)
    End Sub

    Private Sub AC_GENERALACCOUNT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_GENERALACCOUNT.ItemClick
        OpenChild(New frmMasteraccount)
    End Sub

    Private Sub AC_OPENING_BALANCE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_OPENING_BALANCE.ItemClick
        OpenChild(New Form3)
    End Sub

    Private Sub AC_ACCOUNTSENTRY_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_ACCOUNTSENTRY.ItemClick
        Dim frm As New MASTER_Accountentry
        ' The entry window finds itself in CashList by its Tag.
        frm.Tag = CashList.Count
        CashList.Add(frm)
        frm.Text = e.Item.Caption
        OpenChild(frm)
    End Sub

    Private Sub AC_Ornament_Stock_Accounts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_Ornament_Stock_Accounts.ItemClick
        OpenChild(New Master_Ledgeraccount)
    End Sub

    Private Sub AC_DAYBOOK_ENTRY_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_DAYBOOK_ENTRY.ItemClick
        Dim frm As New DAYBOOKENTRY
        ' Val turns the Username label's Tag into a number and gives 0 when it is empty or does
        ' not start with digits.
        frm.Tag = Val(Username.Tag)
        frm.Text = e.Item.Caption
        OpenChild(frm)
    End Sub

    Private Sub AC_WHOLE_SALES_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AC_WHOLE_SALES.ItemClick
        OpenChild(New frmWholesale)
    End Sub

    Private Sub PR_PRODUCT_MASTER_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_PRODUCT_MASTER.ItemClick
        OpenChild(New Master_Product)
    End Sub

    Private Sub PR_OPENING_STOCK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_OPENING_STOCK.ItemClick
        OpenChild(New Product_Openingstock)
    End Sub

    Private Sub PR_PHYSICAL_STOCK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_PHYSICAL_STOCK.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        ' The caption is passed through unchanged, line breaks included, unlike the purchase
        ' estimate and sales openers, which flatten it.
        Physicalstock("PHYSICALSTOCK", 304, "", "", e.Item.Caption)
    End Sub

    Private Sub PR_STOCK_TALLY_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_STOCK_TALLY.ItemClick
        OpenChild(New frmSTOCKTally)
    End Sub

    Private Sub PR_STOCKADJUST_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_STOCKADJUST.ItemClick
        OpenChild(New frmStockAdjust)
    End Sub

    Private Sub PR_LOCATION_UPDATE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_LOCATION_UPDATE.ItemClick
        OpenChild(New frmLocation)
    End Sub

    Private Sub PR_STOCK_ANALYSIS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_STOCK_ANALYSIS.ItemClick
        OpenChild(New frmStockAnalysis_V)
    End Sub

    Private Sub PR_LOT_ENTRY_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_LOT_ENTRY.ItemClick
        OpenChild(New frmLOTENTRY)
    End Sub

    Private Sub PR_TAG_ENTRY_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PR_TAG_ENTRY.ItemClick
        OpenChild(New frmTagEntry_II)
    End Sub

    Private Sub PI_PURCHASEINVOICE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PI_PURCHASEINVOICE.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        ' The purchase invoice passes its caption as it is. The purchase estimate below strips its
        ' line breaks.
        PurchaseGroup("PURCHASE", 201, "", "", e.Item.Caption)
    End Sub

    Private Sub PI_PURCHASE_ESTIMATE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PI_PURCHASE_ESTIMATE.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        ' The line break is replaced with nothing. A caption of Purchase over Estimate on two
        ' lines becomes PurchaseEstimate, while the sales openers below put a space in its place.
        PurchaseOrderGroup("PURCHASEORDER", 204, "", "", e.Item.Caption.Replace(vbCrLf, ""))
    End Sub

    Private Sub SI_SALES_INVOICE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_SALES_INVOICE.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        ' Two-line captions become one line joined by a space, so Sales over Invoice becomes Sales
        ' Invoice. The invoice, estimate and approval openers differ only in the string key and
        ' number passed to SalesGroup.
        SalesGroup("SALES", 101, "", "", e.Item.Caption.Replace(vbCrLf, " "))
    End Sub

    ' An estimate is a bill in Sales_Header against the ESTIMATE IN SALES voucher account (AccountType 103),
    ' numbered in its own ES- series.
    Private Sub SI_SALES_ESTIMATE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_SALES_ESTIMATE.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        SalesGroup("SALES", 103, "", "", e.Item.Caption.Replace(vbCrLf, " "))
    End Sub

    ' Goods out on approval are kept in SALESORDER_Header/_Body against the SALESORDER voucher account (104).
    Private Sub SI_SALES_APPROVALS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_SALES_APPROVALS.ItemClick
        MainPanel.Visible = False
        RibbonMinMize()
        SalesGroup("SALESORDER", 104, "", "", e.Item.Caption.Replace(vbCrLf, " "))
    End Sub

    Private Sub SI_SALESRETURN_INVOICE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_SALESRETURN_INVOICE.ItemClick, SI_SALES_APPROVAL_RETURN.ItemClick
        ' The sales return item and the approval return item both open the return window with 102.
        ' Only the caption passed as the title tells them apart.
        MainPanel.Visible = False
        RibbonMinMize()
        SalesRETURNGroup("SALESRETURN", 102, "", "", e.Item.Caption.Replace(vbCrLf, " "))
    End Sub

    Private Sub SI_BILLS_INSPECT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_BILLS_INSPECT.ItemClick
        OpenChild(New frmConvertBILL)
    End Sub

    Private Sub SI_CUSTOMER_ORDER_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_CUSTOMER_ORDER.ItemClick
        Dim frm As New frmOrderform
        frm.Text = "Order"
        ' A new order is for the customer picked here, dated today, as the pawn payment opener does.
        Using S As New frmSEARCHDIALOG With {.Tag = "ACCOUNT", .AccessibleDescription = " and AccountType in (3)"}
            ' The AccessibleDescription clause limits the account search to AccountType 3. The
            ' account is filled only when the search ends with OK and a non-zero ID, so cancelling
            ' still opens an order window with no account. The Using block disposes the dialog
            ' after its values are copied.
            If S.ShowDialog() = DialogResult.OK AndAlso Val(S.SEARCHTXT.Tag) <> 0 Then
                frm.LAccount.Tag = Val(S.SEARCHTXT.Tag)
                frm.LAccount.Text = S.SEARCHTXT.Text
            End If
        End Using
        ' Tag keeps the date as yyyy-MM-dd and Text shows it as dd/MM/yyyy. Both come from the
        ' same Now.Date, so they always name the same day.
        frm.LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        frm.LDate.Text = Format(Now.Date, "dd/MM/yyyy")
        OpenChild(frm)
    End Sub

    Private Sub SI_DAILY_REPORT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_DAILY_REPORT.ItemClick
        OpenChild(New Daily_Generate)
    End Sub

    Private Sub SI_DAILY_TALLY_REPORT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_DAILY_TALLY_REPORT.ItemClick
        OpenChild(New Daily_Tally_Generate)
    End Sub

    Private Sub SI_TAX_REPORT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_TAX_REPORT.ItemClick
        OpenChild(New TaxGenerate)
    End Sub

    Private Sub SI_TAX_E_INVOICE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles SI_TAX_E_INVOICE.ItemClick
        OpenChild(New GST_Return_JSON_EInvoice)
    End Sub

    Private Sub PB_LOANMASTER_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PB_LOANMASTER.ItemClick
        OpenChild(New Master_PawnMEMBER)
    End Sub

    ' Loan Expired and Loan Closed open the loan master on its expired or closed loans.
    Private Sub PB_LOANEXPIRED_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PB_LOANEXPIRED.ItemClick, PB_LOANCLOSED.ItemClick
        Dim f As New Master_PawnMEMBER
        ' OpenChild runs first, so the window has been shown and its Load has run before
        ' PerformClick fires the expired or closed button.
        OpenChild(f)
        If e.Item Is PB_LOANEXPIRED Then f.Expiredloan.PerformClick() Else f.Closedloan.PerformClick()
    End Sub

    Private Sub PB_PAWNPAYMENT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PB_PAWNPAYMENT.ItemClick
        OpenChild(New frmPawnPaymentform)
    End Sub

    Private Sub PB_PAWNRECEIPT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PB_PAWNRECEIPT.ItemClick
        OpenChild(New frmPawn_Receptform)
    End Sub

    Private Sub CH_CHITSCHEME_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CH_CHITSCHEME.ItemClick
        OpenChild(New frmGROUPMASTER)
    End Sub

    Private Sub CH_CHITMEMBER_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CH_CHITMEMBER.ItemClick
        OpenChild(New frmGROUPMEMBER)
    End Sub

    Private Sub CH_CHITRECEIPT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CH_CHITRECEIPT.ItemClick
        OpenChild(New frmChitreceptform2)
    End Sub

    Private Sub CH_CHITPAYMENT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CH_CHITPAYMENT.ItemClick
        OpenChild(New frmChitPaymentform)
    End Sub

    Private Sub CH_CHITGIFT_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CH_CHITGIFT.ItemClick
        OpenChild(New frmChitGift)
    End Sub

    Private Sub PL_EMPLOYEEATTENDANCE_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PL_EMPLOYEEATTENDANCE.ItemClick
        OpenChild(New frmStaff_attendance)
    End Sub

    Private Sub PL_HOLIDAYS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PL_HOLIDAYS.ItemClick
        OpenChild(New frmHoliday)
    End Sub

    Private Sub Barbutton_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Barbutton.ItemClick
        OpenChild(New frmIncrement)
    End Sub

    Private Sub BACK_BACKUP_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BACK_BACKUP.ItemClick
        ' The form's Text picks the mode; the current connection is the one backed up, as AUTOBACK sets it.
        Dim frm As New BACKUP_DB
        ' Both Text and ProcessMode are set before the dialog opens. The server and database names
        ' are copied from the captions of the SERVERNAME and Databasename bar items at the time of
        ' the click.
        frm.Text = "BACKUP"
        frm.ProcessMode = "Save"
        frm.SERVER_NAME.Text = SERVERNAME.Caption
        frm.COMPANY_NAME.Text = Databasename.Caption
        frm.ShowDialog()
    End Sub
#End Region
End Class
