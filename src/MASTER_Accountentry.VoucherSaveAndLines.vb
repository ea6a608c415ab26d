''' <summary>
''' The voucher itself: TAccount is the cash or bank account the entry is made from, and each PGrid
''' line posts a debit or credit to another account. Saved as one Cash_Header row and one Cash_Body
''' row per line, under the VNo shown in TVNo; the header posts TAccount on the side opposite its
''' lines (a receipt credited to a party debits the cash).
''' </summary>
Partial Public Class MASTER_Accountentry
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load"
    Private Sub MASTER_Accountentry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PGrid.AllowUserToAddRows = True
        ' Line accounts may be of any type except tax accounts; the grid's account search reads
        ' this list.
        TAccount.Properties.AccessibleDescription = "Select Distinct AccountType From Master_Account Where AccountType<>50"
        ' Template runs before NewSales_Click so the saved column layout is in place before the
        ' first voucher is set up. The True argument skips the clear-lines confirmation.
        Template()
        NewSales_Click(sender, e, True)
    End Sub

    ''' <summary>
    ''' Lays out PGrid from the GridAdjustment rows saved under the voucher type (TSType).
    ''' </summary>
    Sub Template()
        ' Failures are swallowed at two levels. A failed query leaves the designer layout. A
        ' failed row affects only its own column, for example a saved Field that names no PGrid
        ' column. Rows are read in Display_At order, so DisplayIndex is assigned from the lowest
        ' position up. A missing Visiblity is read as 'True', so such columns stay shown.
        Try
            Dim Dt As DataTable = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Replace(TSType.Text, "'", "''") & "' Order By Display_At")
            For I As Integer = 0 To Dt.Rows.Count - 1
                Try
                    PGrid.Columns.Item(Dt.Rows(I)(0)).Visible = Dt.Rows(I)(2)
                    PGrid.Columns.Item(Dt.Rows(I)(0)).HeaderText = Dt.Rows(I)(3)
                    PGrid.Columns.Item(Dt.Rows(I)(0)).Width = Val(Dt.Rows(I)(1))
                    PGrid.Columns.Item(Dt.Rows(I)(0)).DisplayIndex = Val(Dt.Rows(I)(4))
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MASTER_Accountentry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A voucher with unsaved lines cannot be closed.
        If Mode <> "VIEW" AndAlso LineCount() <> 0 Then
            e.Cancel = True
            LStatus.Text = LineCount() & " Records,Can't Close"
        End If
    End Sub
#End Region

#Region "Modes"
    ''' <summary>
    ''' "VIEW" locks the voucher, "EDIT"/"NEW"/"CANCEL" unlock it. Without an action only the
    ''' buttons are set from the current Mode.
    ''' </summary>
    Public Sub ENABLE(Optional ByVal Action As String = "")
        ' Action is upper-cased, so "view" and "VIEW" behave alike. Callers pass an action first
        ' and then call again with no action so the buttons follow the new Mode. With VIEW, Edit,
        ' Delete and Reprint show and Save is disabled. With NEW, Delete, Reprint and Edit are
        ' hidden and Save is enabled. With EDIT, Delete and Reprint show, Edit hides and Save
        ' stays enabled.
        Select Case Action.ToUpper
            Case "VIEW"
                Mode = "VIEW"
                PGrid.ReadOnly = True
                PGrid.AllowUserToAddRows = False
                TAccount.Enabled = False
            Case "EDIT"
                Mode = "EDIT"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
                TAccount.Enabled = True
            ' CANCEL is treated as NEW.
            Case "NEW", "CANCEL"
                Mode = "NEW"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
                TAccount.Enabled = True
            Case Else
                BTNDELETE.Visible = (Mode <> "NEW")
                BTNReprint.Visible = (Mode <> "NEW")
                BTNEdit.Visible = (Mode = "VIEW")
                BTNSave.Enabled = (Mode <> "VIEW")
        End Select
    End Sub

    ''' <summary>
    ''' The totals labels are reset directly instead of through Totals. LBalance is left as it was.
    ''' </summary>
    Sub BGridCLear()
        PGrid.Rows.Clear()
        LDebit.Text = "0.00"
        LCredit.Text = "0.00"
        LStatus.Text = ""
    End Sub

    ''' <summary>
    ''' Starts a new voucher on today's date from the default cash account. With End_Of_Sales False
    ''' (the user asked for it) lines on screen are cleared only after a confirmation.
    ''' </summary>
    Private Sub NewSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal End_Of_Sales As Boolean = True)
        ' The question is asked only when the user started the reset, the voucher is not a saved
        ' one being viewed, and real lines exist. A viewed voucher is cleared without asking.
        If End_Of_Sales = False And Mode <> "VIEW" And LineCount() <> 0 Then
            If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.No Then Exit Sub
        End If
        BGridCLear()
        TDate.Text = Format(Now, "dddd, dd MMMM yyyy")
        TDate.AccessibleDescription = Format(Now, "dd/MM/yyyy")
        TDate.Tag = Format(Now, "yyyy-MM-dd")
        ' The number assigned here can still change at save, because a NEW voucher whose number
        ' has no header yet is given a fresh one then.
        TVNo.Text = InvoiceID(TSType.Text, "CASH_HEADER", "", "", 0, "", "")
        ' The header account carries over between vouchers. Only when none is set is the lowest-ID
        ' non-group account of type 1 chosen. Stop_TAccount keeps TextChanged from querying CGRID
        ' while the name is written.
        If Val(TAccount.Tag) = 0 Then
            TAccount.Tag = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
            Stop_TAccount = True
            TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
            Stop_TAccount = False
        End If
        LAccount.Text = TAccount.Text
        AccountBalance()
        ENABLE("NEW")
        ENABLE()
    End Sub

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        NewSales_Click(sender, e, False)
        TAccount.Focus()
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        NewSales_Click(sender, e, False)
    End Sub

    Private Sub EditToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEdit.Click
        ' Edit is possible only from a loaded voucher. NEW or EDIT mode returns at once.
        If Mode <> "VIEW" Then Exit Sub
        ENABLE("EDIT")
        ENABLE()
        PGrid.Focus()
    End Sub
