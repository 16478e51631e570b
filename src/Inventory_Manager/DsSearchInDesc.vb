Namespace Inventory_Manager
Partial Class dsSearchInDesc
End Class
End Namespace
