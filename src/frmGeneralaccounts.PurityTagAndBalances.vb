Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports Microsoft.SqlServer.Management.Common
Imports DevExpress.Spreadsheet
Imports System.Math

Partial Public Class frmGeneralaccounts
    Inherits DevExpress.XtraEditors.XtraForm

    Public [Type] As String

    Public Product As String

    Public Account As Int32

    Public ID As Int32

    Public Entrytype As String

    Public EditEntry As Boolean

    Public Stopload As Boolean


    Dim FIXED_PURITY_SALES As Int32
    Public BankName, Term, UPIService, CardType As String
    Public AccountType As Integer = 0
    Private OldAmount As Decimal = 0.0
    Dim LEDGER_ACCOUNT_SHOW_ALL_PRODUCT As Integer = 0
    Dim Bal As Decimal = 0.0

    ''' <summary>
    ''' Deletes voucher LVNo after a password check, then sets DialogResult to No, which differs
    ''' from the OK and Cancel results the form's other paths use. A declined password dialog or a
    ''' declined confirmation does nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim LoginSuccess = False
        Using FRM As New PASSWORDFORM
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The typed password is matched against every ADMIN or MANAGER user, with
                ' apostrophes doubled. If no such user matches, the click ends silently with no
                ' message.
                If 0 = General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(FRM.TextBox1.Text, "'", "''") & "'", False) Then
                    Exit Sub
                End If

                If MsgBox("Confirm To Delete This " & LVNo.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The voucher's Cash_Body lines are deleted before its Cash_Header row.
                    General_Class.Cmd_Execute("Delete from Cash_Body Where Vno='" & LVNo.Text & "'")
                    General_Class.Cmd_Execute("Delete from Cash_Header Where Vno='" & LVNo.Text & "'")
                    DialogResult = Windows.Forms.DialogResult.No
                End If
            Else

            End If
        End Using

    End Sub


    ''' <summary>
    ''' This runs only when FIXED_PURITY_SALES is 1 and no purity is chosen yet (TPurity.Tag is 0).
    ''' It finds the purity group whose Value is the configured fixed purity and whose Type is the
    ''' product's type, then fills TPurity and GTouch.Tag from it. Any error is swallowed, so the
    ''' purity stays as it was.
    ''' </summary>
    Sub Fixed_Purity()
        Try
            If FIXED_PURITY_SALES = 1 Then
                If Val(TPurity.Tag) = 0 Then
                    Dim FIXED_PURITY_VALUE As Decimal = 0
                    FIXED_PURITY_VALUE = MAINFORM.GENERAL_OPTIONS_3("FIXED_PURITY_SALES")
                    Dim P_Name As String = General_Class.SingleString("Select Type from Master_PRODUCT Where Name='" & Replace(TProduct.Text, "'", "''") & "'")
                    ' A product with no Master_PRODUCT type, such as the plain GOLD or SILVER
                    ' entries, uses its own name as the type.
                    If P_Name = "" Then P_Name = TProduct.Text
                    TPurity.Tag = General_Class.SingleInteger("Select ID from Master_group Where Value='" & FIXED_PURITY_VALUE & "' and Type='" & P_Name & "' ", False)
                    TPurity.Text = General_Class.SingleString("Select Name from Master_group Where ID='" & TPurity.Tag & "'")
                    GTouch.Tag = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & TPurity.Tag & "'")
                    ' A touch already typed is kept. Only a zero or empty touch takes the group's
                    ' value.
                    If Val(GTouch.Text) = 0 Then GTouch.Text = Val(GTouch.Tag)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' First shows the name of the group in TPurity.Tag, then rebuilds the purity list with the
    ''' highest Value first. By default, a group is offered when its Type occurs inside the
    ''' product's Type, through LIKE '%'+Type+'%'. GOLD and SILVER instead match Type exactly
    ''' against the product text.
    ''' </summary>
    Public Sub LoadPurity()
        TPurity.Text = General_Class.SingleString("Select name from master_Group where id='" & Val(TPurity.Tag) & "'")
        TPurity.Properties.Items.Clear()
        Dim PuritySTR As String
        Dim PURITY As New DataTable
        PuritySTR = "Select Name From Master_Group Where   (select Max(Type) from Master_product where id='" & TProduct.Tag & "') Like '%'+Type+'%' aND Category ='Purity'  Order by Value Desc"
        If TProduct.Text = "GOLD" Or TProduct.Text = "SILVER" Then
            PuritySTR = "Select Name From Master_Group Where Category ='Purity' and type='" & TProduct.Text & "'  Order by Value Desc"
        End If
        PURITY = General_Class.Get_Datatable(PuritySTR)
        TPurity.Properties.Items.Clear()
        For Fi = 0 To PURITY.Rows.Count - 1
            TPurity.Properties.Items.Add(PURITY.Rows(Fi)(0))
        Next
        ' An empty name means the Tag named no group. The first, highest-valued purity is then
        ' selected, and its ID and value fill the Tags.
        If TPurity.Text = "" Then
            TPurity.SelectedIndex = 0
            TPurity.Tag = General_Class.SingleString("Select ID from Master_group Where Name='" & TPurity.Text & "'")
            GTouch.Tag = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & TPurity.Tag & "'  ")
            If Val(GTouch.Text) = 0 Then GTouch.Text = GTouch.Tag

        End If
    End Sub

    ''' <summary>
    ''' Enter looks up the typed batch number. Pure Rec takes the batch's full BWeight with quantity
    ''' 1. Pure Pay takes what remains in Torlarel_Stock, that is received minus issued weight and
    ''' pieces, and skips batches whose remaining weight and pieces are both 0.
    ''' </summary>
    Private Sub ttag_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ttag.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim dt As New DataTable
            Dim STR As String = ""
            If TMode.Text = "Pure Rec" Then
                STR = " select ID,BatchNO,Product,Purity ,(Select Name from Master_Group Where ID=M.Purity ) as Purityname,(Select Value  from Master_Group Where ID=M.Purity ) as OTouch,Touch,(Select Name from Master_Product where ID=M.Product) as Name,BWeight as Weight,1  as Quantity  from Master_BatchList M Where batchno='" & Replace(ttag.Text, "'", "''") & "' "
            ElseIf TMode.Text = "Pure Pay" Then
                STR = " select ID,BatchNO,Product,Purity ,(Select Name from Master_Group Where ID=M.Purity ) as Purityname,(Select Value  from Master_Group Where ID=M.Purity ) as OTouch,Touch,(Select Name from Master_Product where ID=M.Product) as Name,(select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where BatchNo =M.ID) as  Weight,(select (IsNull(SUM(RQty),0)-IsNull(SUM(IQty ),0)) from Torlarel_Stock Where BatchNo =M.ID)  as Quantity  from Master_BatchList M Where batchno='" & Replace(ttag.Text, "'", "''") & "' and ((select (IsNull(SUM(RQty),0)-IsNull(SUM(IQty ),0)) from Torlarel_Stock Where BatchNo =M.ID)<>0 or (select (IsNull(SUM(RWt),0)-IsNull(SUM(IWt),0)) from Torlarel_Stock Where BatchNo =M.ID)<>0)"

            End If
            dt = General_Class.Get_Datatable(STR)
            If dt.Rows.Count <> 0 Then
                ' Only the first matching row is used. Tags receive the IDs and Texts receive the
                ' display names.
                ttag.Tag = dt.Rows(0)("ID")
                ttag.Text = dt.Rows(0)("BatchNO")
                TProduct.Text = dt.Rows(0)("Name")
                TProduct.Tag = dt.Rows(0)("Product")
                TPurity.Text = dt.Rows(0)("Purityname")
                TPurity.Tag = dt.Rows(0)("Purity")
                GTouch.Text = dt.Rows(0)("Touch")
                GTouch.Tag = dt.Rows(0)("OTouch")

                TGrossweight.Text = Math.Round(dt.Rows(0)("weight"), 2)
                LWeight.Text = Math.Round(dt.Rows(0)("weight"), 2)
                TQty.Text = Math.Round(dt.Rows(0)("Quantity"), 0)
                LPcs.Text = Math.Round(dt.Rows(0)("Quantity"), 0)
                ' Product and tag are locked so the loaded batch cannot be swapped. Quantity stays
                ' editable.
                TProduct.Enabled = False
                TQty.Enabled = True
                ttag.Enabled = False
                TRate.Focus()
                LStock.Text = "STOCK"
                TQty.Visible = True
                LabelControl1.Visible = True

                ' With fixed purity on, the batch's own purity is cleared so Fixed_Purity can
                ' replace it. Fixed_Purity must run before LoadPurity, because LoadPurity shows
                ' the name of whatever group TPurity.Tag then holds. If no fixed group is found,
                ' Tag is 0 and the first purity in the list is picked.
                If FIXED_PURITY_SALES = 1 Then
                    TPurity.Tag = 0
                    GTouch.Text = 0
                End If
                Fixed_Purity()
                LoadPurity()
            End If
        End If
    End Sub


    ''' <summary>
    ''' A picked purity name is mapped to its group ID and value. Unlike Fixed_Purity, this always
    ''' overwrites GTouch.Text with the group value.
    ''' </summary>
    Private Sub TPurity_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TPurity.SelectedIndexChanged
        TPurity.Tag = General_Class.SingleInteger("Select ID from master_Group where Name='" & TPurity.Text & "'", False)
        GTouch.Tag = General_Class.SingleDecimal("Select vALUE from Master_group Where ID='" & TPurity.Tag & "'")
        GTouch.Text = GTouch.Tag
        Cal()
    End Sub

    ''' <summary>
    ''' Two separate checks can each open an account search. A saved entry (ID not 0) from
    ''' AccountsEntry searches account types 1, 5, 6, 9, 10, 12 and 19. A Ledger Entry in a metal
    ''' mode or Voucher searches types 9 and 10 only. A pick with zero ID shows Invalid Account and
    ''' leaves the account unchanged. Errors are swallowed.
    ''' </summary>
    Private Sub TAccount_DoubleClick(sender As Object, e As System.EventArgs) Handles TAccount.DoubleClick

        If ID <> 0 And Entrytype = "AccountsEntry" Then
            Try
                Using FRM As New frmSEARCHDIALOG
                    FRM.Tag = "ACCOUNT"
                    FRM.Text = "ACCOUNT"
                    FRM.AccessibleDescription = " AND accounttype IN (1,6,5,9,10,12,19)"
                    If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If Val(FRM.SEARCHTXT.Tag) = 0 Then
                            General_Class.Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            TAccount.Text = FRM.SEARCHTXT.Text
                            TAccount.Tag = Val(FRM.SEARCHTXT.Tag)
                            ' EditEntry records that the account was changed here.
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If


        If ((TMode.Text = "Pure Rec") Or (TMode.Text = "Pure Rec") Or (TMode.Text = "Pure Pay") Or TMode.Text = "Voucher") And Me.AccessibleDescription = "Ledger Entry" Then
            Try
                Using FRM As New frmSEARCHDIALOG
                    FRM.Tag = "ACCOUNT"
                    FRM.Text = "ACCOUNT"
                    FRM.AccessibleDescription = " AND accounttype IN (9,10)"
                    If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If Val(FRM.SEARCHTXT.Tag) = 0 Then
                            General_Class.Cus_Msg_Box("Invalid Account", "Invalid Account", False, "", "OK")
                        Else
                            TAccount.Text = FRM.SEARCHTXT.Text
                            TAccount.Tag = Val(FRM.SEARCHTXT.Tag)
                            EditEntry = True
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If


    End Sub

    Private Sub TTax_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TTax.SelectedIndexChanged
        ' Stopload is True only while the tax account's ID is looked up.
        Stopload = True
        TTax.Tag = General_Class.SingleInteger("Select Id from Master_Account Where Name='" & TTax.Text & "'", False)
        Stopload = False
        ' TTaxamount.Tag receives the tax account's TaxRate as a percentage.
        TTaxamount.Tag = General_Class.SingleDecimal("Select TaxRate from Master_Account Where Name='" & TTax.Text & "'")
        Cal()
    End Sub

    Private Sub TBankName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TBankName.SelectedIndexChanged
        LoadCal()
    End Sub

    ''' <summary>
    ''' Balances are previewed only for a new entry (ID 0) on a Payment or Receipt form. Otherwise
    ''' PanelControl3 is hidden. The raw balances are kept in the Tags, so LoadCal2 can re-add the
    ''' amount on every edit without querying again. Errors leave the labels as they were.
    ''' </summary>
    Sub LoadCal()
        Try

            If ID = 0 And (Text = "Payment" Or Text = "Receipt") Then
                If TMode.Text = "Cash" Then
                    ' Cash mode takes the counter balance from the ledger of account ID 37. Other
                    ' modes take it from the selected bank's SubsidaryBook receipts minus
                    ' payments.
                    LContaBalance.Tag = General_Class.SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=37")
                Else
                    LContaBalance.Tag = General_Class.SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook where Account=(select id from Master_account where name='" & TBankName.Text & "')")
                End If
                Dim Act As Int32 = General_Class.SingleInteger("Select Accounttype from Master_account where name='" & TAccount.Text & "'", False)

                ' Account types 1 and 5 are balanced from SubsidaryBook. All other types use
                ' S_B_AccountLedger debit minus credit.
                If Act = 1 Or Act = 5 Then
                    LAccountbalance.Tag = General_Class.SingleDecimal("SELECT Convert(decimal(15,2),Sum(Receipt)-Sum(Payment)) FROM SubsidaryBook Where Account=(select id from Master_account where name='" & TAccount.Text & "')")
                Else
                    LAccountbalance.Tag = General_Class.SingleDecimal("SELECT Convert(decimal(15,2),Sum(Debit)-Sum(Credit)) FROM S_B_AccountLedger Where Accountid=(select id from Master_account where name='" & TAccount.Text & "')")
                End If
                ' Because LoadCal2 runs right after, these plain numbers are immediately replaced
                ' by Dr/Cr text.
                LAccountbalance.Text = Val(LAccountbalance.Tag)
                LContaBalance.Text = Val(LContaBalance.Tag)
                LoadCal2()

            Else
                PanelControl3.Visible = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the typed amount to the stored balances. On a Payment it raises the account balance and
    ''' lowers the counter, and on any other title it does the reverse. For example, a Payment with
    ''' account 500, counter 2000 and amount 300 shows 800.Dr and 1700.Dr. A Receipt of 800 on
    ''' account 500 shows 300.Cr. A zero result shows as .Cr.
    ''' </summary>
    Sub LoadCal2()
        Dim Flag As Int32 = 1
        Dim Flag2 As Int32 = 1
        If Text = "Payment" Then
            Flag2 = -1
        Else
            Flag = -1
        End If
        If ID = 0 Then
            Dim LAB As Decimal = Math.Round(Val(Val(LAccountbalance.Tag) + (Val(TAmount.Text) * Flag)), 2)
            Dim LCB As Decimal = Math.Round(Val(LContaBalance.Tag) + (Val(TAmount.Text) * Flag2), 2)
            If LAB > 0 Then
                LAccountbalance.Text = Math.Abs(LAB) & ".Dr"
            Else
                LAccountbalance.Text = Math.Abs(LAB) & ".Cr"
            End If
            If LCB > 0 Then
                LContaBalance.Text = Math.Abs(LCB) & ".Dr"
            Else
                LContaBalance.Text = Math.Abs(LCB) & ".Cr"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every amount edit refreshes the balance preview from the stored Tags.
    ''' </summary>
    Private Sub TAmount_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TAmount.EditValueChanged
        LoadCal2()
    End Sub
End Class
