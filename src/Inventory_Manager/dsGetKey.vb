Namespace Inventory_Manager
Partial Class dsGetKey

    Partial Class tblRegDataDataTable

    End Class

End Class
End Namespace
