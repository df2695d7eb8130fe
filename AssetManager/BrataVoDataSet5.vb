''' <summary>
''' The vendors' data set that View_vendors binds: the VendorDet table alone.
''' </summary>
Public Class BrataVoDataSet5
    Inherits DataSet

    Public ReadOnly VendorDet As New DataTable("VendorDet")

    Public Sub New()
        VendorDet.Columns.Add("Ven_name")
        VendorDet.Columns.Add("Ven_no")
        VendorDet.Columns.Add("Ven_addr")
        Tables.Add(VendorDet)
    End Sub
End Class
