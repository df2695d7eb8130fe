Partial Class assets_RAMDataSet
    Partial Class Assets_RAMDataTable

    End Class

    Partial Public Class Assets_RAMRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Rows come only from code in this assembly, through a DataRowBuilder that a DataTable
        ''' provides.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
