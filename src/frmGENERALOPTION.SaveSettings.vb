' Lets the user save general options one at a time, each with its own button, and stores up to
' four text values per option. A single click handler works out which option was clicked from the
' button's name and reads that option's controls into four value slots. It then updates the
' option's entries in MAINFORM's four in-memory collections and inserts or updates the matching
' General_Settings row, keyed by DESCRIPTION. EXTRAFIELD_SAVE does the same database upsert for
' callers that supply the values directly, but it leaves the in-memory collections unchanged.
Partial Public Class frmGENERALOPTION
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Button_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
    Handles _
    BTN_Companywise.Click, _
    BTN_SMS.Click, _
    BTN_NEGATIVE_WASTAGES_ALLOW_SALES.Click, _
    BTN_GRID_ROW_HEIGHT.Click, _
    BTN_TOPSEARCH.Click, _
    BTN_Hallmark_Charges.Click, _
    BTN_Barcode_Number_System.Click, _
    BTN_EMPLOYEEIDSALES.Click, _
    BTN_BUSINESSTYPE.Click, _
    BTN_No_Need_Tag_Scan_In_Ledger_Account.Click, _
    BTN_Default_Sales.Click, _
    BTN_FIXED_PURITY_SALES.Click, _
    BTN_SUB_ITEM_BASIS_TAG_PREFIX.Click, _
    BTN_Auto_Print_Barcode_Dialog.Click, _
    BTN_DAY_USER_BILL_VNO.Click, _
    BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.Click, _
    BTN_Chit_Receipt_Single_For_A_Month.Click, _
    BTN_Chit_Member_ID_Prefix.Click, _
    BTN_Sales_Chits_Allow_Add_Other_Account_Chits.Click, _
    BTN_Pawn_Member_ID_Prefix.Click, _
    BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.Click, _
    BTN_CHIT_GIFT_ISSUE_FORMAT.Click, _
    BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure.Click, _
    BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.Click, _
    BTN_JEWELLERY_DIALOG_DATAS_SHOWS.Click, _
    BTN_PURCHASE_DEFAULT_PRODUCT_FORM.Click, _
    BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY.Click, _
    BTN_STOCK_ANALYSIS_REPORT.Click, _
    BTN_VEGITABLEREAD.Click, _
    BTN_EDIT_SALES_INVOICE.Click
        ' The option key is the button name without its prefix, so BTN_SMS gives "SMS". Each Case
        ' label below must match this text exactly. If a button is renamed without changing its
        ' label, no Case runs and all four values are saved as empty strings.
        Dim OPTION_NAME As String = Sender.Name.ToString.Replace("BTN_", "")
        ' Set by the insert or update and used only to decide whether to show the success message.
        Dim msave As Boolean
        ' Slots an option doesn't use stay "" and are still written. Saving an option therefore
        ' clears any earlier value in its unused columns.
        Dim MVALUES1 As String = ""
        Dim MVALUES2 As String = ""
        Dim MVALUES3 As String = ""
        Dim MVALUES4 As String = ""

        Select Case OPTION_NAME
            Case "TOPSEARCH"
                MVALUES1 = TXT_TOPSEARCH.Text
            Case "GRID_ROW_HEIGHT"
                ' Val keeps only the leading numeric part of the text. "25.5" is stored as "25.5",
                ' "30px" as "30", and blank text as "0".
                MVALUES1 = Val(TXT_GRID_ROW_HEIGHT.Text)
            Case "VEGITABLEREAD"
                MVALUES1 = Val(CHK_VEGITABLEREAD.CheckState)
                MVALUES2 = Txt_Substring_Limit.Text
            Case "PURCHASE_DEFAULT_PRODUCT_FORM"
                MVALUES1 = CMB_PURCHASE_DEFAULT_PRODUCT_FORM.Text
            Case "STOCK_ANALYSIS_REPORT"
                MVALUES1 = CMB_STOCK_ANALYSIS_REPORT.Text
            Case "Chit_Receipt_Single_For_A_Month"
                MVALUES1 = Val(CHK_Chit_Receipt_Single_For_A_Month.CheckState)
            Case "NEGATIVE_WASTAGES_ALLOW_SALES"
                MVALUES1 = Val(CHK_NEGATIVE_WASTAGES_ALLOW_SALES.CheckState)

            Case "ACCOUNTS_ENTRY_TAX_VISIBILITY"
                MVALUES1 = CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY.Text

            Case "Sales_Chits_Allow_Add_Other_Account_Chits"
                MVALUES1 = Val(CHK_Sales_Chits_Allow_Add_Other_Account_Chits.CheckState)

            Case "JEWELLERY_DIALOG_DATAS_SHOWS"
                MVALUES1 = CMB_JEWELLERY_DIALOG_DATAS_SHOWS.Text
            Case "LEDGER_ACCOUNT_SHOW_ALL_PRODUCT"
                MVALUES1 = Val(CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT.CheckState)
            Case "Enable_Gold_Silver_Prefix_Sales_And_Pure"
                MVALUES1 = Val(CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure.CheckState)
            Case "Chit_Member_ID_Prefix"
                MVALUES1 = TXT_Chit_Member_ID_Prefix.Text
                ' A range stored next to the prefix. Val turns non-numeric bounds into "0" rather
                ' than failing.
                MVALUES2 = Val(TXT_Chit_Startfrom.Text)
                MVALUES3 = Val(TXT_Chit_To.Text)

            Case "Pawn_Member_ID_Prefix"
                MVALUES1 = TXT_Pawn_Member_ID_Prefix.Text
                MVALUES2 = Val(TXT_Pawn_Startfrom.Text)
                MVALUES3 = Val(TXT_Pawn_To.Text)
            Case "JWELLCHIT_RECEIPT_SHOW_ALL_MONTH"
                MVALUES1 = Val(CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH.CheckState)
            Case "NO_NEED_SALES_DISPLAY_STOCK_DETAILS"
                MVALUES1 = Val(CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS.CheckState)
            Case "Companywise"
                MVALUES1 = Val(CHK_Companywise.CheckState)
            Case "SMS"
                MVALUES1 = Val(CHK_SMS.CheckState)
            Case "Auto_Print_Barcode_Dialog"
                MVALUES1 = Val(CHK_Auto_Print_Barcode_Dialog.CheckState)

            Case "LEDGER_ACCOUNT_DATE_VOUCHER"
                MVALUES1 = Val(CHK_LEDGER_ACCOUNT_DATE_VOUCHER.CheckState)
            Case "DAY_USER_BILL_VNO"
                MVALUES1 = Val(CHK_DAY_USER_BILL_VNO.CheckState)

            Case "BUSINESSTYPE"
                MVALUES1 = CMB_BUSINESSTYPE.Text
            Case "CHIT_GIFT_ISSUE_FORMAT"
                MVALUES1 = CMB_CHIT_GIFT_ISSUE_FORMAT.Text
            Case "FIXED_PURITY_SALES"
                MVALUES1 = Val(CHK_FIXED_PURITY_SALES.CheckState)
                ' The three purity texts are stored as typed, with no numeric conversion, unlike
                ' the Val-converted bounds used by the prefix options.
                MVALUES2 = TXT_RETAIL_PURITY.Text
                MVALUES3 = TXT_WHOLE_SALES_PURITY.Text
                MVALUES4 = txt_purepay_purity.Text

            Case "Default_Sales"
                MVALUES1 = CMB_Default_Sales.Text
            Case "No_Need_Tag_Scan_In_Ledger_Account"
                MVALUES1 = Val(CHK_No_Need_Tag_Scan_In_Ledger_Account.CheckState)
            Case "SUB_ITEM_BASIS_TAG_PREFIX"
                MVALUES1 = Val(CHK_SUB_ITEM_BASIS_TAG_PREFIX.CheckState)
            Case "Hallmark_Charges"
                MVALUES1 = Val(CHK_Hallmark_Charges.CheckState)
            Case "EMPLOYEEIDSALES"
                MVALUES1 = Val(CHK_EMPLOYEEIDSALES.CheckState)
                MVALUES2 = TXT_EMPLOYEEIDSALES.Text
            Case "EDIT_SALES_INVOICE"
                MVALUES1 = Val(CHK_EDIT_SALES_INVOICE.CheckState)
                MVALUES2 = CMB_EDIT_SALES_INVOICE.Text
                MVALUES3 = CMB_EDIT_SALES_INVOICE_2.Text

            Case "Barcode_Number_System"
                MVALUES1 = Val(CHK_Barcode_Number_System.CheckState)
                MVALUES2 = TXT_Prefix.Text
                ' Value1 holds the check state, Value2 the prefix, and Value3 and Value4 the
                ' numeric start and end.
                MVALUES3 = Val(TXT_Startfrom.Text)
                MVALUES4 = Val(TXT_ENDWITH.Text)

        End Select

        ' Any existing entry for the option is removed before the new value is added. Each
        ' collection then holds one current value per option, and other forms reading MAINFORM see
        ' the change without reloading from the database.
        If MAINFORM.GENERAL_OPTIONS_1.Contains(OPTION_NAME) Then
            MAINFORM.GENERAL_OPTIONS_1.Remove(OPTION_NAME)
        End If
        MAINFORM.GENERAL_OPTIONS_1.Add(OPTION_NAME, MVALUES1)
        If MAINFORM.GENERAL_OPTIONS_2.Contains(OPTION_NAME) Then
            MAINFORM.GENERAL_OPTIONS_2.Remove(OPTION_NAME)
        End If
        MAINFORM.GENERAL_OPTIONS_2.Add(OPTION_NAME, MVALUES2)


        If MAINFORM.GENERAL_OPTIONS_3.Contains(OPTION_NAME) Then
            MAINFORM.GENERAL_OPTIONS_3.Remove(OPTION_NAME)
        End If
        MAINFORM.GENERAL_OPTIONS_3.Add(OPTION_NAME, MVALUES3)

        If MAINFORM.GENERAL_OPTIONS_4.Contains(OPTION_NAME) Then
            MAINFORM.GENERAL_OPTIONS_4.Remove(OPTION_NAME)
        End If
        MAINFORM.GENERAL_OPTIONS_4.Add(OPTION_NAME, MVALUES4)

        ' An upsert: a COUNT on DESCRIPTION decides between INSERT and UPDATE. The UPDATE writes
        ' every row whose DESCRIPTION matches.
        msave = False
        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='" & SQL_TEXT(OPTION_NAME) & "'", False) = 0 Then
            msave = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & SQL_TEXT(MVALUES1) & "','" & SQL_TEXT(MVALUES2) & "','" & SQL_TEXT(MVALUES3) & "','" & SQL_TEXT(MVALUES4) & "','" & SQL_TEXT(OPTION_NAME) & "')")
        Else
            msave = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & SQL_TEXT(MVALUES1) & "',Value2='" & SQL_TEXT(MVALUES2) & "',Value3='" & SQL_TEXT(MVALUES3) & "',Value4='" & SQL_TEXT(MVALUES4) & "' WHERE DESCRIPTION='" & SQL_TEXT(OPTION_NAME) & "'")
        End If
        ' Only success is reported. A failed write shows nothing here, and the in-memory
        ' collections already hold the new values.
        If msave = True Then
            MsgBox("Stored Successfully")
        End If

    End Sub

    ''' <summary>
    ''' Upserts an arbitrary key into General_Settings, with missing values written as "". Its
    ''' result is not returned or shown, and MAINFORM's option collections are not updated.
    ''' </summary>
    Sub EXTRAFIELD_SAVE(ByVal FIELDNAME As String, Optional ByVal VALUES1 As String = "", Optional ByVal VALUES2 As String = "", Optional ByVal VALUES3 As String = "", Optional ByVal VALUES4 As String = "")

        Dim msave As Boolean = False
        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='" & SQL_TEXT(FIELDNAME) & "'", False) = 0 Then
            msave = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & SQL_TEXT(VALUES1) & "','" & SQL_TEXT(VALUES2) & "','" & SQL_TEXT(VALUES3) & "','" & SQL_TEXT(VALUES4) & "','" & SQL_TEXT(FIELDNAME) & "')")
        Else
            msave = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & SQL_TEXT(VALUES1) & "',Value2='" & SQL_TEXT(VALUES2) & "',Value3='" & SQL_TEXT(VALUES3) & "',Value4='" & SQL_TEXT(VALUES4) & "' WHERE DESCRIPTION='" & SQL_TEXT(FIELDNAME) & "'")
        End If

    End Sub

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal. Nothing becomes "", and each quote is
    ''' doubled, so O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SQL_TEXT(ByVal VALUE As String) As String
        Return If(VALUE, "").Replace("'", "''")
    End Function


    ''' <summary>
    ''' Does nothing. The check box's state is read only when its save button is clicked.
    ''' </summary>
    Private Sub CHK_No_Need_Tag_Scan_In_Ledger_Account_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_No_Need_Tag_Scan_In_Ledger_Account.CheckedChanged

    End Sub

    Private Sub TabNavigationPage1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TabNavigationPage1.Paint

    End Sub
End Class
