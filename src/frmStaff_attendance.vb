''' <summary>
''' Loads a date's attendance for staff accounts into PGRID, lets the user mark morning and evening
''' presence, pick in and out times and set each person's bata, and saves the rows back to
''' Staffattendance_Body. The form-level DateValue holds the chosen date as yyyy-MM-dd and is
''' written into every query, so it must be set (by Load or TDate_Click) before Get_Voucherinfo or
''' Save runs. Each grid row's Tag holds its attendance record ID, with 0 meaning no record yet, and
''' the Account cell's Tag holds the staff account ID. Get_Voucherinfo always appends a read-only
''' trailing row, so every loop over the data stops at Rows.Count - 2. Edits and toggles call
''' Summations to refresh the present, absent, total and bata labels.
''' </summary>
Public Class frmStaff_attendance


    ''' <summary>
    ''' F5 on the form reloads the grid for the current DateValue, the same as pressing Search.
    ''' </summary>
    Private Sub frmStaff_attendance_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            Call BTNSearch_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Date in yyyy-MM-dd form, used in every query and as the date prefix of stored times; TDate
    ''' only shows the long display form.
    ''' </summary>
    Dim DateValue As String = ""

    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles TDate.Click
        ' For a non-ADMIN user with this option equal to 1, the date is forced back to today and
        ' reloaded, and no picker is shown. A non-ADMIN user without the option falls through to
        ' the picker like an admin.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Me.TDate.Text = Format(Now, "dddd dd,MMMM,yyyy") : DateValue = Format(Now, "yyyy-MM-dd") : Call Get_Voucherinfo(0) : Exit Sub
        Dim obj As New DATESEARCH
        ' Only an OK result changes the date; both the display text and DateValue are set before
        ' reloading, so queries never see a stale value.
        If obj.ShowDialog = Windows.Forms.DialogResult.OK Then Me.TDate.Text = Format(obj.MCalender.SelectionStart.Date, "dddd dd,MMMM,yyyy") : Me.DateValue = Format(obj.MCalender.SelectionStart.Date, "yyyy-MM-dd") : Call Get_Voucherinfo(0)
    End Sub

    Public Sub Get_Voucherinfo(ByVal SectionID As String)
        ' SectionID plays no part in the query; the grid is cleared and rebuilt from scratch on
        ' each call.
        Dim _datatable = New DataTable
        Me.PGRID.Rows.Clear()
        Dim ii As Integer = 0
        Dim _Count As Integer = 0
        PGRID.Rows.Clear()
        Dim _Result As Boolean = False
        ' One row per staff account of type 6 that has a join date, is not a group, has all four
        ' JobTime values and was not released on or before DateValue. Each correlated subquery
        ' pulls that account's saved value for the date. With no saved record, ID, Morning,
        ' Evening and Permission come back 0. Each time falls back to the account's default:
        ' JobTime1 morning in, JobTime2 morning out, JobTime3 evening in, JobTime4 evening out.
        ' The same fallback applies when a saved time is null or 0.
        _datatable = General_Class.Get_Datatable("select isNull((Select Id From Staffattendance_Body where ms.ID=Account And DATE='" & DateValue & "'),0) as ID," & _
                "IsNull((Select Morning From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),0) as Morning," & _
                "IsNull((Select Evening From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),0) as Evening," & _
                "IsNull((Select Permission From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),0) as Permission," & _
                "IsNull((Select (Case When IsNull(MINTIME,0)=0 Then Ms.JobTime1 Else Mintime End) From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),IsNull(Jobtime1,1)) as MiNTIME," & _
                "IsNull((Select (Case When IsNull(EINTIME,0)=0 Then Ms.JobTime3 Else EINTIME End) From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),IsNull(Jobtime3,1)) as EiNTIME," & _
                "IsNull((Select (Case When IsNull(MOutTIME,0)=0 Then Ms.JobTime2 Else MOutTIME End) From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),IsNull(Jobtime2,1)) as MOutTime," & _
                "IsNull((Select (Case When IsNull(EOutTIME,0)=0 Then Ms.JobTime4 Else EOutTIME End) From Staffattendance_Body where ms.ID=Account And Date='" & DateValue & "'),IsNull(Jobtime4,1)) as EOutTime," & _
                "ID as Account ,Phone1,Name,Address1,isNull((Select narrations From Staffattendance_Body where ms.ID=Account And DATE='" & DateValue & "'),'') as Narrations," & _
                "IsNull(Dateofreleave,'') as Dateofreleave,IsNull(Bata,0) as Bata from master_Account ms where Accounttype='6' and dateofjoin is not null and (Dateofreleave is null or dateofreleave>'" & DateValue & "') And IsGroup=0 and jobtime1 is not null and jobtime2 is not null and jobtime3 is not null and jobtime4 is not null Order by Name")
        For i As Integer = 0 To _datatable.Rows.Count - 1
            Me.PGRID.Rows.Add()
            Me.PGRID.Rows(_Count).Cells(Account.Name).Value = _datatable.Rows(i)("Name")
            Me.PGRID.Rows(_Count).Cells(Phone.Name).Value = _datatable.Rows(i)("Phone1")
            Me.PGRID.Rows(_Count).Cells(Morning.Name).Value = Val(_datatable.Rows(i)("Morning"))
            ' Times are shown with a leading space. The same text goes into the cell Tag, which
            ' seeds the time picker in PGRID_CellMouseClick.
            Me.PGRID.Rows(_Count).Cells(MInTime.Name).Value = Format(_datatable.Rows(i)("MIntime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(MoutTime.Name).Value = Format(_datatable.Rows(i)("Mouttime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(MInTime.Name).Tag = Format(_datatable.Rows(i)("MIntime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(MoutTime.Name).Tag = Format(_datatable.Rows(i)("Mouttime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(Evening.Name).Value = Val(_datatable.Rows(i)("Evening"))
            Me.PGRID.Rows(_Count).Cells(EInTime.Name).Value = Format(_datatable.Rows(i)("EIntime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(EOutTime.Name).Value = Format(_datatable.Rows(i)("EOuttime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(EInTime.Name).Tag = Format(_datatable.Rows(i)("EIntime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(EOutTime.Name).Tag = Format(_datatable.Rows(i)("EOuttime"), " hh:mm:ss ttt")
            Me.PGRID.Rows(_Count).Cells(Narrations.Name).Value = _datatable.Rows(i)("Narrations")
            ' _Result becomes True once any row is marked present in either session, which tells
            ' us the date already has attendance taken.
            If _Result = False Then If Val(Me.PGRID.Rows(_Count).Cells(Morning.Name).Value) = 1 Or Val(Me.PGRID.Rows(_Count).Cells(Evening.Name).Value) = 1 Then _Result = True
            Me.PGRID.Rows(_Count).Cells(Account.Name).Tag = Val(_datatable.Rows(i)("Account"))
            ' A row Tag of 0 makes BTNSave_Click insert a new record; otherwise it updates the
            ' record with this ID.
            Me.PGRID.Rows(_Count).Tag = Val(_datatable.Rows(i)("ID"))
            ' An exception while setting the Bata cell is swallowed, so the row is kept with that
            ' cell unchanged.
            Try
                Me.PGRID.Rows(_Count).Cells(Bata.Name).Value = Val(_datatable.Rows(i)("Bata"))
            Catch ex As Exception

            End Try
            Me.PGRID.Focus()
            Me.PGRID.CurrentCell = PGRID.Rows(0).Cells(Morning.Name)
            _Count = _Count + 1
        Next
        ' Rows are coloured only for dates that already have attendance, so on a fresh date with
        ' everyone at 0 nothing is highlighted. An absent morning colours the name, phone and
        ' morning columns. An absent evening colours the evening columns and Narrations.
        If _Result = True Then
            For i As Integer = 0 To PGRID.Rows.Count - 1
                Try
                    If Val(PGRID.Rows(i).Cells(Morning.Name).Value) = 0 Then
                        PGRID.Rows(i).Cells(Account.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(Account.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(Phone.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(Phone.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(Morning.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(Morning.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(MInTime.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(MInTime.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(MoutTime.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(MoutTime.Name).Style.BackColor = Color.Brown
                    End If
                    If Val(PGRID.Rows(i).Cells(Evening.Name).Value) = 0 Then
                        PGRID.Rows(i).Cells(Evening.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(Evening.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(EInTime.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(EInTime.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(EOutTime.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(EOutTime.Name).Style.BackColor = Color.Brown
                        PGRID.Rows(i).Cells(Narrations.Name).Style.ForeColor = Color.White : PGRID.Rows(i).Cells(Narrations.Name).Style.BackColor = Color.Brown
                    End If
                Catch ex As Exception

                End Try
            Next
        End If
        ' The trailing read-only row is why Summations, Save and Set Present all stop one row
        ' before the end.
        Me.PGRID.Rows.Add()
        Me.PGRID.Rows(PGRID.Rows.Count - 1).ReadOnly = True
        Me.PGRID.Rows(PGRID.Rows.Count - 1).DefaultCellStyle.BackColor = Color.AntiqueWhite
        Call Summations()
    End Sub
    ''' <summary>
    ''' A row counts as present if either session is marked, and only present rows add their bata.
    ''' For example, A has morning only with bata 100, B evening only with 50, and C neither. That
    ''' gives Present 2, Absent 1, Total 3 and "Bata Rs.150". With the grid empty the loop does not
    ''' run and every label shows 0.
    ''' </summary>
    Sub Summations()
        Dim _Present As Decimal = 0, _Absent As Decimal = 0 : Dim _Bata As Integer = 0 : Dim _Total As Decimal = 0
        For i As Integer = 0 To PGRID.Rows.Count - 2
            ' Morning is checked as either a numeric 1 or a Boolean True, so a cell holding either
            ' form counts as marked.
            If Val(PGRID.Rows(i).Cells(Morning.Name).Value) = 1 Or PGRID.Rows(i).Cells(Morning.Name).Value = True Then
                _Present += 1 : _Bata = _Bata + Val(PGRID.Rows(i).Cells(Bata.Name).Value)
            ElseIf Val(PGRID.Rows(i).Cells(Evening.Name).Value) = 1 Or PGRID.Rows(i).Cells(Evening.Name).Value = True Then
                _Present += 1 : _Bata = _Bata + Val(PGRID.Rows(i).Cells(Bata.Name).Value)
            Else
                _Absent += 1
            End If
            _Total += 1
        Next
        Me.BTNBatta.Text = "Bata Rs." & _Bata
        Me.LPresents.Text = _Present
        Me.LAbsents.Text = _Absent
        Me.LTotal.Text = _Total
    End Sub
    ''' <summary>
    ''' Saves each data row in grid order, inserting new records and updating existing ones. The
    ''' first failure shows its 1-based row number and stops, leaving earlier rows already written.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim _Result As Boolean = False
        Dim _M, _E As Integer : Dim _I As Integer = 0 : Dim _In As Integer = 0, Out As Integer = 0
        For i As Integer = 0 To PGRID.RowCount - 2
            If PGRID.Rows(i).Cells(Morning.Name).Value = True Or Val(PGRID.Rows(i).Cells(Morning.Name).Value) = 1 Then _M = 1 Else _M = 0
            If PGRID.Rows(i).Cells(Evening.Name).Value = True Or Val(PGRID.Rows(i).Cells(Evening.Name).Value) = 1 Then _E = 1 Else _E = 0
            If Val(PGRID.Rows(i).Tag) = 0 Then
                ' Each time is stored as DateValue followed by the cell text. The cell text starts
                ' with a space, so the column receives a full date-time string. Single quotes in
                ' narrations are doubled so they survive the SQL literal.
                _Result = General_Class.Cmd_Execute("INSERT INTO Staffattendance_Body ( Account,Date,Narrations,Morning,MInTime,MOutTime,Evening,EInTime,EOutTime)VALUES('" & Val(PGRID.Rows(i).Cells("Account").Tag) & "','" & DateValue & "','" & Replace("" & PGRID.Rows(i).Cells("Narrations").Value, "'", "''") & "','" & Val(_M) & "','" & DateValue & PGRID.Rows(i).Cells(MInTime.Name).Value & "','" & DateValue & PGRID.Rows(i).Cells(MoutTime.Name).Value & "','" & Val(_E) & "','" & DateValue & PGRID.Rows(i).Cells(EInTime.Name).Value & "','" & DateValue & PGRID.Rows(i).Cells(EOutTime.Name).Value & "')")
                ' Taking the new ID as the row Tag means a second save of the same grid updates
                ' this record instead of inserting a duplicate.
                If _Result = True Then PGRID.Rows(i).Tag = General_Class.SingleInteger("Select Max(ID) From Staffattendance_Body", False)
            Else
                _Result = General_Class.Cmd_Execute("UPDATE Staffattendance_Body SET NaRRATIONS='" & Replace("" & PGRID.Rows(i).Cells("Narrations").Value, "'", "''") & "' ,Account='" & PGRID.Rows(i).Cells("Account").Tag & "' ,Date='" & DateValue & "', Morning='" & Val(_M) & "',MInTime='" & DateValue & PGRID.Rows(i).Cells(MInTime.Name).Value & "',MOutTime='" & DateValue & PGRID.Rows(i).Cells(MoutTime.Name).Value & "', Evening='" & Val(_E) & "',eInTime='" & DateValue & PGRID.Rows(i).Cells(EInTime.Name).Value & "',eOutTime='" & DateValue & PGRID.Rows(i).Cells(EOutTime.Name).Value & "' Where ID='" & Val(PGRID.Rows(i).Tag) & "'")
            End If
            If _Result = False Then MsgBox("Invalid Rows(" & i + 1 & ") Date") : Exit Sub
        Next
        ' After a successful save the grid is emptied, so Summations resets the labels to 0. With
        ' no data rows _Result stays False and no message appears.
        If _Result = True Then Me.PGRID.Rows.Clear() : Call Summations() : MsgBox("Stored Successfully")
    End Sub

    Private Sub PGRID_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles PGRID.CellClick
        Try
            ' A click on Morning or Evening flips the value between 0 and 1. Any non-1 value,
            ' including empty, becomes 1.
            If PGRID.Columns(e.ColumnIndex).Name = Morning.Name Then
                If Val(PGRID.Rows(e.RowIndex).Cells(Morning.Name).Value) = 1 Then PGRID.Rows(e.RowIndex).Cells(Morning.Name).Value = 0 Else PGRID.Rows(e.RowIndex).Cells(Morning.Name).Value = 1
            End If
            If PGRID.Columns(e.ColumnIndex).Name = Evening.Name Then
                If Val(PGRID.Rows(e.RowIndex).Cells(Evening.Name).Value) = 1 Then PGRID.Rows(e.RowIndex).Cells(Evening.Name).Value = 0 Else PGRID.Rows(e.RowIndex).Cells(Evening.Name).Value = 1
            End If
            If PGRID.Columns(e.ColumnIndex).Name = Bata.Name Then
                Try
                    ' The InputBox answer replaces Qty on the next line. Non-numeric input throws,
                    ' which is caught here, so nothing is updated.
                    Dim Qty As Integer = General_Class.SingleInteger("Select Bata from Master_Account Where ID='" & Val(PGRID.CurrentRow.Tag) & "'", False)
                    Qty = InputBox("Enter " & PGRID.CurrentRow.Cells(Account.Name).Value & " Batta Rs.", "Batt of " & PGRID.CurrentRow.Cells(Account.Name).Value)
                    ' The new bata is written straight to Master_Account for the account in the
                    ' Account cell's Tag, so it takes effect at once rather than on Save.
                    If General_Class.Cmd_Execute("Update Master_Account Set Bata='" & Qty & "' Where ID='" & Val(PGRID.CurrentRow.Cells(Account.Name).Tag) & "'") = True Then PGRID.CurrentRow.Cells(Bata.Name).Value = Qty
                Catch ex As Exception

                End Try
            End If
            Call Summations()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PGRID_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles PGRID.CellEndEdit
        Call Summations()
    End Sub

    Private Sub PGRID_KeyDown(sender As Object, e As KeyEventArgs) Handles PGRID.KeyDown
        If e.KeyCode = Keys.F5 Then Call BTNSearch_Click(Nothing, Nothing)
        If e.KeyCode = Keys.Space Then
            Try
                ' Space flips the cell named "Status" between 0 and 1. Any exception, such as no
                ' current row, is swallowed before the totals are refreshed.
                If Val(Me.PGRID.CurrentRow.Cells("Status").Value) = 1 Then Me.PGRID.CurrentRow.Cells("Status").Value = 0 Else Me.PGRID.CurrentRow.Cells("Status").Value = 1
            Catch ex As Exception

            End Try
            Call Summations()
        End If
    End Sub

