''' <summary>
''' Fills the dataset's SoftwareDetails table through its table adapter when the form loads.
''' </summary>
Public Class View_Softwares

    Private Sub View_Softwares_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SoftwareDetailsTableAdapter.Fill(Me.BrataVoDataSet3.SoftwareDetails)

    End Sub
End Class
