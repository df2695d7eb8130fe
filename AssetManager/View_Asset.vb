''' <summary>
''' On load, fills the dataset's Asset table through its table adapter.
''' </summary>
Public Class View_Asset

    Private Sub View_Asset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AssetTableAdapter.Fill(Me.BrataVoDataSet.Asset)

    End Sub
End Class
