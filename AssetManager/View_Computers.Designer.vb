<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_Computers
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ComputerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HDDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProcessorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CDROMDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DVDROMDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FloppyDriveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ComputerDetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrataVoDataSet4 = New Asset_Manager.BrataVoDataSet4
        Me.ComputerDetTableAdapter = New Asset_Manager.BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputerDetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrataVoDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(228, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "All Computers"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PCIDDataGridViewTextBoxColumn, Me.ComputerNameDataGridViewTextBoxColumn, Me.LabNameDataGridViewTextBoxColumn, Me.RamDataGridViewTextBoxColumn, Me.HDDDataGridViewTextBoxColumn, Me.ProcessorDataGridViewTextBoxColumn, Me.CDROMDataGridViewCheckBoxColumn, Me.DVDROMDataGridViewCheckBoxColumn, Me.FloppyDriveDataGridViewCheckBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.VendorNameDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ComputerDetBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(759, 334)
        Me.DataGridView1.TabIndex = 5
        '
        'PCIDDataGridViewTextBoxColumn
        '
        Me.PCIDDataGridViewTextBoxColumn.DataPropertyName = "PCID"
        Me.PCIDDataGridViewTextBoxColumn.HeaderText = "PC ID"
        Me.PCIDDataGridViewTextBoxColumn.Name = "PCIDDataGridViewTextBoxColumn"
        '
        'ComputerNameDataGridViewTextBoxColumn
        '
        Me.ComputerNameDataGridViewTextBoxColumn.DataPropertyName = "ComputerName"
        Me.ComputerNameDataGridViewTextBoxColumn.HeaderText = "Computer Name"
        Me.ComputerNameDataGridViewTextBoxColumn.Name = "ComputerNameDataGridViewTextBoxColumn"
        '
        'LabNameDataGridViewTextBoxColumn
        '
        Me.LabNameDataGridViewTextBoxColumn.DataPropertyName = "LabName"
        Me.LabNameDataGridViewTextBoxColumn.HeaderText = "Lab Name"
        Me.LabNameDataGridViewTextBoxColumn.Name = "LabNameDataGridViewTextBoxColumn"
        '
        'RamDataGridViewTextBoxColumn
        '
        Me.RamDataGridViewTextBoxColumn.DataPropertyName = "Ram"
        Me.RamDataGridViewTextBoxColumn.HeaderText = "Ram"
        Me.RamDataGridViewTextBoxColumn.Name = "RamDataGridViewTextBoxColumn"
        '
        'HDDDataGridViewTextBoxColumn
        '
        Me.HDDDataGridViewTextBoxColumn.DataPropertyName = "HDD"
        Me.HDDDataGridViewTextBoxColumn.HeaderText = "HDD"
        Me.HDDDataGridViewTextBoxColumn.Name = "HDDDataGridViewTextBoxColumn"
        '
        'ProcessorDataGridViewTextBoxColumn
        '
        Me.ProcessorDataGridViewTextBoxColumn.DataPropertyName = "Processor"
        Me.ProcessorDataGridViewTextBoxColumn.HeaderText = "Processor"
        Me.ProcessorDataGridViewTextBoxColumn.Name = "ProcessorDataGridViewTextBoxColumn"
        '
        'CDROMDataGridViewCheckBoxColumn
        '
        Me.CDROMDataGridViewCheckBoxColumn.DataPropertyName = "CDROM"
        Me.CDROMDataGridViewCheckBoxColumn.HeaderText = "CD ROM"
        Me.CDROMDataGridViewCheckBoxColumn.Name = "CDROMDataGridViewCheckBoxColumn"
        '
        'DVDROMDataGridViewCheckBoxColumn
        '
        Me.DVDROMDataGridViewCheckBoxColumn.DataPropertyName = "DVDROM"
        Me.DVDROMDataGridViewCheckBoxColumn.HeaderText = "DVD ROM"
        Me.DVDROMDataGridViewCheckBoxColumn.Name = "DVDROMDataGridViewCheckBoxColumn"
        '
        'FloppyDriveDataGridViewCheckBoxColumn
        '
        Me.FloppyDriveDataGridViewCheckBoxColumn.DataPropertyName = "FloppyDrive"
        Me.FloppyDriveDataGridViewCheckBoxColumn.HeaderText = "Floppy Drive"
        Me.FloppyDriveDataGridViewCheckBoxColumn.Name = "FloppyDriveDataGridViewCheckBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'VendorNameDataGridViewTextBoxColumn
        '
        Me.VendorNameDataGridViewTextBoxColumn.DataPropertyName = "VendorName"
        Me.VendorNameDataGridViewTextBoxColumn.HeaderText = "Vendor Name"
        Me.VendorNameDataGridViewTextBoxColumn.Name = "VendorNameDataGridViewTextBoxColumn"
        '
        'ComputerDetBindingSource
        '
        Me.ComputerDetBindingSource.DataMember = "ComputerDet"
        Me.ComputerDetBindingSource.DataSource = Me.BrataVoDataSet4
        '
        'BrataVoDataSet4
        '
        Me.BrataVoDataSet4.DataSetName = "BrataVoDataSet4"
        Me.BrataVoDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComputerDetTableAdapter
        '
        Me.ComputerDetTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(12, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "UPDATE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(201, 388)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(553, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "CLICK TO GENERATE REPORT"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'View_Computers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 417)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "View_Computers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Computers"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputerDetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrataVoDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BrataVoDataSet4 As Asset_Manager.BrataVoDataSet4
    Friend WithEvents ComputerDetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComputerDetTableAdapter As Asset_Manager.BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
    Friend WithEvents PCIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComputerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcessorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDROMDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DVDROMDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FloppyDriveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
