<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_vendors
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BrataVoDataSet5 = New Asset_Manager.BrataVoDataSet5()
        Me.VendorDetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorDetTableAdapter = New Asset_Manager.BrataVoDataSet5TableAdapters.VendorDetTableAdapter()
        Me.VennameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VennoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VenaddrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrataVoDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorDetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "All Vendors"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VennameDataGridViewTextBoxColumn, Me.VennoDataGridViewTextBoxColumn, Me.VenaddrDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VendorDetBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(338, 300)
        Me.DataGridView1.TabIndex = 6
        '
        'BrataVoDataSet5
        '
        Me.BrataVoDataSet5.DataSetName = "BrataVoDataSet5"
        Me.BrataVoDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorDetBindingSource
        '
        Me.VendorDetBindingSource.DataMember = "VendorDet"
        Me.VendorDetBindingSource.DataSource = Me.BrataVoDataSet5
        '
        'VendorDetTableAdapter
        '
        Me.VendorDetTableAdapter.ClearBeforeFill = True
        '
        'VennameDataGridViewTextBoxColumn
        '
        Me.VennameDataGridViewTextBoxColumn.DataPropertyName = "Ven_name"
        Me.VennameDataGridViewTextBoxColumn.HeaderText = "Vendor Name"
        Me.VennameDataGridViewTextBoxColumn.Name = "VennameDataGridViewTextBoxColumn"
        Me.VennameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VennoDataGridViewTextBoxColumn
        '
        Me.VennoDataGridViewTextBoxColumn.DataPropertyName = "Ven_no"
        Me.VennoDataGridViewTextBoxColumn.HeaderText = "Vendor Number"
        Me.VennoDataGridViewTextBoxColumn.Name = "VennoDataGridViewTextBoxColumn"
        Me.VennoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VenaddrDataGridViewTextBoxColumn
        '
        Me.VenaddrDataGridViewTextBoxColumn.DataPropertyName = "Ven_addr"
        Me.VenaddrDataGridViewTextBoxColumn.HeaderText = "Vendor Address"
        Me.VenaddrDataGridViewTextBoxColumn.Name = "VenaddrDataGridViewTextBoxColumn"
        Me.VenaddrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'View_vendors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 369)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "View_vendors"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Vendors"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrataVoDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorDetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BrataVoDataSet5 As Asset_Manager.BrataVoDataSet5
    Friend WithEvents VendorDetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorDetTableAdapter As Asset_Manager.BrataVoDataSet5TableAdapters.VendorDetTableAdapter
    Friend WithEvents VennameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VennoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VenaddrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
