Imports System.IO

Public Class ComputerTests
    ''' <summary>
    ''' Joins every ComputerDet column with '|' in SQLite, so one ExecuteScalar through Sql returns
    ''' a whole stored row as a single string. The CD, DVD and floppy flags come back as 1 or 0
    ''' here, while the View Computers grid shows the same values as True or False.
    ''' </summary>
    Private Const Stored As String = "select PCID||'|'||ComputerName||'|'||LabName||'|'||Ram||'|'||HDD||'|'||Processor||'|'||CDROM||'|'||DVDROM||'|'||FloppyDrive||'|'||Type||'|'||VendorName from ComputerDet"

    ''' <summary>
    ''' Stores one lab so that LabName has an item at index 0, then logs in, opens the window
    ''' through the given entry and fills it. The caller chooses Rental or Owned by the entry it
    ''' passes.
    ''' </summary>
    Private Shared Function Opened(ByVal menu As ToolStripMenuItem) As Asset_Manager.ComputerAdd
        Sql("insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
        LogIn("admin", "admin")
        menu.PerformClick()
        Return Filled(App.ComputerAdd)
    End Function

    ''' <summary>Fills for one computer every field of the window, which each load clears.</summary>
    Private Shared Function Filled(ByVal window As Asset_Manager.ComputerAdd) As Asset_Manager.ComputerAdd
        window.ComName.Text = "Physics 1"
        window.LabName.SelectedIndex = 0
        window.Ramc.SelectedItem = "1 GB"
        window.hddc.SelectedItem = "80 GB"
        window.prolist.Text = "Intel Core i3"
        window.cdRom.SelectedItem = "Yes"
        window.dvdrom.SelectedItem = "No"
        window.fDriv.SelectedItem = "No"
        Return window
    End Function

    <Fact>
    Public Sub RentalComputerIsStoredAndViewComputersUpdatesIt()
        Run(Sub()
                Sql("insert into VendorDet values('ACME', '12345', 'main road')")
                Dim window = Opened(Main.RentalToolStripMenuItem)
                ' With no computer stored, the window proposes the ID ending in 01. After a
                ' successful add it proposes the next one in the same window.
                Assert.Equal("TELVOMEX-01", window.PcId.Text)
                Assert.Equal("Computer Added Successfully", Answer(Sub() window.Button1.PerformClick()))
                Assert.Equal("TELVOMEX-01|Physics 1|PHYSICS|1 GB|80 GB|Intel Core i3|1|0|0|Rental|ACME", Sql(Stored))
                ' Besides the database row, the add writes the processor name as the last line of
                ' auto.db.
                Assert.Equal("Intel Core i3", File.ReadAllLines("auto.db").Last())
                Assert.Equal("TELVOMEX-02", window.PcId.Text)

                Main.ComputersToolStripMenuItem.PerformClick()
                Dim view = App.View_Computers
                ' The grid holds the flags as booleans, so they print as True/False, unlike the
                ' 1/0 that the Stored query returns.
                Assert.Equal({"TELVOMEX-01|Physics 1|PHYSICS|1 GB|80 GB|Intel Core i3|True|False|False|Rental|ACME"}, Cells(view.DataGridView1))
                ' Update with no edit answers Nothing TO Update. Only after a cell is edited and
                ' committed does the same button store the change.
                Assert.Equal("Nothing TO Update", Answer(Sub() view.Button1.PerformClick()))
                ' Column 3 is Ram, after PCID, ComputerName and LabName, so the edit turns 1 GB
                ' into 2 GB.
                view.DataGridView1.CurrentCell = view.DataGridView1.Rows(0).Cells(3)
                view.DataGridView1.BeginEdit(True)
                view.DataGridView1.EditingControl.Text = "2 GB"
                view.DataGridView1.EndEdit()
                Assert.Equal("Updated Successfully", Answer(Sub() view.Button1.PerformClick()))
                Assert.Equal("2 GB", Sql("select Ram from ComputerDet"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OwnedComputersAreStoredWithoutAVendorOtherSizesFirst()
        Run(Sub()
                ' Computers TELVOMEX-01 to TELVOMEX-07 are stored with only their ID, so the
                ' window must propose TELVOMEX-08 next.
                Sql(String.Concat(Enumerable.Range(1, 7).Select(Function(i) $"insert into ComputerDet (PCID) values('TELVOMEX-0{i}');")))
                Dim window = Opened(Main.OwnedToolStripMenuItem)
                Assert.Equal("TELVOMEX-08", window.PcId.Text)
                ' With Other chosen for RAM and HDD, the sizes are taken from the oth and HDoth
                ' boxes, and the row stores 4 GB and 160 GB.
                window.Ramc.SelectedItem = "Other"
                window.oth.Text = "4 GB"
                window.hddc.SelectedItem = "Other"
                window.HDoth.Text = "160 GB"
                Assert.Equal("Computer Added Successfully", Answer(Sub() window.Button1.PerformClick()))
                Assert.Equal("TELVOMEX-08|Physics 1|PHYSICS|4 GB|160 GB|Intel Core i3|1|0|0|Owned|N.A", Sql(Stored & " where PCID = 'TELVOMEX-08'"))
                ' The next computer, in the same window, can take listed sizes again.
                Assert.True(window.Ramc.Enabled And window.hddc.Enabled)
                ' Filled picks the listed sizes again. The second row holding 1 GB and 80 GB shows
                ' that the earlier Other choice did not carry over, and the ID moves on from 09 to
                ' 10.
                Assert.Equal("Computer Added Successfully", Answer(Sub() Filled(window).Button1.PerformClick()))
                Assert.Equal("TELVOMEX-09|Physics 1|PHYSICS|1 GB|80 GB|Intel Core i3|1|0|0|Owned|N.A", Sql(Stored & " where PCID = 'TELVOMEX-09'"))
                Assert.Equal("TELVOMEX-10", window.PcId.Text)
                Assert.Equal("Add New Owned Computer", window.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankFieldIsMarkedAndNothingStored()
        Run(Sub()
                Dim window = Opened(Main.OwnedToolStripMenuItem)
                window.ComName.Text = ""
                ' No message box opens, so Answer returns Nothing. The blank name is marked
                ' through ErrorProvider1 instead, and the table stays empty.
                Assert.Null(Answer(Sub() window.Button1.PerformClick()))
                Assert.Equal("Required Field", window.ErrorProvider1.GetError(window.ComName))
                Assert.Equal(0L, Sql("select count(*) from ComputerDet"))
            End Sub)
    End Sub

    <Fact>
    Public Sub RentalWithNoVendorExplainsAndCloses()
        Run(Sub()
                LogIn("admin", "admin")
                Dim text = Answer(Sub()
                                      Main.RentalToolStripMenuItem.PerformClick()
                                      Dim window = App.ComputerAdd
                                      ' Waits, pumping messages, until the window hides or ten
                                      ' seconds pass. This lets Answer dismiss the vendor message
                                      ' and lets the window close inside the action.
                                      Dim until = Date.Now.AddSeconds(10)
                                      While window.Visible AndAlso Date.Now < until
                                          Application.DoEvents()
                                      End While
                                  End Sub)
                Assert.StartsWith("No Vendor Found In Database", text)
                Assert.False(App.ComputerAdd.Visible)
            End Sub)
    End Sub
End Class
