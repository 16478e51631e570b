Namespace Inventory_Manager
Partial Class dbInvoicesDataSet3
    Partial Class tblInvSummaryDataTable

    End Class

End Class
End Namespace
