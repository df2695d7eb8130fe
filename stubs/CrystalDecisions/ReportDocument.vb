' Stand-in for Crystal Reports' engine: a report keeps the DataSet it is given and exports its rows
' as text (a line of column names, then a line a row, tab-separated) whatever the format.
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine
    Public Class ReportDocument
        Friend Data As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Data = dataSet
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Dim table As DataTable = Data.Tables(0)
            Using writer As New IO.StreamWriter(fileName)
                writer.WriteLine(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In table.Rows
                    writer.WriteLine(String.Join(vbTab, row.ItemArray))
                Next
            End Using
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace
