Namespace Inventory_Manager
Partial Public Class dsLoadForEditing
End Class
End Namespace
