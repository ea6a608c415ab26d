' Works out what a pawn loan owes on a receipt date and balances a receipt against it. On load,
' the user may pick a loan, which sets PawnNo, LAccount.Tag and LDate.Tag. LoadData then calls
' GetData, which has SQL work out the months and interest up to LDate.Tag, fills the fields, fills
' the payment grid and calls Summary. The compound-interest checkbox and the tender dialog change
' fields and call Summary again. InterestAmount.Tag holds the simple interest, so unchecking
' compound interest can restore it.
Partial Public Class frmPawn_Receptform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each field is computed from fields set on the lines before it, so the order matters. Val
    ''' turns empty text into 0. Example: InterestAmount 500, PrincipalInterestPaid 100 and
    ''' InterestReceipt 300 give NetInterest 400 and InterestBalance 100.
    ''' </summary>
    Sub Summary()
        NetInterest.Text = Val(InterestAmount.Text) - Val(PrincipalInterestPaid.Text)
        InterestBalance.Text = Val(NetInterest.Text) - Val(InterestReceipt.Text)
        PrincipalBalance.Text = Val(PrincipalAmount.Text) - Val(LoanReceipt.Text)
        TotalBalance.Text = Val(InterestBalance.Text) + Val(PrincipalBalance.Text)
        Paid.Text = Val(InterestReceipt.Text) + Val(LoanReceipt.Text) + Val(Charges.Text) - Val(Discount.Text)
        ' Math.Round uses banker's rounding here, so 1250.5 becomes 1250 and 1251.5 becomes 1252.
        LInvoicevalue.Text = Math.Round(Val(Paid.Text), 0)
        LRefund.Text = Val(LInvoicevalue.Text) - Val(LTender.Text)
        CheckError()
        ' A negative LRefund means the amount tendered is more than the invoice value, so the
        ' label changes to RETURN:.
        If Val(LRefund.Text) < 0 Then
            Label13.Text = "RETURN:"
        Else
            Label13.Text = "BALANCE:"
        End If

    End Sub

    ''' <summary>
    ''' Full years are compounded once a year, and the months left over earn simple interest on the
    ''' compounded principal. Example: principal 10000, rate 2 and 30 months. Year 1 gives 2400,
    ''' making the principal 12400. Year 2 gives 2976, making it 15376. The 6 months left give
    ''' 1845.12, stored as 1845 in the Integer. The total is 7221. A fractional Months value such as
    ''' 30.5 leaves 6.5 months.
    ''' </summary>
    Private Sub CHKCompoundInterest_CheckedChanged(sender As Object, e As EventArgs) Handles CHKCompoundInterest.CheckedChanged
        Dim Interestmonths As Integer = 0
        If CHKCompoundInterest.CheckState = CheckState.Checked Then
            Dim years As Integer = Math.Floor(Val(Months.Text) / 12)
            Dim Principal As Decimal = Val(PrincipalAmount.Text)
            Dim Leftmonths As Decimal = Val(Months.Text)
            Dim Interest As Decimal = 0
            If years >= 1 Then
                For i As Integer = 1 To years
                    Interestmonths = Principal * 12 * Val(InterestRate.Text) / 100
                    Principal = Principal + Interestmonths
                    Interest = Interest + Interestmonths
                    Leftmonths = Leftmonths - 12
                Next
            End If
            If Leftmonths <> 0 Then   ''LEFT OVER MONTHS LESS THAN 12 MONTHS
                Interestmonths = Principal * Val(InterestRate.Text) / 100 * Leftmonths
                Interest = Interest + Interestmonths
            End If
            InterestAmount.Text = Interest
        Else
            ' Restores the simple interest that GetData saved in the Tag.
            InterestAmount.Text = Val(InterestAmount.Tag)
        End If
        Summary()
    End Sub

    ''' <summary>
    ''' Loads only when ID is false or zero and LAccount.Tag holds a nonzero account.
    ''' </summary>
    Public Sub LoadData()
        If ID Then

        Else
            If LAccount.Tag <> 0 Then
                GetData(LAccount.Tag)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The loan row is chosen by PawnNo, and the date is taken from LDate.Tag.
    ''' </summary>
    Public Sub GetData(Optional st As Integer = 0)
        Try
            Dim D As New DataTable
            Dim I As Integer = 0
            Dim filter As String = ""
            Dim HalfMonth As Decimal = 0.5
            ' Whole months from the principal date to the receipt date (one less when the receipt's
            ' day of month is below the principal date's), and the days left over after them: 28
            ' January to 3 March is 1 month and 3 days.
            Dim Whole As String = "(DATEDIFF (MONTH ,principalDate,'" + LDate.Tag + "')-CASE WHEN DAY('" + LDate.Tag + "')<DAY(principalDate) THEN 1 ELSE 0 END)"
            ' For HALF MONTH, 1 month and 3 days gives Months 1.5, and 1 month and 20 days gives
            ' 2. For DAILY, 45 days gives 45/30 = 1 plus 15/30.00 = 0.5, so 1.5. The Days column
            ' uses Over, except for MONTH+AFTER DAILY, which uses the day count mod 30.
            Dim Over As String = "DATEDIFF (DAY ,DATEADD(MONTH ," + Whole + ",principalDate),'" + LDate.Tag + "')"
            ' LDate.Tag is placed straight into the SQL text, so it must hold a date string SQL
            ' Server can parse. Months depends on the interest type. DAILY counts days/30 plus the
            ' leftover days as a fraction. MONTH+AFTER DAILY charges at least 1 month when under
            ' 30 days have passed and the loan date equals the principal date. FULL MONTH rounds
            ' up. A null type is treated as HALF MONTH: the whole months, plus 1 if the days left
            ' over are more than 15, or 0.5 if more than 1. Interest is the monthly amount
            ' (rate/100 × principal) times Months, rounded to 0 decimals.
            D = General_Class.Get_Datatable("Select ID,LoanNo ,isnull(InterestType,'') as InterestType,MaxValue,Status,LoanDAte, Amountpaid ,PrincipalDate,PrincipalAmount,Interestpaid as Interestpaid ,AdvanceInterest ,ReturnDate,Weight,LessWeight,NetWeight,Rate,Amount ,Interestrate , Paid,dAYS,Months , ExactDate, Convert(Decimal(15,0),ISNULL(Interest*Months,0)) as Interest,ISNULL(Convert(Decimal(15,0),ISNULL(Interest*Months,0))+PrincipalAmount,0) as Netamount  " + _
                    " from ( Select ID,LoanNo ,MaxValue,Status,Date as LoanDAte,IsNull(Amountpaid,0) as Amountpaid ,PrincipalDate,PrincipalAmount,IsNull(InterestPaid,0) as Interestpaid,ReturnDate,Weight,LessWeight,NetWeight,Rate,Amount ,Interest as Interestrate ,IsNull((SELECT SUM(Credit) FROM Cash_body Where M.ID=PBID),0) as Paid , " + _
                    " (Case when InterestType LIKE '%DAILY%' Then  (CASE WHEN InterestType LIKE '%MONTH+AFTER DAILY%' AND DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "')/30=0 AND Date =PrincipalDate  THEN 1 ELSE DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "')/30 +(DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "')%30)/30.00 END)" + _
                    " when InterestType='FULL MONTH' Then  CEILING((DATEDIFF (MONTH     ,principalDate,'" + LDate.Tag + "')*1.0) + (DAY('" & LDate.Tag & "') - DAY(principalDate)) * 1.0 / DAY(EOMONTH(principalDate)))" + _
                    "   When IsNull(Interesttype,'HALF MONTH(UPTO 15)')='HALF MONTH(UPTO 15)' Then  " + _
                    " (" + Whole + "*1.0)+(Case When " + Over + ">15 Then 1 WHEN " + Over + ">1 THEN   0.5 ELSE 0 end)  " + _
                    " End) as Months , CASE WHEN  InterestType LIKE '%DAILY%' THEN (CONVERT(NVARCHAR(20),DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "')/30 )+' MONTH,'+CONVERT(NVARCHAR(20),DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "')%30 )+' DAYS') ELSE case when (" + Whole + "*1.0)<0 then ' 0 ' Else convert(nvarchar(20),(" + Whole + "*1.0)) end+' Months,' + " + _
                    " CASE WHEN " + Over + ">0 THEN cONVERT(NVARCHAR(20)," + Over + ") else '0' end  + ' Days' END as ExactDate," + _
                    "CASE when InterestType='MONTH+AFTER DAILY' Then   DATEDIFF (day ,PrincipalDate ,'" + LDate.Tag + "') % 30 " + _
                    " WHEN " + Over + ">0 THEN " + Over + " else 0 end as Days,Convert(Decimal(15,2),(Interest/100)*PrincipalAmount) as Interest,InterestType ,AdvanceInterest   from Pawnbroker M )T Where ID='" & Val(PawnNo) & "'")

            ' PawnNo matches the ID, so at most one row is expected. If one field fails, the rest
            ' of that row's fields are skipped, and the loop goes on.
            For I = 0 To D.Rows.Count - 1
                Try
                    LoanID = D.Rows(I).Item("ID")
                    LoanNo.Text = D.Rows(I).Item("LoanNo")
                    MaxValue.Text = D.Rows(I).Item("MaxValue")
                    Weight.Text = D.Rows(I).Item("Weight")
                    LStatus.Text = D.Rows(I).Item("Status")
                    NetWeight.Text = D.Rows(I).Item("NetWeight")
                    Amount.Text = D.Rows(I).Item("Amount")
                    PrincipalPaid.Text = D.Rows(I).Item("Amountpaid")
                    ' Shown as the sum of the credits in Cash_body for this loan plus the advance
                    ' interest.
                    InterestPaid.Text = D.Rows(I).Item("Paid") + D.Rows(I).Item("AdvanceInterest")
                    InterestAmount.Text = D.Rows(I).Item("Interest")
                    ' The Tag keeps this simple interest so the compound-interest checkbox can
                    ' switch back to it.
                    InterestAmount.Tag = D.Rows(I).Item("Interest")
                    PrincipalInterestPaid.Text = D.Rows(I).Item("InterestPaid")
                    InterestRate.Text = D.Rows(I).Item("InterestRate")
                    LInteresttype.Text = D.Rows(I).Item("InterestType")
                    LoanDate.Text = Format(D.Rows(I).Item("LoanDate"), "dd-MM-yyyy")
                    Returndate.Text = Format(D.Rows(I).Item("ReturnDate"), "dd-MM-yyyy")
                    PrincipleDate.Text = Format(D.Rows(I).Item("PrincipalDate"), "dd-MM-yyyy")
                    ' The Text is for display, and the Tag keeps the same date as yyyy-MM-dd.
                    PrincipleDate.Tag = Format(D.Rows(I).Item("PrincipalDate"), "yyyy-MM-dd")
                    Months.Text = D.Rows(I).Item("Months")
                    PrincipalAmount.Text = D.Rows(I).Item("PrincipalAmount")
                    ExactDate.Text = D.Rows(I).Item("ExactDate")
                    ' Negative interest, for example when the receipt date comes before the
                    ' principal date, is shown as 0.
                    If Val(InterestAmount.Text) <= 0 Then
                        InterestAmount.Text = 0
                    End If
                    ' The Tag holds the days until the next step up. Days 20 gives 10 days to 30,
                    ' and Days 5 gives 10 days to the 15-day mark.
                    If Val(InterestAmount.Text) <> 0 Then
                        If Val(D.Rows(I).Item("Days")) > 15 Then
                            ExactDate.Tag = 30 - Val(D.Rows(I).Item("Days"))
                        Else
                            ExactDate.Tag = 15 - Val(D.Rows(I).Item("Days"))
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Passes LoanID from the last row read, so the grid is filled before Summary works out
            ' the balances.
            LoadData(LoanID)
            Summary()
        Catch ex As Exception
            ' Only failures of the query itself reach this message. Failures on a row are silently
            ' dropped inside the loop.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' The first grid row is the loan's advance interest on the loan date. It is followed by the
    ''' Cash_body entries whose Vno starts with Pr. The Order by applies to the whole union, so all
    ''' rows come sorted by date.
    ''' </summary>
    Public Sub LoadData(Id As Integer)
        Try

            Dim D2 As New DataTable
            ' Style 103 formats each date as dd/mm/yyyy text.
            D2 = General_Class.Get_Datatable("Select  Convert(nvarchar(20),date,103) as PDate,AdvanceInterest as Interestpaid,0 as Principalpaid,Date from Pawnbroker Where ID='" & Id & "' Union All select Convert(nvarchar(20),date,103) as PDate,Interestpaid,isnull(Principalpaid,0) ,Date from Cash_body Where PBID ='" & Id & "' and Vno Like 'Pr%' Order by Date             ")
            ' Cells are written at index I, which matches the newly added row only when DGV starts
            ' empty.
            For I As Integer = 0 To D2.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(I).Cells(PDate.Name).Value = D2.Rows(I).Item(0)
                DGV.Rows(I).Cells(PInterest.Name).Value = D2.Rows(I).Item(1)
                DGV.Rows(I).Cells(PPrincipal.Name).Value = D2.Rows(I).Item(2)
            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmPawn_Receptform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opened from the menu with no loan given: the user picks an active loan by loan number,
        ' name or phone, and it is received on today's date.
        If PawnNo = 0 Then
            Dim S As New frmSEARCHDIALOG With {.Tag = "ACCOUNT_PAWN"}
            ' If the dialog is cancelled or nothing is picked, PawnNo stays 0 and LAccount.Tag is
            ' not set here.
            If S.ShowDialog() = DialogResult.OK AndAlso Val(S.SEARCHTXT.Tag) <> 0 Then
                PawnNo = Val(S.SEARCHTXT.Tag)
                LAccount.Tag = General_Class.SingleInteger("Select Account from Pawnbroker Where ID=" & PawnNo, False)
                LAccount.Text = General_Class.SingleString("Select Name from Master_Account Where ID=" & Val(LAccount.Tag))
                ' The Tag keeps yyyy-MM-dd for the SQL in GetData, and the Text shows dd/MM/yyyy.
                LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
                LDate.Text = Format(Now.Date, "dd/MM/yyyy")
            End If
        End If
        Loadvno()
        LoadData()
    End Sub

    Private Sub frmPawn_Receptform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Totalreceipt.Focus()
    End Sub

    Private Sub BTN_Tender_F9_Click(sender As Object, e As EventArgs) Handles BTN_Tender_F9.Click
        Dim X As New frmTENDER()
        ' Once item 4 is removed, the later items move down one place. The second RemoveAt(5)
        ' therefore removes the item that was originally at index 6.
        X.TMode.Properties.Items.RemoveAt(4)
        X.TMode.Properties.Items.RemoveAt(5)
        X.Bank = Bank
        X.Term = Term
        X.BankName = Bankname
        X.CardType = CardType
        X.UPIService = UPIService

        ' The invoice value is placed in the box for the current payment mode only.
        If Term = "UPI" Then
            X.TUPI.Text = LInvoicevalue.Text
        End If

        If Term = "Cheque" Then
            X.TCheque.Text = LInvoicevalue.Text
        End If
        If Term = "Card" Then
            X.TCard.Text = LInvoicevalue.Text
        End If
        If Term = "Cash" Then
            X.TCash.Text = LInvoicevalue.Text
        End If
        X.Titletxt.Text = Val(LInvoicevalue.Text)

        ' On OK, the payment details chosen in the dialog are kept in the form's fields for later
        ' use.
        If X.ShowDialog = Windows.Forms.DialogResult.OK Then
            Bankname = X.TBankName.Text
            Bank = Val(X.TBankName.Tag)
            Term = X.TMode.Text
            ' Bankname ends up as X.BankName, because this assignment comes after the one from
            ' TBankName.Text.
            Bankname = X.BankName
            CardType = X.TCardType.Text
            UPIService = X.TUPIService.Text
            Chequeno = X.TChequeno.Text
            ' If no cheque date is picked, Chequedate keeps its earlier value.
            If X.TChequedate.EditValue IsNot Nothing Then Chequedate = Format(X.TChequedate.EditValue, "yyyy-MM-dd")
            LTender.Text = Val(X.LTOTAL.Text)

            LRefund.Text = Val(LInvoicevalue.Text)
            ' Summary works out LRefund again as the invoice value minus LTender, which sets the
            ' RETURN: or BALANCE: label.
            Summary()
        End If
    End Sub


End Class
