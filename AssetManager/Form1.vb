''' <summary>
''' Serves as the MDI main window: it gates the application's menus on a login state and opens every
''' other screen as a child window inside itself. Lock and UnLock switch between two states by
''' changing the login item's caption and enabling or disabling the four main menus, and the login
''' handler reads that caption back to decide whether to log in or log out. The shared UserName
''' field holds the current user and is cleared on logout. Every other handler follows one pattern:
''' make a form's default instance a child of this window, apply any mode it needs, then show it.
''' </summary>
Public Class Form1
    Public Shared UserName As String
    Dim con As New System.Data.OleDb.OleDbConnection(Global.My.Settings.BrataVoConnectionString)

    Dim dt As New DataTable

    ''' <summary>
    ''' Read only in Form1_Load, so it must be set before this form loads; it defaults to False,
    ''' which starts the application locked.
    ''' </summary>
    Public valid As Boolean
    ''' <summary>
    ''' Sets the caption to exactly "&amp;Login", which LoginToolStripMenuItem_Click compares
    ''' against, so the caption doubles as the logged-out flag; the ampersand is part of the stored
    ''' text and marks the keyboard mnemonic.
    ''' </summary>
    Sub Lock()
        LoginToolStripMenuItem.Text = "&Login"
        AssetManagementToolStripMenuItem.Enabled = False
        OrganisationDetailsToolStripMenuItem.Enabled = False
        ReportToolStripMenuItem.Enabled = False
        ViewToolStripMenuItem.Enabled = False

    End Sub
    ''' <summary>
    ''' Mirrors Lock: the "&amp;LogOut" caption is the logged-in flag that the login handler checks
    ''' before logging out.
    ''' </summary>
    Sub UnLock()
        LoginToolStripMenuItem.Text = "&LogOut"
        AssetManagementToolStripMenuItem.Enabled = True
        OrganisationDetailsToolStripMenuItem.Enabled = True
        ReportToolStripMenuItem.Enabled = True
        ViewToolStripMenuItem.Enabled = True

    End Sub

    ''' <summary>
    ''' Picks the menu state once, when the form first loads; later changes to valid have no effect
    ''' until something calls Lock or UnLock.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If valid = False Then
            Lock()
        Else
            UnLock()
        End If
    End Sub


    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click
        ' The caption is the only login state kept here: "&Login" opens the login box, and
        ' "&LogOut" clears the user and relocks. A caption matching neither string does nothing.
        If LoginToolStripMenuItem.Text = "&Login" Then
            ' The login box is shown without a modal wait, so this handler does not unlock
            ' anything itself; the menus stay locked until UnLock runs elsewhere.
            LoginBox.MdiParent = Me
            LoginBox.Show()

        ElseIf LoginToolStripMenuItem.Text = "&LogOut" Then
            ' Clearing the shared user name before locking means any screen that reads
            ' Form1.UserName sees no user once the menus are disabled.
            UserName = ""
            Me.Lock()
        End If

    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        CLogin.MdiParent = Me
        CLogin.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closes all open forms, child windows included, and ends the message loop.
        Application.Exit()
    End Sub

    Private Sub CreateNewAssetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNewAssetToolStripMenuItem.Click
        CreateAsset.MdiParent = Me
        CreateAsset.Show()
    End Sub


    Private Sub RentalComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentalComputersToolStripMenuItem.Click
        Rentalmac.MdiParent = Me
        ' WindowState is set before Show so the child opens maximized inside this window rather
        ' than at its default size.
        Rentalmac.WindowState = FormWindowState.Maximized
        Rentalmac.Show()
    End Sub

    Private Sub VendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorToolStripMenuItem.Click
        VendorDetails.MdiParent = Me
        VendorDetails.Show()
    End Sub

    Private Sub AddNewProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewProductToolStripMenuItem.Click
        productdetails.MdiParent = Me
        productdetails.Show()
    End Sub

    Private Sub AddLabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLabToolStripMenuItem.Click
        LabDetails.MdiParent = Me
        LabDetails.Show()
    End Sub

    Private Sub AddNewSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewSoftwareToolStripMenuItem.Click
        SoftwareDetalis.MdiParent = Me
        SoftwareDetalis.Show()
    End Sub

    Private Sub SoftwareTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareTypeToolStripMenuItem.Click
        sType.MdiParent = Me
        sType.Show()
    End Sub

    Private Sub RentalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentalToolStripMenuItem.Click
        ComputerAdd.MdiParent = Me
        ' ComputerAdd is shared by both the Rental and Owned menu items, so Type must be set
        ' before Show. If the form is already open, this changes the mode of the window that is
        ' showing.
        ComputerAdd.Type = "Rental"
        ComputerAdd.Show()
    End Sub

    Private Sub OwnedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OwnedToolStripMenuItem.Click
        ComputerAdd.MdiParent = Me
        ComputerAdd.Type = "Owned"
        ComputerAdd.Show()
    End Sub

    Private Sub AssetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssetsToolStripMenuItem.Click
        View_Asset.MdiParent = Me
        View_Asset.Show()
    End Sub

    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem.Click
        View_Products.MdiParent = Me
        View_Products.Show()
    End Sub

    Private Sub LabsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabsToolStripMenuItem.Click
        View_labs.MdiParent = Me
        View_labs.Show()
        
    End Sub

    Private Sub SoftwaresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwaresToolStripMenuItem.Click
        View_Softwares.MdiParent = Me
        View_Softwares.Show()
    End Sub

    Private Sub ComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputersToolStripMenuItem.Click
        View_Computers.MdiParent = Me
        View_Computers.Show()
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
        View_vendors.MdiParent = Me
        View_vendors.Show()
    End Sub

    Private Sub StockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockToolStripMenuItem.Click
        Stock_details.MdiParent = Me
        ' The Stock menu opens the grid as editable, while ViewStock opens the same default
        ' instance read-only. Whichever item was clicked last decides the mode, including for a
        ' window that is already open.
        Stock_details.DataGridView1.ReadOnly = False
        Stock_details.Show()
    End Sub

    Private Sub LessThan256RamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RamWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RamWiseToolStripMenuItem.Click
        Ramvise.MdiParent = Me
        Ramvise.WindowState = FormWindowState.Maximized
        Ramvise.Show()
    End Sub

    Private Sub HDDViseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HDDViseToolStripMenuItem.Click
        HDDVISE.MdiParent = Me
        HDDVISE.WindowState = FormWindowState.Maximized
        HDDVISE.Show()
    End Sub

    Private Sub LabViseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabViseToolStripMenuItem.Click
        LabVise.MdiParent = Me
        LabVise.WindowState = FormWindowState.Maximized
        LabVise.Show()
    End Sub

    Private Sub OwnedComputersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OwnedComputersToolStripMenuItem.Click
        Ownedmac.MdiParent = Me
        Ownedmac.WindowState = FormWindowState.Maximized
        Ownedmac.Show()
    End Sub

    Private Sub ALLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem.Click
        AllCom.MdiParent = Me
        AllCom.WindowState = FormWindowState.Maximized
        AllCom.Show()
    End Sub

    Private Sub AllSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllSoftwareToolStripMenuItem.Click
        AllSoft.MdiParent = Me
        AllSoft.WindowState = FormWindowState.Maximized
        AllSoft.Show()
    End Sub

    Private Sub NotWorkingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotWorkingToolStripMenuItem.Click
        NtWorking_details.MdiParent = Me
        ' The same form serves both editing, here, and the read-only list below; the ReadOnly flag
        ' set before Show is the only difference between them.
        NtWorking_details.DataGridView1.ReadOnly = False
        NtWorking_details.Show()
    End Sub

    Private Sub NotWorkingListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotWorkingListToolStripMenuItem.Click
        NtWorking_details.MdiParent = Me
        ' Read-only counterpart of NotWorkingToolStripMenuItem_Click. Because the instance is
        ' shared, this also locks a grid that was opened earlier for editing.
        NtWorking_details.DataGridView1.ReadOnly = True
        NtWorking_details.Show()
    End Sub

    Private Sub ViewStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewStockToolStripMenuItem.Click
        Stock_details.MdiParent = Me
        ' Read-only counterpart of StockToolStripMenuItem_Click on the same Stock_details
        ' instance.
        Stock_details.DataGridView1.ReadOnly = True
        Stock_details.Show()
    End Sub

    Private Sub ExtendedHardWareDetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
