Namespace Inventory_Manager
Partial Class dsGetDataToGrid
    Partial Class tblInvSummaryDataTable

    End Class

End Class
End Namespace
