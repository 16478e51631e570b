' Defines the designer half of a Windows Forms menu form. The Dispose override cleans up the
' form's component container and then the base Form. The fields hold typed references to its menu
' items, results grid, buttons, text boxes, labels and group boxes, plus several sets of
' BindingSource, typed DataSet and TableAdapter. Eight private string fields and an integer flag
' hold per-instance state that every member of this partial class can share. Option Explicit On
' makes every variable in the file need a declaration.
Option Explicit On
Imports System.Math
Imports System.Convert
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Imports Microsoft.VisualBasic.CallType
Imports Microsoft.VisualBasic.DateInterval
Imports Microsoft.VisualBasic.DueDate
Imports Microsoft.VisualBasic.FileAttribute
Imports Microsoft.VisualBasic.MsgBoxResult
Imports Microsoft.VisualBasic.MsgBoxStyle

Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.DeleteObjectOption
Imports Microsoft.VisualBasic.ErrObject
Imports Microsoft.VisualBasic.FirstDayOfWeek
Imports Microsoft.VisualBasic.FirstWeekOfYear
Imports Microsoft.VisualBasic.SaveOption
Imports Microsoft.VisualBasic.TriState
Imports Microsoft.VisualBasic.VariantType

Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMenu

    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' Form's own resources are still released.
        Try
            ' disposing is False when the call comes from finalization, and managed objects such
            ' as the container must not be touched then. The Nothing check covers a form whose
            ' container was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component that was added to it, so those
                ' components are released together with the form.
                components.Dispose()
            End If
        Finally
            ' The same flag is passed on so the base Form can tell an explicit dispose apart from
            ' finalization.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these objects with Handles clauses, and assigning a new
    ''' object to such a field moves those handlers to it. Friend scope lets other code in the
    ''' assembly reach the field. Each field is Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents ByProductIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PONoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This BindingSource, typed DataSet and TableAdapter form one group sharing a name. The same
    ''' bs/Ds/ta pattern repeats below, where an adapter fills tables of its typed dataset and a
    ''' binding source can present them.
    ''' </summary>
    Friend WithEvents bsGetUniversalInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetUniversalInfo As Inventory_Manager.dsGetUniversalInfo
    ''' <summary>
    ''' taGetUniversalInfo and taReadPref both use a class named tblPreferencesTableAdapter. Because
    ''' they come from different dataset namespaces, they are distinct types and cannot be assigned
    ''' to each other.
    ''' </summary>
    Friend WithEvents taGetUniversalInfo As Inventory_Manager.dsGetUniversalInfoTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents InvoicePaymentTrackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsLoginTimes As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoginTimes As Inventory_Manager.dsLoginTimes
    Friend WithEvents taLoginTimes As Inventory_Manager.dsLoginTimesTableAdapters.tblMasterDataTableAdapter
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalesReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterProductKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsReadPref As System.Windows.Forms.BindingSource
    Friend WithEvents DsReadPref As Inventory_Manager.dsReadPref
    Friend WithEvents taReadPref As Inventory_Manager.dsReadPrefTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendUsEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsGetKeyP2 As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetKeyP2 As Inventory_Manager.dsGetKeyP2
    Friend WithEvents taGetKeyP2 As Inventory_Manager.dsGetKeyP2TableAdapters.tblRegisterTableAdapter
    Friend WithEvents bsGetKeyREgDT As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetKeyREgDT As Inventory_Manager.dsGetKeyREgDT
    Friend WithEvents taGetKeyREgDT As Inventory_Manager.dsGetKeyREgDTTableAdapters.tblRegDataTableAdapter
    Friend WithEvents OpeningStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NonPOGoodsInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents POBasedGoodsInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByArticleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesPurchaseReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LadingPriceCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartsTreeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MachinePartDetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmountPayableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bsFindByPID As System.Windows.Forms.BindingSource
    Friend WithEvents DsFindByPID As Inventory_Manager.dsFindByPID
    ''' <summary>
    ''' Like taFindByInvDesc and taFindByPODesc, this is a tblArticlesTableAdapter from its own
    ''' dataset namespace, so the three adapters are separate types.
    ''' </summary>
    Friend WithEvents taFindByPID As Inventory_Manager.dsFindByPIDTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsFindByInvDesc As System.Windows.Forms.BindingSource
    Friend WithEvents DsFindByInvDesc As Inventory_Manager.dsFindByInvDesc
    Friend WithEvents taFindByInvDesc As Inventory_Manager.dsFindByInvDescTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsFindByPODesc As System.Windows.Forms.BindingSource
    Friend WithEvents DsFindByPODesc As Inventory_Manager.dsFindByPODesc
    Friend WithEvents taFindByPODesc As Inventory_Manager.dsFindByPODescTableAdapters.tblArticlesTableAdapter
    Friend WithEvents SynchronizedAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Seven text-box column fields follow for use with this grid: Column1 through Column6, then
    ''' Store.
    ''' </summary>
    Friend WithEvents dgvFindResults As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Store As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNoPOInv As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrintInv As System.Windows.Forms.Button
    Friend WithEvents cmdPrintPO As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblNewPO As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackOldBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level declares a Private field. These three strings start as Nothing until some
    ''' member assigns them, so code reading them first must handle Nothing.
    ''' </summary>
    Dim vrKeyRegP11 As String
    Dim vrKeyInvPart21 As String
    Dim vrKeyCombinedRegInv1 As String

    ''' <summary>
    ''' These five strings are fields rather than locals, so their values persist between method
    ''' calls and are shared by all members of one form instance.
    ''' </summary>
    Dim vrBodyG As String
    Dim vrNameG As String
    Dim vrCityG As String
    Dim vrPHNoG As String
    Dim vrDtG As String
    ''' <summary>
    ''' Field initializers run on every construction, after the base Form constructor and before the
    ''' rest of New, so each new form starts with this flag at zero.
    ''' </summary>
    Dim flgMailSent As Integer = 0

    ''' <summary>
    ''' The public parameterless constructor's only work is calling InitializeComponent, which runs
    ''' after the field initializers above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
