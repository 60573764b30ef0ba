<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(9), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Class companyReport
    Inherits Microsoft.Office.Tools.Excel.WorksheetBase

    <System.Diagnostics.DebuggerNonUserCode()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet6", "Sheet6")
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Global.ExcelWorkbook6.Globals.companyReport = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub FinishInitialization()
        Me.OnStartup()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BindToData()
        Me.companyReportTable.SetDataBinding(Me.InvoiceMainBindingSource, "", "CustomerCompany", "InvoiceNo", "InvoiceDate", "PONo", "SalesRep", "SubTotal", "TaxAmount", "DiscountAmount", "CompanyName", "GrandTotal")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        CType(Me.companyReportTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUBTOTAL_CR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAX_CR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DISCOUNT_CR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_CR, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub EndInitialization()
        CType(Me.GRAND_CR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DISCOUNT_CR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAX_CR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUBTOTAL_CR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.companyReportTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        Me.companyReportTable = Globals.Factory.CreateListObject(Nothing, Nothing, "Sheet6:companyReportTable", "companyReportTable", Me)
        Me.SUBTOTAL_CR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUBTOTAL_CR", "SUBTOTAL_CR", Me)
        Me.TAX_CR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "TAX_CR", "TAX_CR", Me)
        Me.DISCOUNT_CR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DISCOUNT_CR", "DISCOUNT_CR", Me)
        Me.GRAND_CR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_CR", "GRAND_CR", Me)
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeComponents()
        Me.components = New System.ComponentModel.Container
        If (Me.Excel_Billing_Software_DB1DataSet Is Nothing) Then
            Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
        End If
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
        Me.InvoiceMainTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
        Me.InvoiceMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'companyReportTable
        '
        Me.companyReportTable.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'SUBTOTAL_CR
        '
        Me.SUBTOTAL_CR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'TAX_CR
        '
        Me.TAX_CR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'DISCOUNT_CR
        '
        Me.DISCOUNT_CR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'GRAND_CR
        '
        Me.GRAND_CR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'InvoiceMainTableAdapter
        '
        Me.InvoiceMainTableAdapter.ClearBeforeFill = True
        '
        'InvoiceMainBindingSource
        '
        Me.InvoiceMainBindingSource.DataMember = "InvoiceMain"
        Me.InvoiceMainBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub OnShutdown()
        Me.GRAND_CR.Dispose()
        Me.DISCOUNT_CR.Dispose()
        Me.TAX_CR.Dispose()
        Me.SUBTOTAL_CR.Dispose()
        Me.companyReportTable.Dispose()
        MyBase.OnShutdown()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents companyReportTable As Microsoft.Office.Tools.Excel.ListObject
    Friend WithEvents SUBTOTAL_CR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents TAX_CR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DISCOUNT_CR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_CR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoiceMainTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter

End Class
