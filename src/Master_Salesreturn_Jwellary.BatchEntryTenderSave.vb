Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load and Template"
    Private Sub Master_Salesreturn_Jwellary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Template lays out the grid and loads the metal rates before anything else touches PGrid.
        Template()
        ' Clear builds its invoice number from DateValue before it resets the date. Setting
        ' DateValue to now first means the first number carries today's date.
        DateValue = Now
        TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
        ' Template runs first so the grid is laid out before a new return is started.
        MODE = "NEW" : Clear()
        ' Clear has already replaced the empty account with the cash account's ID, so this call
        ' refills the labels for that account.
        Accountinfor()
    End Sub

    Private Sub Master_Salesreturn_Jwellary_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The cursor starts in the batch box, where scanning and the keyboard shortcuts begin.
        TBatchNo.Focus()
    End Sub

    ''' <summary>
    ''' Loads the metal rates and lays out PGrid from the GridAdjustment rows saved for
    ''' "JL_" + Salestype.Text, as the sales form does.
    ''' </summary>
    Sub Template()
        Try
            ' Only non-admin users are affected: when DISABLE_SEARCH_EXCEPT_ADMIN is 1, the
            ' invoice search button is disabled. A failure reading the option is swallowed and
            ' leaves search enabled.
            If MAINFORM.Usertype.Caption <> "ADMIN" Then
                If MAINFORM.GENERAL_OPTIONS_1.Item("DISABLE_SEARCH_EXCEPT_ADMIN") = 1 Then BTNSearch.Enabled = False
            End If
        Catch ex As Exception
        End Try
        LoadRates()

        ' Every column is hidden first, so only columns named in a saved layout row whose
        ' Visiblity is true become visible.
        For I As Integer = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(I).Visible = False
        Next
        PGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' The layout key is "JL_" plus the sales type, the same key that BTNSaveTemplate and the
        ' grid adjust dialog use. A NULL Visiblity counts as 'True', and rows arrive in Display_At
        ' order.
        Dim Dt As DataTable = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='JL_" & Replace(Salestype.Text & "", "'", "''") & "' Order By Display_At")
        For I As Integer = 0 To Dt.Rows.Count - 1
            ' Each layout row has its own Try, so a saved field that matches no column, or a value
            ' that will not convert, is skipped without stopping the others.
            Try
                PGrid.Columns.Item(Dt.Rows(I)(0)).Visible = Dt.Rows(I)(2)
                PGrid.Columns.Item(Dt.Rows(I)(0)).HeaderText = Dt.Rows(I)(3)
                PGrid.Columns.Item(Dt.Rows(I)(0)).DisplayIndex = Val(Dt.Rows(I)(4))
                PGrid.Columns.Item(Dt.Rows(I)(0)).SortMode = DataGridViewColumnSortMode.NotSortable
                ' Saved widths become fill weights because the grid fills its width. Columns saved
                ' at 100 and 50 get two thirds and one third of the space. A width of 0 is
                ' rejected by FillWeight, and the error is caught.
                If PGrid.Columns.Item(Dt.Rows(I)(0)).Visible = True Then PGrid.Columns.Item(Dt.Rows(I)(0)).FillWeight = Val(Dt.Rows(I)(1))
            Catch ex As Exception
            End Try
        Next
        ' With no saved layout every column stays visible rather than leaving an empty grid.
        If Dt.Rows.Count = 0 Then
            For I As Integer = 0 To PGrid.ColumnCount - 1
                PGrid.Columns(I).Visible = True
            Next
        End If
    End Sub

    Sub LoadRates()
        Try
            ' Each metal rate is the Value1 of the General_Settings row with that description. One
            ' Try covers all five, so a failure on one leaves the later labels unchanged.
            LGold.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Gold'")
            LSilver.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Silver'")
            LDiamond.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Diamond'")
            LPlatinum.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Platinum'")
            LBronze.Text = SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Bronze'")
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Grid"
    ''' <summary>
    ''' "Qty": QTY plus the quantity of the row already holding this batch. "ExistQty": that row's
    ''' index, or 10001 when no row holds the batch.
    ''' </summary>
    Public Function BATCHEXIST(ByVal BatchNo As Integer, ByVal QTY As Double, ByVal TYPE As String) As Double
        Dim I As Integer
        ' Only the first row holding the batch counts. With no such row the loop ends and QTY is
        ' returned unchanged below. For example, QTY 1 with an existing row of 2 gives 3.
        If TYPE = "Qty" Then
            For I = 0 To PGrid.Rows.Count - 1
                ' The grid's placeholder new row is skipped.
                If PGrid.Rows(I).IsNewRow Then Continue For
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then
                    Return QTY + Val(PGrid.Rows(I).Cells("Quantity").Value)
                End If
            Next
        ElseIf TYPE = "ExistQty" Then
            For I = 0 To PGrid.Rows.Count - 1
                If PGrid.Rows(I).IsNewRow Then Continue For
                If Val(PGrid.Rows(I).Cells("BatchNo").Tag) = BatchNo Then
                    Return I
                End If
            Next
            Return 10001
        End If
        ' Any TYPE other than "Qty" or "ExistQty" returns QTY as passed.
        Return QTY
    End Function

    ''' <summary>
    ''' Validates one row; each failed check sets that cell's ErrorText and adds a tag to the row's
    ''' ErrorText.
    ''' </summary>
    Public Sub Check_Error_Grid(ByVal RowIndex As Integer)
        Dim Bool_Change As Boolean = False
        Dim ErrMessage As String = ""
        ' The placeholder new row is never validated.
        If RowIndex = PGrid.NewRowIndex Then Exit Sub

        ' Only a quantity of exactly 0 fails, which includes blank or non-numeric text that Val
        ' reads as 0. A negative quantity passes.
        If Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) = 0 Then
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity"
            ErrMessage = "Qty;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
        End If

        ' A product needs both an ID in the Tag and a name in the Value.
        If Val(PGrid.Rows(RowIndex).Cells("Product").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Product").Value & "" = "" Then
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = "Invalid Product"
            ErrMessage &= "Product;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = ""
        End If

        ' Weight is required only for lines priced "Weight Wise Rate", and for those it must be
        ' above 0.
        If PGrid.Rows(RowIndex).Cells(PRICELIST.Name).Value = "Weight Wise Rate" Then
            If 0 >= Val(PGrid.Rows(RowIndex).Cells("weight").Value) Then
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = "Invalid Weight"
                ErrMessage &= "weight;"
                Bool_Change = True
            Else
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
            End If
        End If

        If Val(PGrid.Rows(RowIndex).Cells("Unit").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Unit").Value & "" = "" Then
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = "Invalid Unit"
            ErrMessage &= "Unit;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = ""
        End If

        If Val(PGrid.Rows(RowIndex).Cells(TAX.Name).Tag) = 0 Or PGrid.Rows(RowIndex).Cells(TAX.Name).Value & "" = "" Then
            PGrid.Rows(RowIndex).Cells("Tax").ErrorText = "Invalid Tax"
            ErrMessage &= "Tax;"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Tax").ErrorText = ""
        End If

        ' The message uses the column's header text, so a renamed heading appears in the error.
        If Val(PGrid.Rows(RowIndex).Cells("Salesrate").Value) <= 0 Then
            PGrid.Rows(RowIndex).Cells("Salesrate").ErrorText = "Invalid " & PGrid.Columns("Salesrate").HeaderText
            ErrMessage &= PGrid.Columns("Salesrate").HeaderText & ";"
            Bool_Change = True
        Else
            PGrid.Rows(RowIndex).Cells("Salesrate").ErrorText = ""
        End If

        ' The row text joins the failed tags, for example "Error: Qty;Tax;". SaveHeader refuses to
        ' save while any row's text is non-empty.
        If Bool_Change = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " & ErrMessage
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens the jewel line dialog for one row. With RateEdit False the rate of the original sale
    ''' is kept and cannot be changed in the dialog.
    ''' </summary>
    Public Sub JEWELEDIT(ByVal i As Integer, Optional ByVal RateEdit As Boolean = True)
        Try
            Dim EDIT As New frmJwelldata
            EDIT.Titletxt.Text = PGrid.Rows(i).Cells(Product.Name).Value
            EDIT.tweight.Text = Val(PGrid.Rows(i).Cells(Weight.Name).Value)
            ' As on the sales form, WastagesRate is the wastage weight and Wastages its percent of the weight.
            EDIT.twastage.Text = (Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value) / Val(PGrid.Rows(i).Cells(Weight.Name).Value)) * 100
            EDIT.TwastageRate.Text = Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value)
            EDIT.tmakingcharge.Text = Val(PGrid.Rows(i).Cells(MakingCharge.Name).Value)
            EDIT.tdiscount.Text = Val(PGrid.Rows(i).Cells(DiscountAmount.Name).Value)
            EDIT.trate.Text = Val(PGrid.Rows(i).Cells(SalesRate.Name).Value)
            ' RateEdit defaults to True; passing False makes the rate box read-only.
            EDIT.trate.ReadOnly = Not RateEdit
            ' The tax account ID travels in the dialog's Tag, and the value from the TAXAmount
            ' cell's Tag goes in its text, matching how the grid stores them.
            EDIT.TTaxrate.Tag = Val(PGrid.Rows(i).Cells(TAX.Name).Tag)
            EDIT.TTaxrate.Text = Val(PGrid.Rows(i).Cells(TAXAmount.Name).Tag)
            EDIT.TQty.Text = Val(PGrid.Rows(i).Cells(Quantity.Name).Value)
            ' Cancel leaves the row untouched. On OK every field is written back, then the row is
            ' recomputed before the totals so they include its new values. Validation runs last,
            ' on the result.
            If EDIT.ShowDialog = Windows.Forms.DialogResult.OK Then
                PGrid.Rows(i).Cells(Weight.Name).Value = Val(EDIT.tweight.Text)
                PGrid.Rows(i).Cells(WastagesRate.Name).Value = Val(EDIT.TwastageRate.Text)
                PGrid.Rows(i).Cells(Wastages.Name).Value = Val(EDIT.twastage.Text)
                PGrid.Rows(i).Cells(MakingCharge.Name).Value = Val(EDIT.tmakingcharge.Text)
                PGrid.Rows(i).Cells(DiscountAmount.Name).Value = Val(EDIT.tdiscount.Text)
                PGrid.Rows(i).Cells(SalesRate.Name).Value = Val(EDIT.trate.Text)
                PGrid.Rows(i).Cells(Quantity.Name).Value = Val(EDIT.TQty.Text)
                PGrid.Rows(i).Cells(TAX.Name).Tag = Val(EDIT.TTaxrate.Tag)
                ' The tax cell's display name comes from the dialog's AccessibleName.
                PGrid.Rows(i).Cells(TAX.Name).Value = EDIT.TTaxrate.AccessibleName
                PGrid.Rows(i).Cells(TAXAmount.Name).Tag = Val(EDIT.TTaxrate.Text)
                RowSummations(i, "")
                Summations("")
                Check_Error_Grid(i)
            End If
            EDIT.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PGrid_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        ' Totals are recomputed after each removal, and row headers are renumbered from 1 so the
        ' numbers have no gaps.
        Summations("")
        For I As Integer = 0 To PGrid.Rows.Count - 1
            PGrid.Rows(I).HeaderCell.Value = (I + 1).ToString
        Next
    End Sub

    Private Sub GridAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GridAdjustToolStripMenuItem.Click
        Dim R = New Rep_Gridadjust
        ' The dialog gets the same "JL_" key that Template reads. Template reruns only when the
        ' dialog closes with OK, so a new layout shows at once.
        R.Tag = "grid"
        R.GridName.Text = "JL_" & Salestype.Text
        If R.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Template()
        End If
    End Sub

    Private Sub BTNSaveTemplate_Click(sender As System.Object, e As System.EventArgs) Handles BTNSaveTemplate.Click
        Dim Save As Boolean = False
        Dim QGridName As String = Replace("JL_" & Salestype.Text, "'", "''")
        ' The old layout is deleted before the new rows are written, so a failed insert leaves
        ' only the columns written up to that point.
        Cmd_Execute("Delete from GridAdjustment Where GridName='" & QGridName & "'")
        For I As Integer = 0 To PGrid.ColumnCount - 1
            ' Save ends True only if every insert succeeds. The first column takes its insert
            ' result, and each later one also needs the previous Save, so once an insert fails
            ' Save stays False. With no columns Save stays False. Visible and DisplayIndex are
            ' stored as text that Template converts back.
            Save = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & QGridName & "','" & Replace(PGrid.Columns(I).Name, "'", "''") & "','" & PGrid.Columns(I).Width & "','" & Replace(PGrid.Columns(I).HeaderText, "'", "''") & "','" & PGrid.Columns(I).Visible & "','" & PGrid.Columns(I).DisplayIndex & "')") AndAlso (I = 0 OrElse Save)
        Next
        If Save = True Then
            MsgBox("Template Saved")
        Else
            MsgBox("Try Again! Failed")
        End If
    End Sub
