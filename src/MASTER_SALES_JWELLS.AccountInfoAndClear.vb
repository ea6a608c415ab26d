' Resets a jewellery sales form for a fresh entry, chooses the account it starts with, and
' normalises empty grid cell tags. Clear zeroes the totals, arrays and grids, stamps the current
' date, then calls Accountinfor so that TAccount.Tag holds an account ID before InvoiceID runs.
' ASSINGNULLVALUE and AssignInfo replace blank tags in a PGrid row with the text "Null".
Imports SelnoNix.General_Class
Imports DevExpress.XtraGrid.Views.Layout.ViewInfo
Imports System.Data.SqlClient
Imports System.Math
Imports MySql.Data.MySqlClient

Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    Private WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents O_DGV As MyDGVSearch
    Public WithEvents BTNCancel As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Private WithEvents LCInvoicevalue As System.Windows.Forms.Label
    Private WithEvents LRefund As System.Windows.Forms.Label
    Private WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents LBalance As System.Windows.Forms.Label
    Private WithEvents Label41 As System.Windows.Forms.Label
    Private WithEvents LCard As System.Windows.Forms.Label

#Region "Function"
    Public Sub Accountinfor(Optional ByVal strName As String = "")
        Try

            ' For "Creditcard", the lowest ID of an account named CREDITCARD is used. If
            ' SingleInteger gives 0, the GoTo jumps into the Else branch and the default account
            ' is used instead. Any other strName, including the empty default, takes the default
            ' directly.
            If strName = "Creditcard" Then
                Dim iAccountID As Integer
                iAccountID = General_Class.SingleInteger("Select min(id)  From Master_Account Where Name=N'CREDITCARD'", False)
                If iAccountID <> 0 Then
                    TAccount.Tag = iAccountID
                Else
                    GoTo DCNAHAKKINDA
                End If
            Else
DCNAHAKKINDA:
                ' The default is the lowest ID among accounts with AccountType 1 and isgroup 0.
                TAccount.Tag = General_Class.SingleInteger("Select min(id) Id From Master_Account Where AccountType=1 and isgroup=0", False)
            End If

            ' Four separate lookups on the chosen ID fill the account name and a three-line block
            ' of full name, address and city, split by line breaks.
            TAccount.Text = singleString("Select Name From Master_Account Where ID='" & TAccount.Tag & "'")
            LAcccountinformation.Text = singleString("Select FullName from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
            LAcccountinformation.Text = LAcccountinformation.Text & singleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
            LAcccountinformation.Text = LAcccountinformation.Text & singleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")


        Catch ex As Exception
            ' The error is only shown in a message box, so the caller carries on with whatever Tag
            ' and Text were set before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub Clear()
        LOldGold.AccessibleDescription = ""
        ' Array.Clear keeps each array's length and resets every element to its default value.
        Array.Clear(AL_OldGold, 0, AL_OldGold.Length)
        Array.Clear(AL_Chit, 0, AL_Chit.Length)
        PGrid.Rows.Clear()

        ChitLBL.Text = "0.00"
        LDiscount_II.AccessibleName = "%"
        ' DateValue must be set before TDate and the invoice number below read it.
        DateValue = Now
        LOldGold.Text = 0
        O_DGV.Rows.Clear()
        TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
        TCashreceipt.Text = ""
        TCashreceipt.Tag = ""
        LStatus.Text = ""
        LDiscount_II.Tag = 0
        TBatchNo.Clear()
        LDiscount_II.Text = "0.00"
        Accountinfor()
        ' The invoice number is built from the date and account that were just reset above.
        TInvoice.Text = InvoiceID(Salestype.Text, TABLE + "_Header", val(MAINFORM.Username.Tag), TInvoice.Tag, val(TAccount.Tag), Format(DateValue, "dd/MM/yy"), "")
        LRefund.Text = "0.00"
        LBalance.Text = "0.00"
        LInvoiceamount.Text = "0.00"
        LCard.Text = "0.00"
        LVoucher.Text = "0.00"
        LCInvoicevalue.Text = "0.00"
        LQty.Text = "0.00"
        LTax.Text = "0.00"
        LUnitQtyText = "0.00"
        LFreeQtyText = "0.00"
        LMrpValueText = "0.00"
        LDiscountText = "0.00"
        LNetamount.Text = "0.00"
        LInvoicevalue.Text = "0.00"
        BTNDELETE.Visible = False
        BTNReprint.Visible = False
        ' A hold table is switched back to its original table in NEW mode only when that original
        ' name contains "sales", ignoring case.
        If TABLE.ToLower.Contains("hold") Then
            If ORIGINALTABLE.ToLower.Contains("sales") Then
                TABLE = ORIGINALTABLE
                MODE = "NEW"
            End If
        End If
    End Sub

    ''GRID DATAS
    Public Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        ' The checks are nested so that val is never reached with Nothing or DBNull. A Tag that
        ' val reads as 0, such as "0", also becomes "Null".
        Dim CHECK As Boolean = False
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then CHECK = True
        If CHECK = False Then
            If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) Then CHECK = True
        End If
        If CHECK = False Then
            If val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then CHECK = True
        End If
        If CHECK = True Then PGrid.Rows(I).Cells(COLNAME).Tag = "Null"


    End Sub

    ''' <summary>
    ''' Normalises the TAX, Salesman and BatchNo cells of row I, in that order, through
    ''' ASSINGNULLVALUE.
    ''' </summary>
    Public Sub AssignInfo(ByVal I As Integer)
        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "Salesman")
        ASSINGNULLVALUE(I, "BatchNo")
    End Sub

#End Region

End Class
