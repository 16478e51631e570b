Namespace InventoryManager
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class Sales_Repor_Previoust

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("InventoryManager.Sales Repor Previoust", GetType(Sales_Repor_Previoust).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property CompanyBindingSource_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("CompanyBindingSource.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property CompanyTableAdapter_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("CompanyTableAdapter.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property InventoryManagerDataSet_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("InventoryManagerDataSet.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property InventoryManagerDataSet4_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("InventoryManagerDataSet4.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property InventoryManagerDataSet5_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("InventoryManagerDataSet5.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property InvoiceBindingSource_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("InvoiceBindingSource.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property InvoiceTableAdapter_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("InvoiceTableAdapter.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Boolean.
        '''</summary>
        Friend Shared ReadOnly Property ReportViewer1_Locked() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("ReportViewer1.Locked", resourceCulture)
                Return CType(obj,Boolean)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property SalesReportBindingSource_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("SalesReportBindingSource.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property SalesReportBindingSource1_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("SalesReportBindingSource1.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property SalesReportBindingSource2_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("SalesReportBindingSource2.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property SalesReportTableAdapter_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("SalesReportTableAdapter.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property TempCommonBindingSource_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("TempCommonBindingSource.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property TempCommonTableAdapter_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("TempCommonTableAdapter.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Point.
        '''</summary>
        Friend Shared ReadOnly Property ToolTip1_TrayLocation() As System.Drawing.Point
            Get
                Dim obj As Object = ResourceManager.GetObject("ToolTip1.TrayLocation", resourceCulture)
                Return CType(obj,System.Drawing.Point)
            End Get
        End Property
    End Class
End Namespace
