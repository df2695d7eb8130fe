<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssetManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewAssetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddNewComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OwnedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotWorkingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrganisationDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SoftwaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotWorkingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RamWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HDDViseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSoftwaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.AssetManagementToolStripMenuItem, Me.OrganisationDetailsToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(556, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ChangePasswordToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.LoginToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem4.Text = "&Login"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "&Change Password"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'AssetManagementToolStripMenuItem
        '
        Me.AssetManagementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewAssetToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripSeparator1, Me.ToolStripMenuItem9, Me.ToolStripSeparator5, Me.ToolStripMenuItem5, Me.SoftwareTypeToolStripMenuItem, Me.ToolStripSeparator2, Me.AddNewComputerToolStripMenuItem, Me.ToolStripSeparator10, Me.StockToolStripMenuItem, Me.ToolStripSeparator11, Me.NotWorkingToolStripMenuItem})
        Me.AssetManagementToolStripMenuItem.Name = "AssetManagementToolStripMenuItem"
        Me.AssetManagementToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.AssetManagementToolStripMenuItem.Text = "&Asset Management"
        '
        'CreateNewAssetToolStripMenuItem
        '
        Me.CreateNewAssetToolStripMenuItem.Name = "CreateNewAssetToolStripMenuItem"
        Me.CreateNewAssetToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CreateNewAssetToolStripMenuItem.Text = "&Create New Asset"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem8.Text = "&Add New Product"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem9.Text = "&Add Lab"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(199, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem5.Text = "&Add New Software"
        '
        'SoftwareTypeToolStripMenuItem
        '
        Me.SoftwareTypeToolStripMenuItem.Name = "SoftwareTypeToolStripMenuItem"
        Me.SoftwareTypeToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SoftwareTypeToolStripMenuItem.Text = "Add New &Software Type"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(199, 6)
        '
        'AddNewComputerToolStripMenuItem
        '
        Me.AddNewComputerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeToolStripMenuItem, Me.OwnedToolStripMenuItem})
        Me.AddNewComputerToolStripMenuItem.Name = "AddNewComputerToolStripMenuItem"
        Me.AddNewComputerToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddNewComputerToolStripMenuItem.Text = "Add New &Computer"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.TypeToolStripMenuItem.Text = "&Rental"
        '
        'OwnedToolStripMenuItem
        '
        Me.OwnedToolStripMenuItem.Name = "OwnedToolStripMenuItem"
        Me.OwnedToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.OwnedToolStripMenuItem.Text = "&Owned"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(199, 6)
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.StockToolStripMenuItem.Text = "&Stock"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(199, 6)
        '
        'NotWorkingToolStripMenuItem
        '
        Me.NotWorkingToolStripMenuItem.Name = "NotWorkingToolStripMenuItem"
        Me.NotWorkingToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.NotWorkingToolStripMenuItem.Text = "&Not Working"
        '
        'OrganisationDetailsToolStripMenuItem
        '
        Me.OrganisationDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VendorToolStripMenuItem})
        Me.OrganisationDetailsToolStripMenuItem.Name = "OrganisationDetailsToolStripMenuItem"
        Me.OrganisationDetailsToolStripMenuItem.Size = New System.Drawing.Size(115, 20)
        Me.OrganisationDetailsToolStripMenuItem.Text = "&Organisation Details"
        '
        'VendorToolStripMenuItem
        '
        Me.VendorToolStripMenuItem.Name = "VendorToolStripMenuItem"
        Me.VendorToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.VendorToolStripMenuItem.Text = "&Add Rental Vendor"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AssetsToolStripMenuItem, Me.ProductsToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripMenuItem10, Me.ToolStripSeparator6, Me.SoftwaresToolStripMenuItem, Me.ToolStripSeparator7, Me.ComputersToolStripMenuItem, Me.ToolStripSeparator9, Me.VendorsToolStripMenuItem, Me.ToolStripSeparator12, Me.StockToolStripMenuItem1, Me.ToolStripSeparator13, Me.NotWorkingListToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'AssetsToolStripMenuItem
        '
        Me.AssetsToolStripMenuItem.Name = "AssetsToolStripMenuItem"
        Me.AssetsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AssetsToolStripMenuItem.Text = "&Assets"
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ProductsToolStripMenuItem.Text = "&Products"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(160, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem10.Text = "&Labs"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(160, 6)
        '
        'SoftwaresToolStripMenuItem
        '
        Me.SoftwaresToolStripMenuItem.Name = "SoftwaresToolStripMenuItem"
        Me.SoftwaresToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SoftwaresToolStripMenuItem.Text = "&Softwares"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(160, 6)
        '
        'ComputersToolStripMenuItem
        '
        Me.ComputersToolStripMenuItem.Name = "ComputersToolStripMenuItem"
        Me.ComputersToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ComputersToolStripMenuItem.Text = "&Computers"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(160, 6)
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.VendorsToolStripMenuItem.Text = "&Vendors"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(160, 6)
        '
        'StockToolStripMenuItem1
        '
        Me.StockToolStripMenuItem1.Name = "StockToolStripMenuItem1"
        Me.StockToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.StockToolStripMenuItem1.Text = "&Stock"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(160, 6)
        '
        'NotWorkingListToolStripMenuItem
        '
        Me.NotWorkingListToolStripMenuItem.Name = "NotWorkingListToolStripMenuItem"
        Me.NotWorkingListToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NotWorkingListToolStripMenuItem.Text = "&Not Working List"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewComputersToolStripMenuItem, Me.ViewSoftwaresToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.ReportToolStripMenuItem.Text = "&Report"
        '
        'ViewComputersToolStripMenuItem
        '
        Me.ViewComputersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RamWiseToolStripMenuItem, Me.HDDViseToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripSeparator4, Me.ALLToolStripMenuItem})
        Me.ViewComputersToolStripMenuItem.Name = "ViewComputersToolStripMenuItem"
        Me.ViewComputersToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ViewComputersToolStripMenuItem.Text = "&View Computers"
        '
        'RamWiseToolStripMenuItem
        '
        Me.RamWiseToolStripMenuItem.Name = "RamWiseToolStripMenuItem"
        Me.RamWiseToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.RamWiseToolStripMenuItem.Text = "&Ram Vise"
        '
        'HDDViseToolStripMenuItem
        '
        Me.HDDViseToolStripMenuItem.Name = "HDDViseToolStripMenuItem"
        Me.HDDViseToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.HDDViseToolStripMenuItem.Text = "&HDD Vise"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem1.Text = "Lab &Vise"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(173, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem6.Text = "&Rental Computers"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem7.Text = "&Owned Computers"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(173, 6)
        '
        'ALLToolStripMenuItem
        '
        Me.ALLToolStripMenuItem.Name = "ALLToolStripMenuItem"
        Me.ALLToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ALLToolStripMenuItem.Text = "View A&ll Computers"
        '
        'ViewSoftwaresToolStripMenuItem
        '
        Me.ViewSoftwaresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllSoftwareToolStripMenuItem})
        Me.ViewSoftwaresToolStripMenuItem.Name = "ViewSoftwaresToolStripMenuItem"
        Me.ViewSoftwaresToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ViewSoftwaresToolStripMenuItem.Text = "View S&oftwares"
        '
        'AllSoftwareToolStripMenuItem
        '
        Me.AllSoftwareToolStripMenuItem.Name = "AllSoftwareToolStripMenuItem"
        Me.AllSoftwareToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.AllSoftwareToolStripMenuItem.Text = "All Softwa&re"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 417)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Asset Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssetManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewAssetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganisationDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RamWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HDDViseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSoftwaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddNewComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OwnedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotWorkingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotWorkingListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator

End Class
