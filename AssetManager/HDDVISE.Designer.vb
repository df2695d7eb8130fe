<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HDDVISE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HDDVISE))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.exExport = New System.Windows.Forms.ToolStripButton
        Me.docExport = New System.Windows.Forms.ToolStripButton
        Me.pdfExport = New System.Windows.Forms.ToolStripButton
        Me.htmlExport = New System.Windows.Forms.ToolStripButton
        Me.exportDialog = New System.Windows.Forms.SaveFileDialog
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.AutoSize = True
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 25)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowExportButton = False
        Me.CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.ShowRefreshButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(564, 450)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.exExport, Me.docExport, Me.pdfExport, Me.htmlExport})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(564, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(90, 22)
        Me.ToolStripLabel1.Text = "Export Report To"
        '
        'exExport
        '
        Me.exExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.exExport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exExport.Image = CType(resources.GetObject("exExport.Image"), System.Drawing.Image)
        Me.exExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.exExport.Name = "exExport"
        Me.exExport.Size = New System.Drawing.Size(103, 22)
        Me.exExport.Text = "Ms Excel Format"
        '
        'docExport
        '
        Me.docExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.docExport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.docExport.Image = CType(resources.GetObject("docExport.Image"), System.Drawing.Image)
        Me.docExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.docExport.Name = "docExport"
        Me.docExport.Size = New System.Drawing.Size(104, 22)
        Me.docExport.Text = "Ms Word Format"
        '
        'pdfExport
        '
        Me.pdfExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.pdfExport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdfExport.Image = CType(resources.GetObject("pdfExport.Image"), System.Drawing.Image)
        Me.pdfExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pdfExport.Name = "pdfExport"
        Me.pdfExport.Size = New System.Drawing.Size(76, 22)
        Me.pdfExport.Text = "PDF Format"
        Me.pdfExport.ToolTipText = "Portable Document Format"
        '
        'htmlExport
        '
        Me.htmlExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.htmlExport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htmlExport.Image = CType(resources.GetObject("htmlExport.Image"), System.Drawing.Image)
        Me.htmlExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.htmlExport.Name = "htmlExport"
        Me.htmlExport.Size = New System.Drawing.Size(86, 22)
        Me.htmlExport.Text = "HTML Format"
        Me.htmlExport.ToolTipText = "HTML Format"
        '
        'exportDialog
        '
        Me.exportDialog.RestoreDirectory = True
        '
        'HDDVISE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 475)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "HDDVISE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HDD Vise Computer List"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents docExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents exExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents pdfExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents htmlExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents exportDialog As System.Windows.Forms.SaveFileDialog
End Class
