' Sets up an opening-balance entry form with an account picker and an editable grid of account
' debits and credits. Both are filled from Master_Account through General_Class.Get_Datatable, and
' each shows account names while holding account IDs. Keyboard handlers open the account list when
' an Account cell starts editing, block Space inside that list, and let Delete remove the selected
' grid rows.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.SqlServer.Management.Smo.Agent
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms
Public Class Form3
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LookUpEdit1.Focus()

        ' The picker offers a different set of account types from the grid's account list further
        ' down.
        LookUpEdit1.Properties.DataSource = General_Class.Get_Datatable("Select ID, Name as Account from Master_Account Where AccountType In (27,1,5,22,23,24)")
        LookUpEdit1.Properties.DisplayMember = "Account"
        LookUpEdit1.Properties.ValueMember = "ID"
        ' The picker starts with a text value that matches no ID in its source.
        LookUpEdit1.EditValue = "Select Account"

        Dim AG As DataTable
        AG = General_Class.Get_Datatable("Select ID,Name as Account from Master_Account Where AccountType In (1,3,4,5,9,10)")
        AGrid.DataSource = AG

        GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        ' The grid's Account values are IDs, so the repository lookup maps each ID to its name for
        ' display.
        AGrid.ValueMember = "ID"
        AGrid.DisplayMember = "Account"
        ' Shows an empty cell instead of placeholder text for the starting row, whose Account is
        ' NULL.
        AGrid.NullText = ""
        Account.ColumnEdit = AGrid

        Dim RT As DataTable
        ' The stored opening balances, then one starting row; the column names match the grid fields Account, Debit and Credit.
        RT = General_Class.Get_Datatable("Select ID as Account,IsNull(Debit_OLD,0) as Debit,IsNull(Credit_OLD,0) as Credit from Master_Account Where AccountType In (1,3,4,5,9,10) And (IsNull(Debit_OLD,0)<>0 Or IsNull(Credit_OLD,0)<>0) Union All Select NULL as Account,0 as Debit,0 as Credit ")
        GridControl1.DataSource = RT
        AGrid.AutoComplete = True
        AGrid.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
    End Sub
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        GridView1.SetRowCellValue(1, CStr(1), 9)
    End Sub
    Private Sub grid_lookupedit(sender As Object, e As EventArgs)

    End Sub
    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
    End Sub
    Private Sub serviceCodeGridLookUpEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles AGrid.KeyDown
        ' Space is suppressed in the account lookup, so typing a space does not reach the editor.
        If e.KeyCode = Keys.Space Then
            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub

    Private Sub GridView1_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEditForEditing
        ' Sending Alt+Down opens the lookup's list as soon as an Account cell editor is chosen,
        ' and any exception from SendKeys is ignored.
        If e.Column.Name = Account.Name Then
            Try
                SendKeys.Send("%{DOWN}")
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub GridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown

        ' This removes rows only from the bound DataTable; nothing here writes the change to the
        ' database.
        If e.KeyCode = Keys.Delete Then
            GridView1.DeleteSelectedRows()
        End If

    End Sub
End Class
