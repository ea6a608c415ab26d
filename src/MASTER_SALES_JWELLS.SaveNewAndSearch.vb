' Runs part of a sales entry form: it stores the item grid's column layout, adjusts the current
' row's quantity from the batch box, saves and then resets the voucher, picks a customer account,
' and finds a saved invoice to view. The chosen account's ID, price list and discount ride on
' TAccount's Tag, AccessibleName and AccessibleDescription, which PRICELIST_DISCOUNT then reads.
' The search sets the form's AccessibleName to "VIEW" so that Goto_Edit loads the invoice instead
' of clearing, then resets it.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTab
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet

Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    'EDITVOUCHER PURPOSE

#Region "FORMSETTINGS"

#End Region

#Region "PREVIOUSCONTROLS"
    Private Sub BTNSaveTemplate_Click(sender As System.Object, e As System.EventArgs) Handles BTNSaveTemplate.Click
        Dim Save As Boolean = False
        ' Layout rows are keyed by "JL_" plus the sales type, so each sales type keeps its own
        ' layout.
        Dim QGridName As String = SqlText("JL_" & Salestype.Text)
        ' All rows for this grid are removed first, so the update branch below only runs for a
        ' field already inserted earlier in this loop.
        Cmd_Execute("Delete from GridAdjustment Where GridName='" & QGridName & "'")

        For I = 0 To PGrid.ColumnCount - 1
            Dim QField As String = SqlText(PGrid.Columns(I).Name)

            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & QField & "' And GridName='" & QGridName & "'", False) = 0 Then
                ' Cmd_Execute always runs before the AndAlso test, so one failure doesn't stop
                ' later columns being written. With three columns where the second fails, Save
                ' becomes False at I = 1 and stays False.
                Save = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & QGridName & "','" & QField & "','" & PGrid.Columns(I).Width & "','" & SqlText(PGrid.Columns(I).HeaderText) & "','" & PGrid.Columns(I).Visible & "','" & PGrid.Columns(I).DisplayIndex & "')") AndAlso (I = 0 OrElse Save)
            Else
                Save = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(I).Width & "' Where Field='" & QField & "' And GridName='" & QGridName & "'") AndAlso (I = 0 OrElse Save)
            End If
        Next

        ' Save is True only when every column was stored, and stays False when the grid has no columns.
        If Save = True Then
            MsgBox("Template Saved")
        Else
            MsgBox("Try Again! Failed")
        End If

    End Sub
    ''' <summary>
    ''' Doubles single quotes for use inside SQL literals and turns Nothing into an empty string;
    ''' for example O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal Value As Object) As String
        If Value Is Nothing Then Return ""
        Return CStr(Value).Replace("'", "''")
    End Function
    'Keypress
    Private Sub TBatchNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TBatchNo.KeyPress
        Try
            ' Any other key, or an empty grid, leaves the keystroke to the text box untouched.
            If PGrid.RowCount = 0 Or Not (CStr(e.KeyChar) = "-" Or CStr(e.KeyChar) = "+") Then Exit Sub

            If CStr(e.KeyChar) = "+" Then
                PGrid.CurrentRow.Cells("Quantity").Value = Val(PGrid.CurrentRow.Cells("Quantity").Value) + 1
            ElseIf CStr(e.KeyChar) = "-" Then
                ' With this option set to 1, the minus is typed into the box as a normal character
                ' and the quantity is left alone.
                If MAINFORM.GENERAL_OPTIONS_1!SHIFTMINUS = 1 Then Exit Sub
                ' Quantity never drops below 1; the keystroke is swallowed instead.
                If Val(PGrid.CurrentRow.Cells("Quantity").Value) = 1 Then
                    e.KeyChar = Chr(0) : Exit Sub
                End If
                PGrid.CurrentRow.Cells("Quantity").Value = Val(PGrid.CurrentRow.Cells("Quantity").Value) - 1

            End If
            ' The row total is recomputed before the form totals that depend on it.
            Call RowSummations(PGrid.CurrentRow.Index, "")
            Call Summations("")
            ' Setting the key to Chr(0) keeps the plus or minus out of the batch box.
            e.KeyChar = Chr(0) : Exit Sub
        Catch ex As Exception
        Finally

        End Try

    End Sub
    'Saving
    Public Sub ADDPOINTS(ByVal pc As Integer)

    End Sub
    ''' <summary>
    ''' The click event never passes PStr, so printing only happens when this is called directly
    ''' with "PRINT".
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As System.EventArgs, Optional PStr As String = "") Handles BTNSave.Click

        If SaveHeader() = True Then

            TBatchNo.Focus()
            If PStr = "PRINT" Then
                Try
                    Set_PrintInfo(Salestype.Text, TInvoice.Text, False, "")
                Catch ex As Exception
                End Try
            End If

            ' Print, SMS and reset each have their own Try, so a failure in one doesn't skip the
            ' next.
            Try
                'sms
                Send_sms(Salestype.Text, Action, TInvoice.Text)
            Catch ex As Exception

            End Try

            Try
                ' The sender here is not named BTNNew or BTNCancel, so the form clears without
                ' asking.
                BTNNew_Click(sender, e)
            Catch ex As Exception
            End Try

        End If
    End Sub
    ' Account Code
    Private Sub Creditaccount_Click(sender As System.Object, e As System.EventArgs) Handles TAccount.Click

        Using Q As New frmSEARCHDIALOG
            ' The extra filter limits the dialog to account types 3 and 4.
            Q.Tag = "ACCOUNT" : Q.Text = "CREDIT CUSTOMER" : Q.AccessibleDescription = " AND accounttype IN (3,4)"
            If Q.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' An ID of 0 means no account has that name, so the account editor opens for it.
                If SingleInteger("Select Id from Master_Account Where Name='" & Q.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                    EDIT_ACCOUNT(TAccount, 0, "CUSTOMER", 3, Q.SEARCHTXT.Text, "")
                Else
                    TAccount.Text = Q.SEARCHTXT.Text
                    TAccount.Tag = SingleInteger("Select Id from Master_Account Where Name='" & Q.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                End If


                LAcccountinformation.Text = SingleString("Select FullName from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
                LAcccountinformation.Text &= SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") & vbCrLf
                LAcccountinformation.Text &= SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")
                ' Price list and discount are parked on TAccount for PRICELIST_DISCOUNT to read.
                TAccount.AccessibleName = SingleString("Select PRICELIST from Master_Account Where ID='" & TAccount.Tag & "'")
                TAccount.AccessibleDescription = SingleString("Select DISCOUNT from Master_Account Where ID='" & TAccount.Tag & "'")

                PRICELIST_DISCOUNT()

                TBatchNo.Focus()
            End If
        End Using
    End Sub
    Public Sub PRICELIST_DISCOUNT()
        Try
            ' The price list must contain STANDARD, PRICE1, PRICE2 or PRICE3 after uppercasing;
            ' "price2 retail" stays as "PRICE2 RETAIL", anything else becomes STANDARD.
            If MAINFORM.GENERAL_OPTIONS_1!SM_PRICELIST = "CUSTOMER" Then TPricelist.Text = TAccount.AccessibleName
            TPricelist.Text = TPricelist.Text.ToUpper
            If Not (TPricelist.Text.Contains("STANDARD") Or TPricelist.Text.Contains("PRICE1") Or TPricelist.Text.Contains("PRICE2") Or TPricelist.Text.Contains("PRICE3")) Then TPricelist.Text = "STANDARD"
            ' Val turns a blank or non-numeric discount into 0.
            If MAINFORM.GENERAL_OPTIONS_1!SM_DISCOUNT = "CUSTOMER" Then
                LDiscount_II.Tag = Val(TAccount.AccessibleDescription)
            ElseIf MAINFORM.GENERAL_OPTIONS_1!SM_DISCOUNT = "MANUALDISCOUNT" Then
                LDiscount_II.Tag = Val(MAINFORM.GENERAL_OPTIONS_1!SM_MANUALDISCOUNT)
            Else
                LDiscount_II.Tag = 0
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNNew_Click(sender As System.Object, e As System.EventArgs) Handles BTNNew.Click
        Dim qName As String = sender.Name

        ' From New or Cancel, an empty grid does nothing, not even resetting MODE; rows present
        ' require a Yes.
        If qName = "BTNNew" Or qName = "BTNCancel" Then
            If PGrid.RowCount <> 0 Then
                If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.Yes Then
                    MODE = "NEW" : Call Clear()
                End If
            End If
        Else
            MODE = "NEW" : Call Clear()
        End If
    End Sub
    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        ' A search would overwrite unsaved rows, so it is refused.
        If PGrid.RowCount <> 0 Then LStatus.Text = "Cancel/Save Current Records!, Can't Search" : Exit Sub
        ' MODE stays "EDIT" even if the dialog is cancelled.
        MODE = "EDIT"


        Dim QCATEGORY As String = ""
        Using q As New frmSEARCHDIALOG
            q.Table_Name = TABLE & "_HEADER"
            q.Tag = "INVOICE"
            q.Text = "INVOICE"

            ' A Tag on the invoice box is a number prefix to match; without it, numbers starting
            ' with SP are excluded.
            If TInvoice.Tag <> "" Then
                QCATEGORY = " and VNo Like '" & SqlText(TInvoice.Tag) & "%'"
            Else
                QCATEGORY = " and VNo Not Like 'SP%'"
            End If

            ' Only invoices dated on DateValue are offered.
            q.AccessibleDescription = " AND DATE='" & Format(DateValue, "yyyy-MM-dd") & "' " & QCATEGORY
            If q.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The "VIEW" flag makes Goto_Edit load the chosen invoice, and it is cleared once
                ' loading is done.
                Me.AccessibleName = "VIEW" : MODE = "VIEW"
                Me.AccessibleDescription = q.SEARCHTXT.Text : TInvoice.Text = q.SEARCHTXT.Text

                Call Goto_Edit(sender, e)
                BTNReprint.Visible = True
                BTNDELETE.Visible = True
                Me.AccessibleName = ""
            End If
        End Using

    End Sub
    Public Sub Goto_Edit(sender As Object, e As EventArgs)
        If Me.AccessibleName = "VIEW" Then
            VIEWRowAdd(TABLE, TInvoice.Text, "")
        Else
            ' Clearing here follows BTNNew_Click's confirmation rules for the given sender.
            BTNNew_Click(sender, e)
        End If
    End Sub
#End Region


    Public Sub ViewDataInfo()
        ' The invoice box is locked and its number uppercased before the saved rows are loaded.
        TInvoice.Enabled = False
        VIEWDATA = False
        TInvoice.Text = TInvoice.Text.ToUpper
        Call VIEWRowAdd(TABLE, TInvoice.Text, "")
    End Sub

End Class
