Imports DevExpress.XtraBars

''' <summary>The program as the tests see it: its main window, started once, and the dialogs it raises answered.</summary>
Public Module App

    Private started As Boolean

    ''' <summary>MAINFORM's default instance, shown as the program's start shows it.</summary>
    Public Function Main() As SelnoNix.MAINFORM
        Dim form = SelnoNix.My.MyProject.Forms.MAINFORM
        If Not started Then
            started = True
            form.Show()
            Pump()
        End If
        Return form
    End Function

    ''' <summary>Lets the form's pending events run.</summary>
    Public Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Public Sub Click(item As BarItem)
        item.PerformClick()
        Pump()
    End Sub

    ''' <summary>Scans a tag into a sales, estimate or return bill as the barcode reader does (text, then Enter),
    ''' confirming the item dialog.</summary>
    Public Sub Scan(bill As Form, tag As String)
        Dialogs.OnDialog(Of SelnoNix.frmJwelldata)(Sub(d) d.BTNOk.PerformClick())
        Dim box = bill.Controls.Find("TBatchNo", True).Single()
        box.Text = tag
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
        For i = 1 To 20
            Pump()
        Next
    End Sub

End Module

''' <summary>Signs in through the program's own login, as a user does from the application menu.</summary>
Public Module Session

    ''' <summary>Saves a connection profile for a company database, as the Connection screen stores it.</summary>
    Public Sub SaveProfile(profile As String, database As String)
        Dim path = System.IO.Path.Combine(Application.StartupPath, "Sqlcompany.telvirix")
        IO.File.WriteAllText(path, String.Join(",", {profile, "127.0.0.1", database, "SQL", SqlStandIn.User, SqlStandIn.Password, "SelnoNix", "30"}) & "~")
    End Sub

    ''' <summary>Clicks Login, fills the Logon dialog and continues the trial. Returns the main window.</summary>
    Public Function Login(database As String, user As String, password As String) As SelnoNix.MAINFORM
        Dim main = App.Main()
        If main.Menu_Logout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then App.Click(main.Menu_Logout)
        SaveProfile(database, database)
        Dim company = CStr(SqlStandIn.Scalar(database, "Select Name From Master_Company Where ID=1"))
        Dialogs.Answer("Will You Continue Trial Version?", "Yes")
        Dialogs.OnDialog(Of SelnoNix.Logon)(
            Sub(logon)
                logon.Connectiontxt.Text = database
                logon.Companytxt.Text = company
                logon.Usernametxt.Text = user
                logon.Passwordtxt.Text = password
                logon.btnLogin.PerformClick()
                If logon.Visible Then logon.Cancel_Button.PerformClick()
            End Sub)
        App.Click(main.Menu_Login)
        Return main
    End Function

End Module
