' Declares the ribbon form's menu items, popup menus and a set of form-level state fields, as one
' part of a partial class. The bar buttons and popup menus are declared WithEvents, so event
' handlers in the class can bind to them through Handles clauses. The public fields can be read
' and written by any code that holds the form instance, so they act as shared state for it. None
' is initialized here, so each keeps its type's default value until something assigns it.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Design
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Docking2010.Views
Imports System.IO


Imports SelnoNix.DataBase
Imports SelnoNix.Logger
Imports System.Data.SqlClient

Imports System.Xml.Serialization
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field starts as Nothing. Assigning a new item to one moves every
    ''' Handles-bound handler from the old object to the new one.
    ''' </summary>
    Friend WithEvents AC_ACCOUNTLEDGER_GOLD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_ACCOUNTLEDGER_SILVER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appAccountSumary As DevExpress.XtraBars.PopupMenu
    Friend WithEvents AC_TRIAL_BALANCE_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appApproval As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SI_SALES_APPROVALS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_SALES_APPROVAL_RETURN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBAYBOOK_ENTRY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBOOK_ENTRY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBOOK_DAYBOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBOOKLEDGER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_DAYBOOK_ENTRY_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appDaybookentry As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SI_TAX_E_INVOICE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_STOCKTRANSACTION As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_BOOK_STOCK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appBookStock As DevExpress.XtraBars.PopupMenu
    Friend WithEvents addTrans As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PR_TRANS_DETAILED As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PR_TRANS_PRODUCT_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents addProductSales As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SI_PRODUCT_SALESS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_CUSTOMER_ORDER_INFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PB_DAYBOOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SI_APPROVAL_SUMMARY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appApprovalrep As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SI_APPROVAL_PENDING As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PortSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_WHOLE_SALES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AC_SHORTS_SPLIT_SUMMARY As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Reference-typed fields here, including every Hashtable and ArrayList, are Nothing until
    ''' assigned. Reading them or adding to them before that throws a NullReferenceException.
    ''' </summary>
    Public ValidDate As String
    Public EnterPrice As Integer
    Public PreviewTABOBject As System.Windows.Forms.PrintPreviewDialog
    Public Preview_TAB_BILLLID As Integer
    Public TAMIL As Hashtable
    Public ENGLISH As Hashtable
    Public ArrWordList As Hashtable
    Public tArrWordList As Hashtable
    Public AccountDetails As String
    Public MVNo As String
    ''' <summary>
    ''' A Dim at class level makes PATH private to the form, as it does for MNU_Click and
    ''' Companywise further down.
    ''' </summary>
    Dim PATH As String
    Public PurchaseList As ArrayList
    Public SalesList As ArrayList
    Public InventoryList As ArrayList
    Public ProductionList As ArrayList
    Public CashList As ArrayList
    ''' <summary>
    ''' These Integer fields start at 0 until set, as do the FNO fields and EnterPrice.
    ''' </summary>
    Public P_NO As Integer
    Public I_NO As Integer
    Public s_NO As Integer
    Public C_NO As Integer
    Public PR_NO As Integer
    Public SalesFNO As Integer
    Public Company_Prefix As String
    Public PurchaseFNO As Integer
    Public InventoryFNO As Integer
    Public ProductionFNO As Integer
    Public CashFNO As Integer
    ''' <summary>
    ''' EndDate and ServerDate hold DateTime.MinValue until they are assigned.
    ''' </summary>
    Public EndDate As System.DateTime
    Public Current_Grid_Form As String
    Private PRINTER_PATH As String
    Private MENU_HLIST As Hashtable
    ''' <summary>
    ''' One As clause covers every name in the list, so all four GENERAL_OPTIONS fields are
    ''' Hashtable. In the same way, Address, City and Licence on the next line are all String.
    ''' </summary>
    Public GENERAL_OPTIONS_1, GENERAL_OPTIONS_2, GENERAL_OPTIONS_3, GENERAL_OPTIONS_4 As Hashtable
    Public Address, City, Licence As String

    ''' <summary>
    ''' This flag starts as False, since it is never initialized here.
    ''' </summary>
    Public STOPCLOSE As Boolean
    Public Can_Vas_Date As String
    Public Can_Vas_AmC_Period As Integer
    Public ServerDate As System.DateTime
    Public M_Constr As String
    Public PrinterArrayList As ArrayList
    Private ATS As ArrayList
    Private HTS As Hashtable
    Dim MNU_Click As Hashtable
    Dim Companywise As Integer

End Class
