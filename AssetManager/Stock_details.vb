Public Class Stock_details

    Private Sub Stock_details_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each load replaces the grid's rows.
        Me.StockTableAdapter.Fill(Me.BrataVoDataSet6.Stock)
    End Sub

    Private Sub UpdateStock(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The grid leaves an edited row pending until the row is left: end its edit first.
        Me.StockBindingSource.EndEdit()
        If Me.BrataVoDataSet6.HasChanges = True Then
            Me.StockTableAdapter.Update(Me.BrataVoDataSet6.Stock)
            MsgBox("Updated Successfully")
        Else
            MsgBox("Nothing TO Update")
        End If
    End Sub
End Class
