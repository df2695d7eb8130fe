Partial Class assets_RAMDataSet
    Partial Class Assets_RAMDataTable

    End Class

End Class
