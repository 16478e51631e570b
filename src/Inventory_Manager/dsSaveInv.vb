Namespace Inventory_Manager
Partial Class dsSaveInv
End Class
End Namespace
