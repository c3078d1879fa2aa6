Partial Class RENTELIOMasterDataSet
    Partial Public Class ToolsDataTable
    End Class

End Class
