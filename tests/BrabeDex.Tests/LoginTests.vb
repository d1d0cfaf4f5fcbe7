''' <summary>The start: log in and reach the main window.</summary>
Public Class LoginTests
    Inherits Ui

    <Fact>
    Public Sub AdministratorReachesMainWindowWithQuickLaunch()
        Run(Sub()
                   Forms.frmLogin.Show()
                   Forms.frmLogin.txtUserName.Text = "admin"
                   Forms.frmLogin.txtPassword.Text = "admin"
                   ' Valid admin credentials should open the main window, with the quick launch as
                   ' one of its MDI children.
                   Ui.Click(Forms.frmLogin.btnLogin)
                   Assert.True(Forms.frmMain.Visible)
                   ' frmLogin.admin keeps the name that logged in.
                   Assert.Equal("admin", Forms.frmLogin.admin)
                   Assert.Contains(Forms.frmQuickLaunch, Forms.frmMain.MdiChildren)
                   Assert.Equal("Store Administrator (Administrator)", Forms.frmQuickLaunch.lblUserName.Text)
                   ' After login the company name label no longer reads "Demo".
                   Assert.NotEqual("Demo", Forms.frmMain.lblCompanyName.Text)
               End Sub)
        ' A successful login shows no message box at all.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Run(Sub()
                   Forms.frmLogin.Show()
                   Forms.frmLogin.txtUserName.Text = "admin"
                   Forms.frmLogin.txtPassword.Text = "wrong"
                   Ui.Click(Forms.frmLogin.btnLogin)
                   ' After a wrong password the main window stays hidden and the login form stays
                   ' open.
                   Assert.False(Forms.frmMain.Visible)
                   Assert.True(Forms.frmLogin.Visible)
               End Sub)
        ' A wrong password gives exactly one message.
        Assert.Equal({"Invalid User Name or Password!"}, Messages)
    End Sub
End Class
