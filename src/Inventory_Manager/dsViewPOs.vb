Namespace Inventory_Manager
Partial Class dsViewPOs
End Class
End Namespace
