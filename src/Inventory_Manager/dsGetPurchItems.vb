Namespace Inventory_Manager
Partial Class dsGetPurchItems
    Partial Class tblGoodsInDataTable

    End Class

End Class
End Namespace
