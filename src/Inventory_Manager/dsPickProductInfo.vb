Namespace Inventory_Manager
Partial Class dsPickProductInfo
End Class
End Namespace
