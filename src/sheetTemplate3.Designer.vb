<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(3), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class sheetTemplate3
    Inherits Global.Microsoft.Office.Tools.Excel.WorksheetBase

    Private components As Global.System.ComponentModel.IContainer

    Friend WithEvents CLIENT_ADDRESS3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_CITY3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_CONTACT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_NAME3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_STATE3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_ZIP3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_ADDRESS3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_EMAIL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_NAME3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_PHONE3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_FOUR_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_ONE_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_THREE_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_TWO_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_DATE_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_NO_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE1 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE10 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE11 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE12 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE13 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE14 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE2 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE4 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE5 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE6 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE7 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE8 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_THREE9 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SUB_TOTAL_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents TIN_NO3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PRODUCT_RANGE3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_WORDS_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents NOTES_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_TOTAL_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents Sheet33_Print_Area As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents BLANK_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_FIELD3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_WORDS_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents BILL_TO_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DESCRIPTION_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_FOUR_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_ONE_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_THREE_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_TWO_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_TOTAL_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_DATE_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_NO_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents NOTES_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents QUANTITY_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SUB_TOTAL_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents UNIT_PRICE_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SHIPPING_LABEL3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SHIPPING_TEXT3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_RANGE3 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents LOAD_MESSAGE As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_ONE_RATE1 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_THREE_RATE1 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_TWO_RATE1 As Global.Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents cmbProducts As Global.Microsoft.Office.Tools.Excel.Controls.ComboBox
    Friend WithEvents cmbClient As Global.Microsoft.Office.Tools.Excel.Controls.ComboBox
    Friend WithEvents cmbCompany As Global.Microsoft.Office.Tools.Excel.Controls.ComboBox
    Friend WithEvents logoBox3 As Global.Microsoft.Office.Tools.Excel.Controls.PictureBox
    Friend WithEvents ProductsBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents Excel_Billing_Software_DB1DataSet As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents CompanyBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientsTableAdapter As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    Friend WithEvents CompanyTableAdapter As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents ProductsTableAdapter As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ClientsBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents LogEntiesTableAdapter As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.logEntiesTableAdapter
    Friend WithEvents LogEntiesBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents openFD As Global.System.Windows.Forms.OpenFileDialog

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As Global.System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet33", "Sheet33")
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Global.ExcelWorkbook6.Globals.sheetTemplate3 = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FinishInitialization()
        Me.OnStartup()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeData()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BindToData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        CType(Me.CLIENT_ADDRESS3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_CITY3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_CONTACT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_NAME3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_STATE3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_ZIP3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_ADDRESS3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_EMAIL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_NAME3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_PHONE3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_FOUR_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_ONE_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_THREE_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_TWO_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_DATE_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE10, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE11, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE12, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE13, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE14, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE2, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE4, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE5, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE6, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE7, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE8, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_THREE9, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUB_TOTAL_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIN_NO3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRODUCT_RANGE3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_WORDS_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOTES_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_TOTAL_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheet33_Print_Area, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLANK_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_FIELD3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_WORDS_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BILL_TO_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DESCRIPTION_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_FOUR_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_ONE_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_THREE_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_TWO_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_TOTAL_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_DATE_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOTES_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QUANTITY_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUB_TOTAL_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UNIT_PRICE_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SHIPPING_LABEL3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SHIPPING_TEXT3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_RANGE3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOAD_MESSAGE, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_ONE_RATE1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_THREE_RATE1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_TWO_RATE1, Global.System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub EndInitialization()
        CType(Me.FIELD_TWO_RATE1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_THREE_RATE1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_ONE_RATE1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOAD_MESSAGE, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_RANGE3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SHIPPING_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SHIPPING_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UNIT_PRICE_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUB_TOTAL_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QUANTITY_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOTES_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_NO_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_DATE_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRAND_TOTAL_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_TWO_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_THREE_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_ONE_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_FOUR_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DESCRIPTION_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BILL_TO_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_WORDS_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_LABEL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLANK_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_FIELD3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheet33_Print_Area, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRAND_TOTAL_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOTES_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_WORDS_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRODUCT_RANGE3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIN_NO3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUB_TOTAL_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE9, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE8, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE7, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE6, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE5, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE4, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE2, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE14, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE13, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE12, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE11, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE10, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_THREE1, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_NO_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_DATE_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_TWO_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_THREE_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_ONE_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_FOUR_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_TEXT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_PHONE3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_NAME3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_EMAIL3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_ADDRESS3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_ZIP3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_STATE3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_NAME3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_CONTACT3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_CITY3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_ADDRESS3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeControls()
        Me.CLIENT_ADDRESS3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ADDRESS3", "CLIENT_ADDRESS3", Me)
        Me.CLIENT_CITY3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CITY3", "CLIENT_CITY3", Me)
        Me.CLIENT_CONTACT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CONTACT3", "CLIENT_CONTACT3", Me)
        Me.CLIENT_NAME3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_NAME3", "CLIENT_NAME3", Me)
        Me.CLIENT_STATE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_STATE3", "CLIENT_STATE3", Me)
        Me.CLIENT_ZIP3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ZIP3", "CLIENT_ZIP3", Me)
        Me.COMPANY_ADDRESS3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_ADDRESS3", "COMPANY_ADDRESS3", Me)
        Me.COMPANY_EMAIL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_EMAIL3", "COMPANY_EMAIL3", Me)
        Me.COMPANY_NAME3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_NAME3", "COMPANY_NAME3", Me)
        Me.COMPANY_PHONE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_PHONE3", "COMPANY_PHONE3", Me)
        Me.CUSTOMER_ID_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_TEXT3", "CUSTOMER_ID_TEXT3", Me)
        Me.DUE_DATE_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_TEXT3", "DUE_DATE_TEXT3", Me)
        Me.FIELD_FOUR_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_TEXT3", "FIELD_FOUR_TEXT3", Me)
        Me.FIELD_ONE_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_TEXT3", "FIELD_ONE_TEXT3", Me)
        Me.FIELD_THREE_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_TEXT3", "FIELD_THREE_TEXT3", Me)
        Me.FIELD_TWO_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_TEXT3", "FIELD_TWO_TEXT3", Me)
        Me.INVOICE_DATE_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_TEXT3", "INVOICE_DATE_TEXT3", Me)
        Me.INVOICE_NO_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_TEXT3", "INVOICE_NO_TEXT3", Me)
        Me.ITEM_THREE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE1", "ITEM_THREE1", Me)
        Me.ITEM_THREE10 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE10", "ITEM_THREE10", Me)
        Me.ITEM_THREE11 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE11", "ITEM_THREE11", Me)
        Me.ITEM_THREE12 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE12", "ITEM_THREE12", Me)
        Me.ITEM_THREE13 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE13", "ITEM_THREE13", Me)
        Me.ITEM_THREE14 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE14", "ITEM_THREE14", Me)
        Me.ITEM_THREE2 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE2", "ITEM_THREE2", Me)
        Me.ITEM_THREE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE3", "ITEM_THREE3", Me)
        Me.ITEM_THREE4 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE4", "ITEM_THREE4", Me)
        Me.ITEM_THREE5 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE5", "ITEM_THREE5", Me)
        Me.ITEM_THREE6 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE6", "ITEM_THREE6", Me)
        Me.ITEM_THREE7 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE7", "ITEM_THREE7", Me)
        Me.ITEM_THREE8 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE8", "ITEM_THREE8", Me)
        Me.ITEM_THREE9 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_THREE9", "ITEM_THREE9", Me)
        Me.PO_NO_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_TEXT3", "PO_NO_TEXT3", Me)
        Me.REF_NO_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_TEXT3", "REF_NO_TEXT3", Me)
        Me.SUB_TOTAL_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_TEXT3", "SUB_TOTAL_TEXT3", Me)
        Me.TIN_NO3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "TIN_NO3", "TIN_NO3", Me)
        Me.PRODUCT_RANGE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PRODUCT_RANGE3", "PRODUCT_RANGE3", Me)
        Me.AMOUNT_WORDS_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_TEXT3", "AMOUNT_WORDS_TEXT3", Me)
        Me.NOTES_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_TEXT3", "NOTES_TEXT3", Me)
        Me.GRAND_TOTAL_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_TEXT3", "GRAND_TOTAL_TEXT3", Me)
        Me.Sheet33_Print_Area = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "Sheet33!Print_Area", "Sheet33_Print_Area", Me)
        Me.SALES_REP_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_TEXT3", "SALES_REP_TEXT3", Me)
        Me.SALES_REP_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_FIELD3", "SALES_REP_FIELD3", Me)
        Me.REF_NO_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_FIELD3", "REF_NO_FIELD3", Me)
        Me.BLANK_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "BLANK_FIELD3", "BLANK_FIELD3", Me)
        Me.PO_NO_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_FIELD3", "PO_NO_FIELD3", Me)
        Me.DUE_DATE_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_FIELD3", "DUE_DATE_FIELD3", Me)
        Me.CUSTOMER_ID_FIELD3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_FIELD3", "CUSTOMER_ID_FIELD3", Me)
        Me.AMOUNT_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_LABEL3", "AMOUNT_LABEL3", Me)
        Me.AMOUNT_WORDS_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_LABEL3", "AMOUNT_WORDS_LABEL3", Me)
        Me.BILL_TO_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "BILL_TO_LABEL3", "BILL_TO_LABEL3", Me)
        Me.CUSTOMER_ID_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_LABEL3", "CUSTOMER_ID_LABEL3", Me)
        Me.DESCRIPTION_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DESCRIPTION_LABEL3", "DESCRIPTION_LABEL3", Me)
        Me.DUE_DATE_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_LABEL3", "DUE_DATE_LABEL3", Me)
        Me.FIELD_FOUR_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_LABEL3", "FIELD_FOUR_LABEL3", Me)
        Me.FIELD_ONE_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_LABEL3", "FIELD_ONE_LABEL3", Me)
        Me.FIELD_THREE_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_LABEL3", "FIELD_THREE_LABEL3", Me)
        Me.FIELD_TWO_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_LABEL3", "FIELD_TWO_LABEL3", Me)
        Me.GRAND_TOTAL_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_LABEL3", "GRAND_TOTAL_LABEL3", Me)
        Me.INVOICE_DATE_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_LABEL3", "INVOICE_DATE_LABEL3", Me)
        Me.INVOICE_NO_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_LABEL3", "INVOICE_NO_LABEL3", Me)
        Me.NOTES_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_LABEL3", "NOTES_LABEL3", Me)
        Me.PO_NO_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_LABEL3", "PO_NO_LABEL3", Me)
        Me.QUANTITY_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "QUANTITY_LABEL3", "QUANTITY_LABEL3", Me)
        Me.REF_NO_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_LABEL3", "REF_NO_LABEL3", Me)
        Me.SALES_REP_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_LABEL3", "SALES_REP_LABEL3", Me)
        Me.SUB_TOTAL_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_LABEL3", "SUB_TOTAL_LABEL3", Me)
        Me.UNIT_PRICE_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "UNIT_PRICE_LABEL3", "UNIT_PRICE_LABEL3", Me)
        Me.SHIPPING_LABEL3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_LABEL3", "SHIPPING_LABEL3", Me)
        Me.SHIPPING_TEXT3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_TEXT3", "SHIPPING_TEXT3", Me)
        Me.ITEM_RANGE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_RANGE3", "ITEM_RANGE3", Me)
        Me.LOAD_MESSAGE = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "LOAD_MESSAGE", "LOAD_MESSAGE", Me)
        Me.FIELD_ONE_RATE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_RATE1", "FIELD_ONE_RATE1", Me)
        Me.FIELD_THREE_RATE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_RATE1", "FIELD_THREE_RATE1", Me)
        Me.FIELD_TWO_RATE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_RATE1", "FIELD_TWO_RATE1", Me)
        Me.cmbProducts = New Global.Microsoft.Office.Tools.Excel.Controls.ComboBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "2747708F42F0D9244E5299E828100E74382692", "2747708F42F0D9244E5299E828100E74382692", Me, "cmbProducts")
        Me.cmbClient = New Global.Microsoft.Office.Tools.Excel.Controls.ComboBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "3DC9949793A249340F03A02336749BB0D3A273", "3DC9949793A249340F03A02336749BB0D3A273", Me, "cmbClient")
        Me.cmbCompany = New Global.Microsoft.Office.Tools.Excel.Controls.ComboBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "4061F7CE844DD844D8E4AEF14E3E76448F3C94", "4061F7CE844DD844D8E4AEF14E3E76448F3C94", Me, "cmbCompany")
        Me.logoBox3 = New Global.Microsoft.Office.Tools.Excel.Controls.PictureBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "529026E2051AE1544DA589B855FF5784C1AD75", "529026E2051AE1544DA589B855FF5784C1AD75", Me, "logoBox3")
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponents()
        Me.components = New Global.System.ComponentModel.Container()
        Dim resources As Global.System.ComponentModel.ComponentResourceManager = New Global.System.ComponentModel.ComponentResourceManager(GetType(Global.ExcelWorkbook6.sheetTemplate3))
        Me.ProductsBindingSource = New Global.System.Windows.Forms.BindingSource(Me.components)
        If (Me.Excel_Billing_Software_DB1DataSet Is Nothing) Then
            Me.Excel_Billing_Software_DB1DataSet = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        End If
        Me.CompanyBindingSource = New Global.System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.ClientsTableAdapter = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter()
        Me.CompanyTableAdapter = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.ProductsTableAdapter = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter()
        Me.ClientsBindingSource = New Global.System.Windows.Forms.BindingSource(Me.components)
        Me.LogEntiesTableAdapter = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.logEntiesTableAdapter()
        Me.LogEntiesBindingSource = New Global.System.Windows.Forms.BindingSource(Me.components)
        Me.openFD = New Global.System.Windows.Forms.OpenFileDialog()
        CType(Me.ProductsBindingSource, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logoBox3, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogEntiesBindingSource, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'cmbProducts
        '
        Me.cmbProducts.AutoCompleteMode = Global.System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProducts.AutoCompleteSource = Global.System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProducts.DataSource = Me.ProductsBindingSource
        Me.cmbProducts.DisplayMember = "Name"
        Me.cmbProducts.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.cmbProducts.Font = New Global.System.Drawing.Font("Calibri", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProducts.Margin = New Global.System.Windows.Forms.Padding(0)
        Me.cmbProducts.Name = "cmbProducts"
        Me.cmbProducts.ValueMember = "UnitPrice"
        Me.cmbProducts.Visible = False
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbClient
        '
        Me.cmbClient.AutoCompleteMode = Global.System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClient.AutoCompleteSource = Global.System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClient.DisplayMember = "ID"
        Me.cmbClient.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.cmbClient.Font = New Global.System.Drawing.Font("Calibri", 8.25!)
        Me.cmbClient.Margin = New Global.System.Windows.Forms.Padding(0)
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.ValueMember = "ID"
        Me.cmbClient.Visible = False
        '
        'cmbCompany
        '
        Me.cmbCompany.AutoCompleteMode = Global.System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCompany.AutoCompleteSource = Global.System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCompany.DataSource = Me.CompanyBindingSource
        Me.cmbCompany.DisplayMember = "Name"
        Me.cmbCompany.DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbCompany.FlatStyle = Global.System.Windows.Forms.FlatStyle.Flat
        Me.cmbCompany.Font = New Global.System.Drawing.Font("Calibri", 8.25!)
        Me.cmbCompany.Margin = New Global.System.Windows.Forms.Padding(0)
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.ValueMember = "ID"
        Me.cmbCompany.Visible = False
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'logoBox3
        '
        Me.logoBox3.BackgroundImageLayout = Global.System.Windows.Forms.ImageLayout.None
        Me.logoBox3.Image = CType(resources.GetObject("logoBox3.Image"), Global.System.Drawing.Image)
        Me.logoBox3.ImageLocation = ""
        Me.logoBox3.InitialImage = CType(resources.GetObject("logoBox3.InitialImage"), Global.System.Drawing.Image)
        Me.logoBox3.Name = "logoBox3"
        Me.logoBox3.SizeMode = Global.System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logoBox3.Text = "PictureBox1"
        '
        'Named ranges
        '
        Me.CLIENT_ADDRESS3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CITY3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CONTACT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_NAME3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_STATE3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_ZIP3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_ADDRESS3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_EMAIL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_NAME3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_PHONE3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE1.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE10.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE11.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE12.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE13.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE14.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE2.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE4.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE5.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE6.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE7.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE8.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_THREE9.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.TIN_NO3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PRODUCT_RANGE3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.Sheet33_Print_Area.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BLANK_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_FIELD3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BILL_TO_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DESCRIPTION_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.QUANTITY_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.UNIT_PRICE_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_LABEL3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_TEXT3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_RANGE3.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.LOAD_MESSAGE.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_RATE1.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_RATE1.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_RATE1.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Me.ClientsTableAdapter
        Me.TableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
        Me.TableAdapterManager.CurrencyTableAdapter = Nothing
        Me.TableAdapterManager.DefaultsTableAdapter = Nothing
        Me.TableAdapterManager.defaultUserTableAdapter = Nothing
        Me.TableAdapterManager.FieldsTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceBodyTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceFieldsTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceMainTableAdapter = Nothing
        Me.TableAdapterManager.InvoicePaymentTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceShipmentTableAdapter = Nothing
        Me.TableAdapterManager.LanguagesTableAdapter = Nothing
        Me.TableAdapterManager.logEntiesTableAdapter = Nothing
        Me.TableAdapterManager.PaymentModeTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Me.ProductsTableAdapter
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'LogEntiesTableAdapter
        '
        Me.LogEntiesTableAdapter.ClearBeforeFill = True
        '
        'LogEntiesBindingSource
        '
        Me.LogEntiesBindingSource.DataMember = "logEnties"
        Me.LogEntiesBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'openFD
        '
        Me.openFD.FileName = "OpenFileDialog1"
        CType(Me.ProductsBindingSource, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logoBox3, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogEntiesBindingSource, Global.System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmbProducts.BindingContext = Me.BindingContext
        Me.cmbClient.BindingContext = Me.BindingContext
        Me.cmbCompany.BindingContext = Me.BindingContext
        Me.logoBox3.BindingContext = Me.BindingContext
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnShutdown()
        CType(Me.FIELD_TWO_RATE1, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_THREE_RATE1, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_ONE_RATE1, Global.System.IDisposable).Dispose()
        CType(Me.LOAD_MESSAGE, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_RANGE3, Global.System.IDisposable).Dispose()
        CType(Me.SHIPPING_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.SHIPPING_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.UNIT_PRICE_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.SUB_TOTAL_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.SALES_REP_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.REF_NO_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.QUANTITY_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.PO_NO_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.NOTES_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.INVOICE_NO_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.INVOICE_DATE_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.GRAND_TOTAL_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_TWO_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_THREE_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_ONE_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_FOUR_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.DUE_DATE_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.DESCRIPTION_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.CUSTOMER_ID_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.BILL_TO_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.AMOUNT_WORDS_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.AMOUNT_LABEL3, Global.System.IDisposable).Dispose()
        CType(Me.CUSTOMER_ID_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.DUE_DATE_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.PO_NO_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.BLANK_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.REF_NO_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.SALES_REP_FIELD3, Global.System.IDisposable).Dispose()
        CType(Me.SALES_REP_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.Sheet33_Print_Area, Global.System.IDisposable).Dispose()
        CType(Me.GRAND_TOTAL_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.NOTES_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.AMOUNT_WORDS_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.PRODUCT_RANGE3, Global.System.IDisposable).Dispose()
        CType(Me.TIN_NO3, Global.System.IDisposable).Dispose()
        CType(Me.SUB_TOTAL_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.REF_NO_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.PO_NO_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE9, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE8, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE7, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE6, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE5, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE4, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE3, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE2, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE14, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE13, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE12, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE11, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE10, Global.System.IDisposable).Dispose()
        CType(Me.ITEM_THREE1, Global.System.IDisposable).Dispose()
        CType(Me.INVOICE_NO_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.INVOICE_DATE_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_TWO_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_THREE_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_ONE_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.FIELD_FOUR_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.DUE_DATE_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.CUSTOMER_ID_TEXT3, Global.System.IDisposable).Dispose()
        CType(Me.COMPANY_PHONE3, Global.System.IDisposable).Dispose()
        CType(Me.COMPANY_NAME3, Global.System.IDisposable).Dispose()
        CType(Me.COMPANY_EMAIL3, Global.System.IDisposable).Dispose()
        CType(Me.COMPANY_ADDRESS3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_ZIP3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_STATE3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_NAME3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_CONTACT3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_CITY3, Global.System.IDisposable).Dispose()
        CType(Me.CLIENT_ADDRESS3, Global.System.IDisposable).Dispose()
        MyBase.OnShutdown()
    End Sub
End Class
