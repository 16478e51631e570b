Namespace Inventory_Manager
Partial Class dsGetCUPInfo
End Class
End Namespace
