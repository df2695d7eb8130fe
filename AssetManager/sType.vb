' Validates two text boxes and inserts one row into the Softwaretype table of a Jet database file.
' A second button closes the form.
Imports System.Data.OleDb
Public Class sType
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New DataSet
    Dim adap As New OleDbDataAdapter
    Private Sub AddType(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or runs both checks even when the first fails.
        If AllMethods.Vaildate(SofType, ErrorProvider1, "Software Type Required") = False Or AllMethods.Vaildate(sofDis, ErrorProvider1, "Software Discribtion Required") = False Then Exit Sub
        com.CommandText = "insert into Softwaretype values(?,?)"
        ' The command is reused across clicks, so this drops the previous insert's parameters.
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", SofType.Text)
        com.Parameters.AddWithValue("?", sofDis.Text)
        com.Connection = con
        Try
            ' Finally closes the connection even if the insert throws, and the exception still
            ' propagates.
            con.Open()
            com.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
