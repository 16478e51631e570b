' Holds the designer-generated declarations for a retail invoice form, plus the form-level state
' its event code shares. The WithEvents fields are the controls for entering an article line, the
' invoice, stock and held-article grids, and the payment and total fields. Data access is grouped
' by a shared name suffix into a BindingSource, a typed DataSet and a TableAdapter over tables
' such as tblArticles, tblInvoices, tblInvSummary and tblInvPayments. The plain Dim fields after
' them keep totals, flags and picked values between handlers for the life of one form instance.
Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoiceRetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the component
        ' container throws, so the form's own window and base resources are always released.
        Try
            ' disposing is False when the call comes from the finalizer, and managed objects must
            ' not be touched on that path; components stays Nothing when the designer added
            ' nothing that needs the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call comes last, so child components are torn down before the form releases
            ' its own handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses, and Friend lets other
    ''' code in the same assembly reach them directly.
    ''' </summary>
    Friend WithEvents chkDirectSales As System.Windows.Forms.CheckBox
    Friend WithEvents dgvInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtUP As System.Windows.Forms.TextBox
    Friend WithEvents cmbProductID As System.Windows.Forms.ComboBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtQnty As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' These column objects are kept as fields so code can refer to a grid column by this name
    ''' instead of by its index.
    ''' </summary>
    Friend WithEvents Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Old As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCredit As System.Windows.Forms.RadioButton
    Friend WithEvents rbCash As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each TableAdapter runs its queries against the database and fills or updates the matching
    ''' typed DataSet, and the BindingSource sits between that DataSet and any controls bound to it.
    ''' </summary>
    Friend WithEvents bsUpdPriceSellingRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdPriceSellingRR As Inventory_Manager.dsUpdPriceSellingRR
    Friend WithEvents taUpdPriceSellingRR As Inventory_Manager.dsUpdPriceSellingRRTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsGetArticleInfoInvNowRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArticleInfoInvNowRR As Inventory_Manager.dsGetArticleInfoInvNowRR
    Friend WithEvents taGetArticleInfoInvNowRR As Inventory_Manager.dsGetArticleInfoInvNowRRTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsPickLastInvNoRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsPickLastInvNoRR As Inventory_Manager.dsPickLastInvNoRR
    Friend WithEvents taPickLastInvNoRR As Inventory_Manager.dsPickLastInvNoRRTableAdapters.tblLastInvNoTableAdapter
    Friend WithEvents bsGetMyInfoRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetMyInfoRR As Inventory_Manager.dsGetMyInfoRR
    Friend WithEvents taGetMyInfoRR As Inventory_Manager.dsGetMyInfoRRTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents bsSavePaymentRecRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsSavePaymentRecRR As Inventory_Manager.dsSavePaymentRecRR
    Friend WithEvents taSavePaymentRecRR As Inventory_Manager.dsSavePaymentRecRRTableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents bsGetinvoiceNoRR As System.Windows.Forms.BindingSource
    Friend WithEvents bsGetinvoiceNoRRR As System.Windows.Forms.BindingSource
    Friend WithEvents bsSaveInvSummaryRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveInvSummaryRR As Inventory_Manager.dsSaveInvSummaryRR
    Friend WithEvents taSaveInvSummaryRR As Inventory_Manager.dsSaveInvSummaryRRTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents bsSaveInvRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveInvRR As Inventory_Manager.dsSaveInvRR
    Friend WithEvents taSaveInvRR As Inventory_Manager.dsSaveInvRRTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsGetCustomerInfoRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustomerInfoRR As Inventory_Manager.dsGetCustomerInfoRR
    Friend WithEvents taGetCustomerInfoRR As Inventory_Manager.dsGetCustomerInfoRRTableAdapters.tblCustomerTableAdapter
    Friend WithEvents bsGetCustInfoRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustInfoRR As Inventory_Manager.dsGetCustInfoRR
    Friend WithEvents taGetCustInfoRR As Inventory_Manager.dsGetCustInfoRRTableAdapters.tblCustomerTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bsGetinvoiceNoRet As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetinvoiceNoRet As Inventory_Manager.dsGetinvoiceNoRet
    Friend WithEvents taGetinvoiceNoRet As Inventory_Manager.dsGetinvoiceNoRetTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents lblSalesMode As System.Windows.Forms.Label
    Friend WithEvents CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockAfterSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockinHands As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvStockView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents dpkInv As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCustomerID As System.Windows.Forms.Label
    Friend WithEvents cmdCustomer As System.Windows.Forms.Button
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents picSelectBuyer As System.Windows.Forms.PictureBox
    Friend WithEvents lblCreditLimit As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblMyCoName As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes can only be drawn inside a ShapeContainer, so LineShape1 and LineShape2
    ''' are hosted by ShapeContainer1 rather than placed on the form directly.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgvHoldArts As System.Windows.Forms.DataGridView
    Friend WithEvents Art As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qnty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents lblGT As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents bsGetAllArtsRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetAllArtsRR As Inventory_Manager.dsGetAllArtsRR
    Friend WithEvents taGetAllArtsRR As Inventory_Manager.dsGetAllArtsRRTableAdapters.tblArticlesTableAdapter
    Friend WithEvents cmdGetArtData As System.Windows.Forms.Button
    Friend WithEvents bsGetArticleDataRR As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArticleDataRR As Inventory_Manager.dsGetArticleDataRR
    Friend WithEvents taGetArticleDataRR As Inventory_Manager.dsGetArticleDataRRTableAdapters.tblArticlesTableAdapter
    Friend WithEvents cmdAddToGrid As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtBalanceDue As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtReceived As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents bsGetLastInvRetail As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetLastInvRetail As Inventory_Manager.dsGetLastInvRetail
    Friend WithEvents taGetLastInvRetail As Inventory_Manager.dsGetLastInvRetailTableAdapters.tblLastInvNoRetTableAdapter
    Friend WithEvents picProdPic As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfItems As System.Windows.Forms.TextBox
    Friend WithEvents bsGetPicBytes As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetPicBytes As Inventory_Manager.dsGetPicBytes
    Friend WithEvents taGetPicBytes As Inventory_Manager.dsGetPicBytesTableAdapters.tblArticlesTableAdapter

    ''' <summary>
    ''' The following fields are not controls and are not touched by the designer; their starting
    ''' values come only from the initialisers given here.
    ''' </summary>
    Dim vrStockAfterSales As String
    Dim vrCrncySign As String
    ''' <summary>
    ''' The status of a picked invoice starts as "Open" until code assigns another value.
    ''' </summary>
    Dim vrStatusPickedInv As String = "Open"
    Dim vrBalLimitinvoiceSave As String
    ''' <summary>
    ''' These Double fields start at 0, so a total that is read before anything is added to it
    ''' contributes nothing to a sum.
    ''' </summary>
    Dim vrRowTotal As Double
    Dim vrTotalAmount As Double
    Dim vrGrandTotal As Double
    Dim vrTotalOfTaxables As Double
    ''' <summary>
    ''' This balance is kept as text but starts as "0" rather than Nothing, so converting it to a
    ''' number before any balance has been worked out gives zero.
    ''' </summary>
    Dim vrBalanceCalc As String = "0"
    Dim vrTotalDiscount As Double
    Dim vrIfUPDPrice As String
    Dim vrAllowToChangePrice As String
    ''' <summary>
    ''' The Integer flags in this class start at 0, and each one is changed only by code that
    ''' assigns it.
    ''' </summary>
    Dim flgIfCustomerSelected As Integer = 0
    Dim vrPickRecBy As String = ""
    Dim vrPickRecDate As String = ""
    Dim vrIfCreditWarning As String
    ''' <summary>
    ''' Stays Nothing until bytes are assigned, so any code that reads it needs a Nothing check
    ''' first.
    ''' </summary>
    Dim vrCompanyLogo As Byte()

    ''' <summary>
    ''' Declared without As, so under Option Strict Off this field is an Object holding a boxed
    ''' Integer 0, and comparisons on it are late-bound.
    ''' </summary>
    Dim flgLoadDone = 0
    Dim vrDirectInvoice As Integer = 0
    ''' <summary>
    ''' Held as text, so it has to be converted before it can be used in stock arithmetic.
    ''' </summary>
    Dim vrQntyBeingDeleted As String
    Dim vrCurrentPIDDel As String

    Dim flgIfSaved As Integer = 0
    Dim a As Integer = 0

    ''' <summary>
    ''' These edit-time values are strings; any difference worked out from them depends on
    ''' converting them back to numbers first.
    ''' </summary>
    Dim vrPreviousBalance As String
    Dim vrAmntRecEdit As String
    Dim vrGrandTotalAtEdit As String
    ''' <summary>
    ''' Because this is an Integer, a Double assigned to it under Option Strict Off is rounded to a
    ''' whole number, for example 12.5 becomes 12 and 13.5 becomes 14.
    ''' </summary>
    Dim vrDifferenceOfInvoice As Integer

    Dim flgPrintCall As Integer = 0

    ''' <summary>
    ''' Payment mode defaults to "Cash" and stays that way until code assigns another value.
    ''' </summary>
    Dim vrCashOrCredit As String = "Cash"
    Dim d As Integer = 0
    Dim vrBrandGetRR As String


    Dim flgIfGridClicked As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates the controls and assigns them to the WithEvents fields above, so
    ''' code that uses any control has to run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
