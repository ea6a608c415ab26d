' Lists staff increment records from Staffincrement_body in a grid grouped under each account, and
' adds, edits or deletes them through an INCREMENTform dialog. Loaddata() rebuilds the grid when
' the form loads and after each write. A double-click passes the row index to Loaddata(K), which
' reads the record ID and raw values back out of that row's Tag and cell Tags to prefill the
' dialog. Writes are SQL text run through Cmd_Execute.
Imports System.Windows.Forms
Imports DevExpress.Utils.Menu

Public Class frmIncrement
    Private Sub LLINENAME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LADD.Click
        Dim F As New INCREMENTform

        Try
            If (F.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                ' Apostrophes in the reason are doubled so the text stays inside its SQL quotes.
                ' The account ID comes from AccountTxt.Tag rather than its displayed text.
                Dim aREa As Boolean = Cmd_Execute("Insert Into Staffincrement_body(Account,Date,Amount,Reason)Values('" & Val(F.AccountTxt.Tag) & "','" & Format(F.DateTimePicker1.Value, "yyyy-MM-dd") & "','" & Val(F.Amounttxt.Text) & "','" & Replace(F.Reasontxt.Text, "'", "''") & "')")
                ' The grid is reloaded whatever Cmd_Execute returned.
                Loaddata()
            End If
        Finally
            ' The Finally block disposes the dialog even if the insert throws.
            If Not F Is Nothing Then F.Dispose()
        End Try

    End Sub
    Public Sub Loaddata()
        PGrid.Rows.Clear()
        Dim newname As New ArrayList
        Dim DTB1 As DataTable
        Dim IRRow As Integer = 0
        ' Rows are ordered by account name, then date, so each account's records arrive together.
        ' Parent is the bare name, Particulars adds phone, address and city, and rows with Account
        ' 0 are excluded.
        DTB1 = Get_Datatable("select ID,(Select Name  From Master_Account Where ID=SH.aCCOUNT) AS Parent,Date as IDate,Convert(Nvarchar(15),Date,103) as Date,(Select Name +' '+IsNull(Phone1,'') + ' '+IsNull(Address1,'')+ ' '+IsNull(City,'') From Master_Account Where ID=SH.aCCOUNT) AS Particulars,Account,Amount,Reason from Staffincrement_Body sh  Where Account<>0 Order By (Select Name  From Master_Account Where ID=SH.aCCOUNT),Date")
        For i As Integer = 0 To DTB1.Rows.Count - 1
            ' newname remembers which names already have a header, so a bold green header row goes
            ' before the first record of each name. For example, records A, A, B give the rows:
            ' header A, A, A, header B, B.
            If Not newname.Contains(DTB1.Rows(i)("Parent")) Then
                newname.Add(DTB1.Rows(i)("Parent"))
                PGrid.Rows.Add()
                PGrid.Rows(IRRow).Cells(Particulars.Name).Value = DTB1.Rows(i)("Parent")
                PGrid.Rows(IRRow).DefaultCellStyle.Font = New Font(PGrid.Rows(IRRow).DefaultCellStyle.Font, FontStyle.Bold)
                PGrid.Rows(IRRow).DefaultCellStyle.BackColor = Color.Green
                PGrid.Rows(IRRow).DefaultCellStyle.ForeColor = Color.Black
                ' IRRow runs ahead of i by one for every header added, so it is the grid index of
                ' the next row.
                IRRow = IRRow + 1
            End If
            PGrid.Rows.Add()

            ' Any error while filling a record row is swallowed, and the row stays with whatever
            ' cells were already set.
            Try
                ' The row Tag holds the record ID that Loaddata(K) later uses in its WHERE clause.
                ' The cell Tags keep the account ID and the unformatted date.
                PGrid.Rows(IRRow).Tag = Val(DTB1.Rows(i)("ID"))
                PGrid.Rows(IRRow).Cells(Particulars.Name).Value = DTB1.Rows(i)("Particulars")
                PGrid.Rows(IRRow).Cells(Particulars.Name).ToolTipText = DTB1.Rows(i)("Parent").ToString()
                PGrid.Rows(IRRow).Cells(Particulars.Name).Tag = DTB1.Rows(i)("Account")
                PGrid.Rows(IRRow).Cells(IDate.Name).Tag = DTB1.Rows(i)("IDate")
                PGrid.Rows(IRRow).Cells(IDate.Name).Value = Format(DTB1.Rows(i)("IDate"), "dd/MM/yyyy")
                PGrid.Rows(IRRow).Cells(Amount.Name).Value = Val(DTB1.Rows(i)("Amount"))
                PGrid.Rows(IRRow).Cells(Reason.Name).Value = DTB1.Rows(i)("Reason")
            Catch ex As Exception
            End Try
            IRRow = IRRow + 1
        Next
    End Sub

    Public Function Savedata() As Boolean
        Dim RtValue As Boolean = True
        For IROW As Integer = 0 To PGrid.Rows.Count - 1
            If Val(PGrid.Rows(IROW).Tag) = 0 Then
            Else
            End If
        Next
        Return RtValue
    End Function

    Private Sub BTN_Change_Click(sender As Object, e As EventArgs) Handles BTN_Change.Click
        Dim FRM As New frmSEARCHDIALOG
        Try
            FRM.Tag = "ACCOUNT"
            FRM.AccessibleDescription = " and isgroup=0 and accounttype=4 "
            FRM.NameDATA = "SUPPLIER"
            FRM.DGV.AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
            If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
        Finally
            If Not FRM Is Nothing Then FRM.Dispose()
        End Try
    End Sub
    Private Sub frmIncrement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Loaddata()
    End Sub
    Private Sub PGrid_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PGrid.MouseDoubleClick
        Try
            ' Exceptions, such as having no current row, are ignored.
            Loaddata(PGrid.CurrentRow.Index)
        Catch ex As Exception
        End Try

    End Sub

    Public Sub Loaddata(K As Integer)
        Try
            Dim F As New INCREMENTform

            Try
                Dim ID As Integer = PGrid.Rows(K).Tag
                F.AccountTxt.Text = PGrid.Rows(K).Cells(Particulars.Name).ToolTipText
                F.AccountTxt.Tag = Val(PGrid.Rows(K).Cells(Particulars.Name).Tag)
                ' The raw date stored in the cell Tag is used, not the dd/MM/yyyy text.
                F.DateTimePicker1.Value = PGrid.Rows(K).Cells(IDate.Name).Tag
                F.Amounttxt.Text = Val(PGrid.Rows(K).Cells(Amount.Name).Value)
                F.Reasontxt.Text = PGrid.Rows(K).Cells(Reason.Name).Value

                If (F.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    Dim success As Boolean = False
                    ' The dialog's actions value picks delete or update. A delete runs only after
                    ' the user answers Yes.
                    If (F.actions = "delete") Then
                        If (MsgBox("Confirm to delete Increment?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                            success = Cmd_Execute("Delete From Staffincrement_body  Where ID=" & ID)
                        End If
                    Else
                        success = Cmd_Execute("UPDATE Staffincrement_body SET Account='" & Val(F.AccountTxt.Tag) & "',Date='" & Format(F.DateTimePicker1.Value, "yyyy-MM-dd") & "',Amount='" & Val(F.Amounttxt.Text) & "',Reason='" & Replace(F.Reasontxt.Text, "'", "''") & "' Where ID=" & ID & "")
                    End If
                    ' Declining the delete leaves success False, so the grid is not reloaded.
                    If success Then
                        Loaddata()
                    End If
                End If
            Finally
                If Not F Is Nothing Then F.Dispose()
            End Try
        Catch ex As Exception
        End Try

    End Sub
End Class
