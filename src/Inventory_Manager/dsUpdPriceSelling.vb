Namespace Inventory_Manager
Partial Class dsUpdPriceSelling
    Partial Class tblArticlesDataTable

    End Class

End Class
End Namespace
