Namespace Inventory_Manager
Partial Class dsUPDCreditLimit
End Class
End Namespace
