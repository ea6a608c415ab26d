Imports SelnoNix.Connection_String
Imports System.Drawing.Printing
Imports System.DateTime


Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs after a PGrid cell edit is committed. It resolves the edited column against CGrid,
    ''' which is the lookup grid. Most cases use CGrid's first row, but BENEFIT uses its current
    ''' row. The row totals, the form totals and the row error check then run in that order. A case
    ''' that exits early skips all of them.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEndEdit

        ' PGrid_KeyDown reads this flag. The next Enter there sends one Left key and resets the
        ' flag to 0.
        CellEditEnded = 1

        Dim Batchapply As Boolean = False
        ' HeaderIn False marks input as coming from the grid body. The form-level KeyDown only
        ' turns Enter into TAB while HeaderIn is False.
        HeaderIn = False
        Grid_Search_By = "Body"
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "E")
        Select Case PGrid.Columns(e.ColumnIndex).Name
            Case "BENEFIT"

                ' With no selected CGrid row the handler leaves before any recalculation.
                ' Otherwise the benefit ID goes to the Tag and its name to the visible value.
                If CGrid.CurrentRow Is Nothing Then Exit Sub
                PGrid.CurrentRow.Cells("BENEFIT").Tag = CGrid.CurrentRow.Cells("ID").Value
                PGrid.CurrentRow.Cells("BENEFIT").Value = CGrid.CurrentRow.Cells("Name").Value

            Case "Barcode"
                ' The search result does not change the cursor move. Both outcomes send one Left
                ' key.
                If BARCODESEARCH(PGrid.CurrentRow.Cells("Barcode").Value, "Grid") = True Then
                    SendKeys.Send("{Left}")
                Else
                    SendKeys.Send("{Left}")
                End If
            Case "Product"
                ' An empty lookup means the typed product matched nothing. The row is cleared, and
                ' the product cell is blanked with an empty Tag. The handler then exits without
                ' recalculating totals.
                If CGrid.RowCount = 0 Then
                    Grid_Row_Clear(PGrid.CurrentRow.Index)
                    PGrid.CurrentRow.Cells("Product").Value = ""
                    PGrid.CurrentRow.Cells("Product").Tag = ""
                    SendKeys.Send("{Left}")
                    Exit Sub
                End If

                ' The top lookup row is taken as the match: its ID goes to the Tag and its Name to
                ' the visible value. That ID then drives the three queries below for location,
                ' batch flag and weight-scale flag.
                PGrid.CurrentRow.Cells("Product").Tag = CGrid.Rows(0).Cells("ID").Value
                PGrid.CurrentRow.Cells("Product").Value = CGrid.Rows(0).Cells("Name").Value
                PGrid.CurrentRow.Cells("Location").Value = SingleString("Select Name From Master_Location Where ID=(Select Location From Master_Product Where ID='" & PGrid.CurrentRow.Cells("Product").Tag & "')")
                ' The row Tag holds the product's Batch flag, where 1 means batch-tracked. The
                ' Unit case later checks this Tag to decide whether rates come from the unit
                ' lookup.
                PGrid.CurrentRow.Tag = SingleInteger("Select Batch From Master_Product Where ID='" & PGrid.CurrentRow.Cells("Product").Tag & "'", False)
                PGrid.CurrentRow.Cells("Weightscale").Tag = SingleInteger("Select Weightscale From Master_Product Where ID='" & PGrid.CurrentRow.Cells("Product").Tag & "'", False)
                ' This applies to batch-tracked products when the Purchase_KeyDN setting is off. A
                ' failed new-batch search empties the batch cells, error-checks and clears the
                ' row, and exits.
                If PGrid.CurrentRow.Tag = 1 Then
                    If Not CBool(My.Settings.Purchase_KeyDN) Then
                        If BATCHSEARCH("NEW", Val(PGrid.CurrentRow.Cells("Product").Tag), "Grid") = False Then
                            PGrid.CurrentRow.Cells("BatchNO").Value = ""
                            PGrid.CurrentRow.Cells("BatchNO").Tag = ""
                            Check_Error_Grid(PGrid.CurrentRow.Index)
                            Grid_Row_Clear(PGrid.CurrentRow.Index)
                            SendKeys.Send("{Left}")
                            Exit Sub
                        End If
                    End If
                End If
                ' Only rows whose Tag is 0 go through Grid_Row_Clear at this point. A batch row
                ' that passed the search keeps its values.
                If PGrid.CurrentRow.Tag = 0 Then Grid_Row_Clear(PGrid.CurrentRow.Index)

            ' FreeProduct ends with Exit Sub in every path, so no row or total recalculation and
            ' no error check runs for this column.
            Case "FreeProduct"
                If CGrid.RowCount = 0 Then
                    PGrid.CurrentRow.Cells("FreeProduct").Value = ""
                    PGrid.CurrentRow.Cells("FreeProduct").Tag = ""
                    Exit Sub
                End If

                PGrid.CurrentRow.Cells("FreeProduct").Tag = CGrid.Rows(0).Cells("ID").Value
                PGrid.CurrentRow.Cells("FreeProduct").Value = CGrid.Rows(0).Cells("Name").Value
                Exit Sub
            Case "Unit"
                If CGrid.RowCount = 0 Then Exit Sub

                ' The unit lookup columns are read by position: 0 is the ID, 1 the name, and 2 the
                ' unit quantity, which is kept on UnitQty's Tag.
                PGrid.CurrentRow.Cells("Unit").Tag = CGrid.Rows(0).Cells(0).Value
                PGrid.CurrentRow.Cells("Unit").Value = CGrid.Rows(0).Cells(1).Value
                PGrid.CurrentRow.Cells("UnitQty").Tag = CGrid.Rows(0).Cells(2).Value
                ' Rates and the default free product are copied from the unit lookup only when the
                ' row Tag is 0.
                If (PGrid.CurrentRow.Tag = 0) Then

                    'FETCHES RATE
                    PGrid.CurrentRow.Cells("DiscountRate").Value = CGrid.Rows(0).Cells(3).Value
                    PGrid.CurrentRow.Cells("Purchaserate").Value = CGrid.Rows(0).Cells("PurchaseRate").Value
                    PGrid.CurrentRow.Cells("Salesrate").Value = CGrid.Rows(0).Cells("Salesrate").Value
                    PGrid.CurrentRow.Cells("MRPRate").Value = CGrid.Rows(0).Cells(5).Value
                    'FETCHES FREEPRODUCT
                    PGrid.CurrentRow.Cells("FreeProduct").Tag = CGrid.Rows(0).Cells("FP").Value
                    PGrid.CurrentRow.Cells("FreeProduct").Value = SingleString("Select Name From Master_Product Where ID='" & CGrid.Rows(0).Cells("fp").Value & "'")
                    ' FPQty is stored in the Tag of FreeProductQty, not in its visible value. Val
                    ' turns an empty or non-numeric value into 0.
                    PGrid.CurrentRow.Cells("FreeProductQty").Tag = Val(CGrid.Rows(0).Cells("FPQty").Value)
                End If

            Case "Weightscale"

                ' The typed weight-scale text is evaluated by Get_Expression into Weight only when
                ' the WEIGHTSCALE general option is 1.
                If Val(MAINFORM.GENERAL_OPTIONS_1("WEIGHTSCALE")) = 1 Then PGrid.CurrentRow.Cells("Weight").Value = Get_Expression(PGrid.CurrentRow.Cells("Weightscale").Value)

            Case "TAX"
                If CGrid.RowCount = 0 Then Exit Sub
                ' The tax lookup is also read by position: 0 is the ID, 1 the name, and 2 a value
                ' kept on TAXAmount's Tag.
                PGrid.CurrentRow.Cells("TAX").Tag = CGrid.Rows(0).Cells(0).Value
                PGrid.CurrentRow.Cells("TAX").Value = CGrid.Rows(0).Cells(1).Value
                PGrid.CurrentRow.Cells("TAXAmount").Tag = CGrid.Rows(0).Cells(2).Value
            Case "Inclrate"
                PGrid.CurrentRow.Cells("Inclrate").ToolTipText = Val(PGrid.CurrentRow.Cells("Inclrate").Value)
            ' The case matches the Name of the TotalWeight column object rather than a literal
            ' header.
            Case TotalWeight.Name
                Try
                    ' Per-unit weight is total weight divided by quantity; for example, 12 with
                    ' quantity 4 gives 3. A quantity that cannot be converted raises an exception,
                    ' which is swallowed and leaves Weight as it was.
                    PGrid.CurrentRow.Cells(Weight.Name).Value = Val(PGrid.CurrentRow.Cells(TotalWeight.Name).Value) / PGrid.CurrentRow.Cells(Quantity.Name).Value
                Catch ex As Exception
                End Try
        End Select
        ' Order matters here. The batch step runs first, then the row totals for the edited
        ' column, then the form totals. Summations therefore sees the updated row values.
        Grid_Row_Batch_Less(PGrid.Columns(e.ColumnIndex).Name)

        RowSummations(PGrid.CurrentRow.Index, PGrid.Columns(e.ColumnIndex).Name)

        Summations("")

        ' The error check runs last, so it judges the fully recalculated row.
        Check_Error_Grid(PGrid.CurrentCell.RowIndex)

    End Sub

    Private Sub PGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGrid.KeyDown


        HeaderIn = False
        Grid_Search_By = "Body"
        ' Setting this to True keeps the form-level Enter handler from sending a TAB. That handler
        ' sets it back to False at its end.
        TAB_Enter_By = True

        If e.KeyCode = Keys.Delete Then
            Try
                Summations("")
            Catch ex As Exception
            End Try
        End If
        If e.KeyCode = Keys.Enter Then
            ' Only the first Enter after an edit sends the Left key, because the flag is consumed
            ' here.
            If CellEditEnded = 1 Then
                SendKeys.Send("{Left}")
                CellEditEnded = 0
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                ' The column name is compared case-insensitively. Enter on an empty Barcode or
                ' Product cell also steps back left. A null cell value throws, and that is
                ' swallowed.
                If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "barcode" Or PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "product" Then
                    If PGrid.CurrentCell.Value = "" Then SendKeys.Send("{Left}")
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' After any removal the totals are recomputed and every row header is renumbered from 1, so
    ''' the numbering stays continuous.
    ''' </summary>
    Private Sub PGrid_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        HeaderIn = False
        Grid_Search_By = "Body"

        Summations("")

        For i = 0 To PGrid.Rows.Count - 1

            PGrid.Rows(i).HeaderCell.Value = (i + 1).ToString

        Next

    End Sub

    Private Sub PGrid_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        HeaderIn = False
        ' While DataView is True every header is renumbered. Otherwise only the added row and the
        ' new-row placeholder are numbered; for example, a row added at index 2 of four rows shows
        ' "3" and the placeholder "4".
        If DataView = True Then
            For i = 0 To PGrid.Rows.Count - 1
                PGrid.Rows(i).HeaderCell.Value = (i + 1).ToString
            Next
        Else
            PGrid.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
            If PGrid.Rows.Count > 1 Then PGrid.Rows(PGrid.NewRowIndex).HeaderCell.Value = (PGrid.NewRowIndex + 1).ToString
        End If

    End Sub

    Private Sub CGrid_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles CGrid.RowsAdded

        For i = 0 To CGrid.Rows.Count - 1
            CGrid.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

    End Sub

    Private Sub Master_Purchase_SUPERMART_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is allowed only when the grid holds just the empty new-row placeholder.
        ' Otherwise the close is cancelled, a message is shown and focus returns to the grid.
        If PGrid.RowCount = 1 Then
            FRMCLOSED = True
            Exit Sub
        End If
        e.Cancel = True
        MsgBox("Please data not cleared in " + Me.Text)
        PGrid.Focus()
        Exit Sub
    End Sub

    Private Sub Master_Purchase_SUPERMART_Load(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional Refresh As Boolean = False) Handles Me.Load

        'SECURITY CHECK
        Try
            ' For non-ADMIN users, the search button can be disabled by option and then re-enabled
            ' for OFFICE users when ALLOW_OFFICE_SEARCH is 1. A missing option is ignored through
            ' the catch.
            If MAINFORM.Usertype.Caption <> "ADMIN" Then
                If MAINFORM.GENERAL_OPTIONS_1("DISABLE_SEARCH_EXCEPT_ADMIN") = 1 Then BTNSearch.Enabled = False
                If MAINFORM.GENERAL_OPTIONS_1("ALLOW_OFFICE_SEARCH") = 1 And MAINFORM.Usertype.Caption = "OFFICE" Then BTNSearch.Enabled = True
            End If
        Catch ex As Exception

        End Try
        Try
            ' TransactionType is the lowercase text before the first underscore of Salestype; for
            ' example, "PURCHASE_BILL" gives "purchase".
            TransactionType = Salestype.Text.Split("_")(0).ToLower
        Catch ex As Exception

        End Try

        ' The Tag fields hold the numeric user and company IDs, and the Text fields hold their
        ' names. Ctrl+U and Ctrl+K can later change these local copies.
        BTN_Local_UserID.Tag = Val(MAINFORM.Username.Tag)
        BTN_Local_UserID.Text = MAINFORM.Username.Caption
        BTN_Local_CompanyID.Tag = Val(MAINFORM.CompanyName.Tag)
        BTN_Local_CompanyID.Text = MAINFORM.CompanyName.Caption
        PGrid.AllowUserToAddRows = True
        FRMCLOSED = False
        Template()
        Clear()
        ' The height is set on RowTemplate after Clear, so it applies to rows added afterwards.
        PGrid.RowTemplate.Height = MAINFORM.GENERAL_OPTIONS_1("GRID_ROW_HEIGHT")
        Goto_Edit(sender, e)

    End Sub
    Sub Setfont()

        ' Each font option must be "name,size,style", with exactly three parts. Any other count,
        ' or a parse failure, leaves that font Nothing and its grid styles unchanged. CGrid gets a
        ' font one point smaller built from name and size only, so "Arial,10,1" gives PGrid bold
        ' 10 and CGrid regular 9.
        Dim gridfont, gridheaderfont As Font
        Try
            Dim gridheaderfontstring() As String = MAINFORM.GENERAL_OPTIONS_1("GRIDHEADERFONT").ToString.Split(",")
            If gridheaderfontstring.Length = 3 Then
                gridheaderfont = New Font(gridheaderfontstring(0), CSng(Val(gridheaderfontstring(1))), CType(Val(gridheaderfontstring(2)), FontStyle))
            Else
                gridheaderfont = Nothing
            End If
        Catch ex As Exception
            gridheaderfont = Nothing
        End Try
        Try
            Dim gridfontstring() As String = MAINFORM.GENERAL_OPTIONS_1("GRIDBODYFONT").ToString.Split(",")
            If gridfontstring.Length = 3 Then
                gridfont = New Font(gridfontstring(0), CSng(Val(gridfontstring(1))), CType(Val(gridfontstring(2)), FontStyle))
            Else
                gridfont = Nothing
            End If
        Catch ex As Exception
            gridfont = Nothing
        End Try
        If Not gridheaderfont Is Nothing Then
            PGrid.ColumnHeadersDefaultCellStyle.Font = gridheaderfont
            Try
                gridheaderfont = New Font(gridheaderfont.Name, gridheaderfont.Size - 1)
            Catch ex As Exception
            End Try

            CGrid.ColumnHeadersDefaultCellStyle.Font = gridheaderfont
        End If
        If Not gridfont Is Nothing Then
            PGrid.DefaultCellStyle.Font = gridfont
            PGrid.RowsDefaultCellStyle.Font = gridfont
            gridfont = New Font(gridfont.Name, gridfont.Size - 1)
            Try
                CGrid.RowsDefaultCellStyle.Font = gridfont
            Catch ex As Exception
            End Try
            CGrid.DefaultCellStyle.Font = gridfont
        End If
    End Sub
    Private Sub NewSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal End_Of_Sales As Boolean = True, Optional ByVal ManualVNo As Boolean = False) Handles BTNNew.Click

        Dim WarnEvent As Integer = 0
        ' From BTNNew, a reset happens only when rows have been entered and the user confirms. On
        ' an empty grid, WarnEvent stays 0 and nothing changes. Any other sender name resets
        ' without asking.
        Select Case sender.Name
            Case "BTNNew"

                If PGrid.RowCount <> 1 Then
                    If MsgBox("Confirm To Clear Data?", vbYesNo, "NEW") = vbYes Then
                        Mode = "NEW"
                        WarnEvent = 1
                    End If
                End If
            Case Else
                Mode = "NEW"
                WarnEvent = 1
        End Select

        If WarnEvent = 0 Then Exit Sub
        BTNDELETE.Visible = False
        BTNReprint.Visible = False
        Mode = "NEW"
        ' TDate shows the long form of the date, while DateValue holds the value used by the
        ' search filter and the barcode dates.
        TDate.Text = Format(Now, "dddd,  dd , MMMM,  yyyy")
        DateValue = Now
        Clear()
        Account_Default_Values()

    End Sub

    Public Sub Account_Default_Values()

        ' An account whose AccountType is 1 is kept. Otherwise the Tag is zeroed so that
        ' Accountinfor picks the first type-1 account by name, and the name is reloaded from that
        ' ID.
        If SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False) = 1 Then Exit Sub
        TAccount.Tag = 0
        Accountinfor()
        TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & TAccount.Tag & "'")
    End Sub
    Sub SetCurrentCell()
        Dim p As Integer = PGrid.Columns("Product").DisplayIndex
        Dim b As Integer = PGrid.Columns("BatchNO").DisplayIndex

        ' Row 0's cell in whichever of Product and BatchNO is displayed first receives focus. This
        ' needs at least one row, which the new-row placeholder provides.
        If (p > b) Then
            PGrid.CurrentCell = PGrid.Rows(0).Cells("BatchNO")
        Else
            PGrid.CurrentCell = PGrid.Rows(0).Cells("Product")
        End If

        PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
    End Sub
    Sub Accountinfor()
        Try
            ' A null or zero Tag is replaced by the first AccountType 1 account ordered by Name.
            ' The info label then gets two lines, "FullName,Address1" and "Phone1,City". Any error
            ' leaves the label partly filled.
            If TAccount.Tag Is Nothing Then
                TAccount.Tag = SingleInteger("Select Top(1) Id From Master_Account Where AccountType=1  Order By Name", False)
            End If
            If Val(TAccount.Tag) = 0 Then
                TAccount.Tag = SingleInteger("Select Top(1) Id From Master_Account Where AccountType=1  Order By Name", False)
            End If
        Catch ex As Exception

        End Try
        Try
            LAcccountinformation.Text = ""
            LAcccountinformation.Text = LAcccountinformation.Text & SingleString("Select FullName +','+Address1  from Master_Account where ID ='" & Val(TAccount.Tag.ToString) & "'") & vbNewLine
            LAcccountinformation.Text = LAcccountinformation.Text & SingleString("Select Phone1 +','+City  from Master_Account where ID ='" & Val(TAccount.Tag.ToString) & "'") & vbNewLine
        Catch ex As Exception

        End Try
    End Sub
    Sub Clear()

        ' A fresh invoice number is drawn and the price list returns to STANDARD. With
        ' AllowUserToAddRows on, Rows.Clear leaves only the new-row placeholder, so RowCount
        ' becomes 1. FormClosing, BTNNew and BTNSearch all test for that count.
        TInvoice.Text = InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
        PricelistS = "STANDARD"
        PGrid.Rows.Clear()
        CashDiscounttxt.Text = 0
        EstNetamountLBL.Text = 0
        GrossLBL.Text = 0
        RefDate.Tag = ""
        TaxLBL.Text = 0
        TMessage.Text = ""
        RefVNO.Text = ""
        CommodityCode.Text = "0.00"
        RefDate.Text = ""
        QuantityLBL.Text = 0
        DiscountLBL.Text = 0
        NetAmountLBL.Text = 0
        LInvoicevalue.Text = "0.00"
    End Sub

    Function Check_Relationship() As Boolean
        ' DBNull, Nothing and the text "Null" are all normalized to 0 before the Tag is compared.
        If IsDBNull(TAccount.Tag) Then TAccount.Tag = 0
        PricelistS = "STANDARD"

        If TAccount.Tag Is Nothing Then TAccount.Tag = 0
        If TAccount.Tag.ToString = "Null" Then TAccount.Tag = 0

        If TAccount.Tag = 0 Or TAccount.Text.Replace(" ", "") = "" Then

            ' A hidden account box sets the Tag to "Null" and validation continues. A visible box
            ' with no account fails the check. It also opens the account search when the ID found
            ' for the typed name equals the Tag.
            If TAccount.Visible = False Then
                TAccount.Tag = "Null"
            Else
                If SingleInteger("Select ID From Master_Account Where Name='" & TAccount.Text.Replace("'", "''") & "'", False) = Val(TAccount.Tag) Then TAccount_Click(Nothing, Nothing)
                Return False
            End If
        End If

        ' The loop stops at Count - 2 to skip the trailing placeholder. The first row with
        ' ErrorText is reported with a 1-based number and fails the check.
        For Rowss = 0 To PGrid.Rows.Count - 2
            If PGrid.Rows(Rowss).ErrorText <> "" Then
                MsgBox("Error In " & Rowss + 1 & " Row.")
                Return False
            End If

        Next
        ' A RowCount of 1 means only the placeholder exists, so no data rows are present. A
        ' RowCount of 0 is rejected as well.
        If (PGrid.RowCount - 1 = 0) Or PGrid.RowCount = 0 Then

            MsgBox("No Rows Found")
            Return False
        Else

            Return True
        End If

    End Function

End Class
