' Gives the account-entry voucher form its keyboard shortcuts, voucher search and loading, grid
' layout template saving, bank account picking and date selection. TDate.Tag holds the chosen date
' as yyyy-MM-dd and TAccount.Tag holds the selected account ID, and both are spliced into SQL
' filters by the search and one-day load paths. The picker and the search both open a view by
' setting Mode to "VIEW" and TVNo.Text, then calling VIEWRowAdd and, if it succeeds,
' ENABLE("VIEW"), ENABLE() and PGrid.Focus(). The flags WEditMode and SaveProcess are set here
' around calls to the toolbar handlers.
Partial Public Class MASTER_Accountentry
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub MASTER_Accountentry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' WEditMode is reset on every key press, so it is True only while Ctrl+E runs
        ' EditToolStripButton_Click.
        WEditMode = False
        If e.KeyCode = Keys.F3 Then TDate_Click(sender, e)

        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then SaveToolStripButton_Click(sender, e)
            If e.KeyCode = Keys.P Then
                ' SaveProcess is False only for the print call and set back to True afterwards. If
                ' the handler throws, the restore line is skipped.
                SaveProcess = False
                PrintToolStripButton_Click(sender, e)
                SaveProcess = True
            End If
            If e.KeyCode = Keys.R Then
                SaveProcess = False
                RePrintToolStripButton1_Click(sender, e)
                SaveProcess = True
            End If
            If e.KeyCode = Keys.N Then
                NewSales_Click(sender, e, False)
                TAccount.Focus()
            End If

            If e.KeyCode = Keys.E Then
                WEditMode = True
                EditToolStripButton_Click(sender, e)
            End If

            If e.KeyCode = Keys.D Then BTNDELETE_Click(sender, e)

            If e.KeyCode = Keys.H Then BTNSearch_Click(sender, e)
            If e.KeyCode = Keys.T Then
                ' Unlike print and reprint, SaveProcess is left True after the template save.
                SaveProcess = True
                BTNSaveTemplate_Click(sender, e)
            End If
        End If
        ' These three assignments run on every key press, shortcut or not.
        MAINFORM.Current_Grid_Form = "CASH"
        MAINFORM.CashFNO = Me.Tag
        TAB_Enter_By = False

    End Sub

    Private Sub BTNSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSaveTemplate.Click

        Dim I, J As Integer
        Dim STR() As String
        Dim Q As Boolean = False
        ' Existing rows for this grid name are deleted first. The count below is then normally 0
        ' and the Insert branch runs. The Update branch is reached only if rows survive the
        ' delete.
        Cmd_Execute("Delete From GridAdjustment Where GridName='" & Replace(TSType.Text, "'", "''") & "'")
        If SingleInteger("Select Count(*) From GridAdjustment Where GridName='" & Replace(TSType.Text, "'", "''") & "'", False) = 0 Then
            For I = 0 To PGrid.ColumnCount - 1
                J = 0
                ' Visiblity is stored as 1 or 0, and Display_at is the column's index I. For
                ' example, a visible third column with width 120 is stored with Width '120',
                ' Display_at '2' and Visiblity '1'.
                If PGrid.Columns(I).Visible = True Then J = 1
                ' ReDim gives 13 pieces (0..12) that String.Concat joins into one statement.
                ' Numeric pieces are converted to text on assignment.
                ReDim STR(12)
                STR(0) = "Insert Into GridAdjustment(GridName,Field,Width,LabelName,Display_at,Visiblity)Values('"
                STR(1) = Replace(TSType.Text, "'", "''")
                STR(2) = "','"
                STR(3) = PGrid.Columns(I).Name
                STR(4) = "','"
                STR(5) = PGrid.Columns(I).Width
                STR(6) = "','"
                STR(7) = Replace(PGrid.Columns(I).HeaderText, "'", "''")
                STR(8) = "','"
                STR(9) = I
                STR(10) = "','"
                STR(11) = J
                STR(12) = "')"
                Q = Cmd_Execute(String.Concat(STR))
            Next
        Else
            ' This branch rewrites width, label and position but leaves Visiblity unchanged.
            For I = 0 To PGrid.ColumnCount - 1
                ReDim STR(10)
                STR(0) = "Update GridAdjustment Set Width='"
                STR(1) = PGrid.Columns(I).Width
                STR(2) = "',LabelName='"
                STR(3) = Replace(PGrid.Columns(I).HeaderText, "'", "''")
                STR(4) = "',Display_at='"
                STR(5) = I
                STR(6) = "' Where Field='"
                STR(7) = PGrid.Columns(I).Name
                STR(8) = "' And GridName='"
                STR(9) = Replace(TSType.Text, "'", "''")
                STR(10) = "'"
                Q = Cmd_Execute(String.Concat(STR))
            Next
        End If
        ' Q holds only the result of the last statement. With zero columns it stays False and the
        ' failure message shows.
        If Q Then MsgBox("Template Saved") Else MsgBox("Try Again! Failed")
    End Sub

    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        Using _SearchDialog As New frmSEARCHDIALOG
            Dim Q As Boolean
            _SearchDialog.Tag = "CASH_HEADER"
            ' The dialog receives the table key through Tag and an extra filter clause through
            ' AccessibleDescription, which limits results to the current TDate.Tag.
            _SearchDialog.AccessibleDescription = " AND DATE='" & TDate.Tag & "'"
            If _SearchDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The existence check has no date filter, so any VNo present in Cash_Header
                ' passes. Exit Sub inside Using still disposes the dialog.
                If SingleInteger("Select Count(*) From Cash_Header Where VNo='" & Replace(_SearchDialog.SEARCHTXT.Text, "'", "''") & "' ", False) = 0 Then
                    MsgBox("Invalid VNo")
                    Exit Sub
                End If
                Mode = "VIEW"
                TVNo.Text = _SearchDialog.SEARCHTXT.Text
                Q = VIEWRowAdd()
                If Q = False Then
                    MsgBox("Failed to view all information")
                Else
                    ENABLE("VIEW")
                    ENABLE()
                    PGrid.Focus()
                End If
            End If
        End Using
    End Sub

    Private Sub MASTER_Accountentry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Exceptions from focusing the account box are swallowed.
        Try
            TAccount.Focus()
        Catch ex As Exception
        End Try

    End Sub
    Public Sub Onedaycashload()
        ' Runs only when the ONEDAY_CASH option equals 1. It expects at most one voucher per
        ' account per day.
        If MAINFORM.GENERAL_OPTIONS_1.Item("ONEDAY_CASH") = 1 Then
            Dim Q As Boolean
            Dim R As String
            ' Val turns a non-numeric or empty tag into 0.
            Dim C As Integer = SingleInteger("Select Count(*) From Cash_Header Where Account='" & Val(TAccount.Tag) & "' and date='" & TDate.Tag & "' ", False)

            If C = 0 Then
                Exit Sub
            ElseIf C > 1 Then
                MsgBox(C & " VNo Entered On " & TDate.Text & " Please Correct IT")
                BGridCLear()
                Exit Sub
            End If
            R = SingleString("Select Max(VNo) From Cash_Header Where Account='" & Val(TAccount.Tag) & "' and date='" & TDate.Tag & "' ")
            ' An empty maximum clears the grid and takes a fresh number from InvoiceID for
            ' TSType.Text and CASH_HEADER instead of viewing.
            If R = "" Then
                BGridCLear()
                If R = "" Then TVNo.Text = InvoiceID(TSType.Text, "CASH_HEADER", "", "", 0, "", "")
                Exit Sub
            End If
            Mode = "VIEW"
            TVNo.Text = R
            Q = VIEWRowAdd()
            If Q = False Then
                MsgBox("Failed to view all information")
            Else
                ENABLE("VIEW")
                ENABLE()
                PGrid.Focus()
            End If
        End If
    End Sub

    Private Sub BTN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click
        NewSales_Click(sender, e, False)
    End Sub
    Sub bankdiaaccount(Optional ByVal ld As Integer = 0)
        ' The comparison is case-insensitive and covers only the bankreceipt and bankpayment
        ' types. Other types do nothing.
        If BTN_Type.Text.ToLower = "bankreceipt" Or BTN_Type.Text.ToLower = "bankpayment" Then
            Dim _SearchDialog As frmSEARCHDIALOG
            ' With ld = 1 only the Bankaccount filter fragment is rebuilt from the current
            ' TAccount.Tag, with no dialog and no load.
            If ld = 1 Then
                Bankaccount = " and account='" & TAccount.Tag & "'"
                Exit Sub
            End If
            _SearchDialog = New frmSEARCHDIALOG
            _SearchDialog.Tag = "ACCOUNT"

            ' The picker is limited to accounts with Accounttype 5.
            _SearchDialog.AccessibleDescription = " and Accounttype=5"
            If _SearchDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                TAccount.Tag = _SearchDialog.SEARCHTXT.Tag
                TAccount.Text = SingleString("Select Name From Master_Account Where  ID= '" & TAccount.Tag & "' ")
                Bankaccount = " and account='" & TAccount.Tag & "'"
                _SearchDialog.Dispose()
            Else
                ' On cancel, TAccount and Bankaccount keep their previous values and no voucher is
                ' loaded.
                _SearchDialog.Dispose()
                Exit Sub
            End If
            Onedaycashload()
        End If
    End Sub
    Private Sub BTNAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNAccount.Click
        bankdiaaccount(0)
    End Sub
    Private Sub TTransaction_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.GotFocus
        ' Despite its name, this handles TAccount. It sets backcolor through late binding on
        ' sender, which needs Option Strict Off.
        sender.backcolor = Color.Orange
    End Sub

    Private Sub TTransaction_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.LostFocus
        sender.backcolor = Color.Azure
    End Sub

    Private Sub TSType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSType.Click

        Dim STRPRE As String
        ' InputBox returns "" on Cancel or on empty input, and both abort.
        STRPRE = InputBox("Enter Voucher Prefix")
        If STRPRE = "" Then Exit Sub
        If MsgBox("Confirm to change voucher prefix?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Only the stored default prefix for ACCOUNTSENTRY changes, not TSType.Text. A failed
            ' update shows no message.
            If Cmd_Execute("Update SETTINGS_VOUCHERPREFIX set defaultprefix='" & Replace(STRPRE, "'", "''") & "' where formname='ACCOUNTSENTRY'") Then
                MsgBox("Changed Successfull")
            End If
        End If
    End Sub

    Private Sub BTN_Grid_Adjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _GRID_ADJUST As New Rep_Gridadjust
        _GRID_ADJUST.GridName.Text = TSType.Text
        _GRID_ADJUST.Rep_Type = "Grid"
        _GRID_ADJUST.Tag = "grid"
        ' The adjust form's load and show handlers are called directly before ShowDialog, so its
        ' grid is filled for TSType.Text. An OK result triggers nothing here.
        _GRID_ADJUST.Rep_Gridadjust_Load(sender, e)
        _GRID_ADJUST.BTN_SHOW_Click(sender, e)
        If _GRID_ADJUST.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
    End Sub


    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click
        Using _Calendar As New frmMonthCalender
            If _Calendar.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The date is stored three ways. Text holds a long display form,
                ' AccessibleDescription holds day/month/year, and Tag holds yyyy-MM-dd for SQL.
                ' Day and month names and the "/" separator follow the current culture.
                TDate.Text = Format(_Calendar.MCalender.SelectionStart.Date, "dddd, dd MMMM yyyy")
                TDate.AccessibleDescription = Format(_Calendar.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                TDate.Tag = Format(_Calendar.MCalender.SelectionStart.Date, "yyyy-MM-dd")
            End If
        End Using
    End Sub

    Private Sub PGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PGrid.KeyPress

    End Sub
End Class
