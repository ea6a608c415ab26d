' Builds a chit-receipt voucher whose grid rows are instalments owed by one chit member, and keeps
' its totals current. On load the form reads two general options and, if no member was supplied,
' asks for one. For a new voucher it assigns the next CRV number and fills the grid with that
' member's unpaid instalments through GetData; for a saved voucher it reloads the lines from
' Cash_body through Load_Data. Both loaders end in Summary, which also reruns after each Amount
' edit. Summary recomputes row balances, converts gold-scheme amounts to grams using the rate held
' in GOLDRATE.Tag, and fills the footer labels.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Taskbar.Core
Imports DevExpress.XtraEditors.Mask.Design

Partial Public Class frmChitreceptform2
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents BTN_Tender_F9 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Set by Summary to invoice value minus tendered amount; its sign decides Label13's caption.
    ''' </summary>
    Public WithEvents LRefund As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Private WithEvents LInvoicevalue As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label11 As DevExpress.XtraEditors.LabelControl

    Private Sub frmChitreceptform2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 Then BTN_Tender_F9_Click(sender, e)
        ' Ctrl+S and Ctrl+P both go to the same save handler and differ only in the Boolean flag
        ' passed.
        If e.KeyCode = Keys.S And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e, False)
        If e.KeyCode = Keys.P And My.Computer.Keyboard.CtrlKeyDown = True Then BTNSave_Click(sender, e, True)

    End Sub

    ''' <summary>
    ''' A new voucher (ID = 0) starts with an empty grid and a fresh number, while an existing one
    ''' is reloaded by its voucher number; either way the gold rate is then reread.
    ''' </summary>
    Sub Loadvno()
        If ID = 0 Then
            DGV.Rows.Clear()

            ' Takes the largest numeric suffix among CRV- vouchers and adds one, so CRV-41 as the
            ' highest gives CRV-42. With no CRV vouchers Max yields NULL, IsNull turns it into 0,
            ' and the result is CRV-1.
            LVNo.Text = "CRV-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CRV-',''))) as ID from Cash_Header Where VNo Like 'CRV-%')T", False)
        Else
            Load_Data(I_VNo)
        End If
        ' Tag keeps the bare numeric rate that Summary divides by; Text only shows it with a
        ' per-gram suffix.
        GOLDRATE.Tag = SingleInteger("select Value1  from General_Settings where description='GOLD'", False)
        GOLDRATE.Text = Val(GOLDRATE.Tag) & "/gram"
    End Sub
    ''' <summary>
    ''' LBalance starts empty rather than 0, which Val reads as 0 on the first addition.
    ''' </summary>
    Sub Summary()
        LAmount.Text = 0
        LGold.Text = 0
        LBalance.Text = ""

        For i As Integer = 0 To DGV.Rows.Count - 1
            ' Balance is what remains after the amounts already paid and this voucher's amount,
            ' for example 5000 net pay - 3000 paid - 1500 amount = 500.
            DGV.Rows(i).Cells(Balance.Name).Value = Val(DGV.Rows(i).Cells(Netpay.Name).Value) - Val(DGV.Rows(i).Cells(Paid.Name).Value) - Val(DGV.Rows(i).Cells(Amount.Name).Value)
            ' An overpayment is not kept. With 5000 - 3000 - 2500 = -500, the amount is reset to 0
            ' and the balance becomes 2000.
            If Val(DGV.Rows(i).Cells(Balance.Name).Value) < 0 Then
                DGV.Rows(i).Cells(Amount.Name).Value = 0
                DGV.Rows(i).Cells(Balance.Name).Value = Val(DGV.Rows(i).Cells(Netpay.Name).Value) - Val(DGV.Rows(i).Cells(Paid.Name).Value) - Val(DGV.Rows(i).Cells(Amount.Name).Value)
            End If
            LAmount.Text = Val(LAmount.Text) + Val(DGV.Rows(i).Cells(Amount.Name).Value)

            If DGV.Rows(i).Cells(Scheme.Name).Value = "GOLD" Then
                ' Only GOLD-scheme rows are recomputed here, rounded to 3 decimals: 6000 at
                ' 6000/gram gives 1.000. Other rows keep whatever gold value they were loaded
                ' with.
                DGV.Rows(i).Cells(Gold.Name).Value = Math.Round(Val(DGV.Rows(i).Cells(Amount.Name).Value) / Val(GOLDRATE.Tag), 3)
            End If
            LGold.Text = Val(LGold.Text) + DGV.Rows(i).Cells(Gold.Name).Value
            LBalance.Text = Val(LBalance.Text) + DGV.Rows(i).Cells(Balance.Name).Value
        Next i
        LInvoicevalue.Text = LAmount.Text
        LRefund.Text = Val(LInvoicevalue.Text) - Val(LTender.Text)
        ' A negative difference means more was tendered than the voucher total, so the caption
        ' shows the figure as change to return.
        If Val(LRefund.Text) < 0 Then
            Label13.Text = "RETURN:"

        Else
            Label13.Text = "BALANCE:"

        End If
    End Sub
    ''' <summary>
    ''' Only a new voucher with a chosen account fetches outstanding instalments; saved vouchers are
    ''' filled by Load_Data instead.
    ''' </summary>
    Sub LoadData()
        If ID = 0 Then
            If LAccount.Tag <> 0 Then
                GetData(LAccount.Tag)
            End If
        End If
    End Sub

    Sub Load_Data(ByVal VNo As String)

        Try
            Dim DT As New DataTable
            Dim i As Integer
            DGV.Rows.Clear()
            ' Each Cash_body line is joined, one scalar subquery per column, to its Chitreceipt
            ' row and that row's group scheme. Amount is Debit plus Credit.
            DT = Get_Datatable("Select Id, (Select Name   from Chitreceipt Where M.Chitreceiptid=ID) as Name,(Select SNo   from Chitreceipt Where M.Chitreceiptid=ID) as SNo,ChitReceiptID,ChitGroupID ,(Select Chitgroup   from Chitreceipt Where M.Chitreceiptid=ID) as Duefor,(Select Scheme from ChitGroup where ID=(Select Chitgroup   from Chitreceipt Where M.Chitreceiptid=ID)) as Scheme ,ChitMemberID,(Select AccountID  from Chitreceipt Where M.Chitreceiptid=ID) as AccountID,(Select Chitvalue  from Chitreceipt Where M.Chitreceiptid=ID) as Chitamount,(Select Due  from Chitreceipt Where M.Chitreceiptid=ID) as Due,(Select IsNull(Openingreceipt,0)+IsNull(Paid,0) from Chitreceipt Where M.Chitreceiptid=ID) as Paid,(Select IsNull(Due,0)  from Chitreceipt Where M.Chitreceiptid=ID) as NetPay,IsNull(Debit,0)+IsNull(Credit,0) as Amount,(Select Balance from Chitreceipt Where M.Chitreceiptid=ID) As Balance,Isnull(goldgain,0) as goldgain,isnull(Comment1,'') as Comment1  from Cash_body M Where VNo='" & Replace(VNo, "'", "''") & "'  ")

            For i = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Try
                    DGV.Rows(i).Tag = DT.Rows(i)("ID")
                    DGV.Rows(i).Cells(Groupname.Name).Value = DT.Rows(i)("Name")
                    DGV.Rows(i).Cells(Scheme.Name).Value = DT.Rows(i)("Scheme")
                    DGV.Rows(i).Cells(DueFor.Name).Value = DT.Rows(i)("Name")
                    DGV.Rows(i).Cells(Groupname.Name).Tag = DT.Rows(i)("ChitGroupID")
                    DGV.Rows(i).Cells(Action_ID.Name).Value = DT.Rows(i)("SNo")
                    DGV.Rows(i).Cells(ChitValue.Name).Value = Val(DT.Rows(i)("ChitAmount"))
                    DGV.Rows(i).Cells(ChitValue.Name).Tag = Val(DT.Rows(i)("ChitMemberID"))
                    ' Chitreceipt's Paid already includes this voucher's amount, so it is
                    ' subtracted here. Summary can then apply the amount again without counting it
                    ' twice.
                    DGV.Rows(i).Cells(Paid.Name).Value = DT.Rows(i)("Paid") - DT.Rows(i)("amount")
                    DGV.Rows(i).Cells(Paid.Name).Tag = DT.Rows(i)("ChitReceiptID")
                    DGV.Rows(i).Cells(Netpay.Name).Value = DT.Rows(i)("NetPay")
                    DGV.Rows(i).Cells(Balance.Name).Value = DT.Rows(i)("Balance")
                    DGV.Rows(i).Cells(Amount.Name).Value = DT.Rows(i)("amount")
                    DGV.Rows(i).Cells(Gold.Name).Value = DT.Rows(i)("goldgain")
                    DGV.Rows(i).Cells(Due.Name).Value = DT.Rows(i)("Due")
                    ' Each row overwrites VRemarks, so the comment from the last line loaded is
                    ' kept.
                    VRemarks = DT.Rows(i)("Comment1")
                    If i = 0 Then
                        DGV.CurrentCell = DGV.Rows(i).Cells(Amount.Name)
                    End If
                Catch ex As Exception

                End Try

            Next i
            Summary()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the member's Chitreceipt instalments with a nonzero balance, optionally limited to
    ''' dates up to the end of the current month, then totals them.
    ''' </summary>
    Sub GetData(Optional ByVal st As Integer = 0)
        Try

            DGV.Rows.Clear()
            Dim DT As New DataTable, i As Integer = 0, C As String = "", TotalL As Integer, TotalY As Integer, SecondL As Integer, SecondY As Integer

            If JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = 0 Then
                ' The DATEADD expression moves today forward by the days left in the month, so it
                ' gives the month's last day. Instalments due later in the current month are
                ' therefore still listed.
                C = " And paymentdate<=DATEADD (DAY, DAY(DATEADD(DD,-1,DATEADD(MM,DATEDIFF(MM,-1,GETDATE ()),0)))-DAY (GETDATE()),CONVERT(DATE,GETDATE())) "
            End If
            If Chit_Receipt_Single_For_A_Month = 1 Then

                TotalL = SingleInteger("Select Month(Max(Date)) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'", False)
                TotalY = SingleInteger("Select year(Max(Date)) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'", False)
                LastDate.Text = SingleString("Select Convert(nvarchar(20),Max(Date),103) from Cash_Body Where ChitMemberID   ='" & Val(LChitNo.Tag) & "' and VNo Like 'CRV%'")
                SecondL = CType(LDate.Tag, Date).Month
                SecondY = CType(LDate.Tag, Date).Year

                ' The latest CRV receipt for this member is compared with the voucher date by
                ' month and year. If the month already has a receipt, TOP(0) returns no rows;
                ' otherwise TOP(1) offers one instalment.
                If TotalL = SecondL And TotalY = SecondY Then
                    TopL = 0
                Else
                    TopL = 1
                End If

            End If

            ' For the FLEXI CASH scheme, Due is the member's first-instalment Due divided by
            ' Months; other schemes use the group's Due.
            DT = Get_Datatable("Select Top(" & TopL & ") Name,SNo,ID as ChitReceiptID,ChitGroup,DATENAME (Month,Paymentdate)+'-'+DATENAME (YEAR,Paymentdate) as Duefor,(Select Scheme from ChitGroup where ID=M.Chitgroup) as Scheme ,ChitMemberID,AccountID,Chitvalue as Chitamount, (Select Case When Scheme='FLEXI CASH' Then (Select Max(Due)/Max(Months)  from Chitreceipt Where Sno=1 And ChitmemberID=M.ChitMemberID) Else Due End from Chitgroup Where M.ChitGroup=ID) as Due,IsNull(Openingreceipt,0)+IsNull(Paid,0) as Paid,IsNull(Due,0) as NetPay,Balance  from Chitreceipt M Where Balance<>0   " & C & "  And ChitMemberID='" & Val(LChitNo.Tag) & "' ")


            For i = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Try

                    DGV.Rows(i).Cells(Groupname.Name).Value = DT.Rows(i)("Name")
                    DGV.Rows(i).Cells(Scheme.Name).Value = DT.Rows(i)("Scheme")
                    DGV.Rows(i).Cells(DueFor.Name).Value = DT.Rows(i)("Duefor")
                    DGV.Rows(i).Cells(Groupname.Name).Tag = DT.Rows(i)("ChitGroup")
                    DGV.Rows(i).Cells(Action_ID.Name).Value = DT.Rows(i)("SNo")
                    DGV.Rows(i).Cells(ChitValue.Name).Value = Val(DT.Rows(i)("ChitAmount"))
                    DGV.Rows(i).Cells(ChitValue.Name).Tag = Val(DT.Rows(i)("ChitMemberID"))

                    DGV.Rows(i).Cells(Paid.Name).Value = DT.Rows(i)("Paid")
                    DGV.Rows(i).Cells(Paid.Name).Tag = DT.Rows(i)("ChitReceiptID")

                    DGV.Rows(i).Cells(Netpay.Name).Value = DT.Rows(i)("NetPay")
                    DGV.Rows(i).Cells(Balance.Name).Value = DT.Rows(i)("Balance")
                    DGV.Rows(i).Cells(Due.Name).Value = Val(DT.Rows(i)("Due"))
                    If i = 0 Then
                        DGV.CurrentCell = DGV.Rows(i).Cells(Amount.Name)
                    End If

                Catch ex As Exception

                End Try
            Next i
            Summary()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmChitreceptform2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Val(MAINFORM.GENERAL_OPTIONS_1("JWELLCHIT_RECEIPT_SHOW_ALL_MONTH")) = 1 Then
            JWELLCHIT_RECEIPT_SHOW_ALL_MONTH = 1
        End If
        ' TopL is preset to 1 whenever this option is on; GetData then narrows it.
        If Val(MAINFORM.GENERAL_OPTIONS_1("Chit_Receipt_Single_For_A_Month")) = 1 Then
            Chit_Receipt_Single_For_A_Month = 1
            TopL = 1
        End If
        ' Opened from the menu with no member given: the user picks an active chit member by chit
        ' number, name or phone, and the instalments are received on today's date.
        If ID = 0 AndAlso ChitNo = 0 Then
            Dim S As New frmSEARCHDIALOG With {.Tag = "CHITMEMBERS"}
            If S.ShowDialog() = DialogResult.OK AndAlso Val(S.SEARCHTXT.Tag) <> 0 Then
                ChitNo = Val(S.SEARCHTXT.Tag)
                LChitNo.Tag = ChitNo
                LChitNo.Text = SingleString("Select ChitNo from Chitmembers Where ID=" & ChitNo)
                LAccount.Tag = SingleInteger("Select AccountID from Chitmembers Where ID=" & ChitNo, False)
                LAccount.Text = SingleString("Select Name from Master_Account Where ID=" & Val(LAccount.Tag))
                ' Tag holds yyyy-MM-dd text, which GetData converts back to a Date to compare
                ' month and year; Text is the display form.
                LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
                LDate.Text = Format(Now.Date, "dd/MM/yyyy")
            End If
        End If
        Loadvno()
        LoadData()
        ' Load order is numbering or reload of saved lines, then the outstanding instalments for a
        ' new voucher, then LoadPaid.
        LoadPaid()
    End Sub

    Private Sub frmChitreceptform2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus goes to the grid, whose current cell the loaders set to the first row's Amount.
        DGV.Focus()
    End Sub
    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Only Amount edits change the totals, so other columns skip the full recalculation.
        If DGV.Columns(e.ColumnIndex).Name = Amount.Name Then
            Summary()

        End If
    End Sub

End Class
