Imports System.Data.OleDb
Public Class CLogin
    ''' <summary>
    ''' One command serves every click, so its parameters are cleared before each use.
    ''' </summary>
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")

    Private Sub ChangePassword(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Or runs every check, so each blank field gets its error mark at once.
        If AllMethods.Vaildate(UsernameTextBox, ErrorProvider1, "User Name Required") = False Or AllMethods.Vaildate(OldPasswordTextBox, ErrorProvider1, "Old Password Required") = False Or AllMethods.Vaildate(NewPasswordTextBox, ErrorProvider1, "New Password Required") = False Or AllMethods.Vaildate(ConfirmPasswordTextBox, ErrorProvider1, "Confirm The New Password") = False Then Exit Sub
        ' Nothing is written unless both new entries match, and this check runs only once all four
        ' fields are filled.
        If NewPasswordTextBox.Text <> ConfirmPasswordTextBox.Text Then
            MsgBox("New Password And Confirm Password Do Not Match", MsgBoxStyle.Critical, "Password Not Changed")
            Exit Sub
        End If
        ' The old password is part of the condition, so a wrong one changes no row.
        com.CommandText = "update Login set [Password]=? where UserName=? and [Password]=?"
        ' Without this, a second click would bind the earlier click's three values to the first
        ' three ? marks, because the command is reused.
        com.Parameters.Clear()
        ' The values are bound by position, so they follow the ? order: the new password, then the
        ' user name, then the old password.
        com.Parameters.AddWithValue("?", NewPasswordTextBox.Text)
        com.Parameters.AddWithValue("?", UsernameTextBox.Text)
        com.Parameters.AddWithValue("?", OldPasswordTextBox.Text)
        com.Connection = con
        con.Open()
        ' This is the number of updated rows: 0 when no Login row has both this user name and this
        ' old password.
        Dim changed As Integer = com.ExecuteNonQuery()
        con.Close()
        If changed = 0 Then
            MsgBox("Wrong User Name Or Old Password", MsgBoxStyle.Critical, "Password Not Changed")
        Else
            MsgBox("Password Changed Successfully", MsgBoxStyle.OkOnly, "Password Changed")
            ' The window closes only on success, so after a failure the entries stay for another
            ' try.
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
