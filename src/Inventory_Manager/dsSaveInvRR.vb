Namespace Inventory_Manager
Partial Class dsSaveInvRR
End Class
End Namespace
