' Lets a TextBox act as a DataGridView cell editor that intercepts the Down arrow while a cell is
' being edited. On Down it checks which screen is active through MAINFORM.Current_Grid_Form, finds
' the column of that screen's current cell, and for certain lookup columns sets
' My.Settings.Purchase_KeyDN and moves focus to the screen's CGrid. The flag is cleared at the
' start of every call, so it reflects only the most recent key. Every key is reported as wanted,
' so the grid never handles keys for this editor.
Imports System.Windows.Forms
Partial Public Class NoEnterEditingControl
    Inherits TextBox
    Implements IDataGridViewEditingControl
#Region "F9 还在调试中哦 You find me ? "
    ''' <summary>
    ''' DataGridView calls this for each key pressed during editing. A True result keeps the key in
    ''' the editor instead of letting the grid move to another cell. The dataGridViewWantsInputKey
    ''' argument is not read.
    ''' </summary>
    Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlWantsInputKey

        ' The flag is cleared first so it is True only when this call matched a column; any other
        ' key or column leaves it False.
        My.Settings.Purchase_KeyDN = False
        If (key = Keys.Down) Then
            '获取当的列
            If MAINFORM.Current_Grid_Form = "PURCHASE" Then
                ' The FNO index picks the open purchase window from PurchaseList. There is no Try
                ' here, so a Nothing CurrentCell throws out of this method.
                Dim COL = MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGrid.Columns(MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).PGrid.CurrentCell.ColumnIndex())
                Select Case COL.Name
                    ' If Down is pressed in any column not listed, the flag stays False and focus
                    ' does not move.
                    Case "Product", "FreeProduct", "BatchNO", "Unit", "TAX", "BENEFIT"
                        My.Settings.Purchase_KeyDN = True
                        ' The flag is set even when CGrid has zero rows; only the focus change
                        ' depends on the row count.
                        If (MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Rows.Count <> 0) Then MAINFORM.PurchaseList(MAINFORM.PurchaseFNO).CGrid.Focus()
                    Case Else
                End Select
            ElseIf MAINFORM.Current_Grid_Form = "SALES" Then
                Dim COL = MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.Columns(MAINFORM.SalesList(MAINFORM.SalesFNO).PGrid.CurrentCell.ColumnIndex())
                Select Case COL.Name
                    ' The sales screen matches the same columns as purchase, plus Salesman.
                    Case "Product", "FreeProduct", "Salesman", "BatchNO", "Unit", "TAX", "BENEFIT"
                        My.Settings.Purchase_KeyDN = True
                        If (MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Rows.Count <> 0) Then MAINFORM.SalesList(MAINFORM.SalesFNO).CGrid.Focus()
                    Case Else
                End Select
            ElseIf MAINFORM.Current_Grid_Form = "INVENTORY" Then
                Dim COL = MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.Columns(MAINFORM.InventoryList(MAINFORM.InventoryFNO).PGrid.CurrentCell.ColumnIndex())
                Select Case COL.Name
                    Case "Product", "FreeProduct", "BatchNO", "Unit", "TAX", "BENEFIT"
                        My.Settings.Purchase_KeyDN = True
                        If (MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Rows.Count <> 0) Then MAINFORM.InventoryList(MAINFORM.InventoryFNO).CGrid.Focus()
                    Case Else
                End Select
            ElseIf MAINFORM.Current_Grid_Form = "PRODUCTION" Then
                ' The production screen has two grids, and AccessibleInfo names the active one.
                ' Each block swallows every exception, so a failure just leaves focus where it is.
                Try ' To PGrid
                    If (MAINFORM.ProductionList(MAINFORM.ProductionFNO).AccessibleInfo = "PGRID") Then
                        Dim COL = MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.Columns(MAINFORM.ProductionList(MAINFORM.ProductionFNO).PGrid.CurrentCell.ColumnIndex())
                        Select Case COL.Name
                            Case "Product", "FreeProduct", "BatchNO", "Unit", "TAX", "BENEFIT"
                                My.Settings.Purchase_KeyDN = True
                                If (MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Rows.Count <> 0) Then
                                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Focus()
                                    ' Tag records which grid sent focus to CGrid; the PiGrid block
                                    ' writes "PIGrid" instead.
                                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.tag = "PGrid"
                                End If
                            Case Else
                        End Select
                    End If
                Catch ex As Exception
                End Try
                Try ' To PiGrid
                    If (MAINFORM.ProductionList(MAINFORM.ProductionFNO).AccessibleInfo = "PIGRID") Then
                        Dim COL = MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.Columns(MAINFORM.ProductionList(MAINFORM.ProductionFNO).PiGrid.CurrentCell.ColumnIndex())
                        Select Case COL.Name
                            ' In PiGrid the product, batch and unit columns carry a P prefix.
                            Case "PProduct", "FreeProduct", "PBatchNO", "PUnit", "TAX", "BENEFIT"
                                My.Settings.Purchase_KeyDN = True
                                If (MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Rows.Count <> 0) Then
                                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.Focus()
                                    MAINFORM.ProductionList(MAINFORM.ProductionFNO).CGrid.tag = "PIGrid"
                                End If
                            Case Else
                        End Select
                    End If
                Catch ex As Exception
                End Try
            ElseIf MAINFORM.Current_Grid_Form = "CASH" Then
                Dim COL = MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Columns(MAINFORM.CashList(MAINFORM.CashFNO).PGrid.CurrentCell.ColumnIndex())
                ' The name is lowercased first, so this match ignores case, unlike the purchase,
                ' sales, inventory and production branches.
                Select Case COL.Name.ToString.ToLower
                    Case "account", "balancevno"
                        My.Settings.Purchase_KeyDN = True
                        If (MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Rows.Count <> 0) Then MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Focus()
                    Case Else
                End Select
            ElseIf MAINFORM.Current_Grid_Form = "LAB" Then
                ' The LAB branch reads the current column from CashList's PGrid at CashFNO and
                ' matches only labproduct.
                Dim COL = MAINFORM.CashList(MAINFORM.CashFNO).PGrid.Columns(MAINFORM.CashList(MAINFORM.CashFNO).PGrid.CurrentCell.ColumnIndex())
                Select Case COL.Name.ToString.ToLower
                    Case "labproduct"
                        My.Settings.Purchase_KeyDN = True
                        If (MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Rows.Count <> 0) Then MAINFORM.CashList(MAINFORM.CashFNO).CGrid.Focus()
                    Case Else
                End Select
            Else

            End If

        End If
        ' True is returned for every key, including Down after focus has moved.
        Return True
    End Function
#End Region
End Class
