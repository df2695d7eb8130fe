Namespace My.Datasources.Asset_Manager
Partial Class assets_RAMDataSet1
    Partial Public Class Assets_RAMDataTable

    End Class

End Class
End Namespace
