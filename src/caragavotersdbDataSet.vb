Partial Class caragavotersdbDataSet
    Partial Public Class DataTable4DataTable

    End Class

    Partial Public Class bccdetailsDataTable

    End Class

End Class
