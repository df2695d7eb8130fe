' Stand-in for Crystal Reports' Windows Forms viewer: a read-only grid of the report's rows.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.DataGridView

        Public Property ActiveViewIndex As Integer
        ' Kept apart from the grid's own AutoSize, which under Mono resizes the docked grid on every paint.
        Public Shadows Property AutoSize As Boolean
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ShowExportButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ViewTimeSelectionFormula As String
        Private report As ReportDocument

        Public Sub New()
            Me.ReadOnly = True
            AllowUserToAddRows = False
        End Sub

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                DataSource = report.Rows()
            End Set
        End Property

        Public Sub Zoom(ByVal percent As Integer)
        End Sub
    End Class
End Namespace
