Imports System.IO

Public Class ReportTests
    ''' <summary>Each report's menu entry and window.</summary>
    Public Shared ReadOnly Reports As New TheoryData(Of String, String) From {
        {"RamWiseToolStripMenuItem", "Ramvise"}, {"HDDViseToolStripMenuItem", "HDDVISE"}, {"ToolStripMenuItem1", "LabVise"},
        {"ToolStripMenuItem6", "Rentalmac"}, {"ToolStripMenuItem7", "Ownedmac"}, {"ALLToolStripMenuItem", "AllCom"},
        {"AllSoftwareToolStripMenuItem", "AllSoft"}}

    <Theory, MemberData(NameOf(Reports))>
    Public Sub ShowsTheRowsAndExportsThemToEachFormat(ByVal menu As String, ByVal window As String)
        Run(Sub()
                Sql("insert into ComputerDet values('TELVOMEX-01', 'Physics 1', 'PHYSICS', '1 GB', '80 GB', 'Intel Core i3', 1, 0, 0, 'Rental', 'ACME'); insert into SoftwareDetails values('Linux', 'OS', 1, 10)")
                LogIn("admin", "admin")
                Member(Of ToolStripMenuItem)(Main, menu).PerformClick()
                Dim report = Member(Of Form)(App, window)
                Dim row = If(window = "AllSoft", "Linux|OS|1|10", "TELVOMEX-01|Physics 1|PHYSICS|1 GB|80 GB|Intel Core i3|True|False|False|Rental|ACME")
                Assert.Equal({row}, Cells(Member(Of DataGridView)(report, "CrystalReportViewer1")))
                ' The dialog opens where it was last used: the user picks this folder. It holds
                ' bratavo.ddb and auto.db, then one file more for each export.
                Member(Of SaveFileDialog)(report, "exportDialog").InitialDirectory = Directory.GetCurrentDirectory()
                Dim saved = 0
                For Each button In {"exExport", "docExport", "pdfExport", "htmlExport"}
                    Dim export = Member(Of ToolStripButton)(report, button)
                    Assert.Null(Answer(Sub() export.PerformClick(), "Cancel"))
                    Assert.Equal(2 + saved, Directory.GetFiles(".").Length)
                    Assert.Equal("Exported Successfully", Answer(Sub() export.PerformClick(), "Save"))
                    saved += 1
                    Assert.Equal(2 + saved, Directory.GetFiles(".").Length)
                Next
                Dim written = Directory.GetFiles(".", "*.htm").Single()
                Assert.Equal(row.Replace("|", vbTab), File.ReadAllLines(written)(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewComputersGeneratesTheAllComputersReport()
        Run(Sub()
                Sql("insert into ComputerDet values('TELVOMEX-01', 'Physics 1', 'PHYSICS', '1 GB', '80 GB', 'Intel Core i3', 1, 0, 0, 'Owned', 'N.A')")
                LogIn("admin", "admin")
                Main.ComputersToolStripMenuItem.PerformClick()
                App.View_Computers.Button2.PerformClick()
                Assert.Same(Main, App.AllCom.MdiParent)
                Assert.Equal(FormWindowState.Maximized, App.AllCom.WindowState)
                Assert.Equal(1, App.AllCom.CrystalReportViewer1.Rows.Count)
            End Sub)
    End Sub
End Class
