' Loads a cash voucher into the grid, or sets up a new one with the next voucher number, then
' shows the selected account's running cash, gold and silver balances. On form load, Loadvno
' either clears the grid and derives the next "CRV-" number when ID is 0, or fills the grid
' through Load_Data. It then reads the gold and silver rates from General_Settings and calls
' OBValue. OBValue and Load_Data both end by calling Cal(0), and both swallow any exception
' without reporting it.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Export.Xls
Imports DevExpress.XtraSpreadsheet.Commands
Partial Public Class frmWholesale
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents TPaidWt As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TPaidValue As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents TPaidPure As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl

    Sub OBValue()

        Try
            Dim Bal_Qry As String
            Dim Tbl As DataTable
            Dim TBalance As Decimal
            ' Nets debits against credits for the account in LAccount.Tag. Rows are grouped by
            ' Name, so only the first group is read below.
            Bal_Qry = "SELECT Convert(Decimal(15,2),IsNull(SUM(Debit ),0)-IsNull(SUM(Credit),0)) as Amount,IsNull(SUM(DrGold),0)-IsNull(SUM(CrGold),0) as Gold,IsNull(SUM(DrSilver ),0)-IsNull(SUM(CrSilver ),0) as Silver,IsNull(SUM(MeltGold  ),0) as MeltGold,IsNull(SUM(MeltSilver),0) as MeltSilver FROM [S_B_AccountLedger] Where AccountId='" & Val(LAccount.Tag) & "'  Group By Name "
            Tbl = Get_Datatable(Bal_Qry)
            ' A zero row count converts to False, so the balance labels keep their previous text
            ' when the account has no ledger rows.
            If Tbl.Rows.Count Then
                'Cash
                TBalance = 0
                ' The ledger balance is adjusted by the amounts on screen. For example, 1000 + 200
                ' received - 500 paid gives "700.Dr", while 1000 + 200 - 1500 gives -300 and shows
                ' "300.Cr". The Tag keeps the signed value.
                TBalance = Tbl.Rows(0).Item("Amount") + Val(TRecValue.Text) - Val(TPaidValue.Text)
                If TBalance < 0 Then
                    TCash.Text = Math.Abs(TBalance) & ".Cr"
                Else
                    TCash.Text = TBalance & ".Dr"
                End If
                TCash.Tag = TBalance
                'Gold
                TBalance = Tbl.Rows(0).Item("Gold") + Val(TRecWt.Text) - Val(TPaidWt.Text)
                If TBalance < 0 Then
                    TGold.Text = Math.Abs(TBalance) & ".Cr"
                Else
                    TGold.Text = TBalance & ".Dr"
                End If
                TGold.Tag = TBalance
                'Silver
                TBalance = Tbl.Rows(0).Item("Silver")
                If TBalance < 0 Then
                    TSilver.Text = Math.Abs(TBalance) & ".Cr"
                Else
                    TSilver.Text = TBalance & ".Dr"
                End If
                TSilver.Tag = TBalance
                Cal(0)
            End If
        Catch ex As Exception
        End Try
      
    End Sub
    Sub Loadvno()
       
        If ID = 0 Then
            DGV.Rows.Clear()
            ' Strips "CRV-", takes the numeric maximum and adds one, so CRV-41 is followed by
            ' "CRV-42". With no matching rows, Max is NULL and the number becomes "CRV-1".
            LVNo.Text = "CRV-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'CRV-',''))) as ID from Cash_Header Where VNo Like 'CRV-%')T", False)
        Else
            Load_Data(I_VNo)
        End If
        ' Tag holds the numeric rate, and Text shows the same rate with a "/gram" suffix.
        TGoldRate.Tag = SingleInteger("select Value1  from General_Settings where description='GOLD'", False)
        TGoldRate.Text = Val(TGoldRate.Tag) & "/gram"
        TSilverrate.Tag = SingleInteger("select Value1  from General_Settings where description='SILVER'", False)
        TSilverrate.Text = Val(TSilverrate.Tag) & "/gram"
        OBValue()
        WS_TYPE.Text = SingleString("Select value1 From General_Settings WHERE DESCRIPTION='WS_TYPE'")
    End Sub
    Sub Load_Data(ByVal VNo As String)

        Try
            Dim Tbl As New DataTable
            Dim i As Integer

            DGV.Rows.Clear()
            ' Single quotes in VNo are doubled before the query runs. Rows come newest ID first.
            Tbl = Get_Datatable("Select id, Date,VNo,Contra,Type,Account,AccountType,Debit,Credit,Product   as Product,Batchno,ProductType,Weight,Purity,Touch,NetWeight as Pure,Rate,Amount,Comment1 from Cash_body Where VNo='" & Replace(VNo, "'", "''") & "' Order by ID Desc")
            For i = 0 To Tbl.Rows.Count - 1
                DGV.Rows.Add()
                ' A failure on one row leaves that grid row partly filled, and the loop moves on
                ' to the next row.
                Try
                    DGV.Rows(i).Tag = Tbl.Rows(i).Item("ID")

                    DGV.Rows(i).Cells(C_Mode.Name).Value = Tbl.Rows(i).Item("Type")
                    DGV.Rows(i).Cells(C_Type.Name).Value = Tbl.Rows(i).Item("ProductType")
                    ' The Product cell is filled from Comment1, not from the Product column.
                    DGV.Rows(i).Cells(Product.Name).Value = Tbl.Rows(i).Item("Comment1")
                    DGV.Rows(i).Cells(Weight.Name).Value = Tbl.Rows(i).Item("Weight")
                    DGV.Rows(i).Cells(Touch.Name).Value = Tbl.Rows(i).Item("Touch")
                    DGV.Rows(i).Cells(Pure.Name).Value = Val(Tbl.Rows(i).Item("Pure"))
                    DGV.Rows(i).Cells(Rate.Name).Value = Val(Tbl.Rows(i).Item("Rate"))
                    DGV.Rows(i).Cells(Amount.Name).Value = Tbl.Rows(i).Item("Amount")
                Catch ex As Exception

                End Try

            Next
            Cal(0)
        Catch ex As Exception

        End Try
        
    End Sub
    ''' <summary>
    ''' Runs Loadvno once, when the form first loads.
    ''' </summary>
    Private Sub frmWholesale_LoadVNo(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Loadvno()
    End Sub
    Private Sub frmWholesale_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        DGV.Focus()
        
    End Sub


End Class
