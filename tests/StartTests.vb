Imports DevExpress.XtraBars

''' <summary>
''' Checks on the main window: its menus before anyone logs in, the skin picked in the gallery and
''' read back at the next start, and a connection profile saved to a file and loaded back through
''' the saved-profile list.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Program_starts_logged_out()
        ' A main window of its own: the shared one may have been signed in by another test.
        Dim main As New SelnoNix.MAINFORM()
        main.Show()
        App.Pump()
        Assert.True(main.Visible)
        ' Logged out, the login, connection and new company items are shown and logout is hidden,
        ' and the account and sales ribbon pages are not visible.
        Assert.Equal(BarItemVisibility.Always, main.Menu_Login.Visibility)
        Assert.Equal(BarItemVisibility.Always, main.Menu_Connection.Visibility)
        Assert.Equal(BarItemVisibility.Always, main.Menu_NewCompany.Visibility)
        Assert.Equal(BarItemVisibility.Never, main.Menu_Logout.Visibility)
        Assert.False(main.RBN_ACCOUNT.Visible)
        Assert.False(main.RBN_SALES.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub Skin_picked_in_the_gallery_is_read_at_the_next_start()
        Dim main = Session.Login(SqlStandIn.NewCompany("SKINSHOP"), "ADMIN", "admin")
        Dim path = IO.Path.Combine(Application.StartupPath, "skin.telvirix")
        ' The Finally deletes the skin file, so a window opened later in this run does not pick up
        ' Springtime.
        Try
            ' The Skins tab shows its gallery, where Springtime is clicked.
            DirectCast(main.Controls.Find("tab_RBN_SKIN", True).Single(), Button).PerformClick()
            App.Pump()
            ' Find searches all nested controls, and Single throws unless exactly one control has
            ' that name, so a missing or doubled gallery button fails here.
            DirectCast(main.Controls.Find("gallery_Springtime", True).Single(), Button).PerformClick()
            Assert.Equal("Springtime", IO.File.ReadAllText(path))
            ' The next start sets the default skin first, then takes the saved one.
            Dim nextStart As New SelnoNix.MAINFORM()
            nextStart.Show()
            App.Pump()
            nextStart.Close()
            Assert.Equal("Springtime", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub Connection_profile_is_saved_and_loaded_back()
        Dim main = App.Main()
        Dim path = IO.Path.Combine(Application.StartupPath, "Sqlcompany.telvirix")
        ' The file is deleted first, so the text compared below can only be what this test stored.
        IO.File.Delete(path)
        Dim loaded As New Dictionary(Of String, String)
        ' The handler is given before the menu click at the end of the test, which opens the
        ' Connection form that the handler fills.
        Dialogs.OnDialog(Of SelnoNix.Connection)(
            Sub(con)
                con.Connectiontxt.Text = "Shop"
                con.Servernametxt.Text = "127.0.0.1"
                con.Databasetxt.Text = "SHOP2526"
                con.Authendicationtxt.Text = "SQL"
                con.IDtxt.Text = "sa"
                con.Passwordtxt.Text = "selnonix"
                con.Companytxt.Text = "Shop"
                con.Timeouttxt.Text = "30"
                con.btnShow.PerformClick()
                ' Load it back through the saved-profile list.
                For Each box In {con.Servernametxt, con.Databasetxt, con.Authendicationtxt}
                    ' Server, database and authentication are cleared, so the values read
                    ' afterwards can only come from the loaded profile.
                    box.Text = ""
                Next
                ' Given before BTN_Search opens the saved-profile list. The second argument is a
                ' condition on its grid having rows; once it holds, the first row is picked and
                ' confirmed.
                Dialogs.OnDialog(Of SelnoNix.Logon_Search)(
                    Sub(search)
                        search.dgv.CurrentCell = search.dgv.Rows(0).Cells(0)
                        search.btnOk.PerformClick()
                    End Sub, Function(search) search.dgv.Rows.Count > 0)
                con.BTN_Search.PerformClick()
                loaded("server") = con.Servernametxt.Text
                loaded("database") = con.Databasetxt.Text
                loaded("auth") = con.Authendicationtxt.Text
                con.Close()
            End Sub)
        App.Click(main.Menu_Connection)
        ' Eight fields joined by commas, in the order the form's boxes were filled, from
        ' connection name to timeout.
        Assert.Equal("Shop,127.0.0.1,SHOP2526,SQL,sa,selnonix,Shop,30", IO.File.ReadAllText(path))
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Stored Successfully"))
        Assert.Equal("127.0.0.1", loaded("server"))
        Assert.Equal("SHOP2526", loaded("database"))
        Assert.Equal("SQL", loaded("auth"))
    End Sub

End Class
