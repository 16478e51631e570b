' Holds application-wide state in one module so any form can read or set it: login details,
' vendor, customer and product IDs, purchase order and invoice field values, view date ranges,
' report numbers and payment references. Because these are module-level fields, each value lasts
' for the whole run and is shared by every caller. Nothing here assigns values beyond the
' initializers.
Namespace Inventory_Manager
Module mdlVariables

    'variables to maintain login
    Public vrLoginName, vrPassword As String
    ''' <summary>
    ''' String fields without an initializer start as Nothing, not as an empty string, so code
    ''' reading them before they are set must allow for Nothing.
    ''' </summary>
    Public vrVendorIDPublic, vrVendorCallFromPOorInv As String
    Public vrProductIDPublic As String
    ''' <summary>
    ''' Integer flags start at 0 and keep whatever was last assigned until reassigned, so a flag
    ''' that one form sets stays set for later callers unless it is put back.
    ''' </summary>
    Public vrCallComesFromPO As Integer = 0
    Public vrCallComesFromInvoice As Integer = 0
    Public vrVendorIDPO, vrStockPO, vrDescPO, vrCatMarkPO, vrUPricePO As String
    Public vrShippingAddress1, vrShippingAddress2, vrShippingAddress3 As String
    Public vrRemindIn As String
    Public vrReminderVendorPO, vrReminderProductPO, vrReminderBuyerInv, vrReminderProductInv As String
    Public vrTaxType, vrTaxRate, vrPaymentTermPO, vrTermOfDeliveryPO, vrStorePO, vrStockInHandsPO As String
    Public vrMinQntyPO, vrMaxQntyPO, vrCurncy As String
    Public vrPONoWrite As String
    Public vrCriteriaPO As String
    ''' <summary>
    ''' This flag has no initializer but still starts at 0, the default for Integer.
    ''' </summary>
    Public vrShowClosedAlso As Integer
    Public vrShowArtForAll As Integer = 0
    Public vrFromDatePOView, vrToDatePOView, vrVendorIDViewPO As String
    Public vrCustomerIDPublic As String
    'POArticles combobox to be used on invoice form also
    Public ComboPOArticles As New System.Windows.Forms.ComboBox
    'by this check wether the previous saved PO is existing or editing from Edit PO menu
    Public flgExistingPO As Integer = 0
    Public vrCallFromView As Integer = 0
    'variables for invoice
    Public vrStoreInv, vrDescInv, vrStockinHandsInv, vrCostPriceInv, vrProductIDPublicInv, vrStockInv, vrUPriceInv As String
    ''' <summary>
    ''' Starts at 0, the Double default, until assigned.
    ''' </summary>
    Public vrBalanceLimit As Double
    Public vrVendorIDInv, vrInvNoWrite As String
    Public vrPaymentTermInv, vrTermOfDeliveryInv, vrIfShowVendorIDWhenMakeInvoice, vrIfShowCostPriceWhenMakeInvoice As String
    Public vrCriteriaInvoice As String
    Public vrShowClosedAlsoInvoice As Integer
    Public vrBrand As String
    Public vrFromDateInvoiceView, vrToDateInvoiceView, vrCustomerIDViewInvoice As String
    ''' <summary>
    ''' Like ComboPOArticles, this one ComboBox instance is created when the module is first used,
    ''' and all callers share the same instance and its items.
    ''' </summary>
    Public ComboInvoiceArticles As New System.Windows.Forms.ComboBox
    Public flgExistingInv As Integer = 0
    Public vrPOViewCall As Integer = 0
    Public vrPOEditCall As Integer = 0
    Public vrInvViewCall As Integer = 0
    Public vrInvEditCall As Integer = 0
    ' Use By Report Printing Menues
    Public vrIndicatorHeader As String
    Public vrPONoReport As String
    Public vrInvNoReport As String

    Public vrEditProductCode As String
    Public vrVednorIDToEdit As String
    ''' <summary>
    ''' Integer flag starting at 0, like the other call flags.
    ''' </summary>
    Public vrCallForEditProductID As Integer = 0

    Public vrVendorEditCall As Integer = 0
    Public vrCustomerEditCall As Integer = 0

    Public vrCallFromInvPaymentView As Integer = 0
    Public vrPoNoForPaymentPaid As String
    Public vrInvNoForPaymentRec As String
    Public vrRefNoForPaymentMade As String
    Public vrInvPaymentLoadCall As Integer = 0
    Public vrRefPaymentMadeLoadCall As Integer = 0
    Public vrActivated As String
    Public vrBought As String
    Public vrCustomerIDToEdit As String
    Public vrKeyMaster As String
    Public vrKeyInv As String
    Public vrRegName As String
    Public vrProcessorID As String

    Public vrCallForSalesReport As Integer = 0
    Public vrValueChangeAfterRet As String
    Public vrQntyToBeChanged As String
    Public vrCallFromPA As Integer = 0
    Public vrCallFromRA As Integer = 0
    Public vrPrevBalance As String
    Public vrTotalPA As String
    Public vrVendIDForPARep As String
    Public vrCustIdForRARep As String


    ''' <summary>
    ''' Retail invoice flag, starting at 0 like the other Integer flags, with vrInvNoRetail as a
    ''' string that starts as Nothing.
    ''' </summary>
    Public vrRetailInvoice As Integer = 0
    Public vrInvNoRetail As String

End Module
End Namespace
