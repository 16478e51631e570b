Namespace Inventory_Manager
Partial Class dsGetArtDataSales
End Class
End Namespace
