' Shows one account's chit memberships, pawn loans and credit sales in one grouped grid, with its
' name, address, balance and image in labels above. On load, LoadData builds a three-part UNION
' ALL query keyed on Accountid, fills the labels, binds and groups the grid, then calls GridAdjust
' to apply saved column widths and visibility. The print orientation is kept as a GridAdjustment
' row named after the form's title plus "_Orientation". The menu handler writes that row,
' LoadSettings copies it into the menu text, and Print_Setup reads that text. Me.Text is therefore
' the key for every saved setting.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Public Class frmAccountDetails
    Dim ConStr As String = ""
    Public RefName As String = ""
    Public Types As String = ""
    Dim Fromdate As String = ""
    Dim Todate As String = ""
    Public Accountid As Integer = 0
    ''' <summary>
    ''' Used as the grid's RTF page header in Print_Setup.
    ''' </summary>
    Dim ConFormat As String = ""
    ''' <summary>
    ''' Print_Setup decides landscape from this menu text. Any error here is swallowed, which leaves
    ''' the menu text unchanged.
    ''' </summary>
    Public Sub LoadSettings()
        Try
            OrientationToolStripMenuItem.Text = "Orientation:" & General_Class.SingleString("Select Field From GridAdjustment Where  GridName='" & Me.Text & "_Orientation'")
        Catch ex As Exception
        End Try
    End Sub

    Public Sub LoadData()
        Try
            ' Chit branch, one row per membership. Receipts are summed into Closed when the status
            ' is CLOSED and into PaidChit when it is ACTIVE, so no row fills both columns. The
            ' loan columns are zeros so all three branches have 14 columns; the result takes its
            ' column names from this first branch.
            ConStr = " select 'Chit' as Type,Chitno as AccountNo,(sELECT Name   from Chitgroup  Where M.ChitGroup =id)  as Particular, Convert(nvarchar(20),date,103) as Date, (Select convert(nvarchar(20),Date,103) from Cash_header Where Vno =m.PaymentVNo) as Closedate ,Status,(Select convert(decimal(15,2),amount) from Chitgroup  Where M.ChitGroup =id) AS Value ,CASE WHEN STATUS='CLOSED' THEN (Select Sum(Paid) from Chitreceipt Where M.id=ChitMemberID ) ELSE 0 END as Closed,(Select Count(*) from Chitreceipt Where M.ID=ChitMemberID ) as Dues, CASE WHEN STATUS='ACTIVE' THEN (Select Sum(Paid) from Chitreceipt Where M.id=ChitMemberID ) ELSE 0 END as PaidChit,0 as PrincipalBal,0 as InterestBal,0 as LoanPaid ,0 as Balance   from Chitmembers M Where AccountID='" & Accountid & "'"
            ConStr = ConStr + " Union All"
            ' Months counts whole months since principalDate (one less when today's day-of-month
            ' is below its day), plus 1 if the days left over after them are more than 15, or 0.5
            ' if more than 1, and is 0 if principalDate is in the future. The inner Interest is one
            ' month's interest, rate/100 × principal. Example: 10000 at 2 gives 200; from the 3rd
            ' of January to the 20th of March is 2 months plus 1, so 200 × 3 = 600; from the 28th
            ' of January to the 3rd of March is 1 month plus 0.5, so 300.
            Dim Whole As String = "(DATEDIFF (MONTH ,principalDate,GETDATE ())-CASE WHEN DAY(GETDATE ())<DAY(principalDate) THEN 1 ELSE 0 END)"
            ' These are the days left after adding Whole months to principalDate. For example,
            ' from the 28th of January, Whole is 1, DATEADD gives the 28th of February, and the
            ' 3rd of March is then 3 days later in a non-leap year.
            Dim Over As String = "DATEDIFF (DAY ,DATEADD(MONTH ," + Whole + ",principalDate),GETDATE ())"
            ' Pawn branch. The inner T computes Months, the monthly Interest amount and the Dues
            ' count per loan, and the outer select multiplies Interest by Months for InterestBal.
            ' ISNULL turns a null principal or interest into 0. Closed holds Interestamount plus
            ' Amountpaid only for CLOSED loans, while LoanPaid shows that sum whatever the status.
            ConStr = ConStr + " Select 'Pawn Broke' as Type,LoanNo ,Mode+' '+Convert(nvarchar(20),NetWeight)+' Int@'+Convert(nvarchar(20),Interestrate), Convert(nvarchar(20),date,103) as Date,Convert(nvarchar(20),Closeddate,103) as  Closedate, Status,Convert(decimal(15,2),Amount) ,Case when status='CLOSED' THEN Interestamount +Amountpaid else 0 end as Closed,Dues,0 as Paidchit ,ISNULL(Convert(Decimal(15,0),PrincipalAmount),0) as Netamount, Convert(Decimal(15,0),ISNULL(Interest*Months,0)) as Interest,Convert(decimal(15,0),Interestamount +Amountpaid) as Loan,0 as Bal  from ( Select ID,LoanNo ,MaxValue,Status,IsNull(Amountpaid,0) as Amountpaid ,PrincipalAmount,IsNull(InterestPaid,0) as Interestpaid,ReturnDate,Weight,LessWeight,NetWeight,Rate,Amount ,Interest as Interestrate ,IsNull((SELECT Count(*) FROM Cash_body Where M.ID=PBID),0) as Dues,IsNull((SELECT SUM(Credit) FROM Cash_body Where M.ID=PBID),0) as Paid,case when (" + Whole + "*1.0)<0 then 0 Else (" + Whole + "*1.0)+(Case When " + Over + ">15 Then 1 WHEN " + Over + ">1 THEN   0.5 ELSE 0 end) End as Months ,case when (" + Whole + "*1.0)<0 then ' 0 ' Else convert(nvarchar(20),(" + Whole + "*1.0)) end+' Months,' +  CASE WHEN " + Over + ">0 THEN cONVERT(NVARCHAR(20)," + Over + ") else '0' end  + ' Days' as ExactDate,CASE WHEN " + Over + ">0 THEN " + Over + " else 0 end as Days,Convert(Decimal(15,2),(Interest/100)*PrincipalAmount) as Interest ,Mode ,Interestamount,Closeddate,date  from Pawnbroker M Where Account='" & Accountid & "')T"
            ConStr = ConStr + " Union All"
            ' Credit branch, at most one row, for the account itself. Date is the earliest sale,
            ' the value column is total net sales, and Balance is ledger debit minus credit, with
            ' each sum ISNULLed so an account without entries gets 0.
            ConStr = ConStr + " Select 'Credit' as Type,ShortName as Code,'Sales' as Partcular,(Select Convert(nvarchar(20),min(date),103) from Sales_Header Where M.id=Account) as Date,Null as Closedate,'ACTIVE',(Select Convert(decimal(15,2), Sum(Netamount)) from Sales_Header Where M.id=Account) as Sales,0 as Closed,0 as Dues,0 as Paid,0 as P,0 as Inte,0 as Loan,(Select isnull(Sum(Debit ),0)-isnull(Sum(Credit),0) from S_B_AccountLedger Where M.id=AccountID ) as Balance from Master_Account M  Where ID='" & Accountid & "'"

            Dim Dt1 As New DataTable
            ' The address parts are joined with '~', and ISNULL turns missing parts into empty
            ' pieces that the loop below skips. The phone piece always carries "Ph:", so that line
            ' always appears.
            Dt1 = General_Class.Get_Datatable("select Name,ShortName  ,IsNull(Street,'')+'~'+IsNull(Address1,'') +'~'+IsNull(Address2,'') +'~'+IsNull(City,'')+'~'+IsNull(District,'')+'~'+IsNull(PIN,'')+'~Ph:'+IsNull(Phone1,'') as Address  ,(Select isnull(Sum(Debit ),0)-isnull(Sum(Credit),0) from S_B_AccountLedger Where M.id=AccountID) as Balance,Image  from Master_Account M Where ID='" & Accountid & "'")
            LAddress.Text = ""
            If Dt1.Rows.Count <> 0 Then
                LName.Text = Dt1.Rows(0).Item(0)
                Dim str As String = Dt1.Rows(0).Item(2).ToString
                Dim stringArray() As String = str.Split("~")
                For i = 0 To stringArray.Count - 1
                    If stringArray(i) = "" Then
                    Else
                        LAddress.Text = LAddress.Text & stringArray(i) & vbNewLine
                    End If
                Next
                ' This is the same debit-minus-credit balance as the Credit row.
                LBalance.Text = Dt1.Rows(0).Item(3)
                TImage.Image = General_Class.Get_Image(Dt1.Rows(0).Item("Image"))
            End If

            Dim NumTOT As String = "5,6,7,8,9"
            Dim NUM As String = "5,7,8"
            Dim G_SORT As String = "Sort1"
            Dim G_Filter As String = "Filter1"
            GRID.AccessibleDescription = "Portrait"
            Dim Dt As New DataTable
            Dt = General_Class.Get_Datatable(ConStr)
            GRID.DataSource = Dt
            ' Groups by whichever column holds focus in the view when the data is bound.
            DGV.Columns(DGV.FocusedColumn.VisibleIndex).Group()
            Dim ItemTOTLS As New DevExpress.XtraGrid.GridGroupSummaryItem
            ItemTOTLS.FieldName = DGV.Columns(8).Name
            ItemTOTLS.DisplayFormat = "{0:c}"
            ' Expands every group so the rows are visible without clicking.
            DGV.ExpandAllGroups()
            GridAdjust(NumTOT, NUM, G_SORT, G_Filter)
        Catch ex As Exception
        End Try
    End Sub
  
    ''' <summary>
    ''' Applies the saved layout by position, not by field name. Row i, ordered by Display_At, sets
    ''' column i, so saved rows must follow the grid's column order. A null Visiblity counts as
    ''' visible, and Val gives 0 for a non-numeric width. The inner Try skips a row whose column
    ''' index is out of range or whose value won't convert, so the remaining rows still apply.
    ''' </summary>
    Public Sub GridAdjust(ByVal Num As String, ByVal NumTOT As String, ByVal G_Sort As String, ByVal G_Filter As String)
        Try

            Dim Dt1 As New DataTable
            Dt1 = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Me.Text & "' Order By Display_At")
            For i As Integer = 0 To Dt1.Rows.Count - 1
                Try
                    DGV.Columns(i).Width = Val(Dt1.Rows(i).Item(1))
                    DGV.Columns(i).Visible = Dt1.Rows(i).Item(2)
                Catch ex As Exception

                End Try
            Next
            ' Focuses the last row.
            DGV.MoveLast()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.Click
        Print_Setup()
    End Sub
    ''' <summary>
    ''' Builds a print link over the grid on A4, puts the company details from MAINFORM in the
    ''' header centre and page numbers in the footer centre, sets landscape from the menu text, and
    ''' opens a preview.
    ''' </summary>
    Public Sub Print_Setup()
        DGV.OptionsPrint.RtfPageHeader = ConFormat
        DGV.OptionsPrint.RtfPageFooter = ""
        Dim Name As String = String.Empty

        ' The printing system replaces these # placeholders with the page number and page count.
        Dim Style As String = "[Page # of Pages #]"
        Dim Footer As String = String.Empty
        Dim Link As New PrintableComponentLink(New PrintingSystem())
        Link.PaperKind = System.Drawing.Printing.PaperKind.A4
        Link.Component = DGV.GridControl
        Dim Papersize As New SizeF(827.0F, 1100.0F)
        Dim pageHF As PageHeaderFooter = Link.PageHeaderFooter
        pageHF.Header.Content.Clear()
        ' The three strings fill the left, centre and right header sections; Name and Footer are
        ' empty, so only the centre prints.
        pageHF.Header.Content.AddRange(New String() {Name, MAINFORM.CompanyName.Caption.ToUpper & vbNewLine & vbNewLine & MAINFORM.Address & vbNewLine & vbNewLine & MAINFORM.City & vbNewLine & vbNewLine & " Statements ", Footer})
        pageHF.Header.Font = LBalance.Font
        pageHF.Footer.Content.AddRange(New String() {Name, Style, Footer})
        pageHF.Footer.LineAlignment = BrickAlignment.Near

        Try
            If OrientationToolStripMenuItem.Text.Contains("Landscape") Then
                Link.Landscape = True
            Else
                Link.Landscape = False
            End If
        Catch ex As Exception
        End Try

        Link.ShowPreview()
    End Sub
    ''' <summary>
    ''' Opens the layout editor for this form's grid name, running its load and show handlers before
    ''' showing it modally. The dialog result triggers nothing here.
    ''' </summary>
    Private Sub Rep_GridAdjust_Click(sender As Object, e As EventArgs) Handles Rep_GridAdjust.Click
        Dim FRM As New Rep_Gridadjust
        FRM.GridName.Text = Me.Text
        FRM.Rep_Type = "Rep_Grid"
        FRM.Tag = "grid"
        FRM.Rep_Gridadjust_Load(sender, e)
        FRM.BTN_SHOW_Click(sender, e)
        If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub
    Private Sub Rep_GridUpdate_Click(sender As Object, e As EventArgs) Handles Rep_GridUpdate.Click
        ' Saves the grid's current layout under this form's title, the same key GridAdjust reads.
        General_Class.Grid_Template_Update_Dev(DGV, Me.Text)
    End Sub

    ''' <summary>
    ''' Both orientation menu items share this handler; any item text containing "Landscape" selects
    ''' landscape. sender.Text is resolved late-bound.
    ''' </summary>
    Private Sub LandscapeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PortraitToolStripMenuItem.Click, LandscapeToolStripMenuItem.Click
        Dim Success As Boolean = False
        Dim S1 As String = "Portrait"
        If sender.Text.ToString.Contains("Landscape") = True Then
            S1 = "Landscape"
        Else

        End If

        ' An empty result means no saved row, so one is inserted with width 0; otherwise the
        ' existing row is updated. The menu text changes only when the command succeeds.
        Dim Data As String = General_Class.SingleString("Select Field From GridAdjustment Where  GridName='" & Me.Text & "_Orientation'")
        If Data = "" Then
            Success = General_Class.Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width)Values('" & Me.Text & "_Orientation','" & S1 & "',0)")
        Else
            Success = General_Class.Cmd_Execute("Update GridAdjustment Set Field='" & S1 & "' Where  GridName='" & Me.Text & "_Orientation'")
        End If
        If Success = True Then
            OrientationToolStripMenuItem.Text = "Orientation:" & S1
        End If
    End Sub

    Private Sub frmAccountDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Accountid must already be set by the caller, since every query here filters on it.
        LoadData()
    End Sub
End Class
