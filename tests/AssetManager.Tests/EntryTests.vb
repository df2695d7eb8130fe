''' <summary>
''' Drives each Add window from the main menu after an admin login. It checks what each window
''' stores through Sql and what the matching View window's grid then lists. It also checks that an
''' Add which throws leaves the next Add able to store. The lab test follows how the proposed LAB
''' code advances and what happens when a proposed code is taken.
''' </summary>
Public Class EntryTests
    <Fact>
    Public Sub AddLabProposesTheNextCodeAndStoresTheNameUpperCased()
        Run(Sub()
                LogIn("admin", "admin")
                Main.AddLabToolStripMenuItem.PerformClick()
                Dim window = App.LabDetails
                ' With LabDetails empty, the proposal is LAB - 01. After the add, the window stays
                ' open and proposes LAB - 02.
                Assert.Equal("LAB - 01", window.LabCode.Text)
                window.LabName.Text = "physics"
                window.LabDisc.Text = "first floor"
                window.Button1.PerformClick()
                Assert.Equal("LAB - 02", window.LabCode.Text)
                Main.LabsToolStripMenuItem.PerformClick()
                ' The name typed as physics is stored upper-cased as PHYSICS, while the
                ' description keeps its case.
                Assert.Equal({"LAB - 01|PHYSICS|first floor"}, Cells(App.View_labs.DataGridView1))
                ' Past nine the number keeps two digits.
                Sql(String.Concat(Enumerable.Range(3, 7).Select(Function(i) $"insert into LabDetails values('LAB - 0{i}', 'L{i}', '');")))
                window.LabName.Text = "chemistry"
                window.Button1.PerformClick()
                Assert.Equal("LAB - 10", window.LabCode.Text)
                ' A code that another user took meanwhile is refused aloud, and the next one proposed.
                Sql("insert into LabDetails values('LAB - 10', 'BIOLOGY', '')")
                window.LabName.Text = "biology"
                Assert.StartsWith("Some Error Occurred", Answer(Sub() window.Button1.PerformClick()))
                Assert.Equal("LAB - 11", window.LabCode.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddProductStoresItWithEmptyStockAndNotWorkingRows()
        Run(Sub()
                LogIn("admin", "admin")
                Main.AddNewProductToolStripMenuItem.PerformClick()
                App.productdetails.proname.Text = "pc"
                App.productdetails.proDis.Text = "desktop"
                Assert.StartsWith("New Product Added Successfully", Answer(Sub() App.productdetails.Button1.PerformClick()))
                ' A new product gets both a Stock row and a NotWorking row with quantity 0, under
                ' the upper-cased name PC. Sql returns SQLite integers as Long, hence 0L.
                Assert.Equal(0L, Sql("select Quantity from Stock where Product = 'PC'"))
                Assert.Equal(0L, Sql("select Quantity from NotWorking where Product = 'PC'"))
                Main.ProductsToolStripMenuItem.PerformClick()
                Assert.Equal({"PC|desktop"}, Cells(App.View_Products.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddSoftwareOfAnAddedTypeListsItInViewSoftwares()
        Run(Sub()
                LogIn("admin", "admin")
                Main.SoftwareTypeToolStripMenuItem.PerformClick()
                App.sType.SofType.Text = "OS"
                App.sType.sofDis.Text = "operating systems"
                App.sType.Button1.PerformClick()
                Main.AddNewSoftwareToolStripMenuItem.PerformClick()
                Dim window = App.SoftwareDetalis
                ' The type just added through sType is the one the software window shows when it
                ' opens.
                Assert.Equal("OS", window.SoftType.Text)
                window.SoftName.Text = "Linux"
                window.NoDisk.Value = 1
                window.NoCopies.Value = 10
                Assert.Equal("Software Added Successfully", Answer(Sub() window.Button1.PerformClick()))
                Main.SoftwaresToolStripMenuItem.PerformClick()
                ' The row reads name, type, disks and copies.
                Assert.Equal({"Linux|OS|1|10"}, Cells(App.View_Softwares.DataGridView1))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddRentalVendorListsItInViewVendors()
        Run(Sub()
                LogIn("admin", "admin")
                Main.VendorToolStripMenuItem.PerformClick()
                App.VendorDetails.venName.Text = "acme"
                App.VendorDetails.venCon.Text = "12345"
                App.VendorDetails.venAddr.Text = "main road"
                App.VendorDetails.Button1.PerformClick()
                Main.VendorsToolStripMenuItem.PerformClick()
                ' The vendor name is upper-cased like lab names, while the contact and address are
                ' kept as typed.
                Assert.Equal({"ACME|12345|main road"}, Cells(App.View_vendors.DataGridView1))
            End Sub)
    End Sub

    ''' <summary>The menu entry, its window and the table that its Add stores into.</summary>
    Public Shared ReadOnly AddWindows As New TheoryData(Of String, String, String) From {
        {"VendorToolStripMenuItem", "VendorDetails", "VendorDet"},
        {"SoftwareTypeToolStripMenuItem", "sType", "Softwaretype"},
        {"AddNewSoftwareToolStripMenuItem", "SoftwareDetalis", "SoftwareDetails"}}

    <Theory, MemberData(NameOf(AddWindows))>
    Public Sub AnAddThatFailsLeavesTheNextOneWorking(ByVal menu As String, ByVal window As String, ByVal table As String)
        Run(Sub()
                ' Storing type OS first gives the software window a type to select.
                Sql("insert into Softwaretype values('OS', 'operating systems')")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Dim form = Member(Of Form)(App, window)
                ' Every TextBox placed directly on the form gets x, so the later Add has text in
                ' each box.
                For Each box In form.Controls.OfType(Of TextBox)()
                    box.Text = "x"
                Next
                Dim add = Member(Of Button)(form, "Button1")
                ' The count is taken before the failing Add, so the final check proves that
                ' exactly one row was stored afterwards.
                Dim stored = CLng(Sql("select count(*) from " & table))
                ' With its file gone, SQLite opens a new empty database, where the insert fails.
                IO.File.Move("bratavo.ddb", "kept.ddb")
                ' The failed insert surfaces here as an exception from PerformClick.
                Assert.ThrowsAny(Of Exception)(Sub() add.PerformClick())
                ' SQLite created an empty bratavo.ddb. It is deleted first because File.Move does
                ' not overwrite an existing file.
                IO.File.Delete("bratavo.ddb")
                IO.File.Move("kept.ddb", "bratavo.ddb")
                ' Answer dismisses whatever message the retry shows. The count growing by one
                ' proves that the earlier failure left the window able to store.
                Answer(Sub() add.PerformClick())
                Assert.Equal(stored + 1, Sql("select count(*) from " & table))
            End Sub)
    End Sub
End Class
