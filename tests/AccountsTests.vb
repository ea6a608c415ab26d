Imports DevExpress.XtraBars
Imports System.Reflection

''' <summary>Account masters, vouchers and settings (issue 5), run from the main window as a user runs them.</summary>
Public Class AccountsTests
    Implements IDisposable

    Private Shared db As String
    Private ReadOnly main As SelnoNix.MAINFORM

    Public Sub New()
        If db Is Nothing Then
            ' A stand-in left running by an earlier run answers on the port although ours did not start.
            Try
                db = SqlStandIn.NewCompany("ACCOUNTS5")
            Catch ex As Exception When ex.Message.Contains("did not start")
                db = SqlStandIn.NewCompany("ACCOUNTS5")
            End Try
        End If
        main = App.Main()
        If main.Menu_Logout.Visibility <> BarItemVisibility.Always OrElse
           Not SelnoNix.My.MySettings.Default.ConnectionString.Contains(db) Then
            Session.Login(db, "ADMIN", "admin")
        End If
        Dialogs.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In main.MdiChildren
            f.Close()
        Next
        App.Pump()
        Dialogs.Clear()
    End Sub

    Private Function Child(Of T As Form)() As T
        App.Pump()
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>A control of a form by its name, private or not.</summary>
    Private Shared Function Ctl(Of T)(f As Object, name As String) As T
        Dim fl = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = f.GetType().GetProperty(name, fl)
        If p IsNot Nothing Then Return CType(p.GetValue(f), T)
        Return CType(f.GetType().GetField("_" & name, fl).GetValue(f), T)
    End Function

    ''' <summary>Clicks any control as the mouse does.</summary>
    Private Shared Sub Press(c As Object)
        If TypeOf c Is ToolStripItem Then
            DirectCast(c, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
        App.Pump()
    End Sub

    ''' <summary>Types a value into a grid cell as the user does: edit, type, leave.</summary>
    Private Shared Sub TypeCell(g As DataGridView, row As Integer, col As Integer, text As String)
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        App.Pump()
        g.EditingControl.Text = text
        App.Pump()
        g.EndEdit()
        App.Pump()
    End Sub

    Private Function Q(sql As String) As Object
        Return SqlStandIn.Scalar(db, sql)
    End Function

    <Fact>
    Public Sub Customer_is_saved_and_found_again_in_the_list()
        App.Click(main.AC_CUSTOMER)
        Dim list = Child(Of SelnoNix.frmMastercustomer)()
        Dialogs.OnDialog(Of SelnoNix.frmAddCustomer)(
            Sub(f)
                f.Fullnametxt.Text = "RAVI KUMAR"
                f.CityTxt.Text = "MADURAI"
                f.Phone1txt.Text = "9876543210"
                f.OK_Button.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        Press(list.BTN_Newaccount)
        Assert.Equal("MADURAI", CStr(Q("Select City From Master_Account Where Fullname='RAVI KUMAR' And AccountType=3")))
        Assert.Contains(Ctl(Of DataGridView)(list, "DGV").Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value).StartsWith("RAVI KUMAR"))
    End Sub

    <Fact>
    Public Sub General_account_is_added_under_the_chosen_type()
        ' The window asks first for the account type, then New adds an account of that type.
        Dialogs.OnDialog(Of SelnoNix.frmAccount)(
            Sub(f)
                f.Parenttxt.Text = "BANK"
                f.OK_Button.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.AC_GENERALACCOUNT)
        Dim list = Child(Of SelnoNix.frmMasteraccount)()
        Dialogs.OnDialog(Of SelnoNix.frmAccount)(
            Sub(f)
                f.Nametxt.Text = "SBI CURRENT"
                f.OK_Button.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        Press(list.BTN_Newaccount)
        Assert.Equal(5L, Convert.ToInt64(Q("Select AccountType From Master_Account Where Name='SBI CURRENT'")))
        Assert.Equal("BANK", CStr(Q("Select Root From Master_Account Where Name='SBI CURRENT'")))
    End Sub

    <Fact>
    Public Sub Daily_entry_is_saved_for_the_day()
        App.Click(main.AC_DAYBOOK_ENTRY)
        Dim f = Child(Of SelnoNix.DAYBOOKENTRY)()
        Press(f.BTNEdit)
        Dim g As DataGridView = f.Pgrid
        TypeCell(g, g.NewRowIndex, 0, "CASH")
        TypeCell(g, 0, 1, "750")
        TypeCell(g, 0, 3, "TEA AND SNACKS")
        Press(f.BTNSave)
        Assert.Equal(750.0, Convert.ToDouble(Q("Select Sum(Debit) From Daybook_Entry Where Date='" & Format(Date.Today, "yyyy-MM-dd") & "'")))
    End Sub

    <Fact>
    Public Sub Typing_an_account_in_the_entry_grid_lists_matching_accounts()
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = Child(Of SelnoNix.MASTER_Accountentry)()
        Dim g As DataGridView = f.PGrid
        g.CurrentCell = g.Rows(0).Cells(f.ACCOUNT.Index)
        g.BeginEdit(True)
        App.Pump()
        Assert.IsType(Of SelnoNix.NoEnterEditingControl)(g.EditingControl)
        g.EditingControl.Text = "SALES"
        App.Pump()
        Assert.NotEmpty(f.CGRID.Rows)
        g.EndEdit()
        App.Pump()
    End Sub

    <Fact>
    Public Sub Voucher_prefix_is_stored_for_a_sub_form()
        Dialogs.OnDialog(Of SelnoNix.VOUCHERPREFIX)(
            Sub(f)
                f.FormName.SelectedItem = "MELT RECEIPT"
                f.SUBFORM.SelectedIndex = 0
                f.DEFAULTPREFIX.Text = "MR"
                f.SUFFIX.Text = "/26"
                f.BTN_STORE.PerformClick()
                f.Close()
            End Sub)
        App.Click(main.Menu_Voucherprefix)
        Assert.Equal("MR", CStr(Q("Select Defaultprefix From Settings_VoucherPrefix Where SubForm='MELT RECEIPT'")))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored successfully"))
    End Sub

    <Fact>
    Public Sub Printers_and_port_settings_are_stored()
        Dialogs.OnDialog(Of SelnoNix.PRINTERFORM)(
            Sub(f)
                f.PRINTER1.Text = "BILLPRINTER"
                f.BTNSAVE.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.BTNPrinters)
        Assert.StartsWith("BILLPRINTER,", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "PRINTER_NAME.TXT")))
        Dialogs.OnDialog(Of SelnoNix.PORT_SETTINGS)(
            Sub(f)
                f.OPTION1.Text = "9600"
                f.OPTION3.Text = "COM3"
                f.BTNSAVE.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.PortSettings)
        Assert.Equal("COM3", SelnoNix.My.MySettings.Default.PortName)
        Assert.StartsWith("9600,", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "PORT_NAME.TXT")))
    End Sub

    <Fact>
    Public Sub Other_account_windows_open_from_the_ribbon()
        App.Click(main.AC_OPENING_BALANCE)
        Child(Of SelnoNix.Form3)()
        App.Click(main.AC_Ornament_Stock_Accounts)
        Child(Of SelnoNix.Master_Ledgeraccount)()
        App.Click(main.AC_WHOLE_SALES)
        Child(Of SelnoNix.frmWholesale)()
        App.Click(main.AC_ACCOUNTSENTRY)
        Child(Of SelnoNix.MASTER_Accountentry)()
        Dialogs.OnDialog(Of SelnoNix.frmGENERALOPTION)(Sub(f) f.Close())
        App.Click(main.Menu_GeneralOption)
        Assert.DoesNotContain(Dialogs.Messages, Function(m) m.Contains("Exception") OrElse m.Contains("rror"))
    End Sub

    <Fact>
    Public Sub Cash_receipt_from_a_customer_is_saved_and_deleted()
        Q("Insert Into Master_Account(Name,Fullname,AccountType,IsGroup) Values('MURUGAN STORES','MURUGAN STORES',3,0)")
        Dim cust = Convert.ToInt64(Q("Select ID From Master_Account Where Name='MURUGAN STORES'"))
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = Child(Of SelnoNix.MASTER_Accountentry)()
        Dim g As DataGridView = f.PGrid
        ' The account is picked from the search list beside the grid, as the user clicks it.
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        App.Pump()
        Dim cg As DataGridView = f.CGRID
        Dim r = cg.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("Name").Value) = "MURUGAN STORES").Index
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cg, {New DataGridViewCellEventArgs(1, r)})
        App.Pump()
        TypeCell(g, 0, 2, "1500")
        Press(f.BTNSave)
        Dim vno = CStr(Q("Select Max(VNo) From Cash_Body Where Account='" & cust & "'"))
        Assert.False(String.IsNullOrEmpty(vno), f.LStatus.Text & String.Join("|", Dialogs.Messages))
        Assert.Equal(1500.0, Convert.ToDouble(Q("Select Credit From Cash_Header Where VNo='" & vno & "'")))
        Assert.Equal(1500.0, Convert.ToDouble(Q("Select Sum(Credit) From Cash_Body Where VNo='" & vno & "'")))
        ' Delete: find the voucher, give the admin password, confirm.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = vno
                s.DialogResult = DialogResult.OK
            End Sub)
        Press(f.BTNSearch)
        Dialogs.OnDialog(Of SelnoNix.PASSWORDFORM)(
            Sub(p)
                p.TextBox1.Text = "admin"
                p.OK_Button.PerformClick()
            End Sub)
        Dialogs.Answer("Confirm To Delete", "Yes")
        Dialogs.Answer("Deleted Successfully", "OK")
        Press(f.BTNDELETE)
        Assert.Equal(0L, Convert.ToInt64(Q("Select Count(*) From Cash_Header Where VNo='" & vno & "'")))
        Assert.Equal(0L, Convert.ToInt64(Q("Select Count(*) From Cash_Body Where VNo='" & vno & "'")))
    End Sub

End Class
