' Lists the accounts of one account type in a grid and opens the add/edit, group and search
' dialogs that change them. LoadGroup builds the SQL from Accounttype and passes the resulting
' table to GridSettings, which fills the grid row by row and adds a green header row whenever the
' Parent value changes. The Edit column, the new-account button and the account search all lead to
' frmAddCustomer, and an OK from it reloads the grid from the QUERY template. Accounttype feeds
' the SQL and Root feeds the child dialogs, so both need to be set before the form loads.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Public Class frmMastercustomer
    Dim GridSearch As Boolean = False
    ''' <summary>
    ''' SQL template built by LoadGroup; it stays empty until the form loads, which is why the edit
    ''' path tests it before reloading.
    ''' </summary>
    Dim QUERY As String = ""
    ''' <summary>
    ''' Text last sent to the database, also appended to error messages logged by GridSettings.
    ''' </summary>
    Dim Qry As String = ""
    ''' <summary>
    ''' Passed on to child dialogs; the value EMPLOYEE also makes frmAddCustomer show its Salary
    ''' page.
    ''' </summary>
    Public Root As String
    ''' <summary>
    ''' Held as text but put into SQL through Val, so a non-numeric value becomes 0.
    ''' </summary>
    Public Accounttype As String
    Dim S_txt_count As Integer = 0
    Dim ID As Integer = 0
    ''' <summary>
    ''' Fills the grid by hand rather than by binding: each data row keeps its account ID in the row
    ''' Tag and its Parent in the name cell's Tag.
    ''' </summary>
    Sub GridSettings(ByVal dt As DataTable)
        DGV.Rows.Clear()
        Dim rowindex As Integer = 0
        Dim S As String = ""
        Dim j As Integer
        For j = 0 To dt.Rows.Count - 1
            Try
                ' A header is added only when Parent differs from the previous row, so parents A,
                ' A, B give header A, two rows, header B, one row: five grid rows. Parents that
                ' are not adjacent get a header each time they reappear.
                If dt.Rows(j)("Parent") <> S Then
                    DGV.Rows.Add()
                    DGV.Rows(rowindex).Cells(Me.AName.Name).Value = dt.Rows(j)("Parent")
                    DGV.Rows(rowindex).DefaultCellStyle.BackColor = Color.Green
                    DGV.Rows(rowindex).DefaultCellStyle.ForeColor = Color.White
                    DGV.Rows(rowindex).Cells(Me.AName.Name).Tag = dt.Rows(j)("Parent")
                    S = dt.Rows(j)("Parent")
                    rowindex = rowindex + 1
                End If
                DGV.Rows.Add()
                ' Header rows get no row Tag, so Val of their Tag is 0, and the Edit click handler
                ' ignores them.
                DGV.Rows(rowindex).Tag = Val(dt.Rows(j)("ID"))
                DGV.Rows(rowindex).Cells(Me.AName.Name).Value = dt.Rows(j)("Name")
                DGV.Rows(rowindex).Cells(Me.AName.Name).Tag = dt.Rows(j)("Parent")
                DGV.Rows(rowindex).Cells(Me.Shortname.Name).Value = dt.Rows(j)("Code")
                DGV.Rows(rowindex).Cells(Me.Phone.Name).Value = dt.Rows(j)("Phone1")
                DGV.Rows(rowindex).Cells(Me.City.Name).Value = dt.Rows(j)("City")
                DGV.Rows(rowindex).Cells(Me.Creditlimit.Name).Value = dt.Rows(j)("Creditlimit")
                DGV.Rows(rowindex).Cells(Me.EditItem.Name).Value = "Edit"
                rowindex = rowindex + 1
            Catch ex As Exception
                ' A failed row is logged and the loop goes on with the next table row.
                General_Class.Error_Update(ex.Message + Qry)
            End Try
        Next
    End Sub
    Private Sub frmMastercustomer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        DGV.DataSource = Nothing
    End Sub
    Private Sub frmMastercustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGroup()
    End Sub
    Sub LoadGroup()
        ' With no group chosen yet, the alphabetically first group name for this account type is
        ' shown.
        If MPName.Text = "" Then MPName.Text = General_Class.SingleString("Select Min(Name) from Master_Group Where Value=" + CStr(Val(Accounttype)) + "")
        ' Only the 50 newest accounts by ID are loaded.
        QUERY = "Select Top(50) ID,Name,ShortName as Code,Parent,AccountType,City,Creditlimit,Fullname,Address1 ,City ,IsNull(Phone1,'') as Phone1 ,IsNull(BankAccountNo,'') as Bank,IsNull(EmailID1,'') as EmailID , IsNull(RegisterNo,'') as RegisterNo ,IsNull(Phone2,'') as Phone2   from Master_Account m Where Accounttype=" + CStr(Val(Accounttype)) + "   Order By Id Desc"
        If QUERY <> "" Then
            ' The query text has no #Values# token, so Replace returns it unchanged and MPName
            ' does not narrow the rows.
            Qry = QUERY.Replace("#Values#", MPName.Text)
            GridSettings(General_Class.Get_Datatable(Qry))
        End If
    End Sub
    Sub EDITPRODUCT(ID As Integer, I As Integer)
        ' With no current row, the group starts empty.
        Dim M As String = ""
        ' Otherwise the current row's name-cell Tag supplies its Parent as the default group.
        If DGV.CurrentRow IsNot Nothing Then M = DGV.CurrentRow.Cells(Me.AName.Name).Tag
        ' ID 0 means a new account, so the user picks its group first; a cancel keeps the default.
        If ID = 0 Then
            Using AC As New ACCOUNTGROUP
                If AC.ShowDialog() = DialogResult.OK Then
                    M = AC.AccessibleName
                End If
            End Using
        End If
        Using Ms As New frmAddCustomer
            Ms.AccountType = Accounttype
            Ms.Root = Root
            Ms.ID = ID
            ' An existing account keeps its own group, so Groupinfo is set only for new ones.
            If ID = 0 Then Ms.Groupinfo = M
            If Root = "EMPLOYEE" Then
                Ms.Salary.PageVisible = True
                Ms.TabPane1.SelectedPage = Ms.Account
            End If
            Dim DR As DialogResult = Ms.ShowDialog()
            If DR = Windows.Forms.DialogResult.OK Then
                If QUERY <> "" Then
                    Qry = QUERY.Replace("#Values#", MPName.Text)
                    GridSettings(General_Class.Get_Datatable(Qry))
                End If
                GridSettings(General_Class.Get_Datatable(Qry))
            End If
        End Using
    End Sub
    Private Sub DGV_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV.MouseClick
        ' Acts only when the click lands in the Edit column.
        If DGV.RowCount = 0 Then Exit Sub
        If DGV.Columns(DGV.CurrentCell.ColumnIndex).Name = EditItem.Name Then
            ID = Val(DGV.CurrentRow.Tag)
            ' Header rows and rows without an ID tag stop here.
            If ID = 0 Then Exit Sub
            EDITPRODUCT(ID, DGV.CurrentCell.RowIndex)
        End If
    End Sub
    Private Sub DGV_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
    End Sub
    Private Sub BTN_Newproduct_Click(sender As Object, e As EventArgs) Handles BTN_Newaccount.Click
        Using M As New frmAddCustomer
            M.AccountType = Accounttype
            M.Groupinfo = MPName.Text
            If Root = "EMPLOYEE" Then
                M.Salary.PageVisible = True
                M.TabPane1.SelectedPage = M.Account
            Else
                M.TabPane1.SelectedPage = M.Account
            End If
            M.Root = Root
            If M.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The grid is rebuilt before searching for the new row, since the old rows are
                ' cleared.
                Qry = QUERY.Replace("#Values#", MPName.Text)
                GridSettings(General_Class.Get_Datatable(Qry))
                For i As Integer = 0 To Me.DGV.Rows.Count - 1
                    Try
                        ' The dialog's Tag is matched against each row's ID Tag; the first match
                        ' becomes the current cell, and a comparison that throws is skipped.
                        If M.Tag = Me.DGV.Rows(i).Tag Then
                            Me.DGV.CurrentCell = Me.DGV.Rows(i).Cells(Me.AName.Name)
                            Exit Sub
                        End If
                    Catch ex As Exception
                    End Try
                Next
            End If
        End Using
    End Sub
    Private Sub BTN_Searchproduct_Click(sender As Object, e As EventArgs) Handles BTN_Searchproduct.Click
        Using M As New frmSEARCHDIALOG
        M.Tag = "ACCOUNT"
        ' Extra SQL condition handed to the search dialog to limit results to this account type
        ' and to non-group accounts.
        M.AccessibleDescription = " and Accounttype='" + CStr(Val(Accounttype)) + "' And Isgroup=0"
        If M.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen account's ID comes from the search box's Tag; a value that gives 0 takes
            ' the new-account path.
            EDITPRODUCT(Val(M.SEARCHTXT.Tag), 0)
        End If
        End Using
    End Sub
    Private Sub MPGroup_Click(sender As Object, e As EventArgs) Handles MPGroup.Click
        Using F As New frmGeneralGroup
            F.Root = Root
            F.Tag = Accounttype
            If F.ShowDialog() = Windows.Forms.DialogResult.OK Then
                MPName.Text = F.AccessibleName
                ' Reloads with the chosen group now shown in MPName.
                LoadGroup()
            End If
        End Using
    End Sub
    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs) Handles BTN_Refresh.Click
        ' Reruns the load path; MPName is already filled, so the group lookup is skipped.
        frmMastercustomer_Load(sender, e)
    End Sub
    Private Sub BTN_Searchhistory_Click(sender As Object, e As EventArgs) Handles BTN_Searchhistory.Click
        Using M As New frmSEARCHDIALOG
        M.Tag = "ACCOUNT"
        M.AccessibleDescription = " and Accounttype='" + CStr(Val(Accounttype)) + "' And Isgroup=0"
        If M.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Opens edit history for the text in the search box rather than by ID.
            General_Class.Goto_Info("EditHistory", M.SEARCHTXT.Text, 0, 0)
        End If
        End Using
    End Sub
End Class
