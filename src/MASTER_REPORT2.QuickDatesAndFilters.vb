' Handles the report form's quick date ranges, lookup dialogs and grid grouping. Choosing a quick
' range reads the leading digit of the item's text and writes a start and end date into Tfromdate
' and Ttodate. Option 7 reads the financial year from the first Master_Company row instead. The
' company and user buttons, and the numbered filter boxes with their buttons, open search dialogs
' and copy the chosen value back into the control. A menu item groups GridView1 by the focused
' column with a count in each group footer, and Load Report hands off to Report_Click.
Imports System.Data.Odbc
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.TextEdit
Partial Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub TQuick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TQuick.SelectedIndexChanged
        ' Only the first character of the chosen item counts, so each item must start with its
        ' number from 1 to 7; any other value matches no branch and leaves both dates as they are.
        Dim D_D As Integer = Val(TQuick.Text.Substring(0, 1))
        If D_D = 1 Then
            Try
                Tfromdate.Value = Date.Today()
                Ttodate.Value = Date.Today()
            Catch ex As Exception

            End Try
        ElseIf D_D = 2 Then
            ' Weeks run Sunday to Saturday because DayOfWeek counts Sunday as 0: on a Wednesday x
            ' is 3, so the range runs from 3 days back to 3 days ahead.
            Dim wd As Integer = 6
            Dim x As Integer = Date.Today.DayOfWeek
            Dim w As Integer = wd - x
            Tfromdate.Value = Date.Today.AddDays(-x)
            Ttodate.Value = Date.Today.AddDays(+w)
        ElseIf D_D = 3 Then
            Dim mnth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            ' Covers the first to the last day of this month: on the 10th of a 30-day month x is 9
            ' and y is 21, giving today minus 9 and today plus 20, which is the 30th.
            Dim x As Integer = Date.Today.Day - 1
            Dim y As Integer = mnth - x
            Tfromdate.Value = Date.Today.AddDays(-x)
            Ttodate.Value = Date.Today.AddDays(+y - 1)
        ElseIf D_D = 4 Then
            'Yesterday
            Tfromdate.Value = Date.Today.AddDays(-1)
            Ttodate.Value = Date.Today.AddDays(-1)
        ElseIf D_D = 5 Then
            Dim Y As Integer = 7
            ' Covers the previous Sunday-to-Saturday week: on a Wednesday x is 4 and w is 11, so
            ' the range runs from 10 days back (last week's Sunday) to 4 days back (its Saturday).
            Dim x = Date.Today.DayOfWeek + 1
            Dim w = x + 7
            Tfromdate.Value = Date.Today.AddDays(-w + 1)
            Ttodate.Value = Date.Today.AddDays(-x)
        ElseIf D_D = 6 Then
            Try
                ' January wraps to December, and December has 31 days in any year, so passing the
                ' current year to DaysInMonth still gives the right length.
                Dim mnth As Integer = Now.Month
                If mnth = 1 Then
                    mnth = 12
                Else
                    mnth = Now.Month - 1
                End If
                Dim mnth1 As Integer = DateTime.DaysInMonth(Now.Year, mnth)
                ' On 10 March with a 28-day February, x is 11 and y is 39, so the range runs from
                ' today minus 37 (1 February) to today minus 10 (28 February).
                Dim x = Date.Today.Day + 1
                Dim y = mnth1 + x
                Tfromdate.Value = Date.Today.AddDays(-y + 2)
                Ttodate.Value = Date.Today.AddDays(-x + 1)
            Catch ex As Exception

            End Try
        ElseIf D_D = 7 Then
            Try
                ' Only the first company row is used. If there are no rows or a date is empty, a
                ' message says so and the dates stay unchanged.
                Dim DtCompany As DataTable = General_Class.Get_Datatable("Select Startdate,Enddate From Master_Company")
                Try
                    ' The end date is converted before either box is set, so a bad end date leaves
                    ' both boxes unchanged.
                    Dim FYEnd As Date = DtCompany.Rows(0)(1)
                    Tfromdate.Value = DtCompany.Rows(0)(0)
                    Ttodate.Value = FYEnd
                Finally
                    ' The table is disposed whether or not the dates could be read, and any
                    ' failure still reaches the Catch below.
                    If Not DtCompany Is Nothing Then
                        DtCompany.Dispose()
                    End If
                End Try
            Catch ex As Exception
                MessageBox.Show("Financial year dates could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Finally

            End Try
        End If
    End Sub


    Private Sub BTN_Company_Click(sender As Object, e As EventArgs) Handles BTN_Company.Click
        Dim Logon As New Logon_Search
        ' The dialog gets the lookup kind in Tag and "All" in AccessibleName; on OK the chosen
        ' value becomes the clicked button's own text.
        Logon.Tag = "Company"
        Logon.AccessibleName = "All"
        If Logon.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.text = Logon.SEARCHTXT.Text
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        Logon.Dispose()
    End Sub
    Private Sub BTN_Username_Click(sender As Object, e As EventArgs) Handles BTN_Username.Click
        Dim Logon As New Logon_Search
        ' This is the same lookup as the company button, but it asks for user names.
        Logon.Tag = "Username"
        Logon.AccessibleName = "All"
        If Logon.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.text = Logon.SEARCHTXT.Text
        End If
        Logon.Dispose()
    End Sub
    Private Sub SetSubGroupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetSubGroupToolStripMenuItem.Click
        Try
            ' Grouping, the count summary and the footer mode all apply to the focused column; any
            ' exception, such as having no focused column, is swallowed.
            Dim srindx As Integer = GridView1.FocusedColumn.AbsoluteIndex()
            GridView1.Columns(srindx).Group()
            ' The count appears in each group footer as a plain number, and the item is keyed by
            ' the column's Name.
            GridView1.GroupSummary.Add(SummaryItemType.Count, GridView1.Columns(srindx).Name, GridView1.Columns(srindx), "{0}")
            GridView1.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways
            GridView1.RefreshData()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>Load Report runs the report with the options typed in the panel.</summary>
    Private Sub OK_BUTTON_Click(sender As Object, e As EventArgs) Handles OK_BUTTON.Click
        Report_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The button beside a filter box (or F5 in it) lists the values of the search query that
    ''' LoadDialog put in the box's AccessibleDescription; Enter moves on to the next box.
    ''' </summary>
    Private Sub BTN_textname_Click(sender As Object, e As EventArgs) Handles BTN_textname1.Click, BTN_textname2.Click, BTN_textname3.Click, BTN_textname4.Click, BTN_textname5.Click, BTN_textname6.Click, BTN_textname7.Click, BTN_textname8.Click, BTN_textname9.Click
        ' Each button and its box share a suffix, so BTN_textname3 maps to Ttextname3. Find
        ' searches nested containers, and the first match is used.
        TextName_Search(Me.Controls.Find(sender.Name.Replace("BTN_", "T"), True)(0))
    End Sub
    Private Sub Ttextname_KeyDown(sender As Object, e As KeyEventArgs) Handles Ttextname1.KeyDown, Ttextname2.KeyDown, Ttextname3.KeyDown, Ttextname4.KeyDown, Ttextname5.KeyDown, Ttextname6.KeyDown, Ttextname7.KeyDown, Ttextname8.KeyDown, Ttextname9.KeyDown
        If e.KeyCode = Keys.F5 Then TextName_Search(sender)
        ' Focus moves forward through tab stops only, including nested containers, and wraps after
        ' the last control.
        If e.KeyCode = Keys.Enter Then SelectNextControl(sender, True, True, True, True)
    End Sub
    Private Sub TextName_Search(ByVal Box As Object)
        ' A box with no query in AccessibleDescription has no lookup, so nothing opens.
        If Box.AccessibleDescription Is Nothing OrElse Box.AccessibleDescription = "" Then Exit Sub
        Using Search As New frmSEARCHDIALOG
            Search.Tag = "MANUAL"
            Search.ManualQuery = Box.AccessibleDescription
            ' The box's current text seeds the search, and the box changes only when the dialog
            ' returns OK.
            Search.SearchValue = Box.Text
            If Search.ShowDialog = Windows.Forms.DialogResult.OK Then Box.Text = Search.SEARCHTXT.Text
        End Using
    End Sub
End Class
