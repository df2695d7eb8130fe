''' <summary>
''' Logs in and out through the main menu and changes the password through CLogin. It checks the
''' messages, which menus a login unlocks, and what Form1.UserName holds.
''' </summary>
Public Class LoginTests
    ''' <summary>
    ''' True only when all four menus that a login enables are enabled.
    ''' </summary>
    Private Shared Function Unlocked() As Boolean
        Return Main.AssetManagementToolStripMenuItem.Enabled And Main.OrganisationDetailsToolStripMenuItem.Enabled And Main.ReportToolStripMenuItem.Enabled And Main.ViewToolStripMenuItem.Enabled
    End Function

    <Fact>
    Public Sub WrongPasswordStaysLockedRightOneUnlocksAndLogOutLocksAgain()
        Run(Sub()
                Assert.Equal("Wrong User Name Or Password", LogIn("admin", "wrong"))
                Assert.False(Main.ViewToolStripMenuItem.Enabled)
                ' A successful login shows no message, so LogIn returns Nothing.
                Assert.Null(LogIn("admin", "admin"))
                Assert.True(Unlocked())
                Assert.Equal("admin", Asset_Manager.Form1.UserName)
                ' Clicking the Login entry while logged in logs out: all four menus lock again and
                ' UserName becomes empty.
                Main.LoginToolStripMenuItem.PerformClick()
                Assert.False(Main.AssetManagementToolStripMenuItem.Enabled Or Main.OrganisationDetailsToolStripMenuItem.Enabled Or Main.ReportToolStripMenuItem.Enabled Or Main.ViewToolStripMenuItem.Enabled)
                Assert.Equal("", Asset_Manager.Form1.UserName)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangedPasswordReplacesTheOldOne()
        Run(Sub()
                ' The change is made without logging in. Each wrong field gets its own message,
                ' and once the change succeeds the old password no longer logs in.
                Main.ChangePasswordToolStripMenuItem.PerformClick()
                Dim box = App.CLogin
                box.UsernameTextBox.Text = "admin"
                box.OldPasswordTextBox.Text = "admin"
                box.NewPasswordTextBox.Text = "secret"
                box.ConfirmPasswordTextBox.Text = "secrets"
                Assert.Equal("New Password And Confirm Password Do Not Match", Answer(Sub() box.OK.PerformClick()))
                box.ConfirmPasswordTextBox.Text = "secret"
                box.OldPasswordTextBox.Text = "wrong"
                Assert.Equal("Wrong User Name Or Old Password", Answer(Sub() box.OK.PerformClick()))
                box.OldPasswordTextBox.Text = "admin"
                Assert.Equal("Password Changed Successfully", Answer(Sub() box.OK.PerformClick()))
                Assert.Equal("Wrong User Name Or Password", LogIn("admin", "admin"))
                Assert.Null(LogIn("admin", "secret"))
                Assert.True(Unlocked())
            End Sub)
    End Sub
End Class
