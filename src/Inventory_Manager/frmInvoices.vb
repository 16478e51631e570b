' Declares the controls, data components and per-instance working state of an invoice-entry window
' built on a Windows Forms Form. Each typed DataSet field is paired with a BindingSource and a
' TableAdapter of matching name, giving a separate set of three per query or save target rather
' than one shared set. The private fields after the controls are shared between the form's event
' handlers, so values set in one handler are read in another. The constructor builds the
' components, and Dispose releases the component container before the base form tears down its own
' resources.
Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoices
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields start as Nothing, and any method bound with a Handles clause only starts
    ''' receiving events once the field is assigned. Assigning a new instance later detaches the
    ''' handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents lblGT As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents dgvInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvStockView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotesOnInv As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RectangleShape is a PowerPacks shape rather than a control, so it is only drawn when hosted
    ''' inside a ShapeContainer such as the one declared below.
    ''' </summary>
    Friend WithEvents rsReminder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmdProductReminder As System.Windows.Forms.Button
    Friend WithEvents cmdCustomerReminder As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents dpkInv As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCustomerID As System.Windows.Forms.Label
    ''' <summary>
    ''' Both timers are Windows Forms timers, whose Tick is raised on the UI thread, so their
    ''' handlers can update controls without marshalling.
    ''' </summary>
    Friend WithEvents tmrReminder As System.Windows.Forms.Timer
    Friend WithEvents tmrMakeVisible As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdShippingAddress As System.Windows.Forms.Button
    Friend WithEvents txtPaymentTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDeliveryTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCreditLimit As System.Windows.Forms.Label
    Friend WithEvents cmdCustomer As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableAdapter fills or saves tables of its own typed DataSet. Keeping a distinct DataSet
    ''' per adapter means filling one query does not clear or overwrite rows loaded by another.
    ''' </summary>
    Friend WithEvents bsGetinvoiceNo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetinvoiceNo As Inventory_Manager.dsGetinvoiceNo
    Friend WithEvents taGetinvoiceNo As Inventory_Manager.dsGetinvoiceNoTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents bsSaveInvSummary As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveInvSummary As Inventory_Manager.dsSaveInvSummary
    Friend WithEvents taSaveInvSummary As Inventory_Manager.dsSaveInvSummaryTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents bsSaveInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveInv As Inventory_Manager.dsSaveInv
    Friend WithEvents taSaveInv As Inventory_Manager.dsSaveInvTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsGetArticleInfoInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArticleInfoInv As Inventory_Manager.dsGetArticleInfoInv
    Friend WithEvents taGetArticleInfoInv As Inventory_Manager.dsGetArticleInfoInvTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsGetCustomerInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustomerInfo As Inventory_Manager.dsGetCustomerInfo
    Friend WithEvents taGetCustomerInfo As Inventory_Manager.dsGetCustomerInfoTableAdapters.tblCustomerTableAdapter
    Friend WithEvents bsGetMyInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetMyInfo As Inventory_Manager.dsGetMyInfo
    Friend WithEvents taGetMyInfo As Inventory_Manager.dsGetMyInfoTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents bsGetInvForEdit As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetInvForEdit As Inventory_Manager.dsGetInvForEdit
    Friend WithEvents taGetInvForEdit As Inventory_Manager.dsGetInvForEditTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsUpdPriceSelling As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdPriceSelling As Inventory_Manager.dsUpdPriceSelling
    Friend WithEvents taUpdPriceSelling As Inventory_Manager.dsUpdPriceSellingTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsGetCustInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustInfo As Inventory_Manager.dsGetCustInfo
    Friend WithEvents taGetCustInfo As Inventory_Manager.dsGetCustInfoTableAdapters.tblCustomerTableAdapter
    Friend WithEvents cmsInvoice As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertRowAfterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsdertRowBeforeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsSavePaymentRec As System.Windows.Forms.BindingSource
    Friend WithEvents DsSavePaymentRec As Inventory_Manager.dsSavePaymentRec
    Friend WithEvents taSavePaymentRec As Inventory_Manager.dsSavePaymentRecTableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents bsPickLastInvNo As System.Windows.Forms.BindingSource
    Friend WithEvents DsPickLastInvNo As Inventory_Manager.dsPickLastInvNo
    Friend WithEvents taPickLastInvNo As Inventory_Manager.dsPickLastInvNoTableAdapters.tblLastInvNoTableAdapter
    Friend WithEvents bsGetArticleInfoInvNow As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArticleInfoInvNow As Inventory_Manager.dsGetArticleInfoInvNow
    Friend WithEvents taGetArticleInfoInvNow As Inventory_Manager.dsGetArticleInfoInvNowTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsGetInvForEditNow As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetInvForEditNow As Inventory_Manager.dsGetInvForEditNow
    Friend WithEvents taGetInvForEditNow As Inventory_Manager.dsGetInvForEditNowTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column fields let code reach a grid column through the object rather than by index or header
    ''' text, so reordering or renaming columns in the designer does not break lookups made through
    ''' these fields.
    ''' </summary>
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockinHands As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockAfterSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkDirectSales As System.Windows.Forms.CheckBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents picSelectBuyer As System.Windows.Forms.PictureBox
    Friend WithEvents dgvHoldArts As System.Windows.Forms.DataGridView
    Friend WithEvents Art As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qnty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblThree As System.Windows.Forms.Label
    Friend WithEvents lblFour As System.Windows.Forms.Label
    Friend WithEvents lblOne As System.Windows.Forms.Label
    Friend WithEvents lblTwo As System.Windows.Forms.Label
    Friend WithEvents lblSix As System.Windows.Forms.Label
    Friend WithEvents lblFive As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Old As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdPrint As System.Windows.Forms.Button

    ''' <summary>
    ''' These values persist for the life of the form instance and are not reset between invoices
    ''' unless a handler reassigns them, so each reader depends on the order in which events have
    ''' run.
    ''' </summary>
    Private vrStockAfterSales As String
    Private vrCrncySign As String
    ''' <summary>
    ''' The status starts as "Open" before any invoice has been picked, so code that checks it sees
    ''' an open state by default.
    ''' </summary>
    Private vrStatusPickedInv As String = "Open"
    Private vrBalLimitinvoiceSave As String
    ''' <summary>
    ''' Double totals hold binary approximations, so 0.1 + 0.2 is stored as 0.30000000000000004.
    ''' Round or format before comparing amounts or showing them as currency.
    ''' </summary>
    Private vrRowTotal As Double
    Private vrTotalAmount As Double
    Private vrGrandTotal As Double
    Private vrTotalOfTaxables As Double
    ''' <summary>
    ''' The balance is held as the text "0" rather than a number, so arithmetic on it needs a
    ''' conversion, and any text that does not parse will fail at that point.
    ''' </summary>
    Private vrBalanceCalc As String = "0"
    Private vrTotalDiscount As Double
    Private vrIfUPDPrice As String
    Private vrAllowToChangePrice As String
    ''' <summary>
    ''' The Integer flags here start at 0, so a check such as "= 1" is false until a handler
    ''' explicitly sets the flag.
    ''' </summary>
    Private flgIfCustomerSelected As Integer = 0
    Private vrPickRecBy As String = ""
    Private vrPickRecDate As String = ""
    Private vrIfCreditWarning As String
    ''' <summary>
    ''' The logo array starts as Nothing, not as an empty array, so reading its Length before
    ''' assignment raises a NullReferenceException.
    ''' </summary>
    Private vrCompanyLogo As Byte()
    ''' <summary>
    ''' Declared As Object, this holds a boxed Integer 0, so comparisons and arithmetic on it are
    ''' resolved by late-bound runtime conversion rather than checked at compile time.
    ''' </summary>
    Private flgLoadDone As Object = 0
    Private vrDirectInvoice As Integer = 0
    Private vrQntyBeingDeleted As String
    Private vrCurrentPIDDel As String
    Private flgIfSaved As Integer = 0
    Private a As Integer = 0
    Private vrPreviousBalance As String
    Private vrAmntRecEdit As String
    Private vrGrandTotalAtEdit As String
    ''' <summary>
    ''' Because this is an Integer, a fractional amount stored here through implicit conversion
    ''' rounds to the nearest even whole number. For example, 12.5 becomes 12 and 13.5 becomes 14.
    ''' </summary>
    Private vrDifferenceOfInvoice As Integer
    Private flgPrintCall As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents control field
    ''' above is Nothing and no Handles method is attached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form's Dispose runs even if disposing the
        ' component container throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched. The container is Nothing when no component was registered in it, so
            ' both conditions are checked before calling into it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
