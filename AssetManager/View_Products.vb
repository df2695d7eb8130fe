''' <summary>
''' On load, fills the dataset's product table through its table adapter.
''' </summary>
Public Class View_Products

    Private Sub View_Products_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductTableAdapter.Fill(Me.BrataVoDataSet1.product)

    End Sub
End Class
