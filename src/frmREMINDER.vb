''' <summary>
''' Adds or edits one row of Reminder (Date, Particular) for the bunk dashboard. Tag is the
''' reminder's ID, 0 for a new one.
''' </summary>
Public Class frmREMINDER

    ''' <summary>
    ''' Starts on today's date. A nonzero Tag loads that reminder's stored date and text and reveals
    ''' Delete. A stored date the picker cannot take is ignored, leaving today's date.
    ''' </summary>
    Private Sub frmREMINDER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Now.Date
        If Val(Me.Tag) <> 0 Then
            Dim dt As DataTable = General_Class.Get_Datatable("Select Date,Particular from Reminder Where ID='" & Val(Me.Tag) & "'")
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                Try
                    DateTimePicker1.Value = dt.Rows(0)("Date")
                Catch ex As Exception
                End Try
                Particulartxt.Text = Convert.ToString(dt.Rows(0)("Particular"))
                BTN_Delete.Visible = True
            End If
        End If
    End Sub

    Private Sub frmREMINDER_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Particulartxt.Focus()
    End Sub

    ''' <summary>
    ''' Blank or whitespace-only text is refused. Tag 0 inserts a new row and any other Tag updates
    ''' that ID. Quotes are doubled and the text is sent as an N'' literal. The form closes with OK
    ''' only when Cmd_Execute returns True.
    ''' </summary>
    Private Sub BTN_Save_Click(sender As Object, e As EventArgs) Handles BTN_Save.Click
        If Particulartxt.Text.Trim = "" Then
            MsgBox("Please enter the reminder")
            Particulartxt.Focus()
            Exit Sub
        End If
        Dim Saved As Boolean
        If Val(Me.Tag) = 0 Then
            Saved = General_Class.Cmd_Execute("Insert Into Reminder (Date,Particular) Values('" & Format(DateTimePicker1.Value, "yyyy-MM-dd") & "',N'" & Particulartxt.Text.Replace("'", "''") & "')")
        Else
            Saved = General_Class.Cmd_Execute("Update Reminder Set Date='" & Format(DateTimePicker1.Value, "yyyy-MM-dd") & "',Particular=N'" & Particulartxt.Text.Replace("'", "''") & "' Where ID='" & Val(Me.Tag) & "'")
        End If
        If Saved Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("Reminder not saved")
        End If
    End Sub

    Private Sub BTN_Delete_Click(sender As Object, e As EventArgs) Handles BTN_Delete.Click
        If MsgBox("Confirm to delete this reminder?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' If the delete fails, the form stays open and shows no message.
            If General_Class.Cmd_Execute("Delete From Reminder Where ID='" & Val(Me.Tag) & "'") Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Particulartxt_KeyDown(sender As Object, e As KeyEventArgs) Handles Particulartxt.KeyDown
        ' Enter only moves focus to Save; the user still presses it to save.
        If e.KeyCode = Keys.Enter Then BTN_Save.Focus()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
