<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_Softwares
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SoftwareNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoftwareTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoDiskDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoCopiesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoftwareDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrataVoDataSet3 = New Asset_Manager.BrataVoDataSet3()
        Me.SoftwareDetailsTableAdapter = New Asset_Manager.BrataVoDataSet3TableAdapters.SoftwareDetailsTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoftwareDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrataVoDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "View All Softwares"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SoftwareNameDataGridViewTextBoxColumn, Me.SoftwareTypeDataGridViewTextBoxColumn, Me.NoDiskDataGridViewTextBoxColumn, Me.NoCopiesDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.SoftwareDetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(17, 49)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(442, 278)
        Me.DataGridView1.TabIndex = 4
        '
        'SoftwareNameDataGridViewTextBoxColumn
        '
        Me.SoftwareNameDataGridViewTextBoxColumn.DataPropertyName = "SoftwareName"
        Me.SoftwareNameDataGridViewTextBoxColumn.HeaderText = "Software Name"
        Me.SoftwareNameDataGridViewTextBoxColumn.Name = "SoftwareNameDataGridViewTextBoxColumn"
        Me.SoftwareNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SoftwareTypeDataGridViewTextBoxColumn
        '
        Me.SoftwareTypeDataGridViewTextBoxColumn.DataPropertyName = "SoftwareType"
        Me.SoftwareTypeDataGridViewTextBoxColumn.HeaderText = "Software Type"
        Me.SoftwareTypeDataGridViewTextBoxColumn.Name = "SoftwareTypeDataGridViewTextBoxColumn"
        Me.SoftwareTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoDiskDataGridViewTextBoxColumn
        '
        Me.NoDiskDataGridViewTextBoxColumn.DataPropertyName = "NoDisk"
        Me.NoDiskDataGridViewTextBoxColumn.HeaderText = "Number Of Disk"
        Me.NoDiskDataGridViewTextBoxColumn.Name = "NoDiskDataGridViewTextBoxColumn"
        Me.NoDiskDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoCopiesDataGridViewTextBoxColumn
        '
        Me.NoCopiesDataGridViewTextBoxColumn.DataPropertyName = "NoCopies"
        Me.NoCopiesDataGridViewTextBoxColumn.HeaderText = "Number Of Copies"
        Me.NoCopiesDataGridViewTextBoxColumn.Name = "NoCopiesDataGridViewTextBoxColumn"
        Me.NoCopiesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SoftwareDetailsBindingSource
        '
        Me.SoftwareDetailsBindingSource.DataMember = "SoftwareDetails"
        Me.SoftwareDetailsBindingSource.DataSource = Me.BrataVoDataSet3
        '
        'BrataVoDataSet3
        '
        Me.BrataVoDataSet3.DataSetName = "BrataVoDataSet3"
        Me.BrataVoDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SoftwareDetailsTableAdapter
        '
        Me.SoftwareDetailsTableAdapter.ClearBeforeFill = True
        '
        'View_Softwares
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 344)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "View_Softwares"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View All Softwares"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoftwareDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrataVoDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BrataVoDataSet3 As Asset_Manager.BrataVoDataSet3
    Friend WithEvents SoftwareDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoftwareDetailsTableAdapter As Asset_Manager.BrataVoDataSet3TableAdapters.SoftwareDetailsTableAdapter
    Friend WithEvents SoftwareNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoftwareTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDiskDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoCopiesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
