' Shows the ledger of the account whose ID is held in LAccount.Tag, read from S_B_AccountLedger.
' LoadData first calls Clear, then fills DGV with one row per ledger entry in date order and a
' running balance, and finally fills the total labels from a second query. Clear sets the date
' label and resets the totals to "0.00". The KeyDown handler refreshes Companywise and cprefix on
' every key press, so the company filter in LoadData follows the settings read at the last key
' press.
Imports System.Drawing.Bitmap
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports System.Data.OleDb
Partial Public Class Master_Ledgeraccount
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub ViewData(ByVal vno As String)
    End Sub

    Public Sub LoadData()
        Clear()
        DGV.Rows.Clear()
        Dim dt As New DataTable
        Dim t As Decimal
        t = 0.0
        ' condi is reset on each call so an earlier company filter does not carry over; the filter
        ' is added only when Companywise is 1.
        condi = ""
        If Companywise = 1 Then
            condi = " And Company='" & MAINFORM.CompanyName.Tag & "' "
        End If
        ' Date style 3 gives dd/mm/yy text, the purity name is looked up in Master_Group by the
        ' stored Purity ID, and each row's Balance is Debit minus Credit with nulls counted as
        ' zero.
        dt = Get_Datatable(" Select VNo,Product,Convert(NVarchar(20),Date,3) as VDate,Contra as Mode,Weight,Purity,(Select Name from Master_Group Where ID=b.Purity) as Purityname,NetWeight,Rate,Amount,DrGold-CrGold  as Gold,DrSilver-CrSilver as Silver,MeltSilver ,MeltGold,Debit,Credit,IsNull(Debit,0)-IsNull(Credit,0) as Balance   from [S_B_AccountLedger] B Where AccountID='" & LAccount.Tag & "' " & condi & "  Order By Date")

        For I As Integer = 0 To dt.Rows.Count - 1

            DGV.Rows.Add()
            DGV.Rows(I).Cells(VNo.Name).Value = dt.Rows(I)("VNo")
            ' The Edit and Print cells are filled only when VNo contains "AV" or Mode contains
            ' "(Receipt)", "(Payment)" or "Pure". Other rows leave those cells empty.
            If dt.Rows(I)("VNo").ToString.Contains("AV") Or dt.Rows(I)("Mode").ToString.Contains("(Receipt)") Or dt.Rows(I)("Mode").ToString.Contains("(Payment)") Or dt.Rows(I)("Mode").ToString.Contains("Pure") Then
                DGV.Rows(I).Cells(Edit.Name).Value = "Edit"
                DGV.Rows(I).Cells(BTNPrint.Name).Value = "Print"
            End If
            DGV.Rows(I).Cells(VDate.Name).Value = dt.Rows(I)("VDate")
            DGV.Rows(I).Cells(Product.Name).Value = dt.Rows(I)("Product")
            DGV.Rows(I).Cells(Mode.Name).Value = dt.Rows(I)("Mode")
            DGV.Rows(I).Cells(GrossWeight.Name).Value = dt.Rows(I)("Weight")
            DGV.Rows(I).Cells(NetWeight.Name).Value = dt.Rows(I)("NetWeight")
            DGV.Rows(I).Cells(Purity.Name).Value = dt.Rows(I)("Purityname")
            DGV.Rows(I).Cells(Rate.Name).Value = dt.Rows(I)("Rate")
            DGV.Rows(I).Cells(Amount.Name).Value = dt.Rows(I)("Amount")
            DGV.Rows(I).Cells(Gold.Name).Value = dt.Rows(I)("Gold")
            DGV.Rows(I).Cells(MeltGold.Name).Value = dt.Rows(I)("MeltGold")
            DGV.Rows(I).Cells(Silver.Name).Value = dt.Rows(I)("Silver")
            DGV.Rows(I).Cells(MeltSilver.Name).Value = dt.Rows(I)("MeltSilver")
            DGV.Rows(I).Cells(Debit.Name).Value = dt.Rows(I)("Debit")
            DGV.Rows(I).Cells(Credit.Name).Value = dt.Rows(I)("Credit")


            ' t carries the balance across rows. For row balances of 500 and then -800, the rows
            ' show "500.Dr" and then "300.Cr". A negative total gets ".Cr" and zero or a positive
            ' total gets ".Dr".
            t = t + Val(dt.Rows(I)("Balance"))
            If t < 0 Then
                DGV.Rows(I).Cells(Balance.Name).Value = Math.Abs(t) & ".Cr"
            Else
                DGV.Rows(I).Cells(Balance.Name).Value = Math.Abs(t) & ".Dr"

            End If

        Next
        Try
            ' Totals are grouped by Name and only the first row is read. Gold and silver are net
            ' debit minus credit, but the melt columns are plain sums.
            dt = Get_Datatable("SELECT Convert(Decimal(15,2),IsNull(SUM(Debit ),0)-IsNull(SUM(Credit),0)) as Amount,IsNull(SUM(DrGold),0)-IsNull(SUM(CrGold),0) as Gold,IsNull(SUM(DrSilver ),0)-IsNull(SUM(CrSilver ),0) as Silver,IsNull(SUM(MeltGold  ),0) as MeltGold,IsNull(SUM(MeltSilver),0) as MeltSilver FROM [S_B_AccountLedger] Where AccountId='" & Val(LAccount.Tag) & "' " & condi & " Group By Name ")
            ' With no rows, the labels keep the "0.00" set by Clear.
            If dt.Rows.Count <> 0 Then
                Dim k As Decimal
                k = 0.0
                ' Amount is already rounded to two decimals by the Convert to Decimal(15,2) in the
                ' query.
                k = dt.Rows(0)("Amount")
                If k < 0 Then
                    LAmount.Text = Math.Abs(k) & ".Cr"
                Else
                    LAmount.Text = k & ".Dr"
                End If
                k = dt.Rows(0)("Gold")
                If k < 0 Then
                    LGold.Text = Math.Abs(k) & ".Cr"
                Else
                    LGold.Text = k & ".Dr"
                End If
                k = dt.Rows(0)("Silver")
                If k < 0 Then
                    LSilver.Text = Math.Abs(k) & ".Cr"
                Else
                    LSilver.Text = k & ".Dr"
                End If
                k = dt.Rows(0)("MeltSilver")
                If k < 0 Then
                    LMeltSilver.Text = Math.Abs(k) & ".Cr"
                Else
                    LMeltSilver.Text = k & ".Dr"
                End If
                k = dt.Rows(0)("MeltGold")
                If k < 0 Then
                    LMeltGold.Text = Math.Abs(k) & ".Cr"
                Else
                    LMeltGold.Text = k & ".Dr"
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Master_Ledgeraccount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' If either read fails, the earlier values of Companywise and cprefix stay in place.
            Companywise = Val(MAINFORM.GENERAL_OPTIONS_1("Companywise"))
            cprefix = SingleString("Select prefix from master_company where id='" & MAINFORM.CompanyName.Tag & "'")
        Catch ex As Exception

        End Try

        ' F5 is the only key that triggers SearchAccounts.
        If e.KeyCode = Keys.F5 Then SearchAccounts()
    End Sub

    Private Sub Master_Ledgeraccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The option key is passed with its single quotes included.
        BUSINESSTYPE = MAINFORM.GENERAL_OPTIONS_1("'BUSINESSTYPE'")
        Clear()
    End Sub
    Public Sub Clear()
        Try
            ' When today is later than MAINFORM.ValidDate, that date is shown instead of today.
            ' Text holds dd/MM/yyyy for display and Tag holds yyyy-MM-dd.
            If IsDate(MAINFORM.ValidDate) AndAlso Now.Date > CDate(MAINFORM.ValidDate) Then
                LDate.Text = Format(CDate(MAINFORM.ValidDate), "dd/MM/yyyy")
                LDate.Tag = Format(CDate(MAINFORM.ValidDate), "yyyy-MM-dd")
            Else
                LDate.Tag = Format(Now.Date, "yyyy-MM-dd")
                LDate.Text = Format(Now.Date, "dd/MM/yyyy")
            End If

        Catch ex As Exception

        End Try
        ' The total labels restart at "0.00" so a reload never shows the previous account's
        ' figures.
        LSilver.Text = "0.00"
        LGold.Text = "0.00"
        LAmount.Text = "0.00"
        LMeltGold.Text = "0.00"
        LMeltSilver.Text = "0.00"

    End Sub


End Class
