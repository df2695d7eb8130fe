' Stand-in for Crystal Reports' engine: a report keeps the DataSet it is given, keeps the rows of its
' first table that its selection formula selects, in the order of its group field, and exports them
' as text (a line of column names, then a line a row, tab-separated) whatever the format.
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine
    Public Class ReportDocument
        Friend Data As DataSet
        ''' <summary>Crystal's record selection, e.g. {Table.Field} = "text"; empty keeps every row.</summary>
        Public Property RecordSelectionFormula As String = ""
        ''' <summary>The field a design groups on, as {Table.Field}; empty keeps the table's order.</summary>
        Protected GroupField As String = ""

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Data = dataSet
        End Sub

        ''' <summary>The report's rows: {Table.Field} becomes the column and "text" a quoted value.</summary>
        Friend Function Rows() As DataView
            Dim column As String = "\{\w+\.(\w+)\}"
            Dim filter As String = Regex.Replace(Regex.Replace(RecordSelectionFormula, column, "[$1]"), """([^""]*)""", "'$1'")
            Return New DataView(Data.Tables(0), filter, Regex.Replace(GroupField, column, "[$1]"), DataViewRowState.CurrentRows)
        End Function

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Dim view As DataView = Rows()
            Using writer As New IO.StreamWriter(fileName)
                writer.WriteLine(String.Join(vbTab, view.Table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRowView In view
                    writer.WriteLine(String.Join(vbTab, row.Row.ItemArray))
                Next
            End Using
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace
