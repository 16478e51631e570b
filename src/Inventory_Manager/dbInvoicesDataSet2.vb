Namespace Inventory_Manager
Partial Class dbInvoicesDataSet2
End Class
End Namespace
