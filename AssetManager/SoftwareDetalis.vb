Imports System.Data.OleDb
Public Class SoftwareDetalis
    ''' <summary>
    ''' The same command serves the load's select and each insert, and its text is replaced each
    ''' time.
    ''' </summary>
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New DataSet
    Dim adap As New OleDbDataAdapter

    Private Sub AddSoftware(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the name and the type are checked, because the two counts come from up-down
        ' controls, which always hold a number.
        If AllMethods.Vaildate(SoftName, ErrorProvider1, "Software Name Required") = False Or AllMethods.Vaildate(SoftType, ErrorProvider1, "Software Type Required") = False Then Exit Sub
        ' OLE DB binds each ? by position, so the values follow the column order of SoftwareDetails.
        com.CommandText = "insert into SoftwareDetails values(?,?,?,?)"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", SoftName.Text)
        com.Parameters.AddWithValue("?", SoftType.Text)
        ' Value is a Decimal, and CInt rounds a half to even, so 2.5 would give 2.
        com.Parameters.AddWithValue("?", CInt(NoDisk.Value))
        com.Parameters.AddWithValue("?", CInt(NoCopies.Value))
        com.Connection = con
        Try
            con.Open()
            com.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        MsgBox("Software Added Successfully", MsgBoxStyle.OkOnly, "Added Successfully")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub SoftwareDetalis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        com.CommandText = "select * from Softwaretype"
        com.Connection = con
        adap.SelectCommand = com
        ' This empties the set's rows, so a reload does not append a second copy of the types.
        ds.Clear()
        ' The first fill creates the TYPES table from the query's columns.
        adap.Fill(ds, "TYPES")
        ' The types are shown from the first column of Softwaretype.
        SoftType.DataSource = ds.Tables("TYPES")
        ' A column's Caption falls back to its ColumnName when none is set, so this names the
        ' first column.
        SoftType.DisplayMember = ds.Tables("TYPES").Columns(0).Caption
    End Sub
End Class
