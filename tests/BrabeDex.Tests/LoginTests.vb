''' <summary>The start: log in and reach the main window.</summary>
Public Class LoginTests
    Private ReadOnly ui As New Ui

    Public Sub New()
        Ui.NewDatabase()
    End Sub

    <Fact>
    Public Sub AdministratorReachesMainWindowWithQuickLaunch()
        ui.Run(Sub()
                   frmLogin.Show()
                   frmLogin.txtUserName.Text = "admin"
                   frmLogin.txtPassword.Text = "admin"
                   Ui.Click(frmLogin.btnLogin)
                   Assert.True(frmMain.Visible)
                   Assert.Equal("admin", frmLogin.admin)
                   Assert.Contains(frmQuickLaunch, frmMain.MdiChildren)
                   Assert.Equal("Administrator (Administrator)", frmQuickLaunch.lblUserName.Text)
                   Assert.NotEqual("Demo", frmMain.lblCompanyName.Text)
               End Sub)
        Assert.Empty(ui.Messages)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ui.Run(Sub()
                   frmLogin.Show()
                   frmLogin.txtUserName.Text = "admin"
                   frmLogin.txtPassword.Text = "wrong"
                   Ui.Click(frmLogin.btnLogin)
                   Assert.False(frmMain.Visible)
                   Assert.True(frmLogin.Visible)
               End Sub)
        Assert.Equal({"Invalid User Name or Password!"}, ui.Messages)
    End Sub
End Class
