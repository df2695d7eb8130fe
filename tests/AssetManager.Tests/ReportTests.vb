Imports System.IO

Public Class ReportTests
    ''' <summary>
    ''' These are the rows as the grid prints them, so the 1/0 flags from the insert below appear as
    ''' True/False.
    ''' </summary>
    Private Const Owned As String = "TELVOMEX-01|Physics 1|PHYSICS|2 GB|80 GB|Intel Core i3|True|False|False|Owned|N.A"
    Private Const Rented As String = "TELVOMEX-02|Chemistry 1|CHEMISTRY|1 GB|40 GB|AMD|False|True|False|Rental|ACME"

    ''' <summary>Each report's menu entry and window, and the rows it shows in their order.</summary>
    Public Shared ReadOnly Reports As New TheoryData(Of String, String, String()) From {
        {"RamWiseToolStripMenuItem", "Ramvise", {Rented, Owned}}, {"HDDViseToolStripMenuItem", "HDDVISE", {Rented, Owned}},
        {"LabViseToolStripMenuItem", "LabVise", {Rented, Owned}}, {"RentalComputersToolStripMenuItem", "Rentalmac", {Rented}},
        {"OwnedComputersToolStripMenuItem", "Ownedmac", {Owned}}, {"ALLToolStripMenuItem", "AllCom", {Owned, Rented}},
        {"AllSoftwareToolStripMenuItem", "AllSoft", {"Linux|OS|1|10"}}}

    <Theory, MemberData(NameOf(Reports))>
    Public Sub ShowsItsRowsAndExportsThemToEachFormat(ByVal menu As String, ByVal window As String, ByVal rows As String())
        Run(Sub()
                Sql("insert into ComputerDet values('TELVOMEX-01', 'Physics 1', 'PHYSICS', '2 GB', '80 GB', 'Intel Core i3', 1, 0, 0, 'Owned', 'N.A');" &
                    "insert into ComputerDet values('TELVOMEX-02', 'Chemistry 1', 'CHEMISTRY', '1 GB', '40 GB', 'AMD', 0, 1, 0, 'Rental', 'ACME');" &
                    "insert into SoftwareDetails values('Linux', 'OS', 1, 10)")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Dim report = Member(Of Form)(App, window)
                ' CrystalReportViewer1 is read as a DataGridView. Rented's 1 GB, 40 GB and
                ' CHEMISTRY each sort before Owned's values, and those three reports list Rented
                ' first, while AllCom lists the rows in ID order.
                Assert.Equal(rows, Cells(Member(Of DataGridView)(report, "CrystalReportViewer1")))
                ' The dialog opens where it was last used: the user picks this folder. It holds
                ' bratavo.ddb and auto.db, then one file more for each export.
                Member(Of SaveFileDialog)(report, "exportDialog").InitialDirectory = Directory.GetCurrentDirectory()
                ' Counts the exports saved so far. The folder starts with bratavo.ddb and auto.db,
                ' so it should hold 2 + saved files; after the first two exports, that is 4.
                Dim saved = 0
                For Each button In {"exExport", "docExport", "pdfExport", "htmlExport"}
                    Dim export = Member(Of ToolStripButton)(report, button)
                    ' Cancel in the save dialog writes no file and shows no message. Save writes
                    ' one file and answers Exported Successfully.
                    Assert.Null(Answer(Sub() export.PerformClick(), "Cancel"))
                    Assert.Equal(2 + saved, Directory.GetFiles(".").Length)
                    Assert.Equal("Exported Successfully", Answer(Sub() export.PerformClick(), "Save"))
                    saved += 1
                    Assert.Equal(2 + saved, Directory.GetFiles(".").Length)
                Next
                ' Only the HTML export ends in .htm, so Single finds it. Its first line is not a
                ' row, and each later line carries a row's values separated by tabs.
                Dim written = Directory.GetFiles(".", "*.htm").Single()
                Assert.Equal(rows.Select(Function(row) row.Replace("|", vbTab)), File.ReadAllLines(written).Skip(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewComputersGeneratesTheAllComputersReport()
        Run(Sub()
                Sql("insert into ComputerDet values('TELVOMEX-01', 'Physics 1', 'PHYSICS', '1 GB', '80 GB', 'Intel Core i3', 1, 0, 0, 'Owned', 'N.A')")
                LogIn("admin", "admin")
                Main.ComputersToolStripMenuItem.PerformClick()
                App.View_Computers.Button2.PerformClick()
                ' Button2 in View Computers opens AllCom inside the main window, maximized, with
                ' the one stored computer as its only row.
                Assert.Same(Main, App.AllCom.MdiParent)
                Assert.Equal(FormWindowState.Maximized, App.AllCom.WindowState)
                Assert.Equal(1, App.AllCom.CrystalReportViewer1.Rows.Count)
            End Sub)
    End Sub
End Class
