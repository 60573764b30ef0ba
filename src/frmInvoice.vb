' Holds the non-layout part of an invoice window's form class: the WithEvents control fields, an
' Excel Interop application field, a value read from GlobalVariables and a Boolean flag. The
' designer-generated InitializeComponent, called from the constructor, creates and lays out the
' controls these fields point to. Because the fields are WithEvents, any Handles clause in the
' class stays bound to whichever control instance the field currently holds.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets code anywhere in the same assembly reach these controls. WithEvents makes
    ''' assigning a new control to a field move its Handles-bound event handlers to that new
    ''' instance.
    ''' </summary>
    Friend WithEvents tlbItemAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbItemEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnFields As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbFieldDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbFieldAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbFieldEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkClearFilter As System.Windows.Forms.CheckBox
    Friend WithEvents lblPayTotal As System.Windows.Forms.Label
    Friend WithEvents lblBalanceDue As System.Windows.Forms.Label
    Friend WithEvents lblSubTotal As System.Windows.Forms.Label
    Friend WithEvents btnUpdateInvoice As System.Windows.Forms.Button
    Friend WithEvents lblTaxAmount As System.Windows.Forms.Label
    Friend WithEvents lblDiscountAmount As System.Windows.Forms.Label
    Friend WithEvents lblShippingCharge As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each grid column has its own field, so code can address a column directly instead of looking
    ''' it up by index or name string.
    ''' </summary>
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PONoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrandTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentModeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPaymentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Holds an Excel Application COM object through Office Interop. It is Nothing until some code
    ''' assigns it, so every use must first check for that or create the instance.
    ''' </summary>
    Dim oXl As Microsoft.Office.Interop.Excel.Application

    ''' <summary>
    ''' With no As clause, a field is typed Object. It is read once per form instance, when field
    ''' initializers run ahead of the constructor body, so reassigning
    ''' GlobalVariables.oDefinedNameSuffix afterwards does not change this field.
    ''' </summary>
    Dim oDefinedNameSuffix = GlobalVariables.oDefinedNameSuffix
    Dim anyTime As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because until it does, every control field is Nothing
    ''' and touching one throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
