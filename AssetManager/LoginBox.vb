Imports System.Data.OleDb
Public Class LoginBox
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Or runs both checks, so both blank fields are marked at once.
        If AllMethods.Vaildate(UsernameTextBox, ErrorProvider1, "User Name Required") = False Or AllMethods.Vaildate(PasswordTextBox, ErrorProvider1, "Password Required") = False Then Exit Sub
        com.CommandText = "select count(*) from Login where UserName=? and [Password]=?"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", UsernameTextBox.Text)
        com.Parameters.AddWithValue("?", PasswordTextBox.Text)
        com.Connection = con
        con.Open()
        ' The count comes back as an Object and is converted to Integer on assignment. It is the
        ' number of Login rows that have both this name and this password.
        Dim found As Integer = com.ExecuteScalar()
        con.Close()
        If found = 0 Then
            MsgBox("Wrong User Name Or Password", MsgBoxStyle.Critical, "Login Failed")
            Exit Sub
        End If
        ' This is reached only when a row matched, and the name is set on Form1 before UnLock
        ' runs.
        Form1.UserName = UsernameTextBox.Text
        Form1.UnLock()
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
