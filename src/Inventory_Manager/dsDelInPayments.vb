Namespace Inventory_Manager
Partial Class dsDelInPayments
    Partial Class tblInvSummaryDataTable

    End Class

End Class
End Namespace
