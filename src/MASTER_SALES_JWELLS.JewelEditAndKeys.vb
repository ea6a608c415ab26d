' Handles keyboard-driven editing of a jewellery sales bill whose lines live in the PGrid rows.
' Shortcut keys on the form and on the batch, quantity and cash boxes open prompts or dialogs,
' write the answers into the current row's cells, then call RowSummations for that row followed by
' Summations. Batch entry runs a barcode lookup on Enter and a product search plus batch picker on
' F5. A barcode that matches two or more batches of one product is routed into the same picker.
' Card and voucher amounts are subtracted from the invoice value to give the payable figure.
Imports SelnoNix.General_Class
Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region
    ''' <summary>
    ''' Copies row i into a frmJwelldata dialog and, only on OK, writes the edited values back and
    ''' recalculates. Any exception, including a bad index, is swallowed, so the row is left
    ''' unchanged.
    ''' </summary>
    Public Sub JEWELEDIT(ByVal i As Integer)
        '==========================================================================================SELECT
        Try
            Dim EDIT As New frmJwelldata
            EDIT.Titletxt.Text = PGrid.Rows(i).Cells(Product.Name).Value
            EDIT.tweight.Text = Val(PGrid.Rows(i).Cells(Weight.Name).Value)
            ' Shows wastage as a percentage of weight, derived from the stored wastage amount:
            ' amount 2 on weight 10 gives (2 / 10) * 100 = 20. Val returns Double, so a zero
            ' weight yields Infinity or NaN here rather than an exception.
            EDIT.twastage.Text = (Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value) / Val(PGrid.Rows(i).Cells(Weight.Name).Value)) * 100
            EDIT.TwastageRate.Text = Val(PGrid.Rows(i).Cells(WastagesRate.Name).Value)
            EDIT.tmakingcharge.Text = Val(PGrid.Rows(i).Cells(MakingCharge.Name).Value)
            EDIT.tdiscount.Text = Val(PGrid.Rows(i).Cells(DiscountAmount.Name).Value)
            EDIT.trate.Text = Val(PGrid.Rows(i).Cells(SalesRate.Name).Value)
            EDIT.TTaxrate.Tag = Val(PGrid.Rows(i).Cells(TAX.Name).Tag)
            EDIT.TTaxrate.Text = Val(PGrid.Rows(i).Cells(TAXAmount.Name).Tag)
            EDIT.TQty.Text = Val(PGrid.Rows(i).Cells(Quantity.Name).Value)
            If EDIT.ShowDialog = Windows.Forms.DialogResult.OK Then
                PGrid.Rows(i).Cells(Weight.Name).Value = Val(EDIT.tweight.Text)
                PGrid.Rows(i).Cells(Weight.Name).Value = Val(EDIT.tweight.Text)
                PGrid.Rows(i).Cells(Wastages.Name).Value = Val(EDIT.twastage.Text)
                PGrid.Rows(i).Cells(WastagesRate.Name).Value = Val(EDIT.TwastageRate.Text)
                PGrid.Rows(i).Cells(MakingCharge.Name).Value = Val(EDIT.tmakingcharge.Text)
                PGrid.Rows(i).Cells(DiscountAmount.Name).Value = Val(EDIT.tdiscount.Text)
                PGrid.Rows(i).Cells(SalesRate.Name).Value = Val(EDIT.trate.Text)
                PGrid.Rows(i).Cells(TAX.Name).Tag = Val(EDIT.TTaxrate.Tag)
                ' The TAX cell's value comes from the tax-rate box's AccessibleName, and the
                ' amount comes from the separate TTaxamount box.
                PGrid.Rows(i).Cells(TAX.Name).Value = Val(EDIT.TTaxrate.AccessibleName)
                PGrid.Rows(i).Cells(TAXAmount.Name).Value = Val(EDIT.TTaxamount.Text)
                PGrid.Rows(i).Cells(TAXAmount.Name).Tag = Val(EDIT.TTaxrate.Text)
                ' Every row change in this file ends with this same pair of calls: the row is
                ' passed by index first, then Summations runs with an empty argument.
                RowSummations(i, "")
                Summations("")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' No Handles clause is given here; F3 in the form's KeyDown calls it.
    ''' </summary>
    Private Sub LCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' InputBox returns an empty string on Cancel, and Val of that is 0, so cancelling
            ' clears the card amount.
            Dim a As String = InputBox("Enter Card Amount?", "Card", LCard.Text)
            LCard.Text = Val(a)
            ' Payable equals invoice value minus card minus voucher: 1000 - 200 - 50 = 750.
            LCInvoicevalue.Text = Val(LInvoicevalue.Text) - Val(LCard.Text) - Val(LVoucher.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors LCard_Click for the voucher amount. Ctrl+E also reaches it.
    ''' </summary>
    Private Sub LVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVoucher.Click
        Try
            Dim a As String = InputBox("Enter Voucher Amount?", "Voucher", LVoucher.Text)
            LVoucher.Text = Val(a)
            LCInvoicevalue.Text = Val(LInvoicevalue.Text) - Val(LCard.Text) - Val(LVoucher.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Central shortcut map for the form. Each test is an independent If, so one key can trigger
    ''' more than one action; Ctrl+O, for example, also reaches the old-product rate prompt further
    ''' down.
    ''' </summary>
    Private Sub MASTER_SALES_JWELLS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Return sends focus back to the batch box unless stop_batchfocus is set.
        If e.KeyCode = Keys.Return Then If stop_batchfocus = False Then TBatchNo.Focus()
        '========================================================================ENDING KEYS
        If e.KeyCode = Keys.End Then BTNSave_Click(sender, e, "PRINT")
        If e.KeyCode = Keys.Home Then BTNSave_Click(sender, e, "")

        ' The Ctrl state is read from the keyboard directly rather than from e.Modifiers.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then BTNSave_Click(sender, e, "")

            If e.KeyCode = Keys.O Then JEWELEDIT(PGrid.CurrentRow.Index)
            If e.KeyCode = Keys.E Then LVoucher_Click(sender, e)
            If e.KeyCode = Keys.N Then BTNNew_Click(sender, e)
            ' Ctrl+D and Ctrl+R act only while their buttons are visible, which happens when a
            ' saved bill is loaded for viewing.
            If BTNDELETE.Visible = True Then If e.KeyCode = Keys.D Then BTNSave_Click(sender, e, "")
            If BTNReprint.Visible = True Then If e.KeyCode = Keys.R Then BTNReprint_Click(sender, e)
            If e.KeyCode = Keys.L Then BTNCancel_Click(sender, e)


        End If

        If e.KeyCode = Keys.F2 Then TDate_Click(sender, e)

        If e.KeyCode = Keys.F3 Then LCard_Click(sender, e)
        If e.KeyCode = Keys.F12 Then LastBill()

        If e.KeyCode = Keys.F9 Then LDiscount_II_Click(sender, e)
        If e.KeyCode = Keys.F7 Then Creditaccount_Click(sender, e)
        If e.KeyCode = Keys.F6 Then
            '=========================================================WEIGHT CHANGING
            Try
                Dim Weigh As Decimal

                ' CDec of an empty or non-numeric reply throws, and the Catch swallows it, so
                ' cancelling the prompt leaves the weight untouched.
                Weigh = CDec(InputBox("Enter " & PGrid.CurrentRow.Cells("Product").Value & " Weight!..", "Weight"))
                PGrid.CurrentRow.Cells("Weight").Value = Val(Weigh)
                RowSummations(PGrid.CurrentRow.Index, "")
                Check_Error_Grid(PGrid.CurrentRow.Index)
                Summations("")
            Catch ex As Exception

            End Try
        End If
        If e.KeyCode = Keys.F11 Then
            '==========================================================================================DISCOUNT
            Try
                Dim Discount As Decimal

                ' Unlike the F6, F8 and F10 prompts, the reply goes through Val first, so Cancel
                ' or text sets the discount to 0 instead of aborting.
                Discount = CDec(Val(InputBox("Enter " & PGrid.CurrentRow.Cells("Product").Value & " Discount!..", "Discount")))
                PGrid.CurrentRow.Cells(DiscountAmount.Name).Value = Discount
                RowSummations(PGrid.CurrentRow.Index, "")
                Check_Error_Grid(PGrid.CurrentRow.Index)
                Summations("")
            Catch ex As Exception

            End Try
        End If
        If e.KeyCode = Keys.F8 Then
            Try
                Dim Discount As Decimal

                Discount = CDec(InputBox("Enter " & PGrid.CurrentRow.Cells(Product.Name).Value & " Wasteage!..", "Wasteage"))
                ' The F8 reply is stored in the Weightscale column.
                PGrid.CurrentRow.Cells(Weightscale.Name).Value = Val(Discount)
                RowSummations(PGrid.CurrentRow.Index, "")
                Check_Error_Grid(PGrid.CurrentRow.Index)
                Summations("")
            Catch ex As Exception

            End Try
        End If
        If e.KeyCode = Keys.F10 Then
            Try
                Dim Discount As Decimal

                Discount = CDec(InputBox("Enter " & PGrid.CurrentRow.Cells(Product.Name).Value & " Making Charges!..", "Making Charges"))
                PGrid.CurrentRow.Cells(MakingCharge.Name).Value = Val(Discount)
                RowSummations(PGrid.CurrentRow.Index, "")
                Check_Error_Grid(PGrid.CurrentRow.Index)
                Summations("")
            Catch ex As Exception

            End Try
        End If

        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.O Then
                Try
                    Dim TYPE As String
                    ' Reads the Parent of the product whose ID is held in the Product cell's Tag,
                    ' doubling single quotes before building the query.
                    TYPE = SingleString("Select Parent from Master_Product Where ID='" & Replace(CStr(PGrid.CurrentRow.Cells(Product.Name).Tag), "'", "''") & "'")
                    ' The comparison ignores case, so "Old" or "OLD" also opens the rate prompt.
                    If TYPE.ToLower = "old" Then
                        Dim Weigh As Decimal

                        Weigh = CDec(InputBox("Enter " & PGrid.CurrentRow.Cells(Product.Name).Value & " Rate!..", "Old productrate"))
                        PGrid.CurrentRow.Cells(SalesRate.Name).Value = Val(Weigh)
                        RowSummations(PGrid.CurrentRow.Index, "")
                        Check_Error_Grid(PGrid.CurrentRow.Index)
                        Summations("")
                    End If
                Catch ex As Exception

                End Try

            End If

        End If
    End Sub
    ''' <summary>
    ''' Shared key handler for the batch, quantity and cash-receipt boxes. It branches on the
    ''' sender's Name.
    ''' </summary>
    Private Sub Data_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBatchNo.KeyDown, TQuantity.KeyDown, TCashreceipt.KeyDown

        Dim SENDERNAME As String = sender.Name
        '========================================================================FUNCTIONS
        '=====================================================================================SEARCH
        Dim DUPLICATE As Boolean = False, IPRODUCT As Integer = 0, SearchProduct As String = ""
        Dim cancel As Boolean = False
        ' F5 in the batch box opens a product search. The chosen name is resolved to a product ID,
        ' and that product's batches are offered in MASTER_BATCH.
        If e.KeyCode = Keys.F5 Then
            If SENDERNAME = "TBatchNo" Then
                Dim IBT As New frmSEARCHDIALOG
                Dim Rslt As Object
                Try
                    IBT.Tag = "PRODUCT"
                    Rslt = IBT.ShowDialog
                    SearchProduct = IBT.SEARCHTXT.Text
                Finally
                    If Not IBT Is Nothing Then DirectCast(IBT, IDisposable).Dispose()
                End Try
                If Rslt = Windows.Forms.DialogResult.OK Then
                    IPRODUCT = Get_TableID("Master_Product", "Name", SearchProduct)
1:                  Dim Co As Integer = SingleInteger("Select Count(*) From Master_BatchList Where Product='" & IPRODUCT & "'", False)
                    If Co = 0 Then
                        MsgBox("No Batch Found")
                        Exit Sub
                    End If
                    Dim BT As New MASTER_BATCH
                    Try
                        BT.BTN_New.Visible = False
                        BT.GridName = "MASTERBATCH_SALES"
                        ' "SELECT" in AccessibleDescription, together with the hidden New button,
                        ' puts the batch form in picking mode for this product ID held in Tag.
                        BT.AccessibleDescription = "SELECT"
                        BT.Tag = IPRODUCT
                        Try
                            BT.Callbatchfrom = "Sales"
                        Catch ex As Exception

                        End Try

                        If cancel = True Then BT.Cancel_Stop_Enter = True
                        ' For a duplicate barcode, the picker is told which barcode was typed so
                        ' it can narrow the list.
                        If DUPLICATE = True Then BT.DUPLICATEBATCH = DUPLICATE : BT.BARCODESTRING = TBatchNo.Text
                        BT.AccessibleName = SingleString("Select Name From Master_Product Where ID='" & IPRODUCT & "'")
                        Try
                            If BT.ShowDialog = Windows.Forms.DialogResult.OK Then
                                TBatchNo.Text = BT.BATCHTXT.Text
                                TBatchNo.Tag = BT.BATCHTXT.Tag
                                TBatchNo.Focus()
                                ' The chosen batch ID from BATCHTXT.Tag is added to the grid as if
                                ' typed into the textbox.
                                Grid_Row_BatchAdd_Only(TBatchNo.Tag, "Textbox")
                            End If
                        Catch ex As Exception

                        End Try
                    Finally
                        If Not BT Is Nothing Then DirectCast(BT, IDisposable).Dispose()
                    End Try

                End If
                Exit Sub
            End If
        End If


        ' Up and Down in these boxes move the grid's current cell one row, keeping the column,
        ' while focus stays in the box. Exit Try stops at the first and last rows.
        If SENDERNAME = "TBatchNo" Or SENDERNAME = "TQuantity" Or SENDERNAME = "TRate" Or SENDERNAME = "TDiscount" Or SENDERNAME = "TMRP" Then
            If PGrid.Rows.Count <> 0 Then
                Try

                    ' Without a current row, selection starts at the first row's Product cell.
                    If PGrid.CurrentRow Is Nothing Then PGrid.CurrentCell = PGrid.Rows(0).Cells("Product")
                    If e.KeyCode = Keys.Down Then
                        If PGrid.CurrentRow.Index + 1 = PGrid.RowCount Then Exit Try
                        PGrid.CurrentCell = PGrid.Rows(PGrid.CurrentRow.Index + 1).Cells(PGrid.CurrentCell.ColumnIndex)
                    ElseIf e.KeyCode = Keys.Up Then
                        If PGrid.CurrentRow.Index = 0 Then Exit Try
                        PGrid.CurrentCell = PGrid.Rows(PGrid.CurrentRow.Index - 1).Cells(PGrid.CurrentCell.ColumnIndex)
                    End If


                Catch ex As Exception

                End Try


            End If


        End If


        ' Only Case Else exists, so this block runs for every sender.
        Select Case SENDERNAME

            Case Else
                If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
                    ' Takes the product of a batch whose number matches the text exactly.
                    IPRODUCT = SingleInteger("Select product From Master_batchlist Where batchno ='" & Replace(TBatchNo.Text, "'", "''") & "'", False)
                    ' Counts that product's batches matching either the batch number with '#'
                    ' removed or the alternate barcode. If two batches share barcode X, the count
                    ' is 2.
                    Dim PRODUCTBATCHCOUNT As Integer = SingleInteger("Select count(*) From Master_batchlist Where (Replace(batchno,'#','') ='" & Replace(TBatchNo.Text, "'", "''") & "' or Alternatebarcode='" & Replace(TBatchNo.Text, "'", "''") & "') and product='" & IPRODUCT & "'", False)
                    ' Two or more matches jump back into the F5 picker with the duplicate flag
                    ' set, instead of the normal Enter lookup below.
                    If PRODUCTBATCHCOUNT >= 2 Then DUPLICATE = True : GoTo 1

                End If


        End Select
        Select Case SENDERNAME
            Case "TBatchNo"
                If e.KeyCode = Keys.Delete Then
                    If PGrid.Rows.Count <> 0 Then
                        Try
                            If MsgBox("""DELETE"" " & PGrid.CurrentRow.Cells("Product").Value & "(" & PGrid.CurrentRow.Cells(BatchNO.Name).Value & ")-" & " " & PGrid.CurrentRow.Cells("Quantity").Value & "?", MsgBoxStyle.YesNo, "DELETE") = MsgBoxResult.Yes Then
                                ' The uncommitted new row cannot be removed, so deletion is
                                ' skipped when it is current.
                                If PGrid.NewRowIndex <> PGrid.CurrentRow.Index Then PGrid.Rows.RemoveAt(PGrid.CurrentRow.Index) : Summations("")
                            End If

                        Catch ex As Exception

                        End Try
                    End If
                End If
                If e.KeyCode = Keys.Enter Then
                    If TBatchNo.Text <> "" Then
                        ' A numeric barcode is remembered as a number, and any other text records
                        ' 0. The value decides the quantity jump below.
                        If IsNumeric(TBatchNo.Text) = True Then
                            BarcodeTxt = Val(TBatchNo.Text)
                        Else : BarcodeTxt = 0
                        End If
                        Dim BATCHSTATUS As Boolean = BARCODESEARCH(TBatchNo.Text, "Textbox")
                        If BATCHSTATUS = False Then
                            MsgBox(TBatchNo.Text & " Not Available!", , TBatchNo.Text)
                        Else
                            If MAINFORM.GENERAL_OPTIONS_1.Item("BARCODE_TO_QTY") = 1 Then
                                ' With the BARCODE_TO_QTY option set to 1, a numeric entry from 1
                                ' to 999 moves focus to Quantity. "25" jumps there, but "12345"
                                ' does not.
                                If Val(BarcodeTxt) > 0 And Val(BarcodeTxt) < 1000 Then TQuantity.Focus() : BarcodeTxt = Nothing
                            End If
                        End If
                    End If
                    ' The batch box is cleared after Enter whether or not the barcode was found.
                    TBatchNo.Text = ""


                End If
        End Select
        If e.KeyCode = Keys.Return Then
            Try
                ' Sender is late-bound, so the Text assignment is resolved at run time inside a
                ' Try.
                sender.Text = ""
            Catch ex As Exception

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Keeps the grid in step while typing. It acts only when the sender's name is one of the four
    ''' listed.
    ''' </summary>
    Private Sub Data_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCashreceipt.TextChanged

        Try
            Dim SENDERNAME As String = DirectCast(sender, TextBox).Name
            Dim SENDERTEXT As String = DirectCast(sender, TextBox).Text
            '==========================================================================================================NUMBERS ROUNDING FUNCTION

            If SENDERNAME = "TQuantity" Or _
                    SENDERNAME = "TRate" Or _
                    SENDERNAME = "TMrp" Or _
                    SENDERNAME = "TDiscount" Then

                If SENDERNAME = "TQuantity" Then
                    ' Val of empty or non-numeric text is 0, which equals Nothing for a number, so
                    ' a zero quantity leaves the cell unchanged.
                    If Val(TQuantity.Text) = Nothing Then Exit Sub Else PGrid.CurrentRow.Cells("Quantity").Value = Val(TQuantity.Text)
                End If

                Try
                    ' Swallowed separately, so a missing current row does not reach the outer
                    ' handler.
                    RowSummations(PGrid.CurrentRow.Index, "")
                    Summations("")
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MASTER_SALES_JWELLS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid starts with the new-row placeholder, which the Delete path above refuses to
        ' remove.
        O_DGV.AllowUserToAddRows = True
        Template()
        DateValue = Now
        TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
        ' The form is first reset as a new bill. The VIEW branch below then loads the requested
        ' invoice over that clean state.
        BTNNew_Click(sender, e)
        Accountinfor("")
        ' Opened for a bill (Goto > Sales): load it the way Search does.
        If Me.AccessibleName = "VIEW" Then MODE = "VIEW" : TInvoice.Text = Me.AccessibleDescription : Goto_Edit(sender, e) : BTNReprint.Visible = True : BTNDELETE.Visible = True : Me.AccessibleName = ""
    End Sub

    Private Sub MASTER_SALES_JWELLS_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    Private Sub MASTER_SALES_JWELLS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus is set once the form is visible, because a Focus call during Load has no visible
        ' control to act on.
        TBatchNo.Focus()
    End Sub

End Class
