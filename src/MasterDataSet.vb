Partial Class MasterDataSet
    Partial Public Class AccountReportDataTable

    End Class

    Partial Public Class ArchifeStudentMainDataTable

    End Class

End Class
