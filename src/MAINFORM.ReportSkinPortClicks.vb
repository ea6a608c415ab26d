' Handles ribbon clicks on the main MDI form. One shared handler serves many report items: it
' brings an already open report window to the front or builds a new MASTER_REPORT2 child through
' LoadReport. Other handlers save the chosen skin name to a file beside the executable and open
' the port settings dialog. The report duplicate check works because LoadReport sets each child's
' Text to the ribbon item's caption, and the open documents are later compared by that caption.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Forms
Imports DevExpress.XtraNavBar
Imports System.IO
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Report ItemClick"
    ''' <summary>
    ''' One handler for every listed report item; the clicked item's caption decides whether a
    ''' window is reused, and its name goes to the new report form.
    ''' </summary>
    Private Sub Report_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
Handles SI_SALES_BILL_SUMMARY.ItemClick, SI_SALES_BILL_DETAILED.ItemClick, SI_ESTIMATE_SUMMARY.ItemClick, SI_ESTIMATE_DETAILED.ItemClick, SI_ESTIMATE_PRODUCT_SALES.ItemClick, PI_PURCHASE_BILL_SUMMARY.ItemClick, PI_PURCHASE_BILL_DETAILED.ItemClick, PI_PRODUCT_PURCHASE.ItemClick, PR_STOCK_TAG_INFO.ItemClick, PR_STOCK_DETAILED.ItemClick, PR_STOCK_SUMMARY.ItemClick, AC_DAYBOOK_SUMMARY.ItemClick, AC_CASH_BOOK.ItemClick, AC_BANK_BOOK.ItemClick, AC_GROUP_LEDGER.ItemClick, AC_ENTRY_SUMMARY.ItemClick, AC_ENTRY_DETAILED.ItemClick, PR_CLOSING_STOCKVALUE.ItemClick, AC_ACCOUNTSUMMARY.ItemClick, AC_SILVERSUMMARY.ItemClick, AC_METTALACSUMMARY.ItemClick, PR_OPENING_BOOKVALUE.ItemClick, AC_TRIAL_BALANCE.ItemClick, AC_PROFIT_LOSS.ItemClick, AC_BALANCE_SHEET.ItemClick, SI_PRODUCT_TYPE_SALES.ItemClick, SI_PRODUCT_CATEGORY_SALES.ItemClick, SI_PRODUCT_SALES_SUMMARY.ItemClick, AC_CUSTOMER_DETAILS.ItemClick, AC_SUPPLIER_DETAILS.ItemClick, AC_GENERAL_ACCOUNTS.ItemClick, AC_JOURNAL_BOOK.ItemClick, PR_PHYSICALSTOCK_INFO.ItemClick, AC_SHORTACSUMMARY.ItemClick, AC_CASHSUMMARY.ItemClick, AC_MELTGOLDSUMMARY.ItemClick, AC_MELTSILVERSUMMARY.ItemClick, AC_OTHERINCEXPSUMMARY.ItemClick, PR_STOCK_INFO.ItemClick, CH_CHITLEDGER.ItemClick, CH_CHITSUMMARY.ItemClick, CH_CHITRECEIPTS.ItemClick, CH_CHITPAYMENTS.ItemClick, CH_CHITDETAILS.ItemClick, CH_CHITPAYABLE.ItemClick, CH_CHITSCHEMES.ItemClick, CH_CHITMEMBERS.ItemClick, PR_STOCK_LEDGER.ItemClick, PB_LOANSUMMARY.ItemClick, PR_BOOKSTOCKSUMMARY.ItemClick, PR_LOTPENDING.ItemClick, PR_LOTDETAILED.ItemClick, PR_LOTSUMMARY.ItemClick, PR_TAGDETAILED.ItemClick, PR_TAGSUMMARY.ItemClick, PR_BOOKSTOCKLEDGER.ItemClick, PR_CLOSING_BOOKVALUE.ItemClick, PL_SALARYSTATEMENT.ItemClick, PL_DAILYATTENDANCE.ItemClick, PL_EMPLOYEELEDGER.ItemClick, SI_PRODUCT_SALES_DETAILED.ItemClick, SI_Sales_Tally_Report.ItemClick, PR_Stock_DayBook.ItemClick, AC_CONSOLIDATE_SUMMARY.ItemClick, CH_CHITNETRECEIPT.ItemClick, PB_LOANNETRECEIPT.ItemClick, PB_LOANDETAILS.ItemClick, PB_PAWNLEDGER.ItemClick, PB_Loanpayment.ItemClick, PB_LOANRECEIPT.ItemClick, PB_LOANFINALSUMMARY.ItemClick, SI_SALES_PROFITDETAILED.ItemClick, AC_OLD_MATERIAL_LEDGER.ItemClick, AC_PRODUCTPROCESS.ItemClick, CH_CHITGROUPRECEIPTS.ItemClick, CH_CHITGIFTDETAILS.ItemClick, AC_TRANSACTION_SUMMARY.ItemClick, CH_CHITRECEIVABLE.ItemClick, CH_CHITFULLPAID.ItemClick, PR_LOCATIONTRANSFER.ItemClick, SI_SALES_PROFIT_INFO.ItemClick, AC_ACCOUNTLEDGER_CASH.ItemClick, AC_ACCOUNTLEDGER_GOLD.ItemClick, AC_ACCOUNTLEDGER_SILVER.ItemClick, AC_TRIAL_BALANCE_DETAILED.ItemClick, AC_DAYBOOK_DAYBOOK.ItemClick, AC_DAYBOOKLEDGER.ItemClick, AC_DAYBOOK_ENTRY_SUMMARY.ItemClick, PR_BOOK_STOCK.ItemClick, PR_TRANS_DETAILED.ItemClick, PR_TRANS_PRODUCT_SUMMARY.ItemClick, SI_PRODUCT_SALESS.ItemClick, SI_CUSTOMER_ORDER_INFO.ItemClick, PB_DAYBOOK.ItemClick, SI_APPROVAL_SUMMARY.ItemClick, SI_APPROVAL_PENDING.ItemClick, AC_SHORTS_SPLIT_SUMMARY.ItemClick
        ' These three steps run on every click, even when the report turns out to be open already.
        MainPanel.Visible = False
        RibbonMinMize()
        ReportQueries()
        Dim StrCaption As String = e.Item.Caption
        Dim StrName As String = e.Item.Name

        ' CHK becomes 1 when any open document's caption equals the clicked caption. Clicking the
        ' same item twice selects the existing window instead of opening a second one. The loop
        ' does not stop at a match, so with several matches the last one selected ends up in
        ' front.
        Dim CHK As Integer = 0
        For N As Integer = 0 To DocumentManager1.View.Documents.Count - 1
            If DocumentManager1.View.Documents(N).Caption = StrCaption Then
                DocumentManager1.View.Documents(N).Form.Select()
                CHK = 1
            End If
        Next
        ' RibbonMinMize runs a second time here, only on the path that opens a new report.
        If CHK = 0 Then
            RibbonMinMize()
            LoadReport(e.Item, StrCaption, StrName)
        End If
    End Sub

    ''' <summary>
    ''' ObjFrom is typed Object, so its members are resolved at run time; the object passed in must
    ''' expose Tag, AccessibleName, Caption, AccessibleDescription, Description and Name.
    ''' </summary>
    Public Sub LoadReport(ByVal ObjFrom As Object, ByVal StrCaption As String, ByVal StrName As String)
        Dim REPORTTEMP As New MASTER_REPORT2

        REPORTTEMP.Tag = StrName '--FORMINTIALIZES
        ' The clicked item's properties are copied onto the report form's Reportbutton, so the
        ' form carries the identity of the report it was opened for.
        REPORTTEMP.Reportbutton.Tag = ObjFrom.Tag
        REPORTTEMP.Reportbutton.AccessibleName = ObjFrom.AccessibleName
        REPORTTEMP.Reportbutton.Caption = ObjFrom.Caption
        REPORTTEMP.Reportbutton.AccessibleDescription = ObjFrom.AccessibleDescription
        REPORTTEMP.Reportbutton.Description = ObjFrom.Description
        REPORTTEMP.Reportbutton.Name = ObjFrom.Name
        ' This Text is the caption that Report_ItemClick later matches against open documents.
        REPORTTEMP.Text = StrCaption
        ' Setting MdiParent opens the report as a child of this form, where the caption check can
        ' find it.
        REPORTTEMP.MdiParent = Me
        REPORTTEMP.Show()
    End Sub
#End Region

    Private Sub SK_SKINS_GalleryItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles SK_SKINS.GalleryItemClick
        Dim StrSkinName As String = e.Item.Caption
        Try
            ' The skin is only recorded here, not applied; the file holds just the gallery
            ' caption, and any failure is silently ignored.
            Dim StrSkinPath As String = Application.StartupPath + "\skin.telvirix"

            ' Passing False overwrites the file, so it always contains only the most recent skin
            ' name.
            Dim file As System.IO.StreamWriter = New System.IO.StreamWriter(StrSkinPath, False)
            file.Write(StrSkinName)
            file.Close()


        Catch ex As Exception

        End Try

    End Sub
    Private Sub PortSettings_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PortSettings.ItemClick
        Try
            Dim frm As New PORT_SETTINGS
            ' The dialog is modal, so this handler waits until it closes; any exception it raises
            ' is swallowed.
            frm.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub


End Class
