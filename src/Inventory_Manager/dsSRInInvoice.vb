Namespace Inventory_Manager
Partial Class dsSRInInvoice

End Class
End Namespace
