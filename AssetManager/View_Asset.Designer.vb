<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_Asset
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PronameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssetSrNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssetNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrataVoDataSet = New Asset_Manager.BrataVoDataSet()
        Me.AssetTableAdapter = New Asset_Manager.BrataVoDataSetTableAdapters.AssetTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrataVoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PronameDataGridViewTextBoxColumn, Me.AssetSrNoDataGridViewTextBoxColumn, Me.LabNameDataGridViewTextBoxColumn, Me.AssetNameDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AssetBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 39)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(493, 334)
        Me.DataGridView1.TabIndex = 0
        '
        'PronameDataGridViewTextBoxColumn
        '
        Me.PronameDataGridViewTextBoxColumn.DataPropertyName = "Pro_name"
        Me.PronameDataGridViewTextBoxColumn.HeaderText = "Product Name"
        Me.PronameDataGridViewTextBoxColumn.Name = "PronameDataGridViewTextBoxColumn"
        Me.PronameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AssetSrNoDataGridViewTextBoxColumn
        '
        Me.AssetSrNoDataGridViewTextBoxColumn.DataPropertyName = "AssetSrNo"
        Me.AssetSrNoDataGridViewTextBoxColumn.HeaderText = "Asset Sr Number"
        Me.AssetSrNoDataGridViewTextBoxColumn.Name = "AssetSrNoDataGridViewTextBoxColumn"
        Me.AssetSrNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LabNameDataGridViewTextBoxColumn
        '
        Me.LabNameDataGridViewTextBoxColumn.DataPropertyName = "LabName"
        Me.LabNameDataGridViewTextBoxColumn.HeaderText = "Lab Name"
        Me.LabNameDataGridViewTextBoxColumn.Name = "LabNameDataGridViewTextBoxColumn"
        Me.LabNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AssetNameDataGridViewTextBoxColumn
        '
        Me.AssetNameDataGridViewTextBoxColumn.DataPropertyName = "AssetName"
        Me.AssetNameDataGridViewTextBoxColumn.HeaderText = "Asset Name"
        Me.AssetNameDataGridViewTextBoxColumn.Name = "AssetNameDataGridViewTextBoxColumn"
        Me.AssetNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AssetBindingSource
        '
        Me.AssetBindingSource.DataMember = "Asset"
        Me.AssetBindingSource.DataSource = Me.BrataVoDataSet
        '
        'BrataVoDataSet
        '
        Me.BrataVoDataSet.DataSetName = "BrataVoDataSet"
        Me.BrataVoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssetTableAdapter
        '
        Me.AssetTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(99, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "View All Asset"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'View_Asset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 391)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "View_Asset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Asset"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrataVoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BrataVoDataSet As Asset_Manager.BrataVoDataSet
    Friend WithEvents AssetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssetTableAdapter As Asset_Manager.BrataVoDataSetTableAdapters.AssetTableAdapter
    Friend WithEvents PronameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssetSrNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssetNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
