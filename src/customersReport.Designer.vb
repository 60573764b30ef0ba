<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(5), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class customersReport
    Inherits Global.Microsoft.Office.Tools.Excel.WorksheetBase

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As Global.System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet2", "Sheet2")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Globals.customersReport = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub FinishInitialization()
        Me.OnStartup()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BindToData()
        Me.customerReportTable.SetDataBinding(Me.InvoiceMainBindingSource, "", "InvoiceNo", "InvoiceDate", "CompanyName", "PONo", "SalesRep", "SubTotal", "TaxAmount", "DiscountAmount", "CustomerCompany", "GrandTotal")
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        CType(Me.customerReportTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUBTOTAL_CLR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAX_CLR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DISCOUNT_CLR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_CLR, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub EndInitialization()
        CType(Me.GRAND_CLR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DISCOUNT_CLR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAX_CLR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUBTOTAL_CLR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customerReportTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeControls()
        Me.customerReportTable = Globals.Factory.CreateListObject(Nothing, Nothing, "Sheet2:customerReportTable", "customerReportTable", Me)
        Me.SUBTOTAL_CLR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUBTOTAL_CLR", "SUBTOTAL_CLR", Me)
        Me.TAX_CLR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "TAX_CLR", "TAX_CLR", Me)
        Me.DISCOUNT_CLR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DISCOUNT_CLR", "DISCOUNT_CLR", Me)
        Me.GRAND_CLR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_CLR", "GRAND_CLR", Me)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        '
        'customerReportTable
        '
        Me.customerReportTable.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'SUBTOTAL_CLR
        '
        Me.SUBTOTAL_CLR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'TAX_CLR
        '
        Me.TAX_CLR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'DISCOUNT_CLR
        '
        Me.DISCOUNT_CLR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'GRAND_CLR
        '
        Me.GRAND_CLR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub OnShutdown()
        CType(Me.GRAND_CLR, Global.System.IDisposable).Dispose()
        CType(Me.DISCOUNT_CLR, Global.System.IDisposable).Dispose()
        CType(Me.TAX_CLR, Global.System.IDisposable).Dispose()
        CType(Me.SUBTOTAL_CLR, Global.System.IDisposable).Dispose()
        CType(Me.customerReportTable, Global.System.IDisposable).Dispose()
        MyBase.OnShutdown()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents customerReportTable As Microsoft.Office.Tools.Excel.ListObject
    Friend WithEvents SUBTOTAL_CLR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents TAX_CLR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DISCOUNT_CLR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_CLR As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoiceMainTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource
End Class
