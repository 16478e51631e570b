Namespace Inventory_Manager.dsSaveCustomersTableAdapters

    Partial Public Class tblCustomerTableAdapter
    End Class

End Namespace
