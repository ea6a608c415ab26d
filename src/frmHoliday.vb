''' <summary>
''' Keeps one holiday record per month in Staffholidays_Master, keyed by a label built from the
''' picked month and year plus "-Salary". Loading the form or changing the date builds that label
''' and reads its stored holiday count. It then shows the month's day count and the duties, which
''' are days minus holidays. Clicking the holidays label asks for a new count, and clicking Label4
''' saves the shown values. On load, a grid also lists up to twelve records, newest date first.
''' </summary>
Public Class frmHoliday
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Try
            Dim Status As Boolean = False
            LMonDays.Text = Date.DaysInMonth(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month)
            ' SubtractDay is the day of the month minus one, so AddDays(-SubtractDay) always lands
            ' on the 1st; e.g. day 17 gives 16, and 16 days back is day 1.
            Dim SubtractDay As Integer = Val(DateTimePicker1.Value.Date.Day) - 1
            Dim Get_Date As String = Format(DateTimePicker1.Value.Date.AddDays(-SubtractDay), "yyyy-MM-dd")
            ' The day part of the format is replaced by the month's day count, so LAstDate is the
            ' month's last day, e.g. day 30 in a 30-day month.
            Dim LAstDate As String = Format(DateTimePicker1.Value.Date, "yyyy-MM-" & LMonDays.Text)
            ' No row with this label selects the insert, which starts the record as Pending;
            ' otherwise the row is updated and its Status is kept.
            If General_Class.SingleInteger("Select Count(*) from Staffholidays_Master Where Name='" & LSalaryID.Text & "'", False) = 0 Then
                Status = General_Class.Cmd_Execute("Insert Into Staffholidays_Master(Name,MonthDays,Duties,Holidays,Date,Lastdate,Status)Values('" & LSalaryID.Text & "','" & Val(LMonDays.Text) & "','" & Val(LDuties.Text) & "','" & Val(LHolidays.Text) & "','" & Get_Date & "','" & LAstDate & "','Pending' )")
            Else
                Status = General_Class.Cmd_Execute("Update Staffholidays_Master SET Name='" & LSalaryID.Text & "',MonthDays='" & Val(LMonDays.Text) & "',Duties='" & Val(LDuties.Text) & "',Holidays='" & Val(LHolidays.Text) & "',Date='" & Get_Date & "',LastDate='" & LAstDate & "'  Where Name='" & LSalaryID.Text & "'")
            End If
            If Status = True Then MsgBox("Stored Successfully") Else MsgBox("Stored failed")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        LSalaryID.Text = Format(DateTimePicker1.Value, "MMM-yyyy") & "-Salary"
        LHolidays.Text = General_Class.SingleDecimal("Select Holidays from Staffholidays_Master Where Name=N'" & LSalaryID.Text & "'")
        LMonDays.Text = Date.DaysInMonth(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month)
        ' Val turns a blank or non-numeric label into 0, so duties are days minus holidays, e.g.
        ' 31 - 4 = 27.
        LDuties.Text = Val(LMonDays.Text) - Val(LHolidays.Text)
    End Sub

    Private Sub LHolidays_Click(sender As Object, e As EventArgs) Handles LHolidays.Click
        Dim msg1 As String = InputBox("Enter Holdays", "Holidays", Val(LHolidays.Text))
        ' InputBox returns an empty string on Cancel or a blank entry, so either leaves the values
        ' unchanged.
        If msg1 = "" Then Exit Sub
        LHolidays.Text = Val(msg1)
        LDuties.Text = Val(LMonDays.Text) - Val(LHolidays.Text)
    End Sub

    Private Sub frmHoliday_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LSalaryID.Text = Format(DateTimePicker1.Value, "MMM-yyyy") & "-Salary"
            LHolidays.Text = General_Class.SingleDecimal("Select Holidays from Staffholidays_Master Where Name='" & LSalaryID.Text & "'")
            LMonDays.Text = Date.DaysInMonth(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month)
            LDuties.Text = Val(LMonDays.Text) - Val(LHolidays.Text)
            DGV.Rows.Clear()
            Dim DT As New DataTable
            DT = General_Class.Get_Datatable("Select top(12) Name,MonthDays,Duties,Holidays,Status from Staffholidays_Master Order By date desc")
            ' The grid was cleared first and gets one row per table row, so index i always
            ' addresses the row just added.
            For i As Int16 = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(i).Cells(VNo.Name).Value = DT.Rows(i)("Name")
                DGV.Rows(i).Cells(Monthdays.Name).Value = DT.Rows(i)("MonthDays")
                DGV.Rows(i).Cells(Duties.Name).Value = DT.Rows(i)("Duties")
                DGV.Rows(i).Cells(Holidays.Name).Value = DT.Rows(i)("Holidays")
                DGV.Rows(i).Cells(Status.Name).Value = DT.Rows(i)("Status")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
