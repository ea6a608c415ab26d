' Handles the pump-reading form's date selection, panel switching, save shortcut and tank stock
' arithmetic. The chosen date is kept in two forms: a yyyy-MM-dd string in Datevalue, which is
' passed to the daily report, and a dd/MM/yyyy caption on the tdate button. Picking a new date
' calls Loaddate and LoadTank, and rebuilds the daily report when that tab is selected. Ending an
' edit in the tank grid recalculates that row's derived columns in StockValue, which then
' refreshes the per-fuel closing stock captions through SumStock.
Partial Public Class Pumpreading_2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Selected date as yyyy-MM-dd; set on load and again each time a date is confirmed in the
    ''' calendar.
    ''' </summary>
    Dim Datevalue As String
    Friend WithEvents PR_Panel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Sales_Comparision_Table As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents dgv As MyDataGridView
    Friend WithEvents TDgv As MyDataGridView
    Friend WithEvents REP_Panel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Daily_Report As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents Save_Entries As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents tdate As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents Petrol As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents DIESEL As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents POWER As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents Openingstock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesByMETER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PUMPTest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NETSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CumulativeSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClosingStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClosingQuantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Variation As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles tdate.ItemClick
        ' Non-admin users cannot change the date when the general option
        ' SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER equals 1.
        If MAINFORM.Usertype.Caption <> "ADMIN" Then
            If MAINFORM.GENERAL_OPTIONS_1.Item("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then Exit Sub
        End If

        Using m As New frmMonthCalender
            ' Datevalue is implicitly converted to a date here; if that or SetDate throws, the
            ' error is ignored and the calendar opens at its own default.
            Try
                m.MCalender.SetDate(Datevalue)
            Catch ex As Exception

            End Try

            If m.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.tdate.Caption = Format(m.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Me.Datevalue = Format(m.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                ' Reloading happens only on OK, so cancelling leaves the date and grids as they
                ' were.
                Loaddate()
                LoadTank()
                If Daily_Report.Selected Then Rep_Panel_ADD()
            End If
        End Using
    End Sub

    Private Sub Pumpreading_2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S makes the same Save(0) call as the Save Entries backstage button.
        If My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.S Then
            Save(0)
        End If
    End Sub

    Private Sub Pumpreading_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PR_Panel.Visible = True
        Me.REP_Panel.Visible = False
        Me.PR_Panel.Dock = DockStyle.Fill
        Datevalue = Format(Now.Date, "yyyy-MM-dd")
        tdate.Caption = Format(Now.Date, "dd/MM/yyyy")
        Loaddate()
        LoadTank()
        dgv.DefaultCellStyle.ForeColor = Color.Black
        TDgv.DefaultCellStyle.ForeColor = Color.Black
    End Sub


    ''' <summary>
    ''' Builds a fresh Daily_Generate form for the current date and hosts it inside REP_Panel;
    ''' TopLevel must be False before a form can be added as a child control.
    ''' </summary>
    Sub Rep_Panel_ADD()
        Me.REP_Panel.Visible = True
        Dim f As New Daily_Generate
        f.Datevalue = Me.Datevalue
        f.tdate.Text = Me.tdate.Caption
        f.TopLevel = False
        f.Loadform(Me.Datevalue)
        Me.REP_Panel.Dock = DockStyle.Fill
        ' Disposing a control removes it from its parent's Controls, so index 0 is taken each pass
        ' until the panel is empty.
        Do While Me.REP_Panel.Controls.Count > 0
            Me.REP_Panel.Controls(0).Dispose()
        Loop
        Me.REP_Panel.Controls.Clear()
        Me.REP_Panel.Controls.Add(f)
        f.Show()
    End Sub


    Private Sub BackstageViewTabItem2_ItemPressed(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.ItemPressed
        ' Items are matched by caption, so two items sharing a caption would both take the first
        ' matching branch.
        If e.Item.Caption = Sales_Comparision_Table.Caption Then
            SalesComparision()
        ElseIf e.Item.Caption = Daily_Report.Caption Then
            Rep_Panel_ADD()
        ElseIf e.Item.Caption = Save_Entries.Caption Then
            Save(0)
        End If
    End Sub


    ''' <summary>
    ''' Example: opening 1000 plus receipt 500 gives total 1500; meter 300 minus test 10 gives net
    ''' 290; cumulative Tag 2000 gives 2290; closing stock 1500 - 290 = 1210; closing quantity 1200
    ''' gives variation -10. Blank cells read as 0 through Val.
    ''' </summary>
    Sub StockValue(ByVal i As Integer)
        TDgv.Rows(i).Cells(TotalStock.Name).Value = Val(TDgv.Rows(i).Cells(Openingstock.Name).Value) + Val(TDgv.Rows(i).Cells(Receipt.Name).Value)
        TDgv.Rows(i).Cells(NETSales.Name).Value = Val(TDgv.Rows(i).Cells(SalesByMETER.Name).Value) - Val(TDgv.Rows(i).Cells(PUMPTest.Name).Value)
        ' Adds the net sales worked out on the line above to the cumulative sales stored in the
        ' Tag of the cumulative cell.
        TDgv.Rows(i).Cells(CumulativeSales.Name).Value = Val(TDgv.Rows(i).Cells(NETSales.Name).Value) + Val(TDgv.Rows(i).Cells(CumulativeSales.Name).Tag)
        ' Depends on TotalStock and NETSales being written in the lines above, so the order of
        ' these assignments matters.
        TDgv.Rows(i).Cells(ClosingStock.Name).Value = Val(TDgv.Rows(i).Cells(TotalStock.Name).Value) - Val(TDgv.Rows(i).Cells(NETSales.Name).Value)
        TDgv.Rows(i).Cells(Variation.Name).Value = Val(TDgv.Rows(i).Cells(ClosingQuantity.Name).Value) - Val(TDgv.Rows(i).Cells(ClosingStock.Name).Value)
        ' With no closing quantity entered, variation is forced to 0 instead of showing the
        ' negative closing stock.
        If Val(TDgv.Rows(i).Cells(ClosingQuantity.Name).Value) = 0 Then
            TDgv.Rows(i).Cells(Variation.Name).Value = 0
        End If
        SumStock()
    End Sub

    ''' <summary>
    ''' Totals ClosingStock per fuel, using the Tag on each row's Openingstock cell; rows with any
    ''' other Tag are left out. The local DIESEL and POWER shadow the buttons of the same name,
    ''' which is why the captions below are reached through Me.
    ''' </summary>
    Sub SumStock()
        Dim PetrolTotal As Decimal = 0
        Dim DIESEL As Decimal = 0
        Dim POWER As Decimal = 0
        Dim m As Integer = 0
        For r As Integer = m To TDgv.Rows.Count - 1
            If TDgv.Rows(r).Cells(Openingstock.Name).Tag = "PETROL" Then PetrolTotal += Val(TDgv.Rows(r).Cells(ClosingStock.Name).Value)
            If TDgv.Rows(r).Cells(Openingstock.Name).Tag = "DIESEL" Then DIESEL += Val(TDgv.Rows(r).Cells(ClosingStock.Name).Value)
            If TDgv.Rows(r).Cells(Openingstock.Name).Tag = "POWER" Then POWER += Val(TDgv.Rows(r).Cells(ClosingStock.Name).Value)
        Next
        Me.POWER.Caption = "POWER:" & POWER
        Me.Petrol.Caption = "PETROL:" & PetrolTotal
        Me.DIESEL.Caption = "DIESEL:" & DIESEL
    End Sub

    ''' <summary>
    ''' Any finished edit in a row, including edits to computed columns, recalculates that whole row
    ''' and the totals.
    ''' </summary>
    Private Sub TDgv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles TDgv.CellEndEdit
        StockValue(e.RowIndex)
    End Sub
End Class
