Imports System.Data.OleDb
Imports System.Management
Imports System.Runtime.InteropServices
<System.ComponentModel.ToolboxItem(False)> _
Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This stays Nothing until something assigns it, so code that walks its components must check
    ''' for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause on one of these fields receive that control's
    ''' events. Assigning a new control to the field moves those handlers to it. Checked on this box
    ''' returns True for both the Checked and the Indeterminate states, so code that must tell them
    ''' apart reads CheckState instead.
    ''' </summary>
    Friend WithEvents chkShipCost As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A menu item's Click fires for both mouse and keyboard activation, and never fires while
    ''' Enabled is False. Disabling the item is therefore enough to stop its handler from running.
    ''' </summary>
    Friend WithEvents tlbFireInvoice As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The ship cost arrives as text, and an empty string is not zero. It has to be parsed before
    ''' it can take part in a sum.
    ''' </summary>
    Friend WithEvents txtShipCost As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cmbRef and cmbPO are TextBox controls, so they have no Items, SelectedIndex or
    ''' SelectedValue. Read and write them through Text only.
    ''' </summary>
    Friend WithEvents cmbRef As System.Windows.Forms.TextBox
    Friend WithEvents cmbPO As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource tracks the current row through Position and Current. Position is -1 and
    ''' Current is Nothing while the list is empty. EndEdit moves pending control edits into the
    ''' underlying row, and writing that row to the database is a separate table adapter call.
    ''' </summary>
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill on a generated table adapter empties the target table first while ClearBeforeFill is
    ''' True, which is the default. So filling twice leaves 5 rows, not 10, when the query returns
    ''' 5. With ClearBeforeFill set to False, each call adds to or merges into the rows already
    ''' present.
    ''' </summary>
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter
    ''' <summary>
    ''' A ToolStripButton raises Click once per press and holds no pressed state unless CheckOnClick
    ''' is set.
    ''' </summary>
    Friend WithEvents tlbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbUpdateInvoiceDetail As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkDescription As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' While AllowUserToAddRows is True, Rows ends with a blank placeholder row whose IsNewRow is
    ''' True. Three data rows therefore give Rows.Count = 4. Loops that read cell values should skip
    ''' that row, since its cells hold no data.
    ''' </summary>
    Friend WithEvents gridProducts As System.Windows.Forms.DataGridView
    Friend WithEvents tlbExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Cells(name) finds a column by its Name property, not by the field that holds the column. A
    ''' name that matches no column throws ArgumentException.
    ''' </summary>
    Friend WithEvents gridFields As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicking a sortable column header reorders Rows, so a row index saved before the sort can
    ''' point at another record afterwards. Keep a key value when a row must be found again.
    ''' </summary>
    Friend WithEvents gridInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PONoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrandTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A bound cell's Value is an Object that can be DBNull. Text comparisons or arithmetic on
    ''' these columns need a DBNull test and a conversion first.
    ''' </summary>
    Friend WithEvents CompanyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryLanguage As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridView keeps each cell independent. A cell whose value depends on other cells in its
    ''' row changes only when code sets it, for example from CellValueChanged.
    ''' </summary>
    Friend WithEvents gridItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitiesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' With nothing selected, SelectedIndex is -1 and SelectedItem is Nothing, so check either one
    ''' before using an item. Setting SelectedIndex to -1 clears the selection.
    ''' </summary>
    Friend WithEvents lstProducts As System.Windows.Forms.ListBox
    Friend WithEvents lblShipCharge As System.Windows.Forms.Label
    Friend WithEvents InvoiceShipmentBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Update sends only rows whose RowState is Added, Modified or Deleted, then marks them
    ''' Unchanged. A second Update with no edits in between sends nothing.
    ''' </summary>
    Friend WithEvents InvoiceShipmentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter
    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProfileTableAdapter
    ''' <summary>
    ''' CurrentRow is Nothing when the grid has no rows or no current cell. Code that reads the
    ''' selected row must test for that first.
    ''' </summary>
    Friend WithEvents gridDefault As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemplateIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryLanguageIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryLanguageIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A bound check box cell holds DBNull when the database field is null. CBool on that Value
    ''' throws InvalidCastException, so the cell needs a DBNull check before a Boolean conversion.
    ''' </summary>
    Friend WithEvents SalesRepDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoNoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RefNoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ShipCostDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DueDaysDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateChangeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfileNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A table adapter opens its connection for each Fill or Update and closes it again if it found
    ''' it closed. No connection has to stay open between calls.
    ''' </summary>
    Friend WithEvents DefaultsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.DefaultsTableAdapter
    ''' <summary>
    ''' Each report item raises its own Click. One shared handler can serve several items if it
    ''' tells them apart by the sender argument.
    ''' </summary>
    Friend WithEvents tlbSalesReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbCustomerReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSRReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbItemsReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPaymentReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbCompanyReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EventLogEntriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip7 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbClearItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrencyListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentModeListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxFieldListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateNewUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogInWithDifferentUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Items on a StatusStrip are laid out left to right. A label with Spring set to True takes the
    ''' remaining width and pushes later items to the far edge.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException. With the
    ''' default range of 0 to 100, a count such as 150 must be scaled or capped before it is
    ''' assigned.
    ''' </summary>
    Friend WithEvents tlbPB As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' A split button raises ButtonClick for its main face. It raises DropDownItemClicked, with the
    ''' chosen entry in e.ClickedItem, for items in its list.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    ''' <summary>
    ''' Checked on menu items is not exclusive. Checking one entry leaves its siblings as they were,
    ''' so making these language items act as a single choice takes code that unchecks the others.
    ''' </summary>
    Friend WithEvents tlbPriLang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriHindi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriEng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbPriMarathi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecLang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecHindi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecEng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbSecMarathi As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem itself does nothing to keep only one of tlbTemp1 to tlbTemp3 checked. The
    ''' same rule applies here as for the language items.
    ''' </summary>
    Friend WithEvents tlbTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlbTemp3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' New Text on a status label shows at the next repaint. During a long loop on the UI thread it
    ''' may not appear until the loop ends unless the strip is refreshed.
    ''' </summary>
    Friend WithEvents tlbStatusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' With the default DropDown style, the user can type text that matches no item. Text can then
    ''' hold a value while SelectedIndex is -1.
    ''' </summary>
    Friend WithEvents cmbProd As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceLabelsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each typed table adapter fills only its own table. Every table the control reads must be
    ''' filled through its matching adapter before its rows are used.
    ''' </summary>
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    Friend WithEvents CurrencyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents CompanyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    ''' <summary>
    ''' Filter on a BindingSource hides rows from bound controls without removing them from the
    ''' table. Count then reports only the rows that pass the filter.
    ''' </summary>
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Numeric comparisons between product cells must convert each Value from Object first.
    ''' Compared as text, 9 sorts after 10.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MRPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxableDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockWarnAtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoicePaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicePaymentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
    Friend WithEvents SetCompanyLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog blocks until the dialog closes and returns DialogResult.OK only when the user
    ''' confirms a choice. Read FileName only after that check.
    ''' </summary>
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tlbAddToInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox wraps a standard ComboBox, which is reachable through its ComboBox
    ''' property. Items, SelectedIndex and SelectedIndexChanged are also available on the wrapper
    ''' itself.
    ''' </summary>
    Friend WithEvents cmbLanguages As System.Windows.Forms.ToolStripComboBox

    ''' <summary>
    ''' This reference is Nothing until assigned, and any call through it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private oXl As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Dim at class level declares a Private field. dtProfile starts as Nothing, so Rows or Columns
    ''' on it throw NullReferenceException until a table is assigned.
    ''' </summary>
    Dim dtProfile As DataTable
    ''' <summary>
    ''' These amounts start at 0. Double holds binary fractions, so decimal money values are
    ''' approximate: 0.1 + 0.2 gives 0.30000000000000004. Sums can therefore differ from exact
    ''' figures in the last digits.
    ''' </summary>
    Private TaxAmount As Double
    Private DiscountAmount As Double
    ''' <summary>
    ''' These String fields start as Nothing, not an empty string. VB's = and &lt;&gt; treat Nothing
    ''' as equal to "", but Length, Trim and other member calls on Nothing throw
    ''' NullReferenceException.
    ''' </summary>
    Private oAddressFieldMid As String
    Private oAddressTextMid As String
    Private oLabelMid As String
    Private oBlankFieldMid As String

End Class