#End Region

#Region "Entry"
    Private Sub Data_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBatchNo.GotFocus, TQuantity.GotFocus
        ' Focus in either box clears stop_batchfocus and highlights the box.
        stop_batchfocus = False
        sender.BackColor = Color.NavajoWhite
        sender.ForeColor = Color.Blue
    End Sub

    Private Sub Data_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBatchNo.LostFocus, TQuantity.LostFocus
        sender.BackColor = Color.Azure
        sender.ForeColor = Color.Black
        ' Leaving the quantity box empties it, while the batch box keeps its text.
        If sender.Name <> "TBatchNo" Then sender.Text = ""
    End Sub

    ''' <summary>
    ''' Enter looks up the typed batch number (or barcode) and adds the item; F5 picks a product and
    ''' its batch; Delete removes the current row; Up/Down move in the grid.
    ''' </summary>
    Private Sub TBatchNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBatchNo.KeyDown
        ' While typing in the batch box, Up and Down move the grid's current cell within the same
        ' column, stopping at the first and last row. With no current row, the first row's Product
        ' cell becomes current.
        If PGrid.Rows.Count <> 0 Then
            Try
                If PGrid.CurrentRow Is Nothing Then PGrid.CurrentCell = PGrid.Rows(0).Cells("Product")
                If e.KeyCode = Keys.Down Then
                    If PGrid.CurrentRow.Index + 1 < PGrid.RowCount Then PGrid.CurrentCell = PGrid.Rows(PGrid.CurrentRow.Index + 1).Cells(PGrid.CurrentCell.ColumnIndex)
                ElseIf e.KeyCode = Keys.Up Then
                    If PGrid.CurrentRow.Index > 0 Then PGrid.CurrentCell = PGrid.Rows(PGrid.CurrentRow.Index - 1).Cells(PGrid.CurrentCell.ColumnIndex)
                End If
            Catch ex As Exception
            End Try
        End If

        ' F5 opens a product search. When the product has batches, it then opens a batch picker
        ' limited to that product. F5 returns before the Delete and Enter handling.
        If e.KeyCode = Keys.F5 Then
            Using IBT As New frmSEARCHDIALOG
                IBT.Tag = "PRODUCT"
                If IBT.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The product is matched by exact name, and a name with no match gives ID 0.
                    Dim IPRODUCT As Integer = SingleInteger("Select ID From Master_Product Where Name='" & Replace(IBT.SEARCHTXT.Text, "'", "''") & "'", False)
                    If SingleInteger("Select Count(*) From Master_BatchList Where Product='" & IPRODUCT & "'", False) = 0 Then
                        ' A product without batches is returned as the base product.
                        Grid_Row_BatchAdd_Only(IPRODUCT, "Product")
                        Exit Sub
                    End If
                    Using BT As New MASTER_BATCH
                        BT.BTN_New.Visible = False
                        BT.GridName = "MASTERBATCH_SALES"
                        BT.AccessibleDescription = "SELECT"
                        BT.Tag = IPRODUCT
                        BT.AccessibleName = IBT.SEARCHTXT.Text
                        If BT.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Grid_Row_BatchAdd_Only(BT.BATCHTXT.Tag, "Textbox")
                        End If
                    End Using
                End If
            End Using
            Exit Sub
        End If

        ' Delete asks for confirmation showing the product, batch number and quantity. Removing
        ' the row raises RowsRemoved, which updates the totals and row numbers.
        If e.KeyCode = Keys.Delete Then
            If PGrid.Rows.Count <> 0 AndAlso PGrid.CurrentRow IsNot Nothing Then
                If MsgBox("""DELETE"" " & PGrid.CurrentRow.Cells("Product").Value & "(" & PGrid.CurrentRow.Cells(BatchNO.Name).Value & ")-" & " " & PGrid.CurrentRow.Cells("Quantity").Value & "?", MsgBoxStyle.YesNo, "DELETE") = MsgBoxResult.Yes Then
                    PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index)
                End If
            End If
        End If

        ' Enter matches the text against either the batch number or the alternate barcode, and a
        ' result of 0 means no batch matched. The box is cleared after Enter whether or not an
        ' item was added.
        If e.KeyCode = Keys.Enter Then
            If TBatchNo.Text <> "" Then
                Dim BatchText As String = Replace(TBatchNo.Text, "'", "''")
                Dim BOID As Integer = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE BATCHNO='" & BatchText & "' Or Alternatebarcode='" & BatchText & "'", False)
                If BOID = 0 Then
                    MsgBox(TBatchNo.Text & " Not Available!", , TBatchNo.Text)
                Else
                    Grid_Row_BatchAdd_Only(BOID, "Textbox")
                End If
            End If
            TBatchNo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Plus and minus in the batch box change the current row's quantity by one.
    ''' </summary>
    Private Sub TBatchNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TBatchNo.KeyPress
        Try
            ' Any key other than + or - passes through to the box as typed, and with an empty grid
            ' even these do.
            If PGrid.RowCount = 0 Or Not (CStr(e.KeyChar) = "-" Or CStr(e.KeyChar) = "+") Then Exit Sub
            If CStr(e.KeyChar) = "+" Then
                PGrid.CurrentRow.Cells("Quantity").Value = Val(PGrid.CurrentRow.Cells("Quantity").Value) + 1
            ElseIf CStr(e.KeyChar) = "-" Then
                ' The minus key stops at 1: a quantity of 1 is left alone and the keystroke is
                ' discarded. So 3 goes to 2, then 1, and stays there.
                If Val(PGrid.CurrentRow.Cells("Quantity").Value) = 1 Then
                    e.KeyChar = Chr(0) : Exit Sub
                End If
                PGrid.CurrentRow.Cells("Quantity").Value = Val(PGrid.CurrentRow.Cells("Quantity").Value) - 1
            End If
            RowSummations(PGrid.CurrentRow.Index, "")
            Summations("")
            ' The row and totals are recomputed first, then the character is cleared so the + or -
            ' never lands in the batch box.
            e.KeyChar = Chr(0)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Master_Salesreturn_Jwellary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' End saves and prints; Home saves without printing.
        If e.KeyCode = Keys.End Then BTNSave_Click(sender, e, "PRINT")
        If e.KeyCode = Keys.Home Then BTNSave_Click(sender, e, "")
        If e.KeyCode = Keys.F9 Then BTN_Tender_F9_Click(sender, e)
        If e.KeyCode = Keys.F7 Then TAccount_Click(sender, e)
        If e.KeyCode = Keys.F2 Then TDate_Click(sender, e)
        ' Ctrl+O opens the jewel dialog for the current row with the rate editable. Ctrl+D and
        ' Ctrl+R act only while Delete and Reprint are visible, which is after a saved return has
        ' been loaded.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then BTNSave_Click(sender, e, "")
            If e.KeyCode = Keys.N Then BTNNew_Click(sender, e)
            If e.KeyCode = Keys.O AndAlso PGrid.CurrentRow IsNot Nothing Then JEWELEDIT(PGrid.CurrentRow.Index)
            If BTNDELETE.Visible = True Then If e.KeyCode = Keys.D Then DELETEStripButton1_Click(sender, e)
            If BTNReprint.Visible = True Then If e.KeyCode = Keys.R Then BTNReprint_Click(sender, e)
        End If
    End Sub

    Private Sub Master_Salesreturn_Jwellary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A return with lines on screen cannot be closed.
        If PGrid.RowCount <> 0 Then
            e.Cancel = True
            ' The status line shows the line count so the user knows to save or clear first.
            LStatus.Text = PGrid.RowCount & " Records,Can't Close"
        End If
    End Sub

    Private Sub Master_Salesreturn_Jwellary_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Picks the customer for the return (F7 / click on the name).
    ''' </summary>
    Private Sub TAccount_Click(sender As Object, e As EventArgs) Handles TAccount.Click, LAccount.Click
        Using Q As New frmSEARCHDIALOG
            ' The customer search is limited to account types 1, 3 and 4.
            Q.Tag = "ACCOUNTSALES" : Q.Text = "CUSTOMER" : Q.AccessibleDescription = " AND accounttype IN (1,3,4)"
            If Q.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim AccID As Integer = SingleInteger("Select Id from Master_Account Where Name='" & Q.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                ' A name with no matching account leaves the current account unchanged.
                If AccID <> 0 Then
                    TAccount.Tag = AccID
                    Accountinfor()
                End If
                TBatchNo.Focus()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Picks the sales bill this return is made against; its lines give the weights and rates of
    ''' the returned items and its customer becomes the return's account.
    ''' </summary>
    Private Sub GATYPE_Click(sender As Object, e As EventArgs) Handles GATYPE.Click
        Using q As New frmSEARCHDIALOG
            q.Table_Name = "SALES_HEADER"
            q.Tag = "INVOICE"
            q.Text = "SALES INVOICE"
            If q.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim SVNo As String = Replace(q.SEARCHTXT.Text, "'", "''")
                ' SVNoID is the chosen sale's header ID; SaveHeader writes it as TowardsVNo, and
                ' BTNNew_Click resets it to 0. An unknown number leaves the account and status
                ' unchanged.
                SVNoID = SingleInteger("Select ID From Sales_Header Where VNo='" & SVNo & "'", False)
                If SVNoID <> 0 Then
                    ' The return's account becomes the customer of that sale.
                    TAccount.Tag = SingleInteger("Select Account From Sales_Header Where ID='" & SVNoID & "'", False)
                    Accountinfor()
                    LStatus.Text = "Against " & q.SEARCHTXT.Text
                End If
            End If
        End Using
    End Sub

    Private Sub Rates_Click(sender As Object, e As EventArgs) Handles LGold.Click, LSilver.Click, LDiamond.Click, LPlatinum.Click, LBronze.Click
        Using f As New frmGOLD_Update
            ' Rates are reread only when the update dialog is confirmed.
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then LoadRates()
        End Using
    End Sub

    ''' <summary>
    ''' A value ending with % sets the discount as a percent of the net, any other value as an
    ''' amount.
    ''' </summary>
    Private Sub LDiscount_II_Click(sender As Object, e As EventArgs) Handles LDiscount_II.Click
        Try
            Dim Current As String = LDiscount_II.Text
            ' In percent mode with a non-zero percent, the prompt starts with that percent, such
            ' as "5%", instead of the amount shown.
            If LDiscount_II.AccessibleName = "%" And Val(LDiscount_II.Tag) <> 0 Then Current = Val(LDiscount_II.Tag) & "%"
            Dim a As String = InputBox("Enter Discount (amount, or percent with %)", "Discount", Current)
            ' Cancel in InputBox returns an empty string, so nothing changes.
            If a = "" Then Exit Sub
            ' "5%" switches to percent mode with 5 stored in the Tag, and the label's Text is not
            ' set here. "250" switches to amount mode and shows 250. Text that Val cannot read
            ' becomes 0.
            If a.Trim.EndsWith("%") Then
                LDiscount_II.AccessibleName = "%"
                LDiscount_II.Tag = Val(a.Trim.TrimEnd("%"c))
            Else
                LDiscount_II.AccessibleName = ""
                LDiscount_II.Text = Val(a)
            End If
            Summations("")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' F9 / click: the tender dialog splits the refund into cash, card, cheque, credit, voucher and
    ''' UPI.
    ''' </summary>
    Private Sub BTN_Tender_F9_Click(sender As Object, e As EventArgs) Handles BTN_Tender_F9.Click, LTender.Click
        Dim Frm As New frmTENDER
        Try
            ' Stopload stays True while the fields are seeded and is cleared just before the
            ' dialog is shown.
            Frm.Stopload = True
            Frm.AllowBalance = True
            Frm.Account = Val(TAccount.Tag)
            Frm.Bank = Bank
            Frm.Term = Term
            Frm.BankName = BankName
            Frm.Type = "Sales"
            Frm.CardType = CardTYpe
            Frm.UPIService = UPIService
            Frm.TUPI.Text = UPI
            Frm.TChequeno.Text = ChequeNo
            ' "NULL" marks no cheque date. Any other text is converted, and a failed conversion
            ' leaves the dialog's date as it was.
            If ChequeDate <> "NULL" And ChequeDate <> "" Then
                Try
                    Frm.TChequedate.EditValue = CDate(ChequeDate)
                Catch ex As Exception
                End Try
            End If
            Frm.TCash.Text = CashReceipt
            Frm.TCard.Text = Card
            Frm.TCheque.Text = Cheque
            Frm.TCredit.Text = Credit
            Frm.TVoucher.Text = Voucher
            ' The amount to tender is the invoice value.
            Frm.Titletxt.Text = Val(LInvoicevalue.Text)
            Frm.Stopload = False
            ' Only OK copies the split back; Cancel keeps the previous values, so reopening shows
            ' the last confirmed split.
            If Frm.ShowDialog() = DialogResult.OK Then
                Bank = Val(Frm.TBankName.Tag)
                Term = Frm.TMode.Text
                BankName = Frm.BankName
                CardTYpe = Frm.TCardType.Text
                UPIService = Frm.TUPIService.Text
                UPI = Val(Frm.TUPI.Text)
                ChequeNo = Frm.TChequeno.Text
                If Not Frm.TChequedate.EditValue Is Nothing Then
                    ' The cheque date is kept as yyyy-MM-dd text for SaveHeader's SQL, and a
                    ' cleared date leaves the earlier value in place.
                    ChequeDate = Format(Frm.TChequedate.EditValue, "yyyy-MM-dd")
                End If
                CashReceipt = Val(Frm.TCash.Text)
                Card = Val(Frm.TCard.Text)
                Cheque = Val(Frm.TCheque.Text)
                Credit = Val(Frm.TCredit.Text)
                Voucher = Val(Frm.TVoucher.Text)
                Summations("")
            End If
        Finally
            ' Finally disposes the dialog even when seeding or reading it throws.
            Frm.Dispose()
        End Try
    End Sub
#End Region

#Region "Save"
    Private Sub BTNNew_Click(sender As System.Object, e As System.EventArgs) Handles BTNNew.Click
        Dim qName As String = ""
        Try
            ' Name is read late-bound on sender, and a sender without a Name leaves qName empty.
            qName = sender.Name
        Catch ex As Exception
        End Try
        ' Confirmation is asked only when the New button itself is clicked with lines on screen.
        ' Other callers, such as Ctrl+N from the form or BTNSave_Click after a save, clear without
        ' asking.
        If qName = "BTNNew" Then
            If PGrid.RowCount <> 0 Then
                If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.Yes Then
                    MODE = "NEW" : Call Clear()
                End If
            Else
                MODE = "NEW" : Call Clear()
            End If
        Else
            MODE = "NEW" : Call Clear()
        End If
        ' The link to the original sale is dropped even when the user declines to clear.
        SVNoID = 0
    End Sub

    Private Sub BTNSave_Click(sender As Object, e As System.EventArgs, Optional PStr As String = "") Handles BTNSave.Click
        ' Nothing after a failed save runs. Print, SMS and clearing each have their own Try, so a
        ' failure in one does not stop the next.
        If SaveHeader() = True Then
            TBatchNo.Focus()
            ' PStr is "PRINT" only when the End key is used.
            If PStr = "PRINT" Then
                Try
                    Set_PrintInfo(Salestype.Text, TInvoice.Text, False, "")
                Catch ex As Exception
                End Try
            End If
            Try
                ' Send_sms receives Action as SaveHeader left it, "insert" or "update".
                Send_sms(Salestype.Text, Action, TInvoice.Text)
            Catch ex As Exception
            End Try
            Try
                ' Passing the save sender makes BTNNew_Click clear the form without a prompt.
                BTNNew_Click(sender, e)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the return header (with its tender split) and one body row per grid line into
    ''' TABLE_Header / TABLE_Body. An existing VNo is updated and its body rows replaced.
    ''' </summary>
    Public Function SaveHeader() As Boolean
        ' An empty grid or a missing account fails without any message.
        If PGrid.RowCount = 0 Then Return False
        If Val(TAccount.Tag) = 0 Then Return False
        If Val(LInvoicevalue.Text) = 0 Then
            LStatus.Text = "Zero Netamount Not Allowed!.." & LInvoicevalue.Text
            Return False
        End If
        ' Every row is revalidated. The first bad row stops the save and reports its 1-based line
        ' number with its error tags.
        For I As Integer = 0 To PGrid.RowCount - 1
            Check_Error_Grid(I)
            If PGrid.Rows(I).ErrorText <> "" Then
                LStatus.Text = "Please Check Line No " & I + 1 & " " & PGrid.Rows(I).ErrorText
                Return False
            End If
        Next
        ' The accounting date comes from DateValue, the bill's date, while BILLTIME is the current
        ' time in 12-hour form.
        Dim ACCDATE As String = Format(DateValue, "yyyy-MM-dd")
        Dim BILLTIME As String = Format(Now, "hh:mm tt")
        ' A NEW return gets its invoice number just before saving, while an EDIT keeps the number
        ' it was loaded with.
        If MODE = "NEW" Then
            TInvoice.Text = InvoiceID(Salestype.Text, TABLE & "_Header", CStr(Val(MAINFORM.Username.Tag)), GATYPE.Text, CInt(Val(TAccount.Tag)), Format(DateValue, "dd/MM/yy"), "")
        End If
        ' The cash account is the lowest-ID non-group account with AccountType 1, the same rule
        ' Accountinfor uses.
        Dim CashAccount As Integer = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
        ' With no tender split the whole return is refunded in cash.
        If CashReceipt + Card + Cheque + Credit + Voucher + UPI = 0 Then CashReceipt = Val(LInvoicevalue.Text) : LRefund.Text = "0"
        ' InvoiceValue is rounded to a whole amount, and Math.Round on a Decimal rounds halves to
        ' even, so 100.5 becomes 100. Roundoffpaise is the gap between invoice value and invoice
        ' amount, for example 1000.00 − 999.62 = 0.38.
        Dim InvoiceValue As Decimal = Math.Round(CDec(Val(LInvoicevalue.Text)), 0)
        Dim Roundoffpaise As Decimal = Math.Round((Val(LInvoicevalue.Text) - Val(LInvoiceamount.Text)), 2)
        ' With no bank, the literal NULL goes into the SQL unquoted; otherwise the bank ID is
        ' written as a number.
        Dim BankID As String = "NULL"
        If Val(Bank) <> 0 Then BankID = Val(Bank)
        Dim ChqDate As String = "NULL"
        ' A real cheque date is quoted with its single quotes doubled; otherwise NULL is written.
        If ChequeDate <> "" And ChequeDate <> "NULL" Then ChqDate = "'" & Replace(ChequeDate, "'", "''") & "'"
        Dim VNo As String = Replace(TInvoice.Text, "'", "''")
        Dim SaveStatus As Boolean
        ' Insert or update is chosen by whether the VNo already exists in the header table, not by
        ' MODE.
        If SingleInteger("Select Count(*) From " & TABLE & "_Header Where VNO='" & VNo & "'", False) = 0 Then
            SaveStatus = Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo,Account,Contra,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Discount,Discount1,NetAmount,Taxable,Gross,Systemname,Username,Status,CashAccount,CashReceipt,CashRefund,RoundedPaise,InvoiceValue,TowardsVNo,Company,Term,BankAccount,ChequeNo,ChequeDate,Cheque,UPI,UPIService,CardType,Card,Credit,Voucher,Billingtime)" &
                "VALUES ('" & VNo & "'," & Val(TAccount.Tag) & "," & Val(Salestype.Tag) & ",'" & Replace(TPricelist, "'", "''") & "','" & ACCDATE & "','" & BILLTIME & "','" & Val(LQty.Text) & "','" & PGrid.RowCount & "','" & Val(LTax.Text) & "','" & Val(LDiscountText) & "','" & Val(LDiscount_II.Text) & "','" & Val(LNetamount.Text) & "','" & Val(LTaxable.Text) & "','" & Val(Grossamount) & "','" & Replace(MAINFORM.Systemname.Caption, "'", "''") & "','" & Val(MAINFORM.Username.Tag) & "',1," & CashAccount & ",'" & CashReceipt & "','" & Val(LRefund.Text) & "','" & Roundoffpaise & "','" & InvoiceValue & "','" & SVNoID & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & Replace(Term & "", "'", "''") & "'," & BankID & ",'" & Replace(ChequeNo & "", "'", "''") & "'," & ChqDate & ",'" & Cheque & "','" & UPI & "','" & Replace(UPIService & "", "'", "''") & "','" & Replace(CardTYpe & "", "'", "''") & "','" & Card & "','" & Credit & "','" & Voucher & "','" & ACCDATE & Format(Now, " HH:mm:ss") & "')")
            Action = "insert"
        Else
            ' The update leaves VNo, Contra, Pricelist, Status, TowardsVNo, Company, Systemname,
            ' Username and Billingtime as first saved.
            SaveStatus = Cmd_Execute("UPDATE " & TABLE & "_Header SET Account=" & Val(TAccount.Tag) & ",Date='" & ACCDATE & "',BillTime='" & BILLTIME & "',Quantity='" & Val(LQty.Text) & "',TotalItems='" & PGrid.RowCount & "',Tax='" & Val(LTax.Text) & "',Discount='" & Val(LDiscountText) & "',Discount1='" & Val(LDiscount_II.Text) & "',NetAmount='" & Val(LNetamount.Text) & "',Taxable='" & Val(LTaxable.Text) & "',Gross='" & Val(Grossamount) & "',CashAccount=" & CashAccount & ",CashReceipt='" & CashReceipt & "',CashRefund='" & Val(LRefund.Text) & "',RoundedPaise='" & Roundoffpaise & "',InvoiceValue='" & InvoiceValue & "',Term='" & Replace(Term & "", "'", "''") & "',BankAccount=" & BankID & ",ChequeNo='" & Replace(ChequeNo & "", "'", "''") & "',ChequeDate=" & ChqDate & ",Cheque='" & Cheque & "',UPI='" & UPI & "',UPIService='" & Replace(UPIService & "", "'", "''") & "',CardType='" & Replace(CardTYpe & "", "'", "''") & "',Card='" & Card & "',Credit='" & Credit & "',Voucher='" & Voucher & "' Where VNo='" & VNo & "'")
            ' Old body rows are removed only after the header update succeeds, and the loop below
            ' writes them again from the grid.
            If SaveStatus Then Cmd_Execute("Delete from " & TABLE & "_Body Where VNo='" & VNo & "'")
            Action = "update"
        End If
        If Not SaveStatus Then
            MsgBox(TInvoice.Text & " storing failed, please check the error")
            Return False
        End If
        For I As Integer = 0 To PGrid.RowCount - 1
            AssignInfo(I)
            Dim R As DataGridViewRow = PGrid.Rows(I)
            ' Money and quantity cells go through Val and are quoted. The batch, salesman and tax
            ' Tags are spliced in raw, so they must hold numeric IDs for the statement to run.
            Dim PQuery As String = "INSERT INTO " & TABLE & "_Body (VNo,Product,BatchNo,SalesRate,MRPRate,Purchaserate,Gross,Taxable,Quantity,Pricelist,Unit,Weight,LessStoneWeight,NetWeight,Wastages,WastagesRate,MakingCharge,ProductType,Salesman,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount,Description,Company,Username) VALUES ('" & VNo & "','" & Val(R.Cells("Product").Tag) & "'," & R.Cells("BatchNO").Tag & ",'" & Val(R.Cells("SalesRate").Value) & "','" & Val(R.Cells("MRPRate").Value) & "','" & Val(R.Cells("PurchaseRate").Value) & "','" & Val(R.Cells("Gross").Value) & "','" & Val(R.Cells(Taxable.Name).Value) & "','" & Val(R.Cells("Quantity").Value) & "','" & Replace(R.Cells("PRICELIST").Value & "", "'", "''") & "','" & Val(R.Cells("Unit").Tag) & "','" & Val(R.Cells(Weight.Name).Value) & "','" & Val(R.Cells(LessStoneWeight.Name).Value) & "','" & Val(R.Cells(NetWeight.Name).Value) & "','" & Val(R.Cells(Wastages.Name).Value) & "','" & Val(R.Cells(WastagesRate.Name).Value) & "','" & Val(R.Cells(MakingCharge.Name).Value) & "','" & Replace(R.Cells(ProductType.Name).Value & "", "'", "''") & "'," & R.Cells("Salesman").Tag & ",'" & Val(R.Cells("DiscountRate").Value) & "','" & Val(R.Cells("DiscountAmount").Value) & "'," & R.Cells("TAX").Tag & ",'" & Val(R.Cells("TAXAmount").Value) & "','" & Val(R.Cells("NetAmount").Value) & "','" & Replace(R.Cells(Description.Name).Value & "", "'", "''") & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(MAINFORM.Username.Tag) & "')"
            ' On the first failed line, the body rows and the header for this VNo are deleted,
            ' whether the header was just inserted or updated. The status line then names that
            ' line.
            If Cmd_Execute(PQuery) = False Then
                Cmd_Execute("Delete from " & TABLE & "_Body where vno='" & VNo & "'")
                Cmd_Execute("Delete from " & TABLE & "_Header where vno='" & VNo & "'")
                MsgBox(TInvoice.Text & " failed, please check the error")
                LStatus.Text = "Please Check Line No " & I + 1
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        ' Searching is refused while lines are on screen, so a loaded return never mixes with
        ' unsaved lines.
        If PGrid.RowCount <> 0 Then LStatus.Text = "Cancel/Save Current Records!, Can't Search" : Exit Sub
        Using q As New frmSEARCHDIALOG
            q.Table_Name = TABLE & "_HEADER"
            q.Tag = "INVOICE"
            q.Text = "INVOICE"
            ' The search is limited to returns dated on DateValue's day.
            q.AccessibleDescription = " AND DATE='" & Format(DateValue, "yyyy-MM-dd") & "' "
            If q.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' EDIT mode makes SaveHeader keep the loaded invoice number. VIEWRowAdd loads the
                ' lines, and then Delete and Reprint become available.
                MODE = "EDIT"
                TInvoice.Text = q.SEARCHTXT.Text
                VIEWRowAdd(TABLE, TInvoice.Text, "")
                BTNReprint.Visible = True
                BTNDELETE.Visible = True
            End If
        End Using
    End Sub
#End Region

End Class
