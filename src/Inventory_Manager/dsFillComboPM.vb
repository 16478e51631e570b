Namespace Inventory_Manager
Partial Class dsFillComboPM
End Class
End Namespace
