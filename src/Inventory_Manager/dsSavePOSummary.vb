Namespace Inventory_Manager
Partial Class dsSavePOSummary
    Partial Class tblPOSummaryDataTable

    End Class

End Class
End Namespace
