' Sales entry form built around an item grid (PGrid) and a lookup grid (CGRID) that is refilled
' from the database for whichever PGrid column the user enters. Template lays out PGrid from the
' GridAdjustment rows for the current SalesType_Text, then applies option- and role-based
' restrictions. The KeyDown handler maps Ctrl and function-key shortcuts onto the same click
' handlers the buttons use, so visibility checks inside those handlers also gate the shortcuts.
' Voucher deletion and the temporary date unlock both require a password that matches an ADMIN or
' MANAGER row in Master_User. Several handlers share form-level state (TABLE, HeaderIn, the
' OLDCell indexes, dontchangeDATE, TAB_Enter_By).
Partial Public Class MASTER_SALES
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents PGrid As MyDataGridView
    Private WithEvents TMessage As DevExpress.XtraEditors.LabelControl
    Private WithEvents TDate As DevExpress.XtraEditors.LabelControl
    Private WithEvents BTNPrint As DevExpress.XtraEditors.LabelControl
    Public WithEvents BTNReprint As DevExpress.XtraEditors.LabelControl
    Public WithEvents CGRID As SelnoNix.MyDataGridView
    Public WithEvents TInvoice As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Every column is hidden first, so only columns named in GridAdjustment for the current sales
    ''' type become visible again.
    ''' </summary>
    Sub Template()
        Dim k As Integer = 0
        For i As Integer = k To (PGrid.ColumnCount - 1)
            PGrid.Columns(i).Visible = False
        Next

        Dim dtC As New DataTable
        Dim dt As New DataTable
        ' ISNull makes a missing visibility count as 'True', so a listed column with a null
        ' Visiblity is shown; rows come back in Display_At order.
        dt = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & SalesType_Text & "' Order By Display_At")

        For i As Integer = 0 To (dt.Rows.Count - 1)
            ' Each settings row has its own Try, so a Field that matches no column, or a bad
            ' value, skips the rest of that row and leaves the loop running.
            Try
                PGrid.Columns.Item(dt.Rows(i).Item(0)).FillWeight = Val(dt.Rows(i).Item(1))
                ' The 'True'/'False' text from the query is converted implicitly to the Boolean
                ' Visible flag.
                PGrid.Columns.Item(dt.Rows(i).Item(0)).Visible = dt.Rows(i).Item(2)
                PGrid.Columns.Item(dt.Rows(i).Item(0)).HeaderText = dt.Rows(i).Item(3)
                PGrid.Columns.Item(dt.Rows(i).Item(0)).DisplayIndex = Val(dt.Rows(i).Item(4))
                PGrid.Columns.Item(dt.Rows(i).Item(0)).SortMode = DataGridViewColumnSortMode.NotSortable


            Catch ex As Exception

            End Try
        Next
        ' The option lookups sit in Try blocks so that a missing option key or a non-numeric value
        ' leaves the controls as they are.
        Try
            If MAINFORM.GENERAL_OPTIONS_1("DISABLE_SALES_RETURN") = 1 Then
                BTN_Salestype.Enabled = False
            End If
        Catch ex As Exception

        End Try
        Try
            ' Both tests must pass: the option equals 1 and the user type caption is "cashier" in
            ' any letter case.
            If (Val(MAINFORM.GENERAL_OPTIONS_1("UNSET_REPRINT_SEARCH_SETPRINT_CASHIER")) = 1) And (MAINFORM.Usertype.Caption.ToLower = "cashier") Then
                BTNSearch.Visible = False
                BTNReprint.Visible = False
            End If
        Catch ex As Exception

        End Try

        Try
            ' The Else branch makes the three price columns editable again, so calling Template
            ' again after the role changes undoes an earlier lock.
            If (MAINFORM.GENERAL_OPTIONS_1("SET_ENABLE_QTY_ONLY_CASHIER") = 1) And (MAINFORM.Usertype.Caption.ToLower = "cashier") Then
                PGrid.Columns("SalesRate").ReadOnly = True
                PGrid.Columns("Inclrate").ReadOnly = True
                PGrid.Columns("NetAmount").ReadOnly = True

            Else
                PGrid.Columns("SalesRate").ReadOnly = False
                PGrid.Columns("Inclrate").ReadOnly = False
                PGrid.Columns("NetAmount").ReadOnly = False
            End If

            ' This runs after the role check, so it locks NetAmount for every user type,
            ' overriding the Else branch above.
            If (MAINFORM.GENERAL_OPTIONS_1("SALES_NETAMOUNT_READONLY") = 1) Then
                PGrid.Columns("NetAmount").ReadOnly = True

            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub TInvoice_Leave(sender As Object, e As EventArgs)

    End Sub
    Public Sub ViewDataInfo()
        ViewData = False
        ' The invoice number is upper-cased in the box before it is passed to VIEWRowAdd.
        TInvoice.Text = TInvoice.Text.ToUpper

        VIEWRowAdd(TABLE, TInvoice.Text, "")
    End Sub

    Private Sub DELETEStripButton1_Click(sender As System.Object, e As System.EventArgs)
        Dim BOOL As Boolean

        ' Ctrl+D also comes here, so hiding the delete button disables the shortcut too.
        If BTNDELETE.Visible = False Then Exit Sub
        BOOL = False
        If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Any ADMIN or MANAGER password is accepted. Single quotes are doubled so the typed
            ' text stays inside the SQL literal.
            If 0 <> SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & PASSWORDFORM.TextBox1.Text.Replace("'", "''") & "'", False) Then

                If MsgBox("Confirm To Delete This " & TInvoice.Text & " Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    Dim VNoText As String = Convert.ToString(TInvoice.Text).Replace("'", "''")
                    ' Child rows go before the header, and each delete runs only if the previous
                    ' one returned True. For example, if the body delete fails, the header row is
                    ' left in place and "Delete Failed" is shown.
                    BOOL = Cmd_Execute("Delete From Netcharges_Body Where VNo='" & VNoText & "'")
                    If BOOL Then BOOL = Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & VNoText & "'")
                    If BOOL Then BOOL = Cmd_Execute("Delete From " & TABLE & "_Header Where VNo='" & VNoText & "'")

                    If BOOL Then
                        MsgBox("Deleted Successfully", MsgBoxStyle.OkOnly)
                        Action = "delete"
                        ' Action is set to "delete" before Send_sms is called, and the form is
                        ' then reset to a new sale.
                        Send_sms(SalesType_Text, Action, TInvoice.Text)
                        NewSales_Click(sender, e, True)
                    Else
                        MsgBox("Delete Failed", MsgBoxStyle.OkOnly)
                    End If
                End If

            Else
                ' A wrong password also resets the form. Cancelling the password dialog does
                ' nothing.
                MsgBox("Wrong Password! Can't Delete It", MsgBoxStyle.OkOnly)
                NewSales_Click(sender, e, True)
                Exit Sub
            End If
        End If

    End Sub

    Private Sub CancelStripButton1_Click(sender As System.Object, e As System.EventArgs)
        ENABLE("CANCEL")
        NewSales_Click(sender, e, True)


    End Sub

    Private Sub RePrintToolStripButton1_Click(sender As System.Object, e As System.EventArgs)
        If BTNReprint.Visible = False Then Exit Sub

        Using DIALOGFROM As New frmSEARCHDIALOG
            DIALOGFROM.Table_Name = TABLE & "_HEADER"
            DIALOGFROM.Tag = "INVOICE"
            ' The dialog receives an extra condition that limits the invoices to the date held in
            ' TDate.Tag.
            DIALOGFROM.AccessibleDescription = " AND DATE='" & TDate.Tag & "'"
            If DIALOGFROM.ShowDialog = Windows.Forms.DialogResult.OK Then

                Set_PrintInfo(SalesType_Text, DIALOGFROM.SEARCHTXT.Text, True, "")
            End If
        End Using
    End Sub

    Private Sub CMSDelete_Click(sender As System.Object, e As System.EventArgs)
        Try


            ' If there is no current row, CurrentRow is Nothing and the exception is swallowed, so
            ' nothing is removed.
            PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PGrid_CellENTER(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' This restores the normal selection colour on the previously highlighted cell. The
        ' row-count test skips it when that row index no longer exists, for example after a row
        ' was deleted.
        If PGrid.Rows.Count > OLDCellRIndex Then PGrid.Rows(OLDCellRIndex).Cells(OLDCellCIndex).Style.SelectionBackColor = PGrid.CurrentRow.DefaultCellStyle.SelectionBackColor

        'this code will change the cuurent cell Back color To DARK YELLOW
        PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod





        ' These indexes are remembered so the next cell entry can undo this cell's highlight.
        OLDCellCIndex = PGrid.CurrentCell.ColumnIndex
        OLDCellRIndex = PGrid.CurrentCell.RowIndex

        ' With HeaderIn cleared, Enter in the KeyDown handler is turned into a TAB.
        HeaderIn = False
        Grid_Search_By = "Body"
        Dim CellName As String
        CellName = PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name
        Dim CellText As String = Convert.ToString(PGrid.CurrentRow.Cells(CellName).Value).Replace("'", "''")
        Select Case True
            Case CellName = "BENEFIT"
                ' The TOPSEARCH option caps how many benefit rows are fetched. Matching is by
                ' "contains" on the name.
                CGRID.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") MP.ID, MP.Name,MP.Description1, MP.Description2,MP.Description3  From Master_Benefit MP  Where Mp.NAME Like '%" & CellText & "%' Order By MP.Name")
                If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = False

            Case CellName = "Product"
                ' Products match exactly on short name or full name, with no row cap.
                CGRID.DataSource = Get_Datatable("Select  MP.ID,MP.NAME  From Master_Product MP  Where (Mp.ShortName='" & CellText & "' OR MP.Name= '" & CellText & "' )  ")
                If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = False

            Case CellName = "Salesman"
                ' The product ID comes from the Product cell's Tag; Val turns a missing or
                ' non-numeric tag into 0.
                Dim Val_Pdt As String = Val(PGrid.CurrentRow.Cells("product").Tag)
                CGRID.DataSource = Get_Datatable("Select   ID,Name From Master_Account Where AccountType=6 and isgroup=0 and Parent=(Select Parent from Master_Product Where ID='" & Val_Pdt & "')")
                CGRID.Columns("ID").Visible = False
            ' Entering Quantity leaves CGRID showing whatever it held before.
            Case CellName = "Quantity"

            Case CellName = "Unit"
                ' Units are taken from the price-list rows of the product in the Product cell's
                ' Tag and filtered by the typed unit text.
                CGRID.DataSource = Get_Datatable("Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ID,(Select Name From Master_Unit Where ID=P.Unit) As Name,Qty,DiscountRate,Salesrate ,MRPRate,Freeproduct as FP,Freeproductqty as FPQty,PurchaseRate as Code,Salesrate1,Salesrate2  From  Master_Pricelist P Where ProductName ='" & Convert.ToString(PGrid.CurrentRow.Cells("Product").Tag).Replace("'", "''") & "' And (Select Name From Master_Unit Where ID=P.Unit) LIKE '%" & CellText & "%' Order By Name ")
                If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = False
            Case CellName = "TAX"
                ' The CTE takes the capped tax accounts whose names contain the typed text. The
                ' first UNION ALL branch holds names that start with the text and the second holds
                ' the rest. For example, typing "GST" puts "GST 5%" in the first branch and "IGST
                ' 18%" in the second.
                CGRID.DataSource = Get_Datatable("With T As (Select TOP(" & MAINFORM.GENERAL_OPTIONS_1("TOPSEARCH") & ") ROW_NUMBER () Over (Order By Name) as TID, ID,Name,TaxRate From Master_Account Where AccountType=50 AND ISGROUP=0 And Name Like '%" & CellText & "%' ) Select ID,Name,TaxRate From T Where Name Like '" & CellText & "%' Union All Select ID,Name,TaxRate From T Where ID Not In (Select ID From T Where Name Like '" & CellText & "%')")
                If CGRID.DataSource IsNot Nothing Then CGRID.Columns("ID").Visible = False

            Case Else
                ' Any other column clears the lookup grid.
                CGRID.Columns.Clear()

        End Select



    End Sub


    ''' <summary>
    ''' Every key press clears WEditMode. Enter becomes a TAB only when neither TAB_Enter_By nor
    ''' HeaderIn is set, and TAB_Enter_By is reset at the end, so it suppresses a single Enter.
    ''' </summary>
    Private Sub MASTER_SALES_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        WEditMode = False
        If e.KeyCode = Keys.Enter Then
            If TAB_Enter_By = False Then If HeaderIn = False Then SendKeys.Send("{TAB }")

        End If
        Dim CONTROL As Boolean
        CONTROL = False
        CONTROL = My.Computer.Keyboard.CtrlKeyDown
        If e.KeyCode = Keys.S And CONTROL Then ' control+s
            ' Ctrl+S and Ctrl+P both call BTNSave_Click and differ only in the Name written to
            ' sender first.
            sender.Name = "BTNSave"
            BTNSave_Click(sender, e)

        End If
        If e.KeyCode = Keys.M And My.Computer.Keyboard.CtrlKeyDown Then
            LMessage_Click(sender, e)
        End If
        If e.KeyCode = Keys.I And CONTROL Then
            If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
                If 0 <> SingleInteger("select Count(*) from Master_User Where UserType in ('ADMIN','MANAGER') And Password='" & PASSWORDFORM.TextBox1.Text.Replace("'", "''") & "'", False) Then
                    dontchangeDATE = True
                    MsgBox("Date option enabled temporary", MsgBoxStyle.OkOnly)
                Else
                    dontchangeDATE = False
                    MsgBox("Sorry,password failed", MsgBoxStyle.OkOnly)
                End If
            End If
        End If

        If e.KeyCode = Keys.P And CONTROL Then sender.Name = "BTNPrint" : BTNSave_Click(sender, e)
        If e.KeyCode = Keys.R And CONTROL Then RePrintToolStripButton1_Click(sender, e)

        ' Ctrl+U runs both this and TInvoice_Click below. Ctrl+M runs LMessage_Click above and
        ' then TInvoice_Click.
        If (e.KeyCode = Keys.N Or e.KeyCode = Keys.U) And CONTROL Then NewSales_Click(sender, e, True)
        If (e.KeyCode = Keys.M Or e.KeyCode = Keys.U) And CONTROL Then TInvoice_Click(sender, e)
        If e.KeyCode = Keys.E And CONTROL Then LStatus.Text = "" : ENABLE("EDIT")

        If e.KeyCode = Keys.H And CONTROL Then BTNSearch_Click(sender, e)
        If e.KeyCode = Keys.D And CONTROL Then DELETEStripButton1_Click(sender, e)

        If e.KeyCode = Keys.T And CONTROL Then UpdateTemplateToolStripMenuItem_Click(sender, e)

        If e.KeyCode = Keys.F6 Then TAccount.Focus()
        If e.KeyCode = Keys.F7 Then TVehicle.Focus()

        If e.KeyCode = Keys.F3 Then TDate_Click(sender, e)

        ' Any key press marks this form as the active sales grid form and publishes its Tag.
        MAINFORM.Current_Grid_Form = "SALES"
        MAINFORM.SalesFNO = Me.Tag
        TAB_Enter_By = False

    End Sub

    Private Sub BTN_Refresh_Click(sender As System.Object, e As System.EventArgs)
        Master_Sales_Load(sender, e)
    End Sub

    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs)


        Using DIALOGFROM As New frmSEARCHDIALOG

            DIALOGFROM.Table_Name = TABLE & "_HEADER"
            DIALOGFROM.Tag = "INVOICE"
            DIALOGFROM.AccessibleDescription = " AND DATE='" & TDate.Tag & "'"
            If DIALOGFROM.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' AccessibleName is "VIEW" only while Goto_Edit runs, and AccessibleDescription
                ' carries the invoice chosen in the dialog.
                Me.AccessibleName = "VIEW"
                Mode = "VIEW"
                Me.AccessibleDescription = DIALOGFROM.SEARCHTXT.Text
                Goto_Edit(sender, e)
                Me.AccessibleName = ""
            End If
        End Using
    End Sub

    Private Sub EditProduct_Click(sender As System.Object, e As System.EventArgs)
        Dim val_Text As String



        Try
            ' Leaves on the new-row placeholder; with no current row the comparison throws and the
            ' Catch also leaves.
            If PGrid.NewRowIndex = PGrid.CurrentRow.Index Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try


        ' The sender's Name decides whether the product editor or the batch editor is opened; any
        ' other name does nothing.
        val_Text = sender.Name
        Select Case True


            Case val_Text = "EditProduct"
                Goto_Info("EditProduct", PGrid.CurrentRow.Cells("Product").Value, Val(MAINFORM.Username.Tag), 0)
            Case val_Text = "EditBatch"
                Goto_Info("EditBatch", PGrid.CurrentRow.Cells("BatchNo").Value, Val(MAINFORM.Username.Tag), 0)
        End Select
    End Sub

    Private Sub PGrid_MouseEnter(sender As Object, e As EventArgs)
        ' Hovering over the grid registers the form as the active sales form, the same way a key
        ' press does.
        HeaderIn = False
        MAINFORM.Current_Grid_Form = "SALES"
        MAINFORM.SalesFNO = Me.Tag
    End Sub

    Private Sub PGrid_UserDeletingRow(sender As Object, e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        If MsgBox("Confirm To Delete This Row?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            ' Answering No cancels the user's row delete.
            e.Cancel = True
        End If
    End Sub

    Private Sub Master_Sales_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dontchangeDATE = False
        Set_accFOCUS("TDate", False)
    End Sub

    Private Sub LMessage_Click(sender As Object, e As EventArgs)
        Try
            ' InputBox returns an empty string on Cancel, so cancelling clears the existing
            ' message.
            TMessage.Text = InputBox("Enter Message", DefaultResponse:=TMessage.Text)

        Catch ex As Exception

        End Try
    End Sub
End Class
