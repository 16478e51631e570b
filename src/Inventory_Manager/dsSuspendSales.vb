Namespace Inventory_Manager
Partial Class dsSuspendSales

End Class
End Namespace
