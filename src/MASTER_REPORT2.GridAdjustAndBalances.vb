' Applies a stored column layout to the report grid GridView1 and then post-processes the loaded
' rows according to which report button is active. The layout rows come from the GridAdjustment
' table, keyed by Reportbutton.Name and ordered by Display_At. The method then right-aligns and
' totals the columns listed in its arguments. For the ledger and book reports it rewrites balance
' cells into running totals with a ".Dr" or ".Cr" suffix and builds a summary text in the shared
' field ConFormat. The grid must already hold its data when GridAdjust is called, because every
' total is read back from the grid's cells. The GroupLedger flag decides at the end whether focus
' jumps to the last row.
Imports DevExpress.Utils.Win
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting

Partial Public Class MASTER_REPORT2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Num and NumTOT are comma-separated column positions. The whole body is wrapped in a Try that
    ''' passes errors to Error_Update, so a failure part-way leaves the grid partly adjusted.
    ''' </summary>
    Public Sub GridAdjust(ByVal Num As String, ByVal NumTOT As String, ByVal G_Sort As String, ByVal G_Filter As String)
        Try
            ' Rows come back ordered by Display_At, and a null Visiblity is read as 'True'. Column
            ' 1 is the width, column 2 the visibility and column 4 the display position; the loop
            ' below reads them by these positions.
            Dim DT As DataTable = Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='" & Reportbutton.Name & "' Order By Display_At")
            GridView1.Appearance.HeaderPanel.Font = Reportname.ItemAppearance.Normal.Font
            GridView1.Appearance.Row.Font = New Font(Reportname.Font, FontStyle.Regular)
            ' NumTOT is kept in the class field Num_TOT before any column work, so it is stored
            ' even if a later step fails.
            Num_TOT = NumTOT
            GridView1.Appearance.FooterPanel.Font = Reportname.ItemAppearance.Normal.Font
            ' The i-th layout row is paired with the i-th grid column for the filter popup mode,
            ' whatever field that row names. With more layout rows than grid columns, Columns(i)
            ' throws here; the catch at the end of the loop body logs it, and the loop goes on to
            ' the next row.
            For i As Integer = 0 To DT.Rows.Count - 1
                Try
                    Dim StrDataField As String = DT.Rows(i).Item("Field")
                    GridView1.Columns(i).OptionsFilter.FilterPopupMode = FilterPopupMode.CheckedList

                    Try
                        ' A field starting with "col" is matched by position i rather than by
                        ' name, and its VisibleIndex is left alone. Any other field is matched by
                        ' name and moved to its Display_At position.
                        If StrDataField.StartsWith("col") = True Then
                            GridView1.Columns(i).Width = Val(DT.Rows(i).Item(1))
                            ' The Visiblity text ("True"/"False") is converted implicitly to
                            ' Boolean. A value that does not convert throws and is dropped
                            ' silently by the inner catch.
                            GridView1.Columns(i).Visible = DT.Rows(i).Item(2)
                        Else
                            ' A field name with no matching column fails here, and the inner empty
                            ' catch skips that row without logging it.
                            GridView1.Columns(StrDataField).Width = Val(DT.Rows(i).Item(1))
                            GridView1.Columns(StrDataField).Visible = DT.Rows(i).Item(2)
                            GridView1.Columns(StrDataField).VisibleIndex = Val(DT.Rows(i).Item(4))
                        End If
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Error_Update(ex.Message)
                End Try
            Next
            ' Splitting "2,5," gives "2", "5" and "", and the empty entry is skipped. Val turns a
            ' non-numeric token into 0, so such a token targets column 0.
            Dim NumArr() As String = Num.Split(",")
            For i As Integer = 0 To NumArr.Length - 1
                Try
                    If NumArr(i) = "" Then Continue For
                    Dim ColIndex As Integer = Val(NumArr(i))
                    GridView1.Columns(ColIndex).ImageAlignment = StringAlignment.Far
                Catch ex As Exception

                End Try
            Next

            ' Each NumTOT token becomes a Sum footer on the column at that position. Each token
            ' sits in its own Try, so one bad index does not stop the rest.
            Dim NumTOTArr() As String = NumTOT.Split(",")
            For i As Integer = 0 To NumTOTArr.Length - 1
                Try
                    If NumTOTArr(i) = "" Then Continue For
                    Dim ColIndex As Integer = Val(NumTOTArr(i))
                    GridView1.Columns(ColIndex).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    ' The format depends on the token's text length, not on the column. "123"
                    ' gives "{0:N3}" (three decimals with group separators), while "12" or "1234"
                    ' give the plain "{0}".
                    If NumTOTArr(i).Length = 3 Then
                        GridView1.Columns(ColIndex).SummaryItem.DisplayFormat = "{0:N3}"
                    Else
                        GridView1.Columns(ColIndex).SummaryItem.DisplayFormat = "{0}"
                    End If

                    ' For trial balances the group footers are forced visible and all groups are
                    ' collapsed. This runs once per token, which is harmless, but it runs only if
                    ' NumTOT has at least one non-empty token that gets this far.
                    If Reportbutton.Name = "AC_TRIAL_BALANCE" Or Reportbutton.Name = "AC_TRIAL_BALANCE_DETAILED" Then
                        GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
                        GridView1.CollapseAllGroups()
                    End If

                Catch ex As Exception

                End Try

            Next

            ' When True, the final MoveLast is skipped. Every branch that groups the grid sets it.
            Dim GroupLedger As Boolean = False
            If Reportbutton.Name = "AC_ACCOUNTLEDGER" Then
                Dim Wt As Decimal = 0, Gwt As Decimal = 0, Amt As Decimal = 0, BawGwt As Decimal = 0, Baggi As Decimal = 0, BaggiAmount As Decimal = 0, BalWt As Decimal = 0, BalGwt As Decimal = 0, BalAmt As Decimal = 0, Tmp As String = ""
                ' The loop stops at RowCount - 2, so the last row is left for the totals. Columns
                ' 5, 6, 8, 9, 11 and 12 are only summed. Columns 7, 10 and 13 are overwritten in
                ' each row with the running balance.
                For i As Integer = 0 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(5)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(6)))
                    Amt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(7)))
                    ' The balance is rounded and stored as text without its sign; the sign becomes
                    ' the suffix. For amounts 100 then -250, row 0 shows "100.Dr" and row 1 shows
                    ' "150.Cr". A zero balance gets ".Dr".
                    Tmp = Math.Abs(Math.Round(Amt, 2))
                    If Amt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Dr")

                    BawGwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(8)))
                    Baggi += Val(GridView1.GetRowCellValue(i, GridView1.Columns(9)))
                    BaggiAmount += Val(GridView1.GetRowCellValue(i, GridView1.Columns(10)))
                    ' The balance in column 10 is rounded to 3 decimals, while column 7 uses 2.
                    Tmp = Math.Abs(Math.Round(BaggiAmount, 3))
                    If BaggiAmount < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(10), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(10), Tmp + ".Dr")

                    BalWt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(11)))
                    BalGwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(12)))
                    BalAmt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(13)))
                    Tmp = Math.Abs(Math.Round(BalAmt, 3))
                    If BalAmt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(13), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(13), Tmp + ".Dr")
                Next
                ' The last row gets plain sums for the weight columns and suffixed balances for
                ' the amount columns. With a single row the loop body never runs, so that row
                ' receives 0 and "0.Dr".
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Wt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(6), Gwt)
                Tmp = Math.Abs(Math.Round(Amt, 2))
                If Amt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Dr")

                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(8), BawGwt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(9), Baggi)
                Tmp = Math.Abs(Math.Round(BaggiAmount, 3))
                If BaggiAmount < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(10), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(10), Tmp + ".Dr")

                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(11), BalWt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(12), BalGwt)
                Tmp = Math.Abs(Math.Round(BalAmt, 3))
                If BalAmt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(13), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(13), Tmp + ".Dr")
                ' The summary is built from the suffixed text just written to the last row. The
                ' gold and silver parts are added only when their balances are nonzero.
                ConFormat = "Amount Balance=" & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7))
                If BaggiAmount <> 0 Then ConFormat = ConFormat & ",Gold Balance = " & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(10))
                If BalAmt <> 0 Then ConFormat = ConFormat & ",Silver Balance = " & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(13))

            ElseIf Reportbutton.Name = "AC_ACCOUNTLEDGER_GOLD" Then
                ' This branch follows the same pattern as the branch above, but with a single
                ' balance in column 7 and weights in columns 5 and 6.
                Dim Wt As Decimal = 0, Gwt As Decimal = 0, Amt As Decimal = 0, Tmp As String = ""
                For i As Integer = 0 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(5)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(6)))
                    Amt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(7)))
                    Tmp = Math.Abs(Math.Round(Amt, 2))
                    If Amt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Dr")

                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Wt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(6), Gwt)
                Tmp = Math.Abs(Math.Round(Amt, 2))
                If Amt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Dr")
                ConFormat = "Gold Balance = " & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7))
            ElseIf Reportbutton.Name = "AC_ACCOUNTLEDGER_CASH" Then
                ' This is the same running-balance pattern shifted left: weights in columns 3 and
                ' 4, and the balance in column 5.
                Dim Wt As Decimal = 0, Gwt As Decimal = 0, Amt As Decimal = 0, Tmp As String = ""
                For i As Integer = 0 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(3)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(4)))
                    Amt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(5)))
                    Tmp = Math.Abs(Math.Round(Amt, 2))
                    If Amt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(5), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(5), Tmp + ".Dr")

                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(3), Wt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(4), Gwt)
                Tmp = Math.Abs(Math.Round(Amt, 2))
                If Amt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Tmp + ".Dr")
                ConFormat = "Amount Balance=" & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5))
            ElseIf Reportbutton.Name = "AC_ACCOUNTLEDGER_SILVER" Then
                ' This branch follows the same layout as the gold ledger (5, 6, then the balance
                ' in 7); only the summary label differs.
                Dim Wt As Decimal = 0, Gwt As Decimal = 0, Amt As Decimal = 0, Tmp As String = ""
                For i As Integer = 0 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(5)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(6)))
                    Amt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(7)))
                    Tmp = Math.Abs(Math.Round(Amt, 2))
                    If Amt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(7), Tmp + ".Dr")

                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Wt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(6), Gwt)
                Tmp = Math.Abs(Math.Round(Amt, 2))
                If Amt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Tmp + ".Dr")
                ConFormat = "Silver Balance = " & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7))

            ElseIf Reportbutton.Name = "PL_EMPLOYEELEDGER" Then
                ' This uses the cash ledger layout: columns 3 and 4 are summed, and column 5 holds
                ' the running balance.
                Dim Wt As Decimal = 0, Gwt As Decimal = 0, Amt As Decimal = 0, Tmp As String = ""
                For i As Integer = 0 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(3)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(4)))
                    Amt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(5)))
                    Tmp = Math.Abs(Math.Round(Amt, 2))
                    If Amt < 0 Then GridView1.SetRowCellValue(i, GridView1.Columns(5), Tmp + ".Cr") Else GridView1.SetRowCellValue(i, GridView1.Columns(5), Tmp + ".Dr")

                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(3), Wt)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(4), Gwt)
                Tmp = Math.Abs(Math.Round(Amt, 2))
                If Amt < 0 Then GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Tmp + ".Cr") Else GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Tmp + ".Dr")
                ConFormat = "Amount Balance=" & GridView1.GetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5))
            End If

            ' For the book reports, column 5 is accumulated as a running balance and each non-last
            ' row is rewritten. Debit and Credit are summed from columns 3 and 4, but nothing is
            ' written back from them.
            If Reportbutton.Name = "AC_BANK_BOOK" Or Reportbutton.Name = "AC_CASH_BOOK" Or Reportbutton.Name = "AC_JOURNAL_BOOK" Then
                Dim Debit As Decimal = 0, Credit As Decimal = 0, Bal As Decimal = 0, DrCr As String = ".Dr"
                For IK As Integer = 0 To GridView1.RowCount - 2
                    Debit += Val(GridView1.GetRowCellValue(IK, GridView1.Columns(3)))
                    Credit += Val(GridView1.GetRowCellValue(IK, GridView1.Columns(4)))
                    Bal += Val(GridView1.GetRowCellValue(IK, GridView1.Columns(5)))
                    ' The suffix is reset on each row, so after the loop DrCr matches the final
                    ' balance. If there are no rows to loop over, it stays at its initial ".Dr".
                    DrCr = ".Dr"
                    If Bal < 0 Then DrCr = ".Cr"
                    GridView1.SetRowCellValue(IK, GridView1.Columns(5), Math.Round(Math.Abs(Bal), 2) & DrCr)
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(5), Math.Round(Math.Abs(Bal), 2) & DrCr)
                ' Unlike the grid cell, the summary holds the signed, unrounded balance. For
                ' example, -150.5 gives "Balance:-150.5".
                ConFormat = "Balance:" & Bal
            End If

            ' Row 0 seeds both totals and is never rewritten. The Try keeps an empty grid from
            ' aborting the whole method at this read.
            If Reportbutton.Name = "AC_OLD_MATERIAL_LEDGER" Then
                Dim Wt As Decimal = 0, Gwt As Decimal = 0
                Try
                    Gwt = Val(GridView1.GetRowCellValue(0, GridView1.Columns(6)))
                    Wt = Val(GridView1.GetRowCellValue(0, GridView1.Columns(7)))
                Catch ex As Exception
                End Try
                ' The loop starts at row 1. With column 7 values 10, 5 and -3 in rows 0 to 2, rows
                ' 1 and 2 become 15 and 12, and the last row also gets 12.
                For i As Integer = 1 To GridView1.RowCount - 2
                    Wt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(7)))
                    Gwt += Val(GridView1.GetRowCellValue(i, GridView1.Columns(6)))
                    GridView1.SetRowCellValue(i, GridView1.Columns(7), Math.Round(Wt, 2))
                    GridView1.SetRowCellValue(i, GridView1.Columns(6), Math.Round(Gwt, 2))
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(7), Math.Round(Wt, 2))
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(6), Math.Round(Gwt, 2))
                ' The summary uses the unrounded Wt, not the rounded value shown in the grid.
                ConFormat = "Balance:" & Wt
            End If

            ' This loop runs through the last row as well, so every row, including the last, has
            ' column 8 replaced by the cumulative amount paid. Tot and Due are summed from columns
            ' 6 and 7 but are not written anywhere.
            If Reportbutton.Name = "CH_CHITLEDGER" Then
                Dim Tot As Decimal = 0, Due As Decimal = 0, Paid As Decimal = 0
                For i As Integer = 0 To GridView1.RowCount - 1
                    Tot += Val(GridView1.GetRowCellValue(i, GridView1.Columns(6)))
                    Due += Val(GridView1.GetRowCellValue(i, GridView1.Columns(7)))
                    Paid += Val(GridView1.GetRowCellValue(i, GridView1.Columns(8)))
                    GridView1.SetRowCellValue(i, GridView1.Columns(8), Math.Round(Paid, 2))
                Next
                ConFormat = "Balance:" & Paid
            End If

            If Reportbutton.Name = "AC_GROUP_LEDGER" Then
                ' Grouping by column 2 turns the ledger into per-group sections. The group panel
                ' is hidden so the grouping cannot be changed by dragging.
                GridView1.Columns(2).Group()
                GridView1.OptionsView.ShowGroupPanel = False
                GroupLedger = True
            End If

            If Reportbutton.Name = "AC_TRIAL_BALANCE" Or Reportbutton.Name = "AC_TRANSACTION_SUMMARY" Or Reportbutton.Name = "AC_TRIAL_BALANCE_DETAILED" Then
                GridView1.Columns(1).Group()
                ' A Count group summary is added on the grouped column, shown as "Count:{0}" in
                ' each group row.
                GridView1.GroupSummary.Add(DevExpress.Data.SummaryItemType.Count, GridView1.Columns(1).Name, GridView1.Columns(1), "Count:{0}")
                GridView1.OptionsView.ShowGroupPanel = False
                GroupLedger = True
            End If

            If Reportbutton.Name = "PR_TRANS_DETAILED" Or Reportbutton.Name = "PR_TRANS_PRODUCT_SUMMARY" Then
                ' The product reports group on column 0 instead, with the same count summary.
                GridView1.Columns(0).Group()
                GridView1.GroupSummary.Add(DevExpress.Data.SummaryItemType.Count, GridView1.Columns(0).Name, GridView1.Columns(0), "Count:{0}")
                GridView1.OptionsView.ShowGroupPanel = False
                GroupLedger = True
            End If

            If Reportbutton.Name = "PR_STOCK_LEDGER" Then
                Dim Tot As Decimal = 0, Due As Decimal = 0, Paid As Decimal = 0, GPaid As Decimal = 0
                ' The loop includes the last row, and columns 10 and 13 each sit in their own Try.
                ' A failure in one column therefore still lets the other accumulate for that row.
                For i As Integer = 0 To GridView1.RowCount - 1
                    Try
                        Paid += Val(GridView1.GetRowCellValue(i, GridView1.Columns(10)))
                        GridView1.SetRowCellValue(i, GridView1.Columns(10), Paid)
                    Catch ex As Exception
                    End Try
                    Try
                        GPaid += Val(GridView1.GetRowCellValue(i, GridView1.Columns(13)))
                        GridView1.SetRowCellValue(i, GridView1.Columns(13), GPaid)
                    Catch ex As Exception
                    End Try
                Next
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(10), Paid)
                GridView1.SetRowCellValue(GridView1.RowCount - 1, GridView1.Columns(13), GPaid)
                ' Only this report also copies the summary text into the LValuestatus caption.
                ConFormat = " PCS:" & Paid & ",WEIGHT:" & GPaid
                LValuestatus.Caption = ConFormat
            End If

            If Reportbutton.Name = "SI_TANK_SALES_STOCK_REPORT" Then
                GridView1.Columns(1).Group()
                GridView1.OptionsView.ShowGroupPanel = False
                GroupLedger = True
            End If
            ' For ungrouped reports, focus moves to the last row, which holds the totals in the
            ' ledger branches above.
            If GroupLedger = False Then GridView1.MoveLast()

        Catch ex As Exception
            ' Any failure outside the inner handlers ends the method here, and only its message is
            ' passed to Error_Update.
            Error_Update(ex.Message)
        End Try

    End Sub

End Class
