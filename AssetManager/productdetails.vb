' Registers a new product from two text boxes. After both pass validation, it inserts the
' upper-cased name and the description into product, then adds stock and NotWorking rows for that
' name with a count of 0. One command and one connection are reused, and the connection is opened
' and closed around each insert. On a failure it closes the connection, logs the exception and
' shows an error box. Closing the form reopens CreateAsset when the asset flag is set.
Imports System.Data.OleDb
Public Class productdetails
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New DataSet
    Dim adap As OleDbDataAdapter
    Public asset As Boolean
    Private Sub AddProduct(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or, not OrElse, makes both validators run even when the first one fails.
        If AllMethods.Vaildate(proname, ErrorProvider1, "Product Name Required") = False Or AllMethods.Vaildate(proDis, ErrorProvider1, "Product Discribtion Required") = False Then Return
        Try
            com.CommandText = "insert into product values(?,?)"
            com.Parameters.Clear()
            ' Every insert upper-cases the name, so all three rows carry identical name text.
            com.Parameters.AddWithValue("?", UCase(proname.Text))
            com.Parameters.AddWithValue("?", proDis.Text)
            com.Connection = con
            con.Open()
            com.ExecuteNonQuery()
            con.Close()
            com.CommandText = "insert into stock values(?,0)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("?", UCase(proname.Text))
            con.Open()
            com.ExecuteNonQuery()
            con.Close()
            com.CommandText = "insert into NotWorking values(?,0)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("?", UCase(proname.Text))
            con.Open()
            com.ExecuteNonQuery()
            con.Close()
            MsgBox("New Product Added Successfully" + vbCrLf + "To Maintain Stock Goto Asset Management --> Stock", , "Added New Product")

        Catch ex As Exception
            ' A failure can occur between an Open and its Close, so the connection is closed here
            ' before the next attempt.
            con.Close()
            My.Application.Log.WriteException(ex)
            MsgBox("Some Error Occured While Adding Records in The Database" + vbCrLf + "Please Check The Application Log", MsgBoxStyle.Critical, "Error In Application")
        End Try
    End Sub

    Private Sub productdetails_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The asset field is public so other code can set it.
        If asset = True Then
            CreateAsset.MdiParent = Form1
            CreateAsset.Show()
        End If
    End Sub

    Private Sub productdetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
