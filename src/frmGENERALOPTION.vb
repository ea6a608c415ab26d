' Shows the rows of the General_Settings table in this form's editors when the form opens. The
' Load handler calls LOADDATA. LOADDATA reads every row, takes the Description column as a key and
' copies Value1 to Value4 into the controls tied to that key. A key with no matching Case is
' ignored. A control whose key has no row keeps its designer value.
Partial Public Class frmGENERALOPTION
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmGENERALOPTION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LOADDATA()
    End Sub
    ''' <summary>
    ''' Only fills controls from the table; nothing here writes back. If two rows share a
    ''' Description, the later row's values overwrite the earlier ones.
    ''' </summary>
    Sub LOADDATA()
        Dim dt_temp As New DataTable
        ' Isnull turns a null Value2 to Value4 into an empty string, so the String assignments
        ' below don't receive DBNull.
        dt_temp = General_Class.Get_Datatable("SELECT Description,Value1,Isnull(Value2,''),Isnull(Value3,''),Isnull(Value4,'') From General_Settings")
        For i As Integer = 0 To dt_temp.Rows.Count - 1
            ' Columns are read by position, so the SELECT order must stay Description first, then
            ' Value1 to Value4.
            Dim ID As String = dt_temp.Rows(i)(0)
            Dim Value1 As String = dt_temp.Rows(i)(1)
            Dim Value2 As String = dt_temp.Rows(i)(2)
            Dim Value3 As String = dt_temp.Rows(i)(3)
            Dim Value4 As String = dt_temp.Rows(i)(4)
            Select Case ID
                Case "TOPSEARCH"
                    TXT_TOPSEARCH.Text = Value1
                Case "GRID_ROW_HEIGHT"
                    TXT_GRID_ROW_HEIGHT.Text = Value1
                Case "VEGITABLEREAD"
                    ' Val reads the leading numeric text and the result becomes a CheckState. For
                    ' example, "1" gives Checked, while "0", "" or non-numeric text gives 0, which
                    ' is Unchecked.
                    CHK_VEGITABLEREAD.CheckState = Val(Value1)
                    ' Passing through Val normalises the limit, so "12abc" shows as "12" and an
                    ' empty Value2 shows as "0".
                    Txt_Substring_Limit.Text = Val(Value2)
                Case "ACCOUNTS_ENTRY_TAX_VISIBILITY"
                    CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Text = Value1
                Case "STOCK_ANALYSIS_REPORT"
                    CMB_STOCK_ANALYSIS_REPORT.Text = Value1
                Case "NEGATIVE_WASTAGES_ALLOW_SALES"
                    CHK_NEGATIVE_WASTAGES_ALLOW_SALES.CheckState = Val(Value1)
                Case "PURCHASE_DEFAULT_PRODUCT_FORM"
                    CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Text = Value1
                Case "JEWELLERY_DIALOG_DATAS_SHOWS"
                    CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Text = Value1
                Case "JWELLCHIT_RECEIPT_SHOW_ALL_MONTH"
                    CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.CheckState = Val(Value1)
                Case "LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"
                    CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.CheckState = Val(Value1)
                Case "Sales_Chits_Allow_Add_Other_Account_Chits"
                    CHK_Sales_Chits_Allow_Add_Other_Account_Chits.CheckState = Val(Value1)
                Case "Enable_Gold_Silver_Prefix_Sales_And_Pure"
                    CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.CheckState = Val(Value1)
                Case "NO_NEED_SALES_DISPLAY_STOCK_DETAILS"
                    CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.CheckState = Val(Value1)
                Case "Chit_Member_ID_Prefix"
                    TXT_Chit_Member_ID_Prefix.Text = Value1
                    ' The start and end numbers go through Val like the barcode range, so an empty
                    ' range shows as "0". The prefix in Value1 is copied unchanged.
                    TXT_Chit_Startfrom.Text = Val(Value2)
                    TXT_Chit_To.Text = Val(Value3)
                Case "Pawn_Member_ID_Prefix"
                    TXT_Pawn_Member_ID_Prefix.Text = Value1
                    TXT_Pawn_Startfrom.Text = Val(Value2)
                    TXT_Pawn_To.Text = Val(Value3)
                Case "Chit_Receipt_Single_For_A_Month"
                    CHK_Chit_Receipt_Single_For_A_Month.CheckState = Val(Value1)
                Case "LEDGER_ACCOUNT_DATE_VOUCHER"
                    CHK_LEDGER_ACCOUNT_DATE_VOUCHER.CheckState = Val(Value1)
                Case "DAY_USER_BILL_VNO"
                    CHK_DAY_USER_BILL_VNO.CheckState = Val(Value1)
                Case "SMS"
                    CHK_SMS.CheckState = Val(Value1)
                Case "BUSINESSTYPE"
                    CMB_BUSINESSTYPE.Text = Value1
                Case "CHIT_GIFT_ISSUE_FORMAT"
                    CMB_CHIT_GIFT_ISSUE_FORMAT.Text = Value1
                Case "Auto_Print_Barcode_Dialog"
                    CHK_Auto_Print_Barcode_Dialog.CheckState = Val(Value1)
                Case "FIXED_PURITY_SALES"
                    CHK_FIXED_PURITY_SALES.CheckState = Val(Value1)
                    ' The purity values are copied as raw text, with no Val, so an empty column
                    ' leaves the box empty rather than showing "0".
                    TXT_RETAIL_PURITY.Text = Value2
                    TXT_WHOLE_SALES_PURITY.Text = Value3
                    txt_purepay_purity.Text = Value4
                Case "EDIT_SALES_INVOICE"
                    CHK_EDIT_SALES_INVOICE.CheckState = Val(Value1)
                    ' Value2 and Value3 set the combo text directly, so text that isn't one of the
                    ' items is still shown as typed.
                    CMB_EDIT_SALES_INVOICE.Text = Value2
                    CMB_EDIT_SALES_INVOICE_2.Text = Value3

                Case "Default_Sales"
                    CMB_Default_Sales.Text = Value1
                Case "SUB_ITEM_BASIS_TAG_PREFIX"
                    CHK_SUB_ITEM_BASIS_TAG_PREFIX.CheckState = Val(Value1)
                Case "Companywise"
                    CHK_Companywise.CheckState = Val(Value1)
                Case "Hallmark_Charges"
                    CHK_Hallmark_Charges.CheckState = Val(Value1)
                Case "EMPLOYEEIDSALES"
                    CHK_EMPLOYEEIDSALES.CheckState = Val(Value1)
                    ' Value2 is copied unchanged next to the flag's check state.
                    TXT_EMPLOYEEIDSALES.Text = Value2
                Case "No_Need_Tag_Scan_In_Ledger_Account"
                    CHK_No_Need_Tag_Scan_In_Ledger_Account.CheckState = Val(Value1)
                Case "Barcode_Number_System"
                    CHK_Barcode_Number_System.CheckState = Val(Value1)
                    TXT_Prefix.Text = Value2
                    ' Leading zeros are lost here: a stored start of "0005" gives Val 5 and shows
                    ' as "5". The end value in Value4 is handled the same way. The prefix keeps
                    ' its exact text.
                    TXT_Startfrom.Text = Val(Value3)
                    TXT_ENDWITH.Text = Val(Value4)
            End Select
        Next
    End Sub

End Class
