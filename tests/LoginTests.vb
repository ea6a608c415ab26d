Imports DevExpress.XtraBars

Public Class LoginTests

    <Fact>
    Public Sub Admin_logs_in_on_the_trial_and_sees_the_granted_pages()
        Dim db = SqlStandIn.NewCompany("LOGIN1")
        Dim main = Session.Login(db, "ADMIN", "admin")
        Assert.Equal(BarItemVisibility.Always, main.Menu_Logout.Visibility)
        Assert.Equal(BarItemVisibility.Never, main.Menu_Login.Visibility)
        Assert.Equal("ADMIN", main.Username.Caption)
        Assert.True(main.RBN_SALES.Visible)
        Assert.True(main.RBN_ACCOUNT.Visible)
        ' The trial question is a message box; with no answer registered for it Dialogs presses
        ' OK, and Messages keeps its text for this check.
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Will You Continue Trial Version?"))
        App.Click(main.Menu_Logout)
        Assert.Equal(BarItemVisibility.Always, main.Menu_Login.Visibility)
        Assert.False(main.RBN_SALES.Visible)
    End Sub

    <Fact>
    Public Sub Wrong_password_is_refused()
        Dim db = SqlStandIn.NewCompany("LOGIN2")
        Dim main = Session.Login(db, "ADMIN", "wrong")
        ' A refused login leaves the Login item showing, and the refusal reaches the user as a
        ' message box whose text Dialogs records.
        Assert.Equal(BarItemVisibility.Always, main.Menu_Login.Visibility)
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Invalid password"))
    End Sub

End Class
