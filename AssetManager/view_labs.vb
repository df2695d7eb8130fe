''' <summary>
''' On load, fills the dataset's LabDetails table through its table adapter.
''' </summary>
Public Class View_labs

    Private Sub View_labs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabDetailsTableAdapter.Fill(Me.BrataVoDataSet2.LabDetails)

    End Sub
End Class