#Region "Load"

#End Region

    Private Sub frmStaff_attendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both forms of today's date are set here, so DateValue is valid before any search or
        ' save.
        Me.TDate.Text = Format(Now, "dddd dd,MMMM,yyyy") : DateValue = Format(Now, "yyyy-MM-dd")
    End Sub

    Private Sub frmStaff_attendance_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        PGRID.Focus()
    End Sub

#Region "Search"

    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        ' Get_Voucherinfo already ends with Summations, so the second call only recomputes the
        ' same labels.
        Call Get_Voucherinfo(0)
        Call Summations()
    End Sub

#End Region

    Private Sub PGRID_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles PGRID.CellMouseClick
        Try
            ' Only the four time columns open the picker; clicks on other columns fall through and
            ' do nothing.
            If PGRID.Columns(e.ColumnIndex).Name = MInTime.Name Or PGRID.Columns(e.ColumnIndex).Name = MoutTime.Name Or PGRID.Columns(e.ColumnIndex).Name = EInTime.Name Or PGRID.Columns(e.ColumnIndex).Name = EOutTime.Name Then
                Try
                    Dim Objtime As New Timerbox
                    ' A cell with no Tag is seeded with the current time so the picker always gets
                    ' a parsable value.
                    If PGRID.CurrentRow.Cells(e.ColumnIndex).Tag = "" Then PGRID.CurrentRow.Cells(e.ColumnIndex).Tag = Format(Now, "hh:mm:ss ttt")
                    ' The picker is set from DateValue plus the stored time text. An unparsable
                    ' value throws into the catch, and no dialog appears.
                    Objtime.DateTimePicker1.Value = DateValue & " " & PGRID.CurrentRow.Cells(e.ColumnIndex).Tag
                    ' On OK the cell shows the time with a leading space, matching the load
                    ' format. The Tag keeps it without the space.
                    If Objtime.ShowDialog = Windows.Forms.DialogResult.OK Then PGRID.CurrentRow.Cells(e.ColumnIndex).Value = " " & Format(Objtime.DateTimePicker1.Value, "hh:mm:ss ttt") : PGRID.CurrentRow.Cells(e.ColumnIndex).Tag = Format(Objtime.DateTimePicker1.Value, "hh:mm:ss ttt")
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When status is True, returns True if str1 is no later than str2. Otherwise it puts str1 into
    ''' row i's MoutTime Tag and returns False. When status is False or either string fails to
    ''' convert to a date, it reaches End Function and returns the default False.
    ''' </summary>
    Public Function checktime(ByVal status As Boolean, ByVal str1 As String, ByVal str2 As String, ByVal i As Integer) As Boolean
        Try
            Dim date1 = CDate(str1)
            Dim date2 = CDate(str2)
            If status = True Then
                If date1 <= date2 Then
                    Return True
                Else
                    PGRID.Rows(i).Cells(MoutTime.Name).Tag = " " & str1
                    PGRID.Rows(i).Cells(MoutTime.Name).Tag = str1
                    Return False
                End If
            End If
        Catch ex As Exception

        End Try

    End Function

    Private Sub BTNAttendance_Click(sender As Object, e As EventArgs)
        ' Opens frmHoliday as a modal dialog and waits for it to close.
        Dim obj As New frmHoliday
        obj.ShowDialog()
    End Sub
    Private Sub BTNUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNUpdate.Click

    End Sub

    ''' <summary>
    ''' Marks every data row present for both sessions, skipping the trailing read-only row, then
    ''' refreshes the totals.
    ''' </summary>
    Private Sub LSection_Click(sender As Object, e As EventArgs) Handles LSetpresent.Click
        Try
            For i As Integer = 0 To PGRID.Rows.Count - 2
                PGRID.Rows(i).Cells(Morning.Name).Value = 1 : PGRID.Rows(i).Cells(Evening.Name).Value = 1
            Next
            Call Summations()
        Catch ex As Exception

        End Try
    End Sub
End Class
