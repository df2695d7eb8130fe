' Validates three text boxes and inserts one row into the vendorDet table of a Jet database file.
' A second button closes the form. Each insert opens and closes the form's shared connection
' itself.
Imports System.Data.OleDb
Public Class VendorDetails
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New DataSet
    Dim adap As OleDbDataAdapter
    Private Sub AddVen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or does not short-circuit, so all three checks run even when an earlier one fails.
        If AllMethods.Vaildate(venName, ErrorProvider1, "Vendor Name is Required") = False Or AllMethods.Vaildate(venCon, ErrorProvider1, "Vendor Contact Number Required") = False Or AllMethods.Vaildate(venAddr, ErrorProvider1, "Vendor Address Required") = False Then Exit Sub
        com.CommandText = "insert into vendorDet values(?,?,?)"
        com.Parameters.Clear()
        ' Values bind by position, so their order must match the table's columns. The name is
        ' stored upper-cased.
        com.Parameters.AddWithValue("?", UCase(venName.Text))
        com.Parameters.AddWithValue("?", venCon.Text)
        com.Parameters.AddWithValue("?", venAddr.Text)
        com.Connection = con
        Try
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
