' Sales form handlers that save the grid's column layout per sales type, set the transaction date,
' take a manual voucher number and open a grid-adjust dialog. The layout is written to
' GridAdjustment under the key SalesType_Text, which Rep_Gridadjust also receives as its grid
' name. A chosen date is stored in three text formats on TDate and as DateValue. A manual voucher
' number is checked against the TABLE & "_Header" table before it is accepted. INPUT_BOX shows
' Message_Box with its text box and returns the typed text only on the expected dialog result.
Partial Public Class MASTER_SALES
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents Label1 As DevExpress.XtraEditors.LabelControl

    Private Sub UpdateTemplateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ' TRAN is combined with And, so one failed command reports the whole save as failed,
            ' while the writes that succeeded stay in place.
            Dim TRAN As Boolean = True
            Dim GridNameSql As String = SqlText(SalesType_Text)
            ' All rows for this grid are removed first, so each column is normally written fresh
            ' by the insert branch.
            Cmd_Execute("Delete From GridAdjustment Where GridName='" & GridNameSql & "'")
            For i As Integer = 0 To PGrid.ColumnCount - 1
                Dim FieldSql As String = SqlText(PGrid.Columns(i).Name)
                If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & FieldSql & "' And GridName='" & GridNameSql & "'", False) = 0 Then
                    TRAN = TRAN And Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & GridNameSql & "','" & FieldSql & "','" & PGrid.Columns(i).Width & "','" & SqlText(PGrid.Columns(i).HeaderText) & "','" & PGrid.Columns(i).Visible & "','" & PGrid.Columns(i).DisplayIndex & "')")
                Else
                    TRAN = TRAN And Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(i).Width & "' Where Field='" & FieldSql & "' And GridName='" & GridNameSql & "'")
                End If
            Next

            If TRAN = True Then
                MsgBox("Template Saved")
            Else
                MsgBox("Try Again! Failed")
            End If
        Catch ex As Exception
            MsgBox("Try Again! Failed" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Doubling quotes lets a value sit inside a quoted SQL literal, so a'b becomes a''b; Nothing
    ''' becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function
    Private Sub TDate_Click(sender As Object, e As System.EventArgs)
        ' Admins can always change the date; other users are stopped only when the option equals
        ' 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then
                Exit Sub
            End If
        End If
        Using FRM As New frmMonthCalender
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                TDate.Text = Format(FRM.MCalender.SelectionStart.Date, "dddd, dd MMMM yyyy")
                ' The same date is kept as display text, dd/MM/yyyy and yyyy-MM-dd.
                TDate.AccessibleDescription = Format(FRM.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                TDate.Tag = Format(FRM.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                DateValue = FRM.MCalender.SelectionStart.Date
            End If
        End Using
    End Sub
    Private Sub TInvoice_Click(sender As Object, e As System.EventArgs)
        If Val(MAINFORM.GENERAL_OPTIONS_1("MANUAL_VOUCHER")) = 1 Then
            ' Spaces and dots are stripped, so " A 1.2" becomes "A12".
            Dim VNo As String = INPUT_BOX("OK", "Enter VNO", "Enter Manual Bill Number! ", Windows.Forms.DialogResult.OK).Replace(" ", "").Replace(".", "")
            If VNo <> "" Then
                ' The number is accepted only if no header row already uses it; otherwise TInvoice
                ' keeps its old text.
                If SingleInteger("Select count(*) from " & TABLE & "_Header Where VNo='" & VNo.Replace("'", "''") & "'", False) = 0 Then
                    TInvoice.Text = VNo
                Else
                    MsgBox("Already Exist")
                End If
            End If
            ' Any failure while moving to the first row's cell, such as an empty grid, is ignored.
            If Inclrate.Visible And Inclrate.ReadOnly Then
                Try
                    PGrid.CurrentCell = PGrid.Rows(0).Cells(Inclrate.Name)
                Catch ex As Exception

                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' DR is passed to the dialog through Tag, and any other dialog result returns an empty string.
    ''' </summary>
    Public Function INPUT_BOX(DR As String, TITLE As String, MSG As String, DialogResult As DialogResult) As String
        Using NM As New Message_Box
            NM.Tag = DR
            NM.TxtBOX.Visible = True
            NM.Text = TITLE
            NM.Label1.Text = MSG
            TAccount.Focus()
            If NM.ShowDialog = DialogResult Then
                Return NM.TxtBOX.Text
            End If
        End Using
        Return ""
    End Function

    Private Sub GridAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Using R As New Rep_Gridadjust
            R.Tag = "grid"
            R.GridName.Text = SalesType_Text
            ' Template runs only when the dialog closes with OK.
            If R.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Template()
            End If
        End Using
    End Sub
End Class
