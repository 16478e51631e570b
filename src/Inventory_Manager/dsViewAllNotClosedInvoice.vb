Namespace Inventory_Manager
Partial Class dsViewAllNotClosedInvoice
    Partial Class tblInvSummaryDataTable

    End Class

End Class
End Namespace
