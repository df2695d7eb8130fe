''' <summary>
''' Each theory runs once for Stock and once for NotWorking, both tables of product and quantity
''' pairs. The editing entry opens a writable grid whose Button1 stores an edited quantity, and the
''' view entry opens the same window with its grid read-only.
''' </summary>
Public Class StockTests
    ''' <summary>The menu entry that edits, the one that only views, the window, its table.</summary>
    Public Shared ReadOnly Windows As New TheoryData(Of String, String, String, String) From {
        {"StockToolStripMenuItem", "ViewStockToolStripMenuItem", "Stock_details", "Stock"},
        {"NotWorkingToolStripMenuItem", "NotWorkingListToolStripMenuItem", "NtWorking_details", "NotWorking"}}

    ''' <summary>
    ''' Looks the window up again on each call, so assertions read the grid of whichever instance
    ''' My.Forms holds at that moment.
    ''' </summary>
    Private Shared Function Grid(ByVal window As String) As DataGridView
        Return Member(Of DataGridView)(Member(Of Form)(App, window), "DataGridView1")
    End Function

    <Theory, MemberData(NameOf(Windows))>
    Public Sub ShowsEachProductsQuantityAndStoresAnEditedOne(ByVal menu As String, ByVal viewMenu As String, ByVal window As String, ByVal table As String)
        Run(Sub()
                ' Two products, one at 0, give the rows PC|0 and UPS|2.
                Sql("insert into " & table & " values('PC', 0); insert into " & table & " values('UPS', 2)")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Dim view = Grid(window)
                Dim update = Member(Of Button)(Member(Of Form)(App, window), "Button1")
                Assert.Equal({"PC|0", "UPS|2"}, Cells(view))
                Assert.False(view.ReadOnly)
                ' Update with no edit answers Nothing TO Update and stores nothing.
                Assert.Equal("Nothing TO Update", Answer(Sub() update.PerformClick()))
                ' Cell 1 is Quantity. EndEdit commits the 5 so that the update button finds a
                ' change, and Sql reads it back as a Long.
                view.CurrentCell = view.Rows(0).Cells(1)
                view.BeginEdit(True)
                view.EditingControl.Text = "5"
                view.EndEdit()
                Assert.Equal("Updated Successfully", Answer(Sub() update.PerformClick()))
                Assert.Equal(5L, Sql("select Quantity from " & table & " where Product = 'PC'"))
            End Sub)
    End Sub

    <Theory, MemberData(NameOf(Windows))>
    Public Sub ViewMenuShowsTheGridReadOnlyUntilTheEditingEntryOpensIt(ByVal menu As String, ByVal viewMenu As String, ByVal window As String, ByVal table As String)
        Run(Sub()
                Sql("insert into " & table & " values('PC', 3)")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, viewMenu).PerformClick()
                Assert.Equal({"PC|3"}, Cells(Grid(window)))
                Assert.True(Grid(window).ReadOnly)
                ' Opening the editing entry makes the grid that the view entry left read-only
                ' writable again.
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Assert.False(Grid(window).ReadOnly)
            End Sub)
    End Sub
End Class
