Namespace Inventory_Manager
Partial Class dsUpdPriceSellingRR
End Class
End Namespace
