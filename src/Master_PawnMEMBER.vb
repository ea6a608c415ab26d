''' <summary>
''' Lists pawn loans in a grid, with one backstage menu item per view: expired, paid to close,
''' active, closed and unaccounted. Each view's handler sets the status caption and the date column
''' header, then passes its own SQL to LoadData. LoadData rebuilds the grid row by row and keeps
''' each loan's ID in the row Tag. Clicking a row's View cell opens the payment form for that ID
''' and, on OK, copies the account name, address and phone back into the row. On load, LoadData runs
''' with no query, so the grid stays empty until a view is picked.
''' </summary>
Public Class Master_PawnMEMBER

    Dim ID As Integer = 0
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Clearing the rows first means each view replaces the previous one rather than appending to
    ''' it.
    ''' </summary>
    Sub LoadData(Optional ByVal Qry As String = "")
        Try
            DGV.Rows.Clear()
            Dim LoadTable As New DataTable
            ' Opened with no view chosen yet, the grid stays empty without sending an empty query.
            If Qry <> "" Then LoadTable = Get_Datatable(Qry)
            For I = 0 To LoadTable.Rows.Count - 1
                DGV.Rows.Add()
                ' The View text marks the cell that CellClick reacts to.
                DGV.Rows(I).Cells(Me.View.Name).Value = "View"
                ' A failure on one row, such as a column missing from the query, shows its message
                ' and moves on to the next row. The failed row stays in the grid with whatever
                ' cells were filled before the error.
                Try
                    ' Val stores the ID as a Double, and CellClick reads it back through Val.
                    DGV.Rows(I).Tag = Val(LoadTable.Rows(I).Item("ID"))
                    DGV.Rows(I).Cells(Me.A_SNo.Name).Value = LoadTable.Rows(I).Item("SNo")
                    DGV.Rows(I).Cells(Me.Status.Name).Value = LoadTable.Rows(I).Item("Status")
                    DGV.Rows(I).Cells(Me.CashBack.Name).Value = LoadTable.Rows(I).Item("Cashback")
                    DGV.Rows(I).Cells(Me.MatureDate.Name).Value = LoadTable.Rows(I).Item("MaturityDate")
                    DGV.Rows(I).Cells(Me.Total.Name).Value = LoadTable.Rows(I).Item("Netamount")
                    DGV.Rows(I).Cells(Me.Days.Name).Value = LoadTable.Rows(I).Item("Days")
                    DGV.Rows(I).Cells(Me.Interest.Name).Value = LoadTable.Rows(I).Item("Interest")
                    DGV.Rows(I).Cells(Me.Discount.Name).Value = LoadTable.Rows(I).Item("Discount")
                    DGV.Rows(I).Cells(Me.Paid.Name).Value = LoadTable.Rows(I).Item("Paid")
                    ' Val turns non-numeric values into 0. A net amount of 10300 with 200 discount
                    ' and 3000 paid gives a balance of 7100. Views whose query fixes NetAmount and
                    ' Paid at 0 show minus the discount, for example -200.
                    DGV.Rows(I).Cells(Me.Balance.Name).Value = Val(LoadTable.Rows(I).Item("Netamount")) - Val(LoadTable.Rows(I).Item("Discount")) - Val(LoadTable.Rows(I).Item("Paid"))
                    DGV.Rows(I).Cells(Me.Total.Name).Value = LoadTable.Rows(I).Item("Netamount")
                    DGV.Rows(I).Cells(Me.FirstDate.Name).Value = LoadTable.Rows(I).Item("Date")
                    DGV.Rows(I).Cells(Me.A_Name.Name).Value = LoadTable.Rows(I).Item("Name")
                    DGV.Rows(I).Cells(Me.A_ID.Name).Value = Val(LoadTable.Rows(I).Item("AccountID"))
                    ' The query's Address1 already joins Address1 and Address2 with a comma, so
                    ' the cell reads "line1,line2,City".
                    DGV.Rows(I).Cells(Me.A_Address.Name).Value = LoadTable.Rows(I).Item("Address1") & "," & LoadTable.Rows(I).Item("City")
                    DGV.Rows(I).Cells(Me.A_Phone.Name).Value = LoadTable.Rows(I).Item("Phone")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        Catch ex As Exception
            ' With an empty Qry nothing was queried, so no error is shown.
            If Qry <> "" Then MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        ' A header click gives RowIndex -1, so only data cells in the View column open the form.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso Me.DGV.Columns(e.ColumnIndex).Name = Me.View.Name Then
            Dim ob As New frmPawnPaymentform
            ob.LAddItems.Enabled = False
            ob.LessWeight.Enabled = False
            ob.LRate.Enabled = False
            ob.LReturnDate.Enabled = False
            ob.LInterest.Enabled = False


            ' The marker text and the loan ID are set before ShowDialog, which shows the form
            ' modally.
            ob.AccessibleDescription = "dont change"
            ob.ID = Val(DGV.Rows(e.RowIndex).Tag)
            ' On any result other than OK the row is left unchanged. On OK only the three contact
            ' cells are refreshed, not the amounts.
            If ob.ShowDialog = Windows.Forms.DialogResult.OK Then
                DGV.Rows(e.RowIndex).Cells(Me.A_Name.Name).Value = ob.LAccount.Text
                DGV.Rows(e.RowIndex).Cells(Me.A_Address.Name).Value = ob.LAddress.Text
                DGV.Rows(e.RowIndex).Cells(Me.A_Phone.Name).Value = ob.LPhone.Text
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ob.Dispose()

        End If
    End Sub

    Private Sub Master_PawnMEMBER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' No query is passed, so the grid opens empty.
        LoadData()

    End Sub


    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
    End Sub


    Private Sub Expiredloan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles Expiredloan.ItemClick
        LStatus.Text = "Expired Loan"
        Me.DGV.Columns(Me.MatureDate.Name).HeaderText = "Return Date"
        ' Active loans whose ReturnDate falls within 30 days from now, or has already passed,
        ' sorted with the earliest return first. Style 3 formats dates as dd/mm/yy. NetAmount and
        ' Paid come back as 0 in this view.
        LoadData("Select ID,LoanNo as SNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),ReturnDate ,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Amount ,0) as Cashback,(Select ID  from Master_Account Where M.Account =ID) as AccountID,(Select Phone1  from Master_Account Where M.Account =ID) as Phone,(Select Name from Master_Account Where M.Account=ID) as Name,(Select IsNull(Address1,'')+','+IsNull(Address2,'')  from Master_Account Where M.Account=ID) as Address1,(Select City   from Master_Account Where M.Account=ID) as City , (DATEDIFF (day,Date,GETDATE ())) as Days, Interest ,0 as NetAmount ,0 as Paid,IsNull(Discount,0) as Discount  from Pawnbroker  M Where Status='ACTIVE' And ReturnDate<=dateadd(day,30,Getdate()) Order By Returndate")

    End Sub

    Private Sub Paidtoclose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles Paidtoclose.ItemClick
        LStatus.Text = "Paid to Close"
        Me.DGV.Columns(Me.MatureDate.Name).HeaderText = "Return Date"
        ' Active loans that have a nonzero sum of cash_body credits for their ID. Interest is days
        ' divided by 30, times rate divided by 100, times Amount. For 45 days at 2 on 10000 that
        ' is 1.5 × 0.02 × 10000 = 300, so NetAmount is 10300. When the rate converts to the text
        ' 2.00, the label reads 300.00(2%).
        LoadData("Select ID,LoanNo as SNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),ReturnDate ,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Amount ,0) as Cashback,(Select ID  from Master_Account Where M.Account =ID) as AccountID,(Select Phone1  from Master_Account Where M.Account =ID) as Phone,(Select Name from Master_Account Where M.Account=ID) as Name,(Select IsNull(Address1,'')+','+IsNull(Address2,'')  from Master_Account Where M.Account=ID) as Address1,(Select City   from Master_Account Where M.Account=ID) as City , (DATEDIFF (day,Date,GETDATE ())) as Days,Convert(Nvarchar(20),Convert(Decimal(15,2),((DATEDIFF (day,Date,GETDATE ())*1.0)/30.0)*(Interest/100)*Amount))+'('+replace(CONVERT(nvarchar(20),interest),'.00','')+'%)'  as Interest ,Convert(Decimal(15,2),(((DATEDIFF (day,Date,GETDATE ())*1.0)/30.0)*(Interest/100.0)*Amount)+Amount) as NetAmount,IsNull((select SUM(Credit ) from cash_body where PBID =M.ID),0) as Paid,IsNull(Discount,0) as Discount   from Pawnbroker  M  Where Status='ACTIVE' And IsNull((select SUM(Credit ) from cash_body where PBID =M.ID),0)<>0 Order By Returndate")
    End Sub

    Private Sub Activeloan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles Activeloan.ItemClick
        LStatus.Text = "Active Loan"
        Me.DGV.Columns(Me.MatureDate.Name).HeaderText = "Return Date"
        ' All ACTIVE loans, sorted descending by what dbo.REMOVECHAR returns for LoanNo.
        LoadData("Select ID,LoanNo as SNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),ReturnDate ,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Amount ,0) as Cashback,(Select ID  from Master_Account Where M.Account =ID) as AccountID,(Select Phone1  from Master_Account Where M.Account =ID) as Phone,(Select Name from Master_Account Where M.Account=ID) as Name,(Select IsNull(Address1,'')+','+IsNull(Address2,'')  from Master_Account Where M.Account=ID) as Address1,(Select City   from Master_Account Where M.Account=ID) as City , (DATEDIFF (day,Date,GETDATE ())) as Days, Interest ,0 as NetAmount ,0 as Paid,IsNull(Discount,0) as Discount  from Pawnbroker  M  Where Status='ACTIVE' Order By DBO.REMOVECHAR(LoanNo) Desc")


    End Sub

    Private Sub Closedloan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles Closedloan.ItemClick
        LStatus.Text = "Closed Loan"
        Me.DGV.Columns(Me.MatureDate.Name).HeaderText = "Closed Date"
        ' The date column shows ClosedDate instead, and Days counts from Date to ClosedDate rather
        ' than to today.
        LoadData("Select ID,LoanNo as SNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),ClosedDate ,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Amount ,0) as Cashback,(Select ID  from Master_Account Where M.Account =ID) as AccountID,(Select Phone1  from Master_Account Where M.Account =ID) as Phone,(Select Name from Master_Account Where M.Account=ID) as Name,(Select IsNull(Address1,'')+','+IsNull(Address2,'')  from Master_Account Where M.Account=ID) as Address1,(Select City   from Master_Account Where M.Account=ID) as City , (DATEDIFF (day,Date,Closeddate)) as Days, Interest ,0 as NetAmount ,0 as Paid,IsNull(Discount,0) as Discount  from Pawnbroker  M  Where Status='CLOSED' Order By Closeddate")
    End Sub

    Private Sub BackstageViewButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewButtonItem1.ItemClick
        LStatus.Text = "Un Accounted"
        Me.DGV.Columns(Me.MatureDate.Name).HeaderText = "Un Accounted"
        ' Loans with no Account get AccountID 0 and a blank Name. Their address is built from the
        ' NName, NFather and NAddress columns. Because M.Account is NULL, the City subquery's
        ' equality never matches, so City is NULL.
        LoadData("Select ID,LoanNo as SNo,Convert(Nvarchar(20),Date,3) as Date,Convert(Nvarchar(20),ClosedDate ,3) as MaturityDate,ISNULL(STATUS,'ACTIVE') As Status,Isnull(Amount ,0) as Cashback,0 as AccountID,NPhone as Phone,'' as Name, NName+' '+NFather+ ' '+ NAddress as Address1,(Select City   from Master_Account Where M.Account=ID) as City , (DATEDIFF (day,Date,Closeddate)) as Days, Interest ,0 as NetAmount ,0 as Paid,IsNull(Discount,0) as Discount  from Pawnbroker  M  Where Account is Null Order By dbo.removechar(LoanNo)")

    End Sub
End Class
