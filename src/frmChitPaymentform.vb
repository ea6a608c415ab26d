' Lets a user pay out one chit-fund member. On load it finds the member, either from ChitId or
' from a search dialog. It then reads the member, the group, the customer account, the receipts
' and the gifts already issued, and shows them in labels and in the GV grid. Label Tags keep the
' member, group and account IDs and the stored-form date, and label Texts keep amounts that are
' read back with Val. Saving depends on Load having filled these labels first. Saving writes a CPV
' voucher header and one body line, checks that the body line exists, then stamps the voucher
' number on the member and closes the membership; the print button runs the same save with
' printing turned on.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChitPaymentform
    Inherits DevExpress.XtraEditors.XtraForm

    Public ID As Integer = 0
    ''' <summary>
    ''' ID of the Chitmembers row to show. The caller sets it before showing the form, or leaves it
    ''' 0 so that Load asks the user to pick a member.
    ''' </summary>
    Public ChitId As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-owned components are released only on an explicit Dispose, not during
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LPhone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GOLDRATE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LVNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LDueAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LDues As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LPaidDues As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LBalanceDues As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCreditedAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCharges As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LCreditGold As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LPaid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LChitCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LSchemeValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GV As MyDataGridView
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents IssuedValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LTerm As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LGiftno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LGiftValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LVoucher As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LMatured As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' These labels act as buttons through their Click handlers below.
    ''' </summary>
    Friend WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNSave As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Load fills grid cells by these columns' Name, so renaming a column in the designer still
    ''' works.
    ''' </summary>
    Friend WithEvents VDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Sets the payment date, and when the form is opened for a chit member (ChitId) fills the member,
    ''' group and customer details, the dues paid and pending, what has been credited, and the gifts
    ''' already issued. A member with no pending dues is shown as fully matured.
    ''' </summary>
    Private Sub frmChitPaymentform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The same day is kept twice: Text holds it day-first for display, and Tag holds it
        ' year-first as @Date for the insert, so the stored value does not depend on the display
        ' format.
        LDate.Text = Format(Now.Date, "dd/MM/yyyy")
        LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
        ' Stays hidden if loading stops early, and becomes visible only through the dues check
        ' further down.
        LMatured.Visible = False
        ' Opened from the menu with no member given: the user picks an active chit member.
        If ChitId = 0 Then
            Dim S As New frmSEARCHDIALOG With {.Tag = "CHITMEMBERS"}
            ' If the dialog is cancelled, ChitId stays 0 and the next line leaves the form
            ' unfilled.
            If S.ShowDialog() = DialogResult.OK Then ChitId = Val(S.SEARCHTXT.Tag)
        End If
        If ChitId = 0 Then Exit Sub
        Try
            ' If there is no matching member row, loading stops and every label keeps its designer
            ' text.
            Dim dt As DataTable = General_Class.Get_Datatable("Select ChitNo,ChitGroup,AccountID from Chitmembers Where ID='" & ChitId & "'")
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            LChitID.Text = dt.Rows(0)("ChitNo") & ""
            ' These Tags hold the IDs that the later queries and BTNSave_Click read back with Val.
            LChitID.Tag = ChitId
            LChitGroup.Tag = Val(dt.Rows(0)("ChitGroup") & "")
            LAccount.Tag = Val(dt.Rows(0)("AccountID") & "")
            ' Each group field comes from its own scalar query on the same group ID.
            LChitGroup.Text = General_Class.SingleString("Select Name from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LChitCategory.Text = General_Class.SingleString("Select Scheme from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LSchemeValue.Text = General_Class.SingleDecimal("Select Amount from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LDueAmount.Text = General_Class.SingleDecimal("Select Due from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            ' IsNull makes a group with no gift settings show 0 rather than an empty value.
            LGiftValue.Text = General_Class.SingleDecimal("Select IsNull(Giftvalue,0) from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LGiftno.Text = General_Class.SingleDecimal("Select IsNull(GiftCount,0) from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            LTerm.Text = General_Class.SingleString("Select IsNull(GiftTerm,'0') from ChitGroup Where ID='" & Val(LChitGroup.Tag) & "'")
            ' The total dues count every receipt row for the member, and the paid dues count those
            ' with Balance at or below zero. For example, 12 receipts with 9 settled give 3
            ' balance dues on the next line.
            LDues.Text = General_Class.SingleInteger("Select Count(*) from ChitReceipt Where ChitMemberID='" & ChitId & "'", False)
            LPaidDues.Text = General_Class.SingleInteger("Select Count(*) from ChitReceipt Where ChitMemberID='" & ChitId & "' And Balance<=0", False)
            LBalanceDues.Text = Val(LDues.Text) - Val(LPaidDues.Text)
            ' Each receipt adds its Paid plus its Openingreceipt, with nulls counted as 0. The
            ' outer IsNull gives 0 when the member has no receipts.
            LPaid.Text = General_Class.SingleDecimal("Select IsNull(Sum(IsNull(Paid,0)+IsNull(Openingreceipt,0)),0) from ChitReceipt Where ChitMemberID='" & ChitId & "'")
            ' The credited amount starts equal to the total paid. Save posts this label's value
            ' and refuses to save when it is zero.
            LCreditedAmount.Text = LPaid.Text
            ' Matured needs at least one receipt and none outstanding. A member with no receipts
            ' has 0 balance dues, yet still stays unmatured.
            LMatured.Visible = (Val(LDues.Text) <> 0 And Val(LBalanceDues.Text) = 0)
            LAccount.Text = General_Class.SingleString("Select Name from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            LPhone.Text = General_Class.SingleString("Select IsNull(Phone1,'') from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            LAddress.Text = General_Class.SingleString("Select IsNull(Address1,'')+' '+IsNull(City,'') from Master_Account Where ID='" & Val(LAccount.Tag) & "'")
            ' Gifts already issued to this member (gift vouchers start with "Cg-").
            IssuedValue.Text = 0
            ' The grid and the running total are cleared first, so loading again does not add
            ' duplicate rows.
            GV.Rows.Clear()
            ' Particular is Comment1 and the batch number joined by a dot. Amount is taken net of
            ' any Credit on the same line.
            Dim G As DataTable = General_Class.Get_Datatable("Select Date, IsNull(Comment1,'') +'.'+IsNull((Select BatchNo from Master_Batchlist where ID=M.BatchNo),'') as BatchNo,Rate,Amount-IsNull(Credit,0) as Amount,IsNull(Quantity,0) as Qty from Cash_Body m Where VNo Like 'Cg-%' And IsNull(ChitMemberID,0)='" & ChitId & "'")
            ' Because the grid was just cleared and one row is added for each table row, index i
            ' addresses both the table and the grid.
            For i As Integer = 0 To G.Rows.Count - 1
                GV.Rows.Add()
                ' A null date leaves the cell blank instead of failing in CDate.
                If Not IsDBNull(G.Rows(i)("Date")) Then GV.Rows(i).Cells(VDate.Name).Value = Format(CDate(G.Rows(i)("Date")), "dd/MM/yyyy")
                GV.Rows(i).Cells(Particular.Name).Value = G.Rows(i)("BatchNo")
                GV.Rows(i).Cells(Qty.Name).Value = G.Rows(i)("Qty")
                GV.Rows(i).Cells(Rate.Name).Value = G.Rows(i)("Rate")
                GV.Rows(i).Cells(Amount.Name).Value = G.Rows(i)("Amount")
                ' Adds up the net amounts of issued gifts. For example, lines of 1500 and 2500
                ' show 4000.
                IssuedValue.Text = Val(IssuedValue.Text) + Val(G.Rows(i)("Amount") & "")
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pays the member out once: a CPV voucher whose header takes the credit amount out of cash (account
    ''' 37) and whose body line debits the member with it, the bonus adjustment kept as Charges; the voucher
    ''' is kept on the member as PaymentVNo and the membership closed. With PRINT the voucher's line is sent
    ''' to the CHITPAYMENT bill, as the chit receipt prints its lines.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal PRINT As Boolean = False) Handles BTNSave.Click
        ' Saving needs a loaded member, a customer account and a nonzero credited amount.
        If Val(LChitID.Tag) = 0 Or Val(LAccount.Tag) = 0 Or Val(LCreditedAmount.Text) = 0 Then Exit Sub
        ' A member that already has a PaymentVNo is never paid a second time.
        If General_Class.SingleString("Select IsNull(PaymentVNo,'') from Chitmembers Where ID='" & Val(LChitID.Tag) & "'") <> "" Then Exit Sub
        ' The next number strips the CPV- prefix from existing voucher numbers, takes the numeric
        ' maximum and adds one, so CPV-41 leads to CPV-42. If no CPV voucher exists yet, Max is
        ' null and the result is CPV-1.
        LVNo.Text = "CPV-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CPV-',''))) as ID from Cash_Header Where VNo Like 'CPV-%')T", False)
        ' All the statements below share this one parameter table, so the header, the body line,
        ' the rollback and the member update all use the same VNo and IDs. The fixed value 37 is
        ' the header's Account and the body line's Contra.
        Dim P As New Hashtable From {{"@Date", LDate.Tag}, {"@VNo", LVNo.Text}, {"@Mode", LVoucher.Text}, {"@Member", CLng(Val(LAccount.Tag))}, {"@Cash", 37},
            {"@Group", CLng(Val(LChitGroup.Tag))}, {"@ChitMember", CLng(Val(LChitID.Tag))}, {"@Amount", CDec(Val(LCreditedAmount.Text))},
            {"@Charges", CDec(Val(LCharges.Text))}, {"@Gold", Val(LCreditGold.Text).ToString}, {"@User", CLng(Val(MAINFORM.Username.Tag))}}
        ' The header credits the amount to the @Cash account, with the member as Contra. If this
        ' insert fails, nothing else is written.
        If Not General_Class.Cmd_ExecuteParameter("INSERT INTO Cash_Header(Date,Type,VNo,Contra,Account,AccountType,Credit,Remarks,Username,Company) VALUES (@Date,'Chitpayment',@VNo,@Member,@Cash,(Select AccountType from Master_Account Where ID=@Cash),@Amount,'',@User,1)", P) Then Exit Sub
        ' The body line mirrors the header: the member is the Account, cash is the Contra, and the
        ' amount is a Debit with Charges and GoldGain beside it. Its result is not read here; the
        ' lookup below checks it instead.
        General_Class.Cmd_ExecuteParameter("INSERT INTO Cash_Body(VNo,Type,Date,AccountType,Contra,ChitGroupID,ChitMemberID,Debit,Credit,Charges,Account,Username,GoldGain,Company) VALUES (@VNo,@Mode,@Date,(Select AccountType from Master_Account Where ID=@Member),@Cash,@Group,@ChitMember,@Amount,0,@Charges,@Member,@User,@Gold,1)", P)
        ' Looking up the body line by VNo confirms that the line was written, and gives the ID
        ' that printing needs.
        Dim BodyID As Integer = General_Class.SingleInteger("Select ID from Cash_Body Where VNo='" & LVNo.Text & "'", False)
        If BodyID = 0 Then
            ' The line was not written: the header goes too, as the chit receipt does.
            General_Class.Cmd_ExecuteParameter("delete from Cash_header where vno=@VNo", P)
            Exit Sub
        End If
        ' Setting PaymentVNo makes the check near the top refuse any later save for this member.
        General_Class.Cmd_ExecuteParameter("Update Chitmembers Set PaymentVNo=@VNo,Status='CLOSED' Where ID=@ChitMember", P)
        ' The print request is keyed on the body line's ID, not on the voucher number.
        If PRINT = True Then General_Class.Set_PrintInfo("CHITPAYMENT", BodyID, False, "")
        ' Setting DialogResult closes the form when it was opened with ShowDialog, and tells the
        ' caller the payment was saved.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        ' Runs the full save with printing on. If the save stops early, nothing is printed.
        BTNSave_Click(sender, e, True)
    End Sub
End Class
