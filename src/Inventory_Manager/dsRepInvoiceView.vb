Namespace Inventory_Manager
Partial Public Class dsRepInvoiceView
End Class
End Namespace
