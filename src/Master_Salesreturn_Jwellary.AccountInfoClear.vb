' Loads the customer details shown on a sales return form and resets the form for a new entry.
' Accountinfor reads the account id held in TAccount.Tag and fills the name, address, city and
' phone labels, either from the company record for the cash case or from the chosen Master_Account
' row. Clear zeroes the payment fields and totals, empties the grid, sets the date and calls
' Accountinfor so the form starts on the cash account. Accountinfor and the date step in Clear
' swallow any exception.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars

Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents LCity As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LPhone As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Private WithEvents TAccount As DevExpress.XtraEditors.LabelControl
    Private WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Private WithEvents LBalance As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label64 As DevExpress.XtraEditors.LabelControl
    Public WithEvents Label67 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LFullName As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Fills the account labels from TAccount.Tag, so callers set the tag first; a failed lookup is
    ''' ignored and can leave the labels partly filled.
    ''' </summary>
    Public Sub Accountinfor()
        Try
            ' A tag of 0 or 37 both fall back to the cash account.
            If Val(TAccount.Tag) = 0 Or Val(TAccount.Tag) = 37 Then
                ' The lowest id among non-group accounts of type 1 becomes the tag, so the tag
                ' holds a real account id instead of 0 or 37.
                TAccount.Tag = SingleInteger("Select min(id) Id From Master_Account Where AccountType=1 and isgroup=0", False)
                TAccount.Text = "Cash"
                ' For cash, the name, address and city come from the company the main form has
                ' selected, and the phone is left blank.
                LFullName.Text = SingleString("Select Name From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LAddress.Text = SingleString("Select Address1 From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LCity.Text = SingleString("Select City From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LPhone.Text = ""
            Else
                TAccount.Text = SingleString("Select ShortName From Master_Account Where ID='" & TAccount.Tag & "'")
                LFullName.Text = SingleString("Select FullName From Master_Account Where ID='" & TAccount.Tag & "'")
                ' A line break is appended to the address here, unlike the cash branch.
                LAddress.Text = SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
                LCity.Text = SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")
                LPhone.Text = SingleString("Select Phone1 from Master_Account Where ID='" & TAccount.Tag & "'")
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub Clear()
        VNoID = 0
        ' The invoice number is built before the tag is reset on the next line. It therefore uses
        ' the account still selected from the last entry, along with the sale type, user, type and
        ' the current DateValue.
        TInvoice.Text = InvoiceID(Salestype.Text, TABLE & "_Header", CStr(Val(MAINFORM.Username.Tag)), GATYPE.Text, CInt(Val(TAccount.Tag)), Format(DateValue, "dd/MM/yy"), "")
        TAccount.Tag = 0
        Term = "Cash"
        Accountinfor()
        LWeight.Text = "0"
        Card = 0
        CardTYpe = ""
        Voucher = 0
        Credit = 0
        CashReceipt = 0
        UPI = 0
        UPIService = ""
        Cheque = 0
        ChequeDate = "NULL"
        ChequeNo = ""
        ' These lines blank the labels that the call above just filled. The second Accountinfor
        ' call further down fills them again with the cash details.
        LAddress.Text = ""
        LCity.Text = ""

        LPhone.Text = ""
        TAccount.Text = ""
        LAddress.Text = ""
        PGrid.Rows.Clear()
        LDiscount_II.AccessibleName = "%"
        Try
            ' Once today passes the main form's valid date, the shown date is pinned to that date
            ' and DateValue keeps its old value. Before then, both follow today. A valid date that
            ' cannot be converted skips both.
            If Now.Date > CDate(MAINFORM.ValidDate) Then
                TDate.Text = Format(CDate(MAINFORM.ValidDate), "dddd,  dd , MMMM,  yyyy")
            Else
                DateValue = Now
                TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
            End If
        Catch ex As Exception

        End Try
        LStatus.Text = ""
        LDiscount_II.Tag = 0
        TBatchNo.Clear()
        LDiscount_II.Text = "0.00"
        Accountinfor()
        LRefund.Text = "0.00"
        LBalance.Text = "0.00"
        LInvoiceamount.Text = "0.00"
        LQty.Text = "0.00"
        LTax.Text = "0.00"
        LUnitQtyText = CDec("0.00")
        LFreeQtyText = CDec("0.00")
        LMrpValueText = CDec("0.00")
        LDiscountText = CDec("0.00")
        LNetamount.Text = "0.00"
        LInvoicevalue.Text = "0.00"
        BTNDELETE.Visible = False
        BTNReprint.Visible = False
        ' When the form was switched to a hold table, it goes back to the original table in NEW
        ' mode, but only if that table's name contains "sales".
        If TABLE.ToLower.Contains("hold") = True Then
            If ORIGINALTABLE.ToLower.Contains("sales") Then
                TABLE = ORIGINALTABLE
                MODE = "NEW"
            End If


        End If

    End Sub
End Class
