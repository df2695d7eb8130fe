Public Class NtWorking_details

    Private Sub NtWorking_details_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the grid's rows.
        Me.NotWorkingTableAdapter.Fill(Me.BrataVoDataSet7.NotWorking)
    End Sub

    Private Sub UpdateNotWorking(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The grid leaves an edited row pending until the row is left: end its edit first.
        Me.NotWorkingBindingSource.EndEdit()
        If Me.BrataVoDataSet7.HasChanges = True Then
            Me.NotWorkingTableAdapter.Update(Me.BrataVoDataSet7.NotWorking)
            MsgBox("Updated Successfully")
        Else
            MsgBox("Nothing TO Update")
        End If
    End Sub
End Class
