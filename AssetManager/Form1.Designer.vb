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
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssetManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewAssetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddLabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddNewSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddNewComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.LabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SoftwaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotWorkingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RamWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HDDViseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabViseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.RentalComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OwnedComputersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewSoftwaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AssetManagementToolStripMenuItem, Me.OrganisationDetailsToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(556, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.LoginToolStripMenuItem.Text = "&Login"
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
        Me.AssetManagementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewAssetToolStripMenuItem, Me.AddNewProductToolStripMenuItem, Me.ToolStripSeparator1, Me.AddLabToolStripMenuItem, Me.ToolStripSeparator5, Me.AddNewSoftwareToolStripMenuItem, Me.SoftwareTypeToolStripMenuItem, Me.ToolStripSeparator2, Me.AddNewComputerToolStripMenuItem, Me.ToolStripSeparator10, Me.StockToolStripMenuItem, Me.ToolStripSeparator11, Me.NotWorkingToolStripMenuItem})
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
        'AddNewProductToolStripMenuItem
        '
        Me.AddNewProductToolStripMenuItem.Name = "AddNewProductToolStripMenuItem"
        Me.AddNewProductToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddNewProductToolStripMenuItem.Text = "&Add New Product"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'AddLabToolStripMenuItem
        '
        Me.AddLabToolStripMenuItem.Name = "AddLabToolStripMenuItem"
        Me.AddLabToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddLabToolStripMenuItem.Text = "&Add Lab"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(199, 6)
        '
        'AddNewSoftwareToolStripMenuItem
        '
        Me.AddNewSoftwareToolStripMenuItem.Name = "AddNewSoftwareToolStripMenuItem"
        Me.AddNewSoftwareToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddNewSoftwareToolStripMenuItem.Text = "&Add New Software"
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
        Me.AddNewComputerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RentalToolStripMenuItem, Me.OwnedToolStripMenuItem})
        Me.AddNewComputerToolStripMenuItem.Name = "AddNewComputerToolStripMenuItem"
        Me.AddNewComputerToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AddNewComputerToolStripMenuItem.Text = "Add New &Computer"
        '
        'RentalToolStripMenuItem
        '
        Me.RentalToolStripMenuItem.Name = "RentalToolStripMenuItem"
        Me.RentalToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.RentalToolStripMenuItem.Text = "&Rental"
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
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AssetsToolStripMenuItem, Me.ProductsToolStripMenuItem, Me.ToolStripSeparator8, Me.LabsToolStripMenuItem, Me.ToolStripSeparator6, Me.SoftwaresToolStripMenuItem, Me.ToolStripSeparator7, Me.ComputersToolStripMenuItem, Me.ToolStripSeparator9, Me.VendorsToolStripMenuItem, Me.ToolStripSeparator12, Me.ViewStockToolStripMenuItem, Me.ToolStripSeparator13, Me.NotWorkingListToolStripMenuItem})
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
        'LabsToolStripMenuItem
        '
        Me.LabsToolStripMenuItem.Name = "LabsToolStripMenuItem"
        Me.LabsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.LabsToolStripMenuItem.Text = "&Labs"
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
        'ViewStockToolStripMenuItem
        '
        Me.ViewStockToolStripMenuItem.Name = "ViewStockToolStripMenuItem"
        Me.ViewStockToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ViewStockToolStripMenuItem.Text = "&Stock"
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
        Me.ViewComputersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RamWiseToolStripMenuItem, Me.HDDViseToolStripMenuItem, Me.LabViseToolStripMenuItem, Me.ToolStripSeparator3, Me.RentalComputersToolStripMenuItem, Me.OwnedComputersToolStripMenuItem, Me.ToolStripSeparator4, Me.ALLToolStripMenuItem})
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
        'LabViseToolStripMenuItem
        '
        Me.LabViseToolStripMenuItem.Name = "LabViseToolStripMenuItem"
        Me.LabViseToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LabViseToolStripMenuItem.Text = "Lab &Vise"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(173, 6)
        '
        'RentalComputersToolStripMenuItem
        '
        Me.RentalComputersToolStripMenuItem.Name = "RentalComputersToolStripMenuItem"
        Me.RentalComputersToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.RentalComputersToolStripMenuItem.Text = "&Rental Computers"
        '
        'OwnedComputersToolStripMenuItem
        '
        Me.OwnedComputersToolStripMenuItem.Name = "OwnedComputersToolStripMenuItem"
        Me.OwnedComputersToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OwnedComputersToolStripMenuItem.Text = "&Owned Computers"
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
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents LabViseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSoftwaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddNewComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OwnedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OwnedComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddLabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotWorkingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotWorkingListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator

End Class
