''' <summary>
''' Checks that at start the main window is titled Asset Manager and only its File menu is enabled.
''' It also checks that Exit, after a login and an opened Add Lab window, leaves no window open.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensLockedWithOnlyTheFileMenu()
        Run(Sub()
                Assert.Equal("Asset Manager", Main.Text)
                Dim enabled = Main.MenuStrip1.Items.Cast(Of ToolStripItem).Where(Function(i) i.Enabled).Select(Function(i) i.Text)
                Assert.Equal({"&File"}, enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramsWindows()
        Run(Sub()
                LogIn("admin", "admin")
                Main.AddLabToolStripMenuItem.PerformClick()
                Main.ExitToolStripMenuItem.PerformClick()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class
