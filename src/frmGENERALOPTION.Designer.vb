<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGENERALOPTION
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Windows Form Designer generated code"
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Companywise As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Companywise As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents BTN_SMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_SMS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TXT_GRID_ROW_HEIGHT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_GRID_ROW_HEIGHT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents G_PNL2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TXT_TOPSEARCH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_TOPSEARCH As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PNL2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Hallmark_Charges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Hallmark_Charges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Barcode_Number_System As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Barcode_Number_System As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Prefix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Startfrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_ENDWITH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BTN_EMPLOYEEIDSALES As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_EMPLOYEEIDSALES As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents CMB_BUSINESSTYPE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_BUSINESSTYPE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents BTN_No_Need_Tag_Scan_In_Ledger_Account As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_No_Need_Tag_Scan_In_Ledger_Account As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents CMB_Default_Sales As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_Default_Sales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TXT_WHOLE_SALES_PURITY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_FIXED_PURITY_SALES As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_FIXED_PURITY_SALES As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents BTN_SUB_ITEM_BASIS_TAG_PREFIX As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_SUB_ITEM_BASIS_TAG_PREFIX As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents BTN_LEDGER_ACCOUNT_DATE_VOUCHER As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_LEDGER_ACCOUNT_DATE_VOUCHER As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Auto_Print_Barcode_Dialog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Auto_Print_Barcode_Dialog As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents BTN_DAY_USER_BILL_VNO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_DAY_USER_BILL_VNO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_RETAIL_PURITY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents BTN_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_JWELLCHIT_RECEIPT_SHOW_ALL_MONTH As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Chit_Receipt_Single_For_A_Month As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Chit_Receipt_Single_For_A_Month As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Chit_Member_ID_Prefix As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents l1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Chit_Member_ID_Prefix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Chit_Startfrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Chit_To As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Sales_Chits_Allow_Add_Other_Account_Chits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Sales_Chits_Allow_Add_Other_Account_Chits As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Pawn_Member_ID_Prefix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Pawn_Startfrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TXT_Pawn_To As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BTN_Pawn_Member_ID_Prefix As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents BTN_NO_NEED_SALES_DISPLAY_STOCK_DETAILS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_NO_NEED_SALES_DISPLAY_STOCK_DETAILS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents CMB_CHIT_GIFT_ISSUE_FORMAT As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_CHIT_GIFT_ISSUE_FORMAT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Enable_Gold_Silver_Prefix_Sales_And_Pure As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_Enable_Gold_Silver_Prefix_Sales_And_Pure As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents BTN_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_LEDGER_ACCOUNT_SHOW_ALL_PRODUCT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TXT_EMPLOYEEIDSALES As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents CMB_JEWELLERY_DIALOG_DATAS_SHOWS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_JEWELLERY_DIALOG_DATAS_SHOWS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LEBEL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents CMB_PURCHASE_DEFAULT_PRODUCT_FORM As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_PURCHASE_DEFAULT_PRODUCT_FORM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents CMB_ACCOUNTS_ENTRY_TAX_VISIBILITY As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_ACCOUNTS_ENTRY_TAX_VISIBILITY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents BTN_NEGATIVE_WASTAGES_ALLOW_SALES As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_NEGATIVE_WASTAGES_ALLOW_SALES As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CMB_STOCK_ANALYSIS_REPORT As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_STOCK_ANALYSIS_REPORT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents BTN_VEGITABLEREAD As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_VEGITABLEREAD As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Substring_Limit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_purepay_purity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents CMB_EDIT_SALES_INVOICE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BTN_EDIT_SALES_INVOICE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CHK_EDIT_SALES_INVOICE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CMB_EDIT_SALES_INVOICE_2 As DevExpress.XtraEditors.ComboBoxEdit
#End Region

End Class
