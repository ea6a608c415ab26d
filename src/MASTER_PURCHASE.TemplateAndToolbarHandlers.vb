Partial Public Class MASTER_PURCHASE
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' CGRID is filled with lookup rows for whichever PGrid column the user enters. Its ID column
    ''' is hidden after each load.
    ''' </summary>
    Public WithEvents CGRID As MyDataGridView

    ''' <summary>
    ''' All columns are hidden first, so only columns with a stored GridAdjustment row for
    ''' SalesType_Text become visible again. Each stored row is applied inside its own Try, so a
    ''' field name the grid lacks is skipped.
    ''' </summary>
    Sub Template()
        For i = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(i).Visible = False
        Next
        Dim D1 As New DataTable, D2 As New DataTable
        ' A missing Visiblity value is treated as "True". Rows come back in Display_At order.
        D1 = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & SalesType_Text & "' Order By Display_At")
        For i = 0 To D1.Rows.Count - 1
            Try
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Width = Val(D1.Rows(i).Item(1))
                ' The stored text converts to Boolean here. Any other text throws into the empty
                ' catch after the width has already been applied.
                PGrid.Columns.Item(D1.Rows(i).Item(0)).Visible = D1.Rows(i).Item(2)
                PGrid.Columns.Item(D1.Rows(i).Item(0)).HeaderText = D1.Rows(i).Item(3)
                ' Because rows are applied in ascending Display_At order, each column is placed
                ' after the ones already positioned.
                PGrid.Columns.Item(D1.Rows(i).Item(0)).DisplayIndex = Val(D1.Rows(i).Item(4))
                PGrid.Columns.Item(D1.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' ViewData is cleared first, so the check below reflects only the VIEWRowAdd call for the
    ''' typed invoice. If ViewData is still Nothing, the form goes to VIEW mode and stops. Otherwise
    ''' it is reset through NewSales_Click and the invoice box stays editable.
    ''' </summary>
    Sub ViewDataInfo()
        ViewData = Nothing
        TInvoice.Text = TInvoice.Text.ToUpper
        VIEWRowAdd(TABLE, TInvoice.Text, "")
        If ViewData = Nothing Then ENABLE("VIEW") : Exit Sub
        NewSales_Click(Nothing, Nothing, True)
        TInvoice.Enabled = True

    End Sub

    Private Sub DELETEStripButton1_Click(sender As System.Object, e As System.EventArgs)
        ' Comparing Visible with Nothing tests for False, so a hidden delete button also blocks
        ' the Ctrl+D shortcut.
        If BTNDELETE.Visible = Nothing Then Exit Sub
        Dim X As Boolean = Nothing
        If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Deletion goes ahead only if the entered password matches at least one ADMIN or
            ' MANAGER user. Quotes are doubled before the password is placed in the query.
            If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & Replace(PASSWORDFORM.TextBox1.Text, "'", "''") & "'", Nothing) <> 0 Then
                If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The three deletes run in order, and each runs only if the previous one
                    ' succeeded. For example, if the body delete fails, the header row remains
                    ' while the Netcharges_Body rows are already gone.
                    X = Cmd_Execute("Delete From Netcharges_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    If X Then X = Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    If X Then X = Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & Replace(TInvoice.Text, "'", "''") & "'")
                    If X = False Then MsgBox("Try Again! Failed") : Exit Sub
                    MsgBox("Deleted Successfully")
                    ' Action must be set before Send_sms, which receives it together with the
                    ' voucher number.
                    Action = "delete"

                    Send_sms(SalesType_Text, Action, TInvoice.Text)
                    NewSales_Click(sender, e, True)
                End If
            Else
                ' A wrong password also resets the form, which discards whatever voucher was
                ' loaded.
                MsgBox("Wrong Password! Can't Delete It")
                NewSales_Click(sender, e, True)
            End If
        End If
    End Sub
    Private Sub CancelStripButton1_Click(sender As System.Object, e As System.EventArgs)
        ENABLE("CANCEL")
        NewSales_Click(sender, e, True)
    End Sub
    ''' <summary>
    ''' Reprint is limited to headers of the current TABLE dated on TDate.Tag. That tag holds the
    ''' yyyy-MM-dd form written by TDate_Click.
    ''' </summary>
    Private Sub RePrintToolStripButton1_Click(sender As System.Object, e As System.EventArgs)
        If BTNReprint.Visible = Nothing Then Exit Sub
        Using Search As New frmSEARCHDIALOG
            Search.Table_Name = TABLE & "_HEADER"
            Search.Tag = "INVOICE"
            Search.AccessibleDescription = " AND DATE='" & TDate.Tag & "'"
            If Search.ShowDialog = Windows.Forms.DialogResult.OK Then
                Set_PrintInfo(SalesType_Text, Search.SEARCHTXT.Text, True, "")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' With no current row, CurrentRow is Nothing and the exception is swallowed, so the menu item
    ''' does nothing.
    ''' </summary>
    Private Sub CMSDelete_Click(sender As System.Object, e As System.EventArgs)
        Try
            PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The entered cell gets a Goldenrod selection colour, and the previously entered cell is reset
    ''' to its row's default. The stored indices then move to the new cell.
    ''' </summary>
    Private Sub PGrid_CellENTER(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
        ' The row-count check avoids an out-of-range error when rows were removed since the last
        ' cell was entered.
        If PGrid.Rows.Count > OLDCellRIndex Then PGrid.Rows(OLDCellRIndex).Cells(OLDCellCIndex).Style.SelectionBackColor = PGrid.CurrentRow.DefaultCellStyle.SelectionBackColor
        OLDCellCIndex = PGrid.CurrentCell.ColumnIndex
        OLDCellRIndex = PGrid.CurrentCell.RowIndex
        HeaderIn = Nothing
        Grid_Search_By = "Body"
        ' The column name picks the lookup. Quantity leaves CGRID as it was, and any column not
        ' listed clears it.
        Dim CP = PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name
        If (CP = "BENEFIT") Then
            ' Benefit names containing the typed text are listed, capped by the TOPSEARCH option.
            CGRID.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") MP.ID, MP.Name,MP.Description1, MP.Description2,MP.Description3  From Master_Benefit MP  Where Mp.NAME Like '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Order By MP.Name")
            If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = Nothing
        ElseIf (CP = "Product") Then
            ' Product lookup needs an exact match on ShortName or Name and has no TOP limit.
            CGRID.DataSource = Get_Datatable("Select  MP.ID,MP.NAME  From Master_Product MP  Where (Mp.ShortName='" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "' OR MP.Name= '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "' )  ")
            If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = Nothing
        ElseIf (CP = "Salesman") Then
            ' The Product cell's Tag holds the product ID. Val turns an empty tag into 0.
            Dim P As String = Val(PGrid.CurrentRow.Cells("product").Tag)
            ' Salesmen are type-6 non-group accounts that share the product's Parent.
            CGRID.DataSource = Get_Datatable("Select   ID,Name From Master_Account Where AccountType=6 and isgroup=0 and Parent=(Select Parent from Master_Product Where ID='" & P & "')")
            CGRID.Columns("ID").Visible = Nothing
        ElseIf (CP = "Quantity") Then
        ElseIf (CP = "Unit") Then
            ' Price-list rows for the product are listed where the unit name contains the typed
            ' text. PurchaseRate is shown under the heading Code.
            CGRID.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") ID," &
                                             "(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate," &
                                             "Salesrate ,MRPRate,Freeproduct as FP,Freeproductqty as FPQty,PurchaseRate as Code,Salesrate1,Salesrate2 " &
                                             " From  Master_Pricelist P Where ProductName ='" & PGrid.CurrentRow.Cells("Product").Tag & "' And" &
                                             " (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Order By Name ")
            If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = Nothing
        ElseIf (CP = "TAX") Then
            ' From the capped set of names containing the text, the first UNION ALL branch returns
            ' names that start with it, and the second returns the rest.
            CGRID.DataSource = Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1.Item("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 AND ISGROUP=0 And Name Like '%" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%' Union All Select ID,Name,TaxRate From T Where ID Not In (Select ID From T Where Name Like '" & Replace("" & PGrid.CurrentRow.Cells(CP).Value, "'", "''") & "%')")
            If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = Nothing
        Else
            CGRID.Columns.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Enter is turned into Tab unless TAB_Enter_By or HeaderIn is set. TAB_Enter_By is cleared at
    ''' the end, so that suppression lasts for one key press.
    ''' </summary>
    Private Sub MASTER_PURCHASE_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        WEditMode = Nothing
        If e.KeyCode = Keys.Enter Then
            If TAB_Enter_By = Nothing Then
                If HeaderIn = Nothing Then SendKeys.Send("{TAB }")
            End If
        End If
        Dim CTRL As Boolean = Nothing
        CTRL = My.Computer.Keyboard.CtrlKeyDown
        ' BTNSave_Click reads sender.Name to tell save from print. Ctrl+P below sets "BTNPrint"
        ' before the same call.
        If e.KeyCode = Keys.S And CTRL = True Then sender.Name = "BTNSave" : BTNSave_Click(sender, e)
        If e.KeyCode = Keys.M And My.Computer.Keyboard.CtrlKeyDown = True Then LMessage_Click(sender, e)
        If e.KeyCode = Keys.I And CTRL = True Then
            If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A non-zero count converts to True. The date override set here lasts until the
                ' form is shown again.
                If General_Class.SingleInteger("select Count(*) from Master_User Where UserType in ('ADMIN','MANAGER') And Password='" & Replace(PASSWORDFORM.TextBox1.Text, "'", "''") & "'", Nothing) Then
                    dontchangeDATE = True
                    MsgBox("Date option enabled temporary")
                Else
                    dontchangeDATE = Nothing
                    MsgBox("Sorry,password failed")
                End If
            End If
        End If

        If e.KeyCode = Keys.P And CTRL = True Then sender.Name = "BTNPrint" : BTNSave_Click(sender, e)
        If e.KeyCode = Keys.R And CTRL = True Then RePrintToolStripButton1_Click(sender, e)
        ' Ctrl+N and Ctrl+U both start a new voucher.
        If (e.KeyCode = Keys.N Or e.KeyCode = Keys.U) And CTRL = True Then NewSales_Click(sender, e, True)
        If e.KeyCode = Keys.E And CTRL = True Then ENABLE("EDIT")
        If e.KeyCode = Keys.H And CTRL = True Then BTNSearch_Click(sender, e)
        If e.KeyCode = Keys.D And CTRL = True Then DELETEStripButton1_Click(sender, e)
        If e.KeyCode = Keys.T And CTRL = True Then SaveTemplate_Click(sender, e)

        If e.KeyCode = Keys.F3 Then TDate_Click(sender, e)
        If e.KeyCode = Keys.F6 Then TAccount.Focus()
        ' Every key press records this form as the active grid form on MAINFORM.
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.SalesFNO = Me.Tag
        TAB_Enter_By = Nothing
    End Sub

    Private Sub BTN_Refresh_Click(sender As System.Object, e As System.EventArgs)
        MASTER_PURCHASE_Load(sender, e)
    End Sub

    ''' <summary>
    ''' The chosen invoice is passed to Goto_Edit through AccessibleDescription, while
    ''' AccessibleName and Mode are set to VIEW. AccessibleName is cleared afterwards, but Mode
    ''' stays VIEW.
    ''' </summary>
    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs)
        Using Search As New frmSEARCHDIALOG
            Search.Table_Name = TABLE & "_HEADER"
            Search.Tag = "INVOICE"
            Search.AccessibleDescription = " AND DATE='" & TDate.Tag & "'"
            If Search.ShowDialog = Windows.Forms.DialogResult.OK Then
                AccessibleName = "VIEW"
                Mode = "VIEW"
                AccessibleDescription = Search.SEARCHTXT.Text
                Goto_Edit(sender, e)
                AccessibleName = ""
            End If
        End Using
    End Sub
    Private Sub EditProduct_Click(sender As System.Object, e As System.EventArgs)
        Dim OBJ As String
        Try
            ' The method leaves on the new-row placeholder, or when there is no current row and
            ' the comparison throws.
            If PGrid.NewRowIndex = PGrid.CurrentRow.Index Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
        ' The same handler serves two menu items, and the sender's Name picks whether the product
        ' or the batch number is opened.
        OBJ = sender.Name
        If OBJ = "EditProduct" Then
            Goto_Info("EditProduct", PGrid.CurrentRow.Cells("Product").Value, Val(MAINFORM.Username.Tag), 0)
        ElseIf OBJ = "EditBatch" Then
            Goto_Info("EditBatch", PGrid.CurrentRow.Cells("BatchNo").Value, Val(MAINFORM.Username.Tag), 0)
        End If
    End Sub

    Private Sub PGrid_MouseEnter(sender As Object, e As System.EventArgs)
        HeaderIn = Nothing
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.SalesFNO = Me.Tag
    End Sub


    Private Sub PGrid_UserDeletingRow(sender As System.Object, e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        If MsgBox("Confirm To Delete This Row?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then e.Cancel = True
    End Sub

    Private Sub MASTER_PURCHASE_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        dontchangeDATE = Nothing
        TVNo.Focus()
    End Sub

    Private Sub LMessage_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' InputBox returns an empty string on Cancel, so cancelling clears the message.
            TMessage.Text = InputBox("Enter Message", "", TMessage.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the counterpart of Template. It writes every column's width, header, visibility and
    ''' display index under SalesType_Text.
    ''' </summary>
    Private Sub UpdateTemplateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim Result As Boolean = True
            ' The delete result is not part of Result. Once the delete succeeds, the count below
            ' is 0 for each column, so every column is inserted.
            Cmd_Execute("Delete From GridAdjustment Where GridName='" & SalesType_Text & "'")
            For i = 0 To PGrid.ColumnCount - 1
                If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & PGrid.Columns(i).Name & "' And GridName='" & SalesType_Text & "'", Nothing) = 0 Then
                    ' Result is combined with And after each command, so one failed statement
                    ' makes the final message report failure.
                    Result = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & SalesType_Text & "','" & PGrid.Columns(i).Name & "','" & PGrid.Columns(i).Width & "','" & Replace(PGrid.Columns(i).HeaderText, "'", "''") & "','" & PGrid.Columns(i).Visible & "','" & PGrid.Columns(i).DisplayIndex & "')") And Result
                Else
                    ' This branch runs only for fields that still have a row after the delete, and
                    ' it updates only their width.
                    Result = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(i).Width & "' Where Field='" & PGrid.Columns(i).Name & "' And GridName='" & SalesType_Text & "'") And Result
                End If
            Next
            If Result = True Then
                MsgBox("Template Saved")
            Else
                MsgBox("Try Again! Failed")
            End If

        Catch ex As Exception
            MsgBox("Try Again! Failed" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub TDate_Click(sender As System.Object, e As System.EventArgs)
        ' Admins can always change the date. Other users are stopped when the option equals 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1.Item("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Exit Sub
        End If

        Using Calender As New frmMonthCalender
            If Calender.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The chosen date is stored three ways: long text for display, dd/MM/yyyy in
                ' AccessibleDescription, and yyyy-MM-dd in Tag, which the search and reprint date
                ' filters use.
                TDate.Text = Format(CDate(Calender.MCalender.SelectionStart.Date), "dddd, dd MMMM yyyy")
                TDate.AccessibleDescription = Format(CDate(Calender.MCalender.SelectionStart.Date), "dd/MM/yyyy")
                TDate.Tag = Format(CDate(Calender.MCalender.SelectionStart.Date), "yyyy-MM-dd")
                DateValue = Calender.MCalender.SelectionStart.Date
            End If
        End Using
    End Sub


End Class
