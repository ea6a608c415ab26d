''' <summary>
''' Dialog for picking a date range in the Tfromdate and Ttodate pickers, either by hand or through
''' the TQuick list, whose handler turns the chosen preset into start and end dates. Presets are
''' computed from today's date, apart from the financial-year option, which reads its dates from the
''' database. OK and Cancel close the dialog with the matching DialogResult so the caller can read
''' the pickers.
''' </summary>
Public Class frmDATESEARCH

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmDATESEARCH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmDATESEARCH_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Setting DialogResult on a modally shown form closes it, so no Close call is needed here.
    ''' </summary>
    Private Sub BTNClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub TQuick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TQuick.SelectedIndexChanged
        Dim Chosen As Integer
        ' Only the first character of the item text is used as the preset number; a non-digit
        ' gives 0, which matches no branch and leaves the dates unchanged.
        Chosen = Val(TQuick.Text.Substring(0, 1))
        If Chosen = 1 Then ' TODAY 
            Tfromdate.Value = Date.Today
            Ttodate.Value = Date.Today
        ElseIf Chosen = 2 Then 'THIS WEEK 
            Dim diffdateend As Integer
            Dim thisweek As Integer
            Dim datediff As Integer
            ' DayOfWeek counts Sunday as 0, so the range runs Sunday to Saturday; on a Wednesday
            ' (3) it spans today-3 to today+3.
            thisweek = Date.Today.DayOfWeek
            diffdateend = 6 - thisweek
            Tfromdate.Value = Date.Today.AddDays(0 - thisweek)
            Ttodate.Value = Date.Today.AddDays(diffdateend)

        ElseIf Chosen = 3 Then ' THIS MONTH
            Dim Daysofmonth As Integer
            Dim CurrentDay As Integer
            Dim CurrentDaydiff As Integer
            Daysofmonth = System.DateTime.DaysInMonth(Now().Year, Now().Month)
            CurrentDay = Date.Today.Day
            ' Subtracting day-1 lands on the 1st; on the 10th of a 30-day month this gives today-9
            ' and today+20, the 30th.
            CurrentDay = CurrentDay - 1
            CurrentDaydiff = Daysofmonth - CurrentDay
            Tfromdate.Value = Date.Today.AddDays(0 - CurrentDay)
            Ttodate.Value = Date.Today.AddDays(CurrentDaydiff - 1)

        ElseIf Chosen = 4 Then
            Tfromdate.Value = Date.Today.AddDays(-1)
            Ttodate.Value = Date.Today.AddDays(-1)
        ElseIf Chosen = 5 Then
            Dim findweek As Integer
            Dim findweekday As Integer
            Dim finddate As Integer
            findweek = 7
            ' On a Wednesday (3) the range is today-10 to today-4, the Sunday to Saturday of the
            ' previous week.
            findweekday = Date.Today.DayOfWeek + 1
            finddate = findweekday + 7
            Tfromdate.Value = Date.Today.AddDays(-finddate + 1)
            Ttodate.Value = Date.Today.AddDays(0 - findweekday)
        ElseIf Chosen = 6 Then
            Dim findweek As Integer
            Dim lastday As Integer
            Dim findmonthdat As Integer
            Dim Finddate As Integer
            findweek = Now().Month
            If findweek = 1 Then
                findweek = 12
            Else
                findweek = Now().Month - 1
            End If
            ' From March 10 with February at 28 days, this gives today-37 (Feb 1) and today-10
            ' (Feb 28).
            lastday = System.DateTime.DaysInMonth(Now().Year, findweek)
            findmonthdat = Date.Today.Day + 1
            Finddate = lastday + findmonthdat
            Tfromdate.Value = Date.Today.AddDays(0 - Finddate + 2)
            Ttodate.Value = Date.Today.AddDays(0 - findmonthdat + 1)
        ElseIf Chosen = 7 Then
            Try
                ' Only the first row is read; an empty table or a bad date raises an error, which
                ' is caught below and leaves the pickers as they were.
                Using dt As DataTable = General_Class.Get_Datatable("Select Startdate,Enddate From Master_Company")
                    Dim fromDate As Date = CDate(dt.Rows(0)(0))
                    Dim toDate As Date = CDate(dt.Rows(0)(1))
                    Tfromdate.Value = fromDate
                    Ttodate.Value = toDate
                End Using
            Catch ex As Exception
                MessageBox.Show("Financial year dates could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
    End Sub

End Class
