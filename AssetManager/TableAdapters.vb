Imports System.Data.OleDb

''' <summary>
''' The work the TableAdapters share: each fills its table from the settings' database and, where a
''' window saves edits, writes the changed rows back by their key.
''' </summary>
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Each instance has its own data adapter. Every constructor gives it a select command, and
    ''' only the keyed constructor gives it an update command.
    ''' </summary>
    Private ReadOnly adapter As New OleDbDataAdapter
    ''' <summary>
    ''' The connection string comes from the application settings, not from the literal string that
    ''' the entry windows use.
    ''' </summary>
    Private ReadOnly connection As New OleDbConnection(Global.My.MySettings.Default.BrataVoConnectionString)
    ''' <summary>
    ''' This is True by default, so Fill replaces a table's rows instead of adding to them.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal tableName As String)
        adapter.SelectCommand = New OleDbCommand("select * from " & tableName, connection)
    End Sub

    ''' <summary>
    ''' The UPDATE sets the other columns of each changed row where its key is the one it was filled with.
    ''' </summary>
    Protected Sub New(ByVal tableName As String, ByVal key As String, ByVal ParamArray columns() As String)
        Me.New(tableName)
        ' For ComputerDet this gives update ComputerDet set ComputerName=?, LabName=?, …,
        ' VendorName=? where PCID=?. The join puts =?, between the columns, and the final =?
        ' closes the last one.
        Dim command As New OleDbCommand("update " & tableName & " set " & String.Join("=?, ", columns) & "=? where " & key & "=?", connection)
        For Each column As String In columns
            ' There is one parameter per set column, in the same order as the ? marks, and
            ' DbDataAdapter.Update fills each one from the changed row's current value through
            ' SourceColumn.
            command.Parameters.Add(New OleDbParameter With {.SourceColumn = column})
        Next
        ' The key goes last to match the where mark, and it takes the row's original value, so a
        ' row whose key was edited is still found under its old key.
        command.Parameters.Add(New OleDbParameter With {.SourceColumn = key, .SourceVersion = DataRowVersion.Original})
        ' No insert or delete command is set, so only modified rows can be written;
        ' DbDataAdapter.Update throws on an added or deleted row.
        adapter.UpdateCommand = command
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        ' With ClearBeforeFill off, the fetched rows are added to those already in the table.
        If ClearBeforeFill Then dataTable.Clear()
        Return adapter.Fill(dataTable)
    End Function

    Protected Function UpdateTable(ByVal dataTable As DataTable) As Integer
        ' This writes each changed row through the update command and returns how many were
        ' written; unchanged rows are skipped.
        Return adapter.Update(dataTable)
    End Function
End Class

Namespace BrataVoDataSetTableAdapters
    Public Class AssetTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' With no key given, this adapter has only a select command and can only fill.
            MyBase.New("Asset")
        End Sub
    End Class
End Namespace

Namespace BrataVoDataSet1TableAdapters
    Public Class productTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("product")
        End Sub
    End Class
End Namespace

Namespace BrataVoDataSet2TableAdapters
    Public Class LabDetailsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("LabDetails")
        End Sub
    End Class
End Namespace

Namespace BrataVoDataSet3TableAdapters
    Public Class SoftwareDetailsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("SoftwareDetails")
        End Sub
    End Class
End Namespace

Namespace BrataVoDataSet4TableAdapters
    Public Class ComputerDetTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' PCID is the key, and the ten named columns are all set on update.
            MyBase.New("ComputerDet", "PCID", "ComputerName", "LabName", "Ram", "HDD", "Processor", "CDROM", "DVDROM", "FloppyDrive", "Type", "VendorName")
        End Sub

        Public Function Update(ByVal dataTable As BrataVoDataSet4.ComputerDetDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class
End Namespace

Namespace BrataVoDataSet5TableAdapters
    Public Class VendorDetTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("VendorDet")
        End Sub
    End Class
End Namespace

Namespace BrataVoDataSet6TableAdapters
    Public Class StockTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Product is the key and Quantity is the only column set, giving update Stock set
            ' Quantity=? where Product=?.
            MyBase.New("Stock", "Product", "Quantity")
        End Sub

        Public Function Update(ByVal dataTable As BrataVoDataSet6.StockDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class
End Namespace

Namespace BrataVoDataSet7TableAdapters
    Public Class NotWorkingTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' As for Stock, only Quantity is rewritten, and the row is found by Product.
            MyBase.New("NotWorking", "Product", "Quantity")
        End Sub

        Public Function Update(ByVal dataTable As BrataVoDataSet7.NotWorkingDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class
End Namespace
