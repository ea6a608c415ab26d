' Keeps a jewellery stock entry grid (PGrid) in step with user edits: it resolves typed lookups,
' checks each row and recomputes the footer totals. When a cell edit ends, the value typed in a
' lookup column is replaced by a match from the candidate grid CGrid, with the ID stored in the
' cell's Tag and the name in its Value. Each edit that does not exit early then runs
' RowSummations, Summations and Check_Error_Grid in that order. Row add and remove events renumber
' the row headers, and closing the form is refused while entered rows remain. The flags HeaderIn,
' Grid_Search_By and CellEditEnded are shared with the key and edit handlers.
Option Explicit On
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Master_Physicalstock_Jwellary
    Inherits XtraForm

    ''' <summary>
    ''' Totals every row except the last one, which is the trailing new-entry row while
    ''' AllowUserToAddRows is True. The invoice amount is the sum of the row net amounts less the
    ''' cash discount. For example, rows with 1000 and 500.50 and a discount of 50 give 1450.50.
    ''' With Roundoff at 0, LInvoicevalue shows 1450, because Decimal rounding sends a midpoint to
    ''' the even value.
    ''' </summary>
    Sub Summations(Optional actionFrom As String = "")
        Dim TAXABLE_Amt As Decimal = 0
        Dim TOTAXABLEAmt As Double = 0
        Dim Tax_Amt As Decimal = 0
        Dim TOTaxAMt As Decimal = 0
        Dim DiscountAmount As Decimal = 0
        Dim TODisAmount As Double = 0
        Dim CDisAmount As Decimal = 0
        Dim NetAmount As Decimal = 0
        Dim MC_Amount As Decimal = 0
        Dim TQty As Decimal = 0
        Dim TWeight As Decimal = 0
        Dim TOTAL_GD_WT As Decimal = 0
        Dim TOTAL_SV_WT As Decimal = 0
        Dim l_TransWeight As Decimal = 0
        Dim L_Trans_Amount As Double = 0
        Dim L_TransTax As Decimal = 0
        Dim PNetAmount As Double = 0

        ' Any exception ends the method silently, so labels assigned before the failing step show
        ' new totals while later ones keep their old text.
        Try
            For i As Integer = 0 To PGrid.RowCount - 2
                ' Val reads only the leading number of the cell text, so an empty or non-numeric
                ' cell adds 0.
                TOTAXABLEAmt += Val(PGrid.Rows(i).Cells(Taxable.Name).Value)
                TQty += Val(PGrid.Rows(i).Cells("Quantity").Value)
                TWeight += Val(PGrid.Rows(i).Cells("weight").Value)
                MC_Amount += Val(PGrid.Rows(i).Cells(MakingCharge.Name).Value)
                TODisAmount += Val(PGrid.Rows(i).Cells("DiscountAmount").Value)

                TOTaxAMt += Val(PGrid.Rows(i).Cells("TaxAmount").Value)
                PNetAmount += Val(PGrid.Rows(i).Cells("NetAmount").Value)

                ' The product type is matched case-insensitively, and an empty cell converts to
                ' "", which matches neither case.
                Select Case Convert.ToString(PGrid.Rows(i).Cells(ProductType.Name).Value).ToUpper
                    Case "GOLD"
                        TOTAL_GD_WT += Val(PGrid.Rows(i).Cells(NetWeight.Name).Value)
                    Case "SILVER"
                        TOTAL_SV_WT += Val(PGrid.Rows(i).Cells(NetWeight.Name).Value)
                End Select

            Next
            LTaxable.Text = TOTAXABLEAmt
            LTax.Text = TOTaxAMt
            LMakingCharges.Text = Math.Round(MC_Amount, 2)
            LQty.Text = TQty
            LWeight.Text = Math.Round(TWeight, 3)
            DiscountLBL.Text = Math.Round(TODisAmount, 2)
            CDisAmount = Val(CashDiscounttxt.Text)
            Dim S As Decimal
            S = PNetAmount
            LInvoiceamount.Text = S
            ' The cash discount is taken once from the grand total, not per row.
            S -= Val(CashDiscounttxt.Text)
            LInvoiceamount.Text = Math.Round(S, 2)
            LInvoicevalue.Text = Math.Round(S, Roundoff)
        Catch ex As Exception
        Finally
        End Try
    End Sub 'Summations
    ''' <summary>
    ''' Every check either sets or clears its cell's ErrorText, so a corrected value loses its old
    ''' error. Short codes are gathered into the row error. For example, a zero quantity and a
    ''' missing unit give "Error: Qty;Unit;".
    ''' </summary>
    Sub Check_Error_Grid(ByVal RowIndex As Integer)
        Dim Check_Error As Boolean = False
        Dim Errors As String = ""

        If Val(PGrid.Rows(RowIndex).Cells("Quantity").Value) = 0 Then
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = "Invalid Quantity"
            Errors = "Qty;"
            Check_Error = True
        Else
            PGrid.Rows(RowIndex).Cells("Quantity").ErrorText = ""
        End If

        ' A product counts as chosen only when the Tag holds a nonzero ID and the Value is not
        ' empty. Both are set together in PGrid_CellEndEdit.
        If Val(PGrid.Rows(RowIndex).Cells("Product").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Product").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = "Invalid Product"
            Errors += "Product;"
            Check_Error = True
        Else
            PGrid.Rows(RowIndex).Cells("Product").ErrorText = ""
        End If

        ' A batch of "BASE" skips the batch check and leaves that cell's error text as it was.
        If PGrid.Rows(RowIndex).Cells("BatchNO").Value <> "BASE" Then
            If Convert.ToString(PGrid.Rows(RowIndex).Cells("BatchNO").Value) = "" Or Val(PGrid.Rows(RowIndex).Cells("BatchNO").Tag) = 0 Then
                PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = "Invalid BatchNO"
                Errors += "BatchNO;"
                Check_Error = True
            Else
                PGrid.Rows(RowIndex).Cells("BatchNO").ErrorText = ""
            End If
        End If
        ' Weight must be positive only for products whose Weightscale flag, read from
        ' Master_Product when the product was chosen, is 1.
        If Val(PGrid.Rows(RowIndex).Cells("Weightscale").Tag) = 1 Then
            If Val(PGrid.Rows(RowIndex).Cells("weight").Value) <= 0 Then
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = "Invalid Weight"
                Errors += "weight;"
                Check_Error = True
            Else
                PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
            End If
        Else
            PGrid.Rows(RowIndex).Cells("weight").ErrorText = ""
        End If
        If Val(PGrid.Rows(RowIndex).Cells("Unit").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Unit").Value = "" Then
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = "Invalid Unit"
            Errors += "Unit;"
            Check_Error = True
        Else
            PGrid.Rows(RowIndex).Cells("Unit").ErrorText = ""
        End If
        Try
            ' Comparing the Value with 0 throws when the cell holds text that cannot convert to a
            ' number. The Try lets the remaining checks run, and the Tax error text is left
            ' unchanged in that case.
            If Val(PGrid.Rows(RowIndex).Cells("Tax").Tag) = 0 Or PGrid.Rows(RowIndex).Cells("Tax").Value = 0 Then
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = "Invalid Tax"
                Errors += "Tax;"
                Check_Error = True
            Else
                PGrid.Rows(RowIndex).Cells("Tax").ErrorText = ""
            End If
        Catch ex As Exception
        End Try
        Try
            ' A red row font marks a row where sales are stopped. The message uses the 1-based
            ' line number, so RowIndex 4 gives "Stop Sales In 5 Line;".
            If PGrid.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red Then
                PGrid.Rows(RowIndex).Cells(BatchNO.Name).ErrorText = "Stop Sales In " & (RowIndex + 1) & " Line;"
                Errors += "Stop Sales In " & (RowIndex + 1) & " Line;"
                Check_Error = True
            Else
                PGrid.Rows(RowIndex).Cells(BatchNO.Name).ErrorText = ""
            End If
        Catch ex As Exception

        End Try
        If Check_Error = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " + Errors
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If
        If Check_Error = True Then
            PGrid.Rows(RowIndex).ErrorText = "Error: " + Errors
        Else
            PGrid.Rows(RowIndex).ErrorText = ""
        End If


    End Sub 'Check_Error_Grid
    ''' <summary>
    ''' Handles only columns whose DataPropertyName reads as 1. With "B" (edit begin), it saves the
    ''' current value in the cell's ToolTipText. With "E" (edit end), a value that now reads as 0 is
    ''' replaced by the saved one, so a cell holding 250 that the user clears returns to 250. If the
    ''' saved value is also 0, the cell becomes 0.
    ''' </summary>
    Sub Clear_Un_Releted_GridValue(ByVal I As Integer, ByVal J As Integer, ByVal Tag As String)
        If Tag = "B" Then
            If Val(PGrid.Columns(J).DataPropertyName) = 1 Then
                PGrid.Rows(I).Cells(J).ToolTipText = PGrid.Rows(I).Cells(J).Value
            End If
        ElseIf Tag = "E" Then
            If Val(PGrid.Columns(J).DataPropertyName) = 1 Then
                If Val(PGrid.Rows(I).Cells(J).Value) = 0 Then
                    If Val(PGrid.Rows(I).Cells(J).ToolTipText) = 0 Then
                        PGrid.Rows(I).Cells(J).Value = 0
                    Else
                        PGrid.Rows(I).Cells(J).Value = PGrid.Rows(I).Cells(J).ToolTipText
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub PGrid_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles PGrid.UserDeletingRow
        ' Answering No cancels the deletion; Yes lets it proceed, and PGrid_RowsRemoved then
        ' recomputes the totals.
        If MsgBox("Confirm To Delete This Row?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub PGrid_MouseEnter(sender As Object, e As EventArgs) Handles PGrid.MouseEnter
        HeaderIn = False
        ' Tells the main form that this form's grid is the active one, identified by the form's
        ' Tag.
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.SalesFNO = Me.Tag
    End Sub
    Private Sub PGrid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles PGrid.CellBeginEdit
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "B")
    End Sub

    Private Sub PGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        ' The flag makes the next Enter keypress in PGrid_KeyDown send one Left key and reset the
        ' flag.
        CellEditEnded = 1
        Dim Check_Error = False
        HeaderIn = False
        Grid_Search_By = "Body"
        Clear_Un_Releted_GridValue(e.RowIndex, e.ColumnIndex, "E")
        Dim Col_NAME As String = PGrid.Columns(e.ColumnIndex).Name
        If Col_NAME = "BENEFIT" Then
            If CGrid.CurrentRow IsNot Nothing Then
                ' BENEFIT takes CGrid's selected row, while the other lookup columns below always
                ' take CGrid's first row.
                PGrid.CurrentRow.Cells("BENEFIT").Tag = CGrid.CurrentRow.Cells("ID").Value
                PGrid.CurrentRow.Cells("BENEFIT").Value = CGrid.CurrentRow.Cells("Name").Value
            End If
        ElseIf Col_NAME = "Barcode" Then
            ' Under Mono the edit of the new line ends before the line is added, and its cells read empty until
            ' then, so a code typed there is searched once the line is in.
            If PGrid.Rows(e.RowIndex).IsNewRow Then BeginInvoke(New MethodInvoker(Sub() PGrid_CellEndEdit(sender, e))) : Exit Sub
            ' The same Left key is sent whatever the barcode search returns.
            If BARCODESEARCH(PGrid.CurrentRow.Cells("Barcode").Value, "Grid") = True Then
                SendKeys.Send("{Left}")
            Else
                SendKeys.Send("{Left}")
            End If
        ElseIf Col_NAME = "Product" Then
            ' An empty candidate list means nothing matched, so the row and product are cleared
            ' and the method leaves before any totals or validation run.
            If CGrid.RowCount = 0 Then
                Grid_Row_Clear(PGrid.CurrentRow.Index)
                PGrid.CurrentRow.Cells("Product").Value = ""
                PGrid.CurrentRow.Cells("Product").Tag = ""
                SendKeys.Send("{Left}")
                Exit Sub
            End If
            PGrid.CurrentRow.Cells("Product").Tag = CGrid.Rows(0).Cells("ID").Value
            PGrid.CurrentRow.Cells("Product").Value = CGrid.Rows(0).Cells("Name").Value
            ' The product ID is passed through Val, so only a number is placed in the query text.
            PGrid.CurrentRow.Cells("Location").Value = General_Class.SingleString("Select Name From Master_Location Where ID=(Select Location From Master_Product Where ID='" & Val(PGrid.CurrentRow.Cells("Product").Tag) & "')")
            ' The row Tag keeps the product's Batch flag, and the Weightscale cell Tag keeps its
            ' weight flag for Check_Error_Grid.
            PGrid.CurrentRow.Tag = General_Class.SingleInteger("Select Batch From Master_Product Where ID='" & Val(PGrid.CurrentRow.Cells("Product").Tag) & "'", False)
            PGrid.CurrentRow.Cells("Weightscale").Tag = General_Class.SingleInteger("Select Weightscale From Master_Product Where ID='" & Val(PGrid.CurrentRow.Cells("Product").Tag) & "'", False)
            If PGrid.CurrentRow.Tag = 1 Then
                If My.Settings.Purchase_KeyDN = False Then
                    ' For batch-tracked products, unless the Purchase_KeyDN setting is on, a batch
                    ' search runs. On failure the batch is blanked, the row is validated and
                    ' cleared, and totals are skipped.
                    If BATCHSEARCH("NEW", CInt(Val(PGrid.CurrentRow.Cells("Product").Tag)), "Grid") = False Then
                        PGrid.CurrentRow.Cells("BatchNO").Value = ""
                        PGrid.CurrentRow.Cells("BatchNO").Tag = ""
                        Check_Error_Grid(PGrid.CurrentRow.Index)
                        Grid_Row_Clear(PGrid.CurrentRow.Index)
                        SendKeys.Send("{Left}")
                        Exit Sub
                    End If
                End If
            End If
            If PGrid.CurrentRow.Tag = 0 Then
                Grid_Row_Clear(PGrid.CurrentRow.Index)
            End If

        ElseIf Col_NAME = "FreeProduct" Then
            If CGrid.RowCount = 0 Then
                PGrid.CurrentRow.Cells("FreeProduct").Value = ""
                PGrid.CurrentRow.Cells("FreeProduct").Tag = ""
                Exit Sub
            End If
            ' A chosen free product exits here, so it triggers no recalculation or validation.
            PGrid.CurrentRow.Cells("FreeProduct").Tag = CGrid.Rows(0).Cells("ID").Value
            PGrid.CurrentRow.Cells("FreeProduct").Value = CGrid.Rows(0).Cells("Name").Value
            Exit Sub
        ElseIf Col_NAME = "Unit" Then
            If CGrid.RowCount = 0 Then
                Exit Sub
            End If
            ' Unit and TAX read the candidate grid by position: column 0 is the ID and column 1
            ' the name. For TAX, column 2 is also kept on the TAXAmount cell's Tag.
            PGrid.CurrentRow.Cells("Unit").Tag = CGrid.Rows(0).Cells(0).Value
            PGrid.CurrentRow.Cells("Unit").Value = CGrid.Rows(0).Cells(1).Value
        ElseIf Col_NAME = "Weightscale" Then
            ' When the WEIGHTSCALE option is 1, the text typed here is evaluated as an expression
            ' and the result becomes the row's weight.
            If Val(MAINFORM.GENERAL_OPTIONS_1("WEIGHTSCALE")) = 1 Then
                PGrid.CurrentRow.Cells("Weight").Value = General_Class.Get_Expression(PGrid.CurrentRow.Cells("Weightscale").Value)
            End If
        ElseIf Col_NAME = "TAX" Then
            If CGrid.RowCount = 0 Then
                Exit Sub
            End If
            PGrid.CurrentRow.Cells("TAX").Tag = CGrid.Rows(0).Cells(0).Value
            PGrid.CurrentRow.Cells("TAX").Value = CGrid.Rows(0).Cells(1).Value
            PGrid.CurrentRow.Cells("TAXAmount").Tag = CGrid.Rows(0).Cells(2).Value
        ElseIf Col_NAME = "Inclrate" Then
            ' Keeps the numeric inclusive rate in the ToolTipText, in the same place
            ' Clear_Un_Releted_GridValue uses for saved values.
            PGrid.CurrentRow.Cells("Inclrate").ToolTipText = Val(PGrid.CurrentRow.Cells("Inclrate").Value)
        End If
        ' Row totals, grid totals and validation run in this order for every column that did not
        ' exit early.
        RowSummations(PGrid.CurrentRow.Index, Col_NAME)
        Summations()
        Check_Error_Grid(PGrid.CurrentCell.RowIndex)
    End Sub
    Private Sub PGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles PGrid.KeyDown
        HeaderIn = False
        Grid_Search_By = "Body"

        TAB_Enter_By = True
        If e.KeyCode = Keys.Delete Then
            Try
                ' A Delete key recomputes the totals at once.
                Summations()
            Catch ex As Exception

            End Try

        End If
        If e.KeyCode = Keys.Enter Then
            If CellEditEnded = 1 Then
                SendKeys.Send("{Left}")
                CellEditEnded = 0
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            Try
                ' Enter on an empty barcode or product cell sends a Left key. The Try covers a
                ' missing current cell or a value that cannot compare with text.
                If PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "barcode" Or PGrid.Columns(PGrid.CurrentCell.ColumnIndex).Name.ToLower = "product" Then
                    If PGrid.CurrentCell.Value = "" Then
                        SendKeys.Send("{Left}")
                    End If
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub
    Private Sub PGrid_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles PGrid.RowsRemoved
        HeaderIn = False
        Grid_Search_By = "Body"
        ' Totals are recomputed first, then every header, including the new-entry row, is
        ' renumbered from 1.
        Summations()
        For I As Integer = 0 To PGrid.Rows.Count - 1

            PGrid.Rows(I).HeaderCell.Value = (I + 1).ToString

        Next
    End Sub
    Private Sub PGrid_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        HeaderIn = False
        ' With DataView set, all headers are renumbered. Otherwise only the added row and the
        ' new-entry row are labelled, so adding at index 3 shows "4" and the new-entry row at
        ' index 4 shows "5".
        If DataView = True Then
            For I As Integer = 0 To PGrid.Rows.Count - 1
                PGrid.Rows(I).HeaderCell.Value = (I + 1).ToString
            Next
        Else
            PGrid.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
            If PGrid.Rows.Count > 1 Then
                PGrid.Rows(PGrid.NewRowIndex).HeaderCell.Value = (PGrid.NewRowIndex + 1).ToString
            End If
        End If
    End Sub
    Private Sub CGrid_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles CGrid.RowsAdded
        For I As Integer = 0 To CGrid.Rows.Count - 1
            CGrid.Rows(I).HeaderCell.Value = (I + 1).ToString
        Next
    End Sub
    Private Sub Master_Physicalstock_Jwellary_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A count of 1 means only the new-entry row remains, so closing is allowed. Otherwise the
        ' close is cancelled and focus returns to the grid.
        If PGrid.RowCount = 1 Then
            FRMCLOSED = True
        Else
            e.Cancel = True
            MsgBox("Please data not cleared in " & Me.Text)
            PGrid.Focus()
        End If


    End Sub

    ''' <summary>
    ''' This method carries no Handles clause and takes an extra optional parameter, so it runs only
    ''' when called directly.
    ''' </summary>
    Private Sub Master_Sales_Load(sender As System.Object, e As System.EventArgs, Optional Refresh As Boolean = False)
        Try
            ' For non-admin users, search can be turned off by an option, and then turned back on
            ' for OFFICE users when ALLOW_OFFICE_SEARCH is 1.
            If MAINFORM.Usertype.Caption <> "ADMIN" Then
                If MAINFORM.GENERAL_OPTIONS_1("DISABLE_SEARCH_EXCEPT_ADMIN") = 1 Then
                    BTNSearch.Enabled = False
                End If
                If MAINFORM.GENERAL_OPTIONS_1("ALLOW_OFFICE_SEARCH") = 1 And MAINFORM.Usertype.Caption = "OFFICE" Then
                    BTNSearch.Enabled = True
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            ' Keeps the lowercased text before the first underscore, so "PURCHASE_RETURN" gives
            ' "purchase".
            TransactionType = Salestype.Text.Split("_")(0).ToLower
        Catch ex As Exception

        End Try
        ' Val turns these tags into numbers, so later numeric reads of them succeed.
        MAINFORM.Username.Tag = Val(MAINFORM.Username.Tag)
        MAINFORM.Username.Caption = MAINFORM.Username.Caption
        MAINFORM.CompanyName.Tag = Val(MAINFORM.CompanyName.Tag)
        MAINFORM.CompanyName.Caption = MAINFORM.CompanyName.Caption
        ' This provides the trailing new-entry row that Summations skips and that FormClosing
        ' counts as empty.
        PGrid.AllowUserToAddRows = True
        FRMCLOSED = False
        Template()
        Clear()
        PGrid.RowTemplate.Height = MAINFORM.GENERAL_OPTIONS_1("GRID_ROW_HEIGHT")
        Goto_Edit(sender, e)

    End Sub

End Class
