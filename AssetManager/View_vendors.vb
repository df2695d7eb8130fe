''' <summary>
''' Fills the dataset's VendorDet table through its table adapter when the form loads.
''' </summary>
Public Class View_vendors

    Private Sub View_vendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorDetTableAdapter.Fill(Me.BrataVoDataSet5.VendorDet)

    End Sub
End Class