#End Region

#Region "View and Save"
    Function LineCount() As Integer
        Dim C As Integer = 0
        ' Counts rows other than the placeholder. For example, two typed lines plus the empty new
        ' row gives 2.
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Not PGrid.Rows(I).IsNewRow Then C += 1
        Next
        Return C
    End Function

    ''' <summary>
    ''' Loads the voucher in TVNo. Returns False when it has no header row.
    ''' </summary>
    Function VIEWRowAdd() As Boolean
        Try
            ' The grid is cleared before the lookup. So a missing voucher returns False with an
            ' empty grid and TVNo unchanged. An exception part way returns False with the lines
            ' added so far.
            BGridCLear()
            Dim VNo As String = Replace(TVNo.Text, "'", "''")
            Dim H As DataTable = Get_Datatable("Select Date,Account,IsNull(Type,'') as Type From Cash_Header Where VNo='" & VNo & "'")
            If H.Rows.Count = 0 Then Return False
            Dim D As Date = CDate(H.Rows(0)("Date"))
            TDate.Text = Format(D, "dddd, dd MMMM yyyy")
            TDate.AccessibleDescription = Format(D, "dd/MM/yyyy")
            TDate.Tag = Format(D, "yyyy-MM-dd")
            Stop_TAccount = True
            TAccount.Tag = H.Rows(0)("Account")
            TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
            Stop_TAccount = False
            LAccount.Text = TAccount.Text
            ' The placeholder row is turned off before lines are added, so each added row is a
            ' real line. ENABLE("VIEW") then keeps it off.
            PGrid.AllowUserToAddRows = False
            ' Lines are read in ID order so they reappear in the order they were saved.
            Dim B As DataTable = Get_Datatable("Select Account,(Select Name From Master_Account Where ID=B.Account) as Name,IsNull(Debit,0) as Debit,IsNull(Credit,0) as Credit,IsNull(Remarks5,'') as Bank,IsNull(ChequeNo,'') as ChequeNo,ChequeDate,IsNull(Comment1,'') as Comment1,IsNull(Comment2,'') as Comment2,IsNull(Comment3,'') as Comment3 From Cash_Body B Where VNo='" & VNo & "' Order By ID")
            For I As Integer = 0 To B.Rows.Count - 1
                Dim R As Integer = PGrid.Rows.Add()
                PGrid.Rows(R).Cells(ACCOUNT.Name).Value = B.Rows(I)("Name")
                PGrid.Rows(R).Cells(ACCOUNT.Name).Tag = B.Rows(I)("Account")
                ' A zero amount is left blank, so each line shows only the side it posts to.
                If Val(B.Rows(I)("Debit")) <> 0 Then PGrid.Rows(R).Cells(Debit.Name).Value = Val(B.Rows(I)("Debit"))
                If Val(B.Rows(I)("Credit")) <> 0 Then PGrid.Rows(R).Cells(Credit.Name).Value = Val(B.Rows(I)("Credit"))
                PGrid.Rows(R).Cells(BANK.Name).Value = B.Rows(I)("Bank")
                PGrid.Rows(R).Cells(CHEQUENO.Name).Value = B.Rows(I)("ChequeNo")
                If Not IsDBNull(B.Rows(I)("ChequeDate")) Then PGrid.Rows(R).Cells(COLLECTIONDATE.Name).Value = Format(CDate(B.Rows(I)("ChequeDate")), "dd/MM/yyyy")
                PGrid.Rows(R).Cells(COMMENT1.Name).Value = B.Rows(I)("Comment1")
                PGrid.Rows(R).Cells(COMMENT2.Name).Value = B.Rows(I)("Comment2")
                PGrid.Rows(R).Cells(COMMENT3.Name).Value = B.Rows(I)("Comment3")
            Next
            Totals()
            AccountBalance()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the voucher; with Print True the bill is printed after saving.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal Print As Boolean = False) Handles BTNSave.Click
        ' The checks run in this order and stop at the first failure. The line number shown is I +
        ' 1, which matches the row header numbering.
        If Mode = "VIEW" Then LStatus.Text = "Press Edit to change this voucher" : Exit Sub
        If Val(TAccount.Tag) = 0 Then LStatus.Text = "Invalid Account" : TAccount.Focus() : Exit Sub
        If LineCount() = 0 Then LStatus.Text = "No Entries" : Exit Sub
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(I).IsNewRow Then Continue For
            If Val(PGrid.Rows(I).Cells(ACCOUNT.Name).Tag) = 0 Then LStatus.Text = "Line " & (I + 1) & ": Invalid Account" : Exit Sub
            If Val(PGrid.Rows(I).Cells(Debit.Name).Value) = 0 And Val(PGrid.Rows(I).Cells(Credit.Name).Value) = 0 Then LStatus.Text = "Line " & (I + 1) & ": Invalid Amount" : Exit Sub
        Next
        ' Totals are recomputed here so the header amounts match the lines exactly.
        Totals()
        Dim VType As String = Replace(TSType.Text, "'", "''")
        Dim AccType As Integer = SingleInteger("Select AccountType From Master_Account Where ID='" & Val(TAccount.Tag) & "'", False)
        ' The header's Contra holds only the first real line's account. With several lines the
        ' others are not recorded in the header.
        Dim FirstAccount As Integer = 0
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Not PGrid.Rows(I).IsNewRow Then FirstAccount = Val(PGrid.Rows(I).Cells(ACCOUNT.Name).Tag) : Exit For
        Next
        Dim RET As Boolean
        Dim VNo As String = Replace(TVNo.Text, "'", "''")
        ' With no header for this VNo the voucher is inserted. In NEW mode a fresh number is
        ' fetched just before the insert, and the number on screen changes to it. In EDIT mode the
        ' existing number is kept.
        If SingleInteger("Select Count(*) From Cash_Header Where VNo='" & VNo & "'", False) = 0 Then
            If Mode = "NEW" Then
                TVNo.Text = InvoiceID(TSType.Text, "CASH_HEADER", "", "", 0, "", "")
                VNo = Replace(TVNo.Text, "'", "''")
            End If
            ' Header Debit takes LCredit and Credit takes LDebit. For example, lines crediting 300
            ' and 200 give LCredit 500.00, so the header has Debit 500 and Credit 0.
            RET = Cmd_Execute("INSERT INTO Cash_Header(Date,Type,VNo,Account,Contra,AccountType,Debit,Credit,Username,Company,Remarks)VALUES ('" & TDate.Tag & "','" & VType & "','" & VNo & "','" & Val(TAccount.Tag) & "','" & FirstAccount & "','" & AccType & "','" & Val(LCredit.Text) & "','" & Val(LDebit.Text) & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "','')")
        Else
            ' The update leaves Company and Remarks as stored. The old lines are deleted only if
            ' the update succeeded, and are then re-inserted below.
            RET = Cmd_Execute("UPDATE Cash_Header SET Date='" & TDate.Tag & "',Type='" & VType & "',Account='" & Val(TAccount.Tag) & "',Contra='" & FirstAccount & "',AccountType='" & AccType & "',Debit='" & Val(LCredit.Text) & "',Credit='" & Val(LDebit.Text) & "',Username='" & Val(MAINFORM.Username.Tag) & "' Where VNo='" & VNo & "'")
            If RET Then RET = Cmd_Execute("Delete From Cash_Body Where VNo='" & VNo & "'")
        End If
        If RET Then
            ' Each line gets the header account as its Contra. Its own account type is looked up
            ' per line. A cheque date is written only when the cell parses as a date, otherwise
            ' NULL. Appending "" turns an empty cell into an empty string before quotes are
            ' doubled.
            For I As Integer = 0 To PGrid.Rows.Count - 1
                If PGrid.Rows(I).IsNewRow Then Continue For
                Dim R As DataGridViewRow = PGrid.Rows(I)
                Dim ChqDate As String = "NULL"
                If IsDate(R.Cells(COLLECTIONDATE.Name).Value) Then ChqDate = "'" & Format(CDate(R.Cells(COLLECTIONDATE.Name).Value), "yyyy-MM-dd") & "'"
                Dim LineType As Integer = SingleInteger("Select AccountType From Master_Account Where ID='" & Val(R.Cells(ACCOUNT.Name).Tag) & "'", False)
                RET = Cmd_Execute("INSERT INTO Cash_Body (VNo,Date,Contra,Type,Account,AccountType,Debit,Credit,ChequeDate,ChequeNo,Remarks5,Comment1,Comment2,Comment3,Username,Company) VALUES ('" & VNo & "','" & TDate.Tag & "','" & Val(TAccount.Tag) & "','" & VType & "','" & Val(R.Cells(ACCOUNT.Name).Tag) & "','" & LineType & "','" & Val(R.Cells(Debit.Name).Value) & "','" & Val(R.Cells(Credit.Name).Value) & "'," & ChqDate & ",'" & Replace(R.Cells(CHEQUENO.Name).Value & "", "'", "''") & "','" & Replace(R.Cells(BANK.Name).Value & "", "'", "''") & "','" & Replace(R.Cells(COMMENT1.Name).Value & "", "'", "''") & "','" & Replace(R.Cells(COMMENT2.Name).Value & "", "'", "''") & "','" & Replace(R.Cells(COMMENT3.Name).Value & "", "'", "''") & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "')")
                ' The header and the earlier lines are already stored when this exits. The screen
                ' keeps its lines, and a retry takes the update path, which deletes and re-inserts
                ' every line.
                If Not RET Then
                    LStatus.Text = "Please Check Line No " & (I + 1)
                    Exit Sub
                End If
            Next
        End If
        ' RET is False here only when the header insert or update, or the delete of old lines,
        ' failed.
        If Not RET Then
            MsgBox(TVNo.Text & " storing failed, please check the error")
            Exit Sub
        End If
        If Print Then
            ' A printing error is ignored because the voucher is already stored.
            Try
                Set_PrintInfo(TSType.Text, TVNo.Text, False, "")
            Catch ex As Exception
            End Try
        End If
        ' After a successful save the form moves on to a new voucher without prompting.
        Mode = "NEW"
        NewSales_Click(sender, e, True)
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        ' A voucher in VIEW mode is neither saved nor printed, because the save returns at its
        ' first check.
        SaveToolStripButton_Click(sender, e, True)
    End Sub

    Private Sub RePrintToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReprint.Click
        ' The visibility check matters because Ctrl+R calls this directly even in NEW mode, when
        ' the button is hidden.
        If BTNReprint.Visible = False Then Exit Sub
        If SingleInteger("Select Count(*) From Cash_Header Where VNo='" & Replace(TVNo.Text, "'", "''") & "'", False) = 0 Then
            MsgBox("VNo Not Available For Reprint?")
            Exit Sub
        End If
        Set_PrintInfo(TSType.Text, TVNo.Text, True, "")
    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        ' Ctrl+D calls this directly, so the hidden button in NEW mode must also block deletion
        ' here.
        If BTNDELETE.Visible = False Then Exit Sub
        Using frm As New PASSWORDFORM
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Any ADMIN or MANAGER user's password is accepted.
                If SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & frm.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                    If MsgBox("Confirm To Delete This " & TVNo.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Lines are deleted before the header. Neither result is checked, so the
                        ' success message shows regardless.
                        Cmd_Execute("Delete From Cash_Body Where VNo='" & TVNo.Text.Replace("'", "''") & "'")
                        Cmd_Execute("Delete From Cash_Header Where VNo='" & TVNo.Text.Replace("'", "''") & "'")
                        MsgBox("Deleted Successfully", MsgBoxStyle.OkOnly)
                        Mode = "NEW"
                        NewSales_Click(sender, e, True)
                    End If
                Else
                    MsgBox("Wrong Password! Can't Delete It", MsgBoxStyle.OkOnly)
                End If
            End If
        End Using
    End Sub
#End Region

#Region "Totals"
    Sub Totals()
        Dim D As Decimal = 0, C As Decimal = 0
        ' Val turns blank or non-numeric cells into 0. For example, debits of 100 and 50.5 show
        ' "150.50".
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(I).IsNewRow Then Continue For
            D += Val(PGrid.Rows(I).Cells(Debit.Name).Value)
            C += Val(PGrid.Rows(I).Cells(Credit.Name).Value)
        Next
        LDebit.Text = Format(D, "0.00")
        LCredit.Text = Format(C, "0.00")
    End Sub

    ''' <summary>
    ''' Current balance (debit less credit) of the account in TAccount.
    ''' </summary>
    Sub AccountBalance()
        Try
            ' Sums lines posted to the account and subtracts lines where it is the Contra. For
            ' example, a line debiting X 100 gives +100. A voucher from X with a line crediting a
            ' party 300 gives -300 under Contra, which becomes +300 once subtracted, so the
            ' balance is 400.00. Errors leave the previous text.
            LBalance.Text = Format(SingleDecimal("Select IsNull(Sum(IsNull(Debit,0)-IsNull(Credit,0)),0) From Cash_Body Where Account='" & Val(TAccount.Tag) & "'") - SingleDecimal("Select IsNull(Sum(IsNull(Debit,0)-IsNull(Credit,0)),0) From Cash_Body Where Contra='" & Val(TAccount.Tag) & "'"), "0.00")
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Account search"
    ''' <summary>
    ''' Set while code writes TAccount.Text so TAccount_TextChanged does not requery CGRID.
    ''' </summary>
    Dim Stop_TAccount As Boolean = False
    ''' <summary>The line whose account CGRID lists matches for.</summary>
    Dim LineRow As Integer = -1

    Private Sub TAccount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.Enter
        ' Marks the header as the search target and lists matches for the current text at once,
        ' before any typing.
        HeaderKeyDown = True
        Grid_Search_By = "Header"
        MAINFORM.Current_Grid_Form = "CASH"
        MAINFORM.CashFNO = Me.Tag
        TAccount_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Typing in TAccount lists the matching cash and bank accounts in CGRID.
    ''' </summary>
    Private Sub TAccount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAccount.TextChanged
        If Stop_TAccount Then Exit Sub
        Try
            ' The header list offers only non-group accounts of type 1 or 5, at most 30, whose
            ' names start with the typed text. The "Header" tag tells PickAccount to fill
            ' TAccount.
            CGRID.DataSource = Get_Datatable("Select Top(30) ID,Name From Master_Account Where ISGroup='False' And AccountType In (1,5) And Name Like '" & Replace(TAccount.Text, "'", "''") & "%' Order By Name")
            CGRID.Columns("ID").Visible = False
            CGRID.Tag = "Header"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TAccount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TAccount.KeyDown
        If e.KeyCode = Keys.Down Then
            If CGRID.Rows.Count <> 0 Then CGRID.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            If CGRID.Rows.Count <> 0 AndAlso CGRID.Tag = "Header" Then
                Dim R As Integer = 0
                If CGRID.CurrentRow IsNot Nothing Then R = CGRID.CurrentRow.Index
                PickAccount(R)
            End If
            PGrid.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Puts the picked CGRID row into TAccount or into the current line's ACCOUNT cell.
    ''' </summary>
    Sub PickAccount(ByVal RowIndex As Integer)
        Try
            ' An out-of-range index, including any call on an empty list, does nothing.
            If RowIndex < 0 Or RowIndex >= CGRID.Rows.Count Then Exit Sub
            Dim ID As Integer = Val(CGRID.Rows(RowIndex).Cells("ID").Value)
            Dim Name As String = CGRID.Rows(RowIndex).Cells("Name").Value & ""
            If CGRID.Tag = "Header" Then
                Stop_TAccount = True
                TAccount.Tag = ID
                TAccount.Text = Name
                Stop_TAccount = False
                LAccount.Text = Name
                AccountBalance()
                ' bankdiaaccount(1) only rebuilds the bank account filter for bank voucher types,
                ' without opening a dialog.
                bankdiaaccount(1)
                PGrid.Focus()
            ElseIf PGrid.CurrentRow IsNot Nothing Then
                ' Mono moves the current cell to the new row when the grid is left for CGRID.
                Dim R As DataGridViewRow = PGrid.CurrentRow
                ' LineRow, recorded in PGrid_CellEnter, is preferred over the current row when it
                ' is still in range.
                If LineRow >= 0 And LineRow < PGrid.Rows.Count Then R = PGrid.Rows(LineRow)
                ' The pending edit is committed first so the typed text does not overwrite the
                ' picked name afterwards.
                PGrid.EndEdit()
                ' Rows.Add inserts above the placeholder, so the new line is second-last. For
                ' example, 2 lines plus the placeholder is 3 rows; after the add there are 4, and
                ' index 2 is the new line.
                If R.IsNewRow Then PGrid.Rows.Add() : R = PGrid.Rows(PGrid.Rows.Count - 2)
                R.Cells(ACCOUNT.Name).Value = Name
                R.Cells(ACCOUNT.Name).Tag = ID
                R.Cells(ACCOUNT.Name).ErrorText = ""
                PGrid.Focus()
                ' The cursor moves to the Debit cell so the amount can be typed next.
                PGrid.CurrentCell = R.Cells(Debit.Name)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CGRID_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles CGRID.CellClick
        ' A click on the column header row (index -1) is ignored.
        If e.RowIndex >= 0 Then PickAccount(e.RowIndex)
    End Sub

    Private Sub CGRID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CGRID.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CGRID.CurrentRow IsNot Nothing Then PickAccount(CGRID.CurrentRow.Index)
            ' Marking the key handled stops the grid's default move to the next row after the
            ' pick.
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape returns to whichever side, header or lines, the list was built for.
            If CGRID.Tag = "Header" Then TAccount.Focus() Else PGrid.Focus()
        End If
    End Sub

    Private Sub CGRID_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles CGRID.RowsAdded
        Try
            For J As Integer = 0 To CGRID.RowCount - 1
                ' Every row is renumbered on each add, so the numbers stay 1, 2, 3 and so on.
                CGRID.Rows(J).HeaderCell.Value = (J + 1).ToString
            Next
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Lines"
    Private Sub PGrid_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles PGrid.CellEnter
        HeaderKeyDown = False
        Grid_Search_By = "Body"
        MAINFORM.Current_Grid_Form = "CASH"
        MAINFORM.CashFNO = Me.Tag
        ' Leaving the grid for CGRID keeps the matches listed for the line being typed.
        If PGrid.Columns(e.ColumnIndex).Name = ACCOUNT.Name And ActiveControl IsNot CGRID Then
            LineRow = e.RowIndex
            Try
                Dim Text As String = Replace(PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & "", "'", "''")
                CGRID.DataSource = Get_Datatable("Select Top(30) ID,Name From Master_Account Where ISGroup='False' And ID<>'" & Val(TAccount.Tag) & "' And AccountType<>50 And Name Like '" & Text & "%' Order By Name")
                CGRID.Columns("ID").Visible = False
                CGRID.Tag = "Body"
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A typed account name is matched to the account; a line holds either a debit or a credit.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        Try
            Dim ColName As String = PGrid.Columns(e.ColumnIndex).Name
            Dim Cell As DataGridViewCell = PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If ColName = ACCOUNT.Name Then
                ' Mono ends the edit of a new row before it stores the typed text, so a blank cell
                ' takes the first account listed for the text.
                Dim ID As Integer = 0
                ' Only an exact name match among non-group accounts counts here. A blank cell
                ' skips the lookup.
                If Cell.Value & "" <> "" Then ID = SingleInteger("Select ID From Master_Account Where ISGroup='False' And Name='" & Replace(Cell.Value & "", "'", "''") & "'", False)
                ' For example, typing "Ram" with no exact account takes the first listed match,
                ' say "Ramesh", and the cell shows that name. The fallback applies only to a
                ' line-side list.
                If ID = 0 And CGRID.Rows.Count <> 0 And CGRID.Tag = "Body" Then
                    ID = Val(CGRID.Rows(0).Cells("ID").Value)
                    Cell.Value = CGRID.Rows(0).Cells("Name").Value
                End If
                Cell.Tag = ID
                ' A tag of 0 also makes the save stop with "Invalid Account" for this line.
                If ID = 0 Then Cell.ErrorText = "Invalid Account" Else Cell.ErrorText = ""
            ElseIf ColName = Debit.Name Then
                ' Only a non-zero amount clears the other side. Entering 0 leaves it. Totals then
                ' run even if an error was swallowed.
                If Val(Cell.Value) <> 0 Then PGrid.Rows(e.RowIndex).Cells(Credit.Name).Value = Nothing
            ElseIf ColName = Credit.Name Then
                If Val(Cell.Value) <> 0 Then PGrid.Rows(e.RowIndex).Cells(Debit.Name).Value = Nothing
            End If
        Catch ex As Exception
        End Try
        Totals()
    End Sub

    Private Sub PGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGrid.KeyDown
        If e.KeyCode = Keys.Delete And Mode <> "VIEW" Then
            Try
                ' The placeholder row cannot be deleted. The key counts as handled even when the
                ' user answers No.
                If PGrid.CurrentRow Is Nothing OrElse PGrid.CurrentRow.IsNewRow Then Exit Sub
                If MsgBox("Confirm To Delete This Row?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index)
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        ElseIf e.KeyCode = Keys.Down And PGrid.CurrentCell IsNot Nothing Then
            ' Down in an account cell being edited jumps into the match list instead of moving to
            ' the next row.
            If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name = ACCOUNT.Name And CGRID.Rows.Count <> 0 And PGrid.IsCurrentCellInEditMode Then CGRID.Focus() : e.Handled = True
        End If
    End Sub

    Private Sub PGrid_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        Try
            For J As Integer = 0 To PGrid.RowCount - 1
                ' Header numbers follow row order and are used for the line numbers in save
                ' messages.
                PGrid.Rows(J).HeaderCell.Value = (J + 1).ToString
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PGrid_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        ' Removing a line drops its amounts, so the totals are recomputed. The rows are renumbered
        ' so no gap is left.
        Totals()
        For J As Integer = 0 To PGrid.RowCount - 1
            PGrid.Rows(J).HeaderCell.Value = (J + 1).ToString
        Next
    End Sub
#End Region

End Class
