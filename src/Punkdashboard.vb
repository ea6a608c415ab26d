' Builds a dashboard form with three grids filled from database queries: recent daily sales up to
' a chosen date, customer balances grouped under their parent, and a reminder list. Load sets the
' working date to today and fills every grid. Clicking the date label opens a calendar; choosing a
' date replaces DateValue and refills only the sales grid. Clicking the view cell in either
' summary grid opens a Ledger dialog with a customer name or a yyyy-MM-dd date. Refresh reruns the
' whole load handler.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Public Class Punkdashboard
    ''' <summary>
    ''' Selected date as yyyy-MM-dd text. Dash_Sales compares VDate against it and the calendar
    ''' dialog starts from it, so it must be set before either runs.
    ''' </summary>
    Dim DateValue As String = ""
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Shows at most five rows with VDate on or before DateValue, newest first. The grid is cleared
    ''' first, so grid row i always matches data row i. An error on one row is ignored and the loop
    ''' moves on; a query error is shown in a message box.
    ''' </summary>
    Sub Dash_Sales()
        Try
            SDGV.Rows.Clear()
            Dim DtDashB As New DataTable
            DtDashB = General_Class.Get_Datatable("SELECT Top(5) [Date],VDate,[MS],[HSD],[Sales],[CreditRec] ,[Exp],[Payment],[Credit],MSDiff,HSDiff ,[Netamount],MSDSt,HSDSt FROM [dbo].[Dash_Bunk_Sales] Where VDate<='" & DateValue & "' Order By VDate Desc")
            For i As Integer = 0 To DtDashB.Rows.Count - 1
                Try
                    SDGV.Rows.Add()
                    If Not (IsDBNull(DtDashB.Rows(i).Item("Date"))) Then
                        SDGV.Rows(i).Cells(SDate.Name).Value = DtDashB.Rows(i).Item("Date")
                        ' The Tag keeps VDate as yyyy-MM-dd, and SDGV_Cellclick passes it to the
                        ' Ledger dialog. When Date is null, neither the text nor the Tag is set.
                        SDGV.Rows(i).Cells(SDate.Name).Tag = Format(DtDashB.Rows(i).Item("VDate"), "yyyy-MM-dd")
                    End If
                    SDGV.Rows(i).Cells(MS.Name).Value = DtDashB.Rows(i).Item("MS")
                    SDGV.Rows(i).Cells(HSD.Name).Value = DtDashB.Rows(i).Item("HSD")
                    SDGV.Rows(i).Cells(MSDSt.Name).Value = DtDashB.Rows(i).Item("MSDSt")
                    SDGV.Rows(i).Cells(HSDSt.Name).Value = DtDashB.Rows(i).Item("HSDSt")
                    SDGV.Rows(i).Cells(Sales.Name).Value = DtDashB.Rows(i).Item("Sales")
                    SDGV.Rows(i).Cells(SReceipt.Name).Value = DtDashB.Rows(i).Item("CreditRec")
                    SDGV.Rows(i).Cells(Exp.Name).Value = DtDashB.Rows(i).Item("Exp")
                    SDGV.Rows(i).Cells(Netamount.Name).Value = DtDashB.Rows(i).Item("Netamount")

                    SDGV.Rows(i).Cells(MSDiff.Name).Value = DtDashB.Rows(i).Item("MSDiff")

                    SDGV.Rows(i).Cells(HSDDiff.Name).Value = DtDashB.Rows(i).Item("HSDiff")
                    SDGV.Rows(i).Cells(Payment.Name).Value = DtDashB.Rows(i).Item("Payment")
                    SDGV.Rows(i).Cells(SCredit.Name).Value = DtDashB.Rows(i).Item("Credit")
                    SDGV.Rows(i).Cells(DView.Name).Value = "Ok"
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads non-group accounts of type 3 with their overall balance, this month's invoice total,
    ''' this month's credits, and the balance before the first day of this month. The rows are
    ''' sorted by parent and then by balance, highest first, so each parent's customers stay
    ''' together under one heading row.
    ''' </summary>
    Sub Dash_CreditRec()
        Try
            DGV.Rows.Clear()
            Dim DtDashB As New DataTable
            DtDashB = General_Class.Get_Datatable("Select Parent,CName,Contact,Balance,Credit,CreditRec,PreMonth from (Select Parent, Name as CName,Phone1 as Contact,IsNull((Select SUM(Debit)-SUM(Credit) from   Accountsummary  Where M.ID =Account),0) as Balance,IsNull((Select SUM(Invoicevalue) from Sales_Header Where m.ID=Account and  Month(date)=Month(Getdate()) And Year(date)=Year(Getdate()) ),0) as Credit,IsNull((Select SUM(Credit) from   Accountsummary  Where M.ID =Account And Month(date)=MONTH(Getdate()) And Year(date)=Year(Getdate()) ),0) as CreditRec,IsNull((Select SUM(Debit)-SUM(Credit) from   Accountsummary  Where M.ID =Account And date < Dateadd(DD ,-day(getdate())+1,  Convert(Date,GETDATE())) ),0) as PreMonth  from Master_Account M where AccountType In (3) And IsGroup=0)T Order By Parent,Balance Desc")
            Dim PParent As String = ""
            ' TempC is the grid row to fill next. It runs apart from i because skipped records and
            ' heading rows shift the grid away from the data rows.
            Dim TempC As Int16 = 0
            Dim ParentColumn As String
            For i As Integer = 0 To DtDashB.Rows.Count - 1
                Dim StartC As Int16 = TempC
                Dim StartRows As Integer = DGV.Rows.Count
                Try

                    ' Zero-balance accounts are skipped before any grid row is added, so they
                    ' never produce a heading or a blank row.
                    If Val(DtDashB.Rows(i).Item("Balance")) = 0 Then Continue For

                    ' One row is always added for the customer, and a second is added when a
                    ' heading is needed. The heading fills TempC and the customer row goes below
                    ' it. Example: the first kept record under parent A adds grid rows 0 and 1,
                    ' row 0 shows "A", row 1 shows the customer, and TempC ends at 2.
                    DGV.Rows.Add()

                    ParentColumn = "Parent"
                    ' i = 0 forces a heading for the first record. After that, a heading appears
                    ' only when the parent differs from that of the previous kept record.
                    If PParent <> (DtDashB.Rows(i).Item(ParentColumn)) Or i = 0 Then
                        DGV.Rows.Add()

                        DGV.Rows(TempC).DefaultCellStyle().BackColor = Color.Green
                        DGV.Rows(TempC).DefaultCellStyle.ForeColor = Color.Orange
                        DGV.Rows(TempC).Cells(CustomerName.Name).Value = DtDashB.Rows(i).Item(ParentColumn)
                        DGV.Rows(TempC).Cells(CustomerName.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        TempC += 1
                    End If
                    PParent = DtDashB.Rows(i).Item(ParentColumn)
                    DGV.Rows(TempC).Cells(CustomerName.Name).Value = DtDashB.Rows(i).Item("CName")
                    DGV.Rows(TempC).Cells(Contact.Name).Value = DtDashB.Rows(i).Item("Contact")
                    DGV.Rows(TempC).Cells(Balance.Name).Value = DtDashB.Rows(i).Item("Balance")
                    DGV.Rows(TempC).Cells(Credit.Name).Value = DtDashB.Rows(i).Item("Credit")
                    DGV.Rows(TempC).Cells(CreditRec.Name).Value = DtDashB.Rows(i).Item("CreditRec")
                    DGV.Rows(TempC).Cells(PreMonth.Name).Value = DtDashB.Rows(i).Item("PreMonth")
                    DGV.Rows(TempC).Cells(View.Name).Value = "Ok"
                    TempC += 1
                Catch ex As Exception
                    ' Moves TempC to StartC plus the rows this iteration really added, so later
                    ' records still fill their own rows. Example: a failure after both rows were
                    ' added sets TempC to StartC + 2.
                    TempC = CShort(StartC + (DGV.Rows.Count - StartRows))
                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub Dash_Stock()

    End Sub
    ''' <summary>
    ''' Sets text colors and sets DateValue to today in two formats: yyyy-MM-dd for the query and
    ''' dd/MM/yyyy for the label. It then fills the grids, and DateValue has to be set before
    ''' Dash_Sales runs.
    ''' </summary>
    Private Sub Punkdashboard_Load(sender As Object, e As EventArgs) Handles Me.Load
        DGV.DefaultCellStyle.ForeColor = Color.Black
        SDGV.DefaultCellStyle.ForeColor = Color.Black
        RDGV.DefaultCellStyle.ForeColor = Color.Black
        DateValue = Format(Now.Date, "yyyy-MM-dd")
        TTodate.Text = Format(Now.Date, "dd/MM/yyyy")
        Dash_Sales()
        Dash_Stock()
        DataView()
        Dash_CreditRec()
    End Sub
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Dash_CreditRec()
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it is not tied to Label1's click event by this code.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs)
        Dash_Sales()
    End Sub
    Private Sub Label16_Click(sender As Object, e As EventArgs)
        Dash_Stock()
    End Sub
    ''' <summary>
    ''' The column is checked by name only. A click in the View column of a parent heading row also
    ''' opens the Ledger, using the parent name as RefName. A column-header click gives RowIndex -1,
    ''' and the resulting error is swallowed.
    ''' </summary>
    Private Sub DGV_Cellclick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If DGV.Columns(e.ColumnIndex).Name = View.Name Then
                Dim LedgerFrm As New Ledger
                LedgerFrm.Types = "Ledger"
                LedgerFrm.RefName = DGV.Rows(e.RowIndex).Cells(CustomerName.Name).Value
                If LedgerFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the Ledger in Daily mode, with the row's yyyy-MM-dd Tag as the reference.
    ''' </summary>
    Private Sub SDGV_Cellclick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SDGV.CellClick
        Try
            If SDGV.Columns(e.ColumnIndex).Name = DView.Name Then
                Dim LedgerFrm As New Ledger
                LedgerFrm.Types = "Daily"
                LedgerFrm.RefName = SDGV.Rows(e.RowIndex).Cells(SDate.Name).Tag
                If LedgerFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TTodate_Click(sender As Object, e As EventArgs) Handles TTodate.Click
        Try
            Dim MonthCalendarfrm As New frmMonthCalender
            ' The yyyy-MM-dd string is implicitly converted to a Date for the calendar. On OK both
            ' formats are updated, but only the sales grid is reloaded.
            MonthCalendarfrm.MCalender.SetDate(DateValue)
            If MonthCalendarfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
                DateValue = Format(MonthCalendarfrm.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                TTodate.Text = Format(MonthCalendarfrm.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Dash_Sales()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Punkdashboard_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Roundshapemod.RoundShape(SalesPanel, 48)
        Roundshapemod.RoundShape(Alertpanel, 48)
        Roundshapemod.RoundShape(CreditPanel, 48)
    End Sub
    Sub DataView()
        Try
            ''# Data View
            RDGV.Rows.Clear()
            Dim DtReminder As New DataTable
            ' Date style 103 gives dd/mm/yyyy text for display. The row Tag holds the reminder ID
            ' and cell 0's Tag keeps the raw date.
            DtReminder = General_Class.Get_Datatable("Select ID,Convert(Nvarchar(20),Date,103) as VDate,Particular,date from Reminder  Order By Date ")
            For i As Integer = 0 To DtReminder.Rows.Count - 1
                RDGV.Rows.Add()
                RDGV.Rows(i).Tag = Val(DtReminder.Rows(i)(0))
                RDGV.Rows(i).Cells(0).Value = DtReminder.Rows(i)(1)
                RDGV.Rows(i).Cells(1).Value = DtReminder.Rows(i)(2)
                RDGV.Rows(i).Cells(0).Tag = DtReminder.Rows(i)(3)
                RDGV.Rows(i).Cells(2).Value = "Edit"
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Try
            ' A Tag of 0 is passed to the reminder form. The grid is reloaded after the dialog
            ' closes, whatever result it returns.
            Dim GrpFrm As New frmREMINDER
            GrpFrm.Tag = 0
            If GrpFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
            DataView()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        ' Rerunning Load resets DateValue to today, which drops any date picked from the calendar,
        ' and it refills all grids.
        Punkdashboard_Load(sender, e)
    End Sub

End Class
