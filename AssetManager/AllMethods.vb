''' <summary>
''' Checks shared by the entry windows.
''' </summary>
Module AllMethods
    ''' <summary>
    ''' A blank field gets the message as its error mark and fails; otherwise its mark is cleared.
    ''' </summary>
    Public Function Vaildate(ByVal control As Control, ByVal errorProvider As ErrorProvider, ByVal message As String) As Boolean
        If control.Text = "" Then
            errorProvider.SetError(control, message)
            Return False
        End If
        errorProvider.SetError(control, "")
        Return True
    End Function
End Module
