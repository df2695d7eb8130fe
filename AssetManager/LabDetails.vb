' A form that validates three text fields, inserts them as one lab row through Jet OLE DB, and
' then reloads the table to suggest the next lab code.
Imports System.Data.OleDb
Public Class LabDetails
    ''' <summary>
    ''' One command and one connection serve both the insert and the reload, so each routine sets
    ''' the command text and connection again before using them.
    ''' </summary>
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New DataSet
    Dim adap As New OleDbDataAdapter

    Private Sub AddLabDetails(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Or is not short-circuiting, so all three checks run and any False aborts the insert.
        If AllMethods.Vaildate(LabCode, ErrorProvider1, "Lab Code Required") = False Or AllMethods.Vaildate(LabName, ErrorProvider1, "Lab Name Required") = False Or AllMethods.Vaildate(LabDisc, ErrorProvider1, "Lab Discription Required") = False Then Return

        Try
            ' OleDb binds "?" by the order parameters are added, so these must follow the table's
            ' column order.
            com.CommandText = "insert into LabDetails values(?,?,?)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@LabCode", LabCode.Text)
            com.Parameters.AddWithValue("@LabName", UCase(LabName.Text))
            com.Parameters.AddWithValue("@LabDisc", LabDisc.Text)
            com.Connection = con
            con.Open()
            com.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            MsgBox("Some Error Occurred " & vbCrLf & " Please Check Application Log", MsgBoxStyle.Critical, "ERROR")
        Finally
            con.Close()
            com.Parameters.Clear()
            ' This runs on success or failure and refreshes the suggested code.
            LabDetails_Load(sender, e)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub LabDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        com.CommandText = "select * from labdetails"
        com.Connection = con
        adap.SelectCommand = com
        ' Without clearing, each reload would append rows and inflate the count.
        ds.Clear()
        adap.Fill(ds, "LABS")

        If ds.Tables("LABS").Rows.Count = 0 Then
            LabCode.Text = "LAB - 01"
        Else
            ' The next number in two digits: with 4 rows the proposed code is "LAB - 05".
            LabCode.Text = "LAB - " & Format(ds.Tables("LABS").Rows.Count + 1, "00")
        End If
    End Sub

End Class
