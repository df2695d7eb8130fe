''' <summary>
''' Checks, for each menu entry and window pair in Windows, that after an admin login the entry
''' shows the window and a click on the window's Button2 disposes it rather than only hiding it. A
''' product and a lab are stored first. Member finds the entry and the window by name through
''' reflection, so each string must match a member name exactly.
''' </summary>
Public Class CancelTests
    ''' <summary>The menu entry that opens an entry window, and the window.</summary>
    Public Shared ReadOnly Windows As New TheoryData(Of String, String) From {
        {"CreateNewAssetToolStripMenuItem", "CreateAsset"}, {"VendorToolStripMenuItem", "VendorDetails"},
        {"OwnedToolStripMenuItem", "ComputerAdd"}, {"AddNewProductToolStripMenuItem", "productdetails"},
        {"SoftwareTypeToolStripMenuItem", "sType"}, {"AddNewSoftwareToolStripMenuItem", "SoftwareDetalis"}}

    <Theory, MemberData(NameOf(Windows))>
    Public Sub CancelClosesTheWindow(ByVal menu As String, ByVal window As String)
        Run(Sub()
                Sql("insert into product values('PC', 'desktop'); insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Dim opened = Member(Of Form)(App, window)
                Assert.True(opened.Visible)
                Member(Of Button)(opened, "Button2").PerformClick()
                Assert.True(opened.IsDisposed)
            End Sub)
    End Sub
End Class
