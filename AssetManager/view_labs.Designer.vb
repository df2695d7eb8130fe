<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class View_labs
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BrataVoDataSet2 = New Asset_Manager.BrataVoDataSet2()
        Me.LabDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabDetailsTableAdapter = New Asset_Manager.BrataVoDataSet2TableAdapters.LabDetailsTableAdapter()
        Me.LabCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabDisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrataVoDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "All Labs"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LabCodeDataGridViewTextBoxColumn, Me.LabNameDataGridViewTextBoxColumn, Me.LabDisDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LabDetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(398, 311)
        Me.DataGridView1.TabIndex = 4
        '
        'BrataVoDataSet2
        '
        Me.BrataVoDataSet2.DataSetName = "BrataVoDataSet2"
        Me.BrataVoDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabDetailsBindingSource
        '
        Me.LabDetailsBindingSource.DataMember = "LabDetails"
        Me.LabDetailsBindingSource.DataSource = Me.BrataVoDataSet2
        '
        'LabDetailsTableAdapter
        '
        Me.LabDetailsTableAdapter.ClearBeforeFill = True
        '
        'LabCodeDataGridViewTextBoxColumn
        '
        Me.LabCodeDataGridViewTextBoxColumn.DataPropertyName = "LabCode"
        Me.LabCodeDataGridViewTextBoxColumn.HeaderText = "Lab Code"
        Me.LabCodeDataGridViewTextBoxColumn.Name = "LabCodeDataGridViewTextBoxColumn"
        '
        'LabNameDataGridViewTextBoxColumn
        '
        Me.LabNameDataGridViewTextBoxColumn.DataPropertyName = "LabName"
        Me.LabNameDataGridViewTextBoxColumn.HeaderText = "Lab Name"
        Me.LabNameDataGridViewTextBoxColumn.Name = "LabNameDataGridViewTextBoxColumn"
        '
        'LabDisDataGridViewTextBoxColumn
        '
        Me.LabDisDataGridViewTextBoxColumn.DataPropertyName = "LabDis"
        Me.LabDisDataGridViewTextBoxColumn.HeaderText = "Lab Discription"
        Me.LabDisDataGridViewTextBoxColumn.Name = "LabDisDataGridViewTextBoxColumn"
        '
        'View_labs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 389)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "View_labs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Labs"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrataVoDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BrataVoDataSet2 As Asset_Manager.BrataVoDataSet2
    Friend WithEvents LabDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabDetailsTableAdapter As Asset_Manager.BrataVoDataSet2TableAdapters.LabDetailsTableAdapter
    Friend WithEvents LabCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabDisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
