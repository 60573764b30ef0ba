<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(4), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class salesReport
    Inherits Global.Microsoft.Office.Tools.Excel.WorksheetBase
    
    Private components As System.ComponentModel.IContainer
    
    '''<summary>
    '''salesReportTable 的内容。
    '''</summary>
    Friend WithEvents salesReportTable As Microsoft.Office.Tools.Excel.ListObject
    
    '''<summary>
    '''SUBTOTAL_SLR 的内容。
    '''</summary>
    Friend WithEvents SUBTOTAL_SLR As Microsoft.Office.Tools.Excel.NamedRange
    
    '''<summary>
    '''TAX_SLR 的内容。
    '''</summary>
    Friend WithEvents TAX_SLR As Microsoft.Office.Tools.Excel.NamedRange
    
    '''<summary>
    '''DISCOUNT_SLR 的内容。
    '''</summary>
    Friend WithEvents DISCOUNT_SLR As Microsoft.Office.Tools.Excel.NamedRange
    
    '''<summary>
    '''GRAND_SLR 的内容。
    '''</summary>
    Friend WithEvents GRAND_SLR As Microsoft.Office.Tools.Excel.NamedRange
    
    '''<summary>
    '''Excel_Billing_Software_DB1DataSet 的内容。
    '''</summary>
    Friend WithEvents Excel_Billing_Software_DB1DataSet As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    
    '''<summary>
    '''TableAdapterManager 的内容。
    '''</summary>
    Friend WithEvents TableAdapterManager As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    
    '''<summary>
    '''InvoiceMainTableAdapter 的内容。
    '''</summary>
    Friend WithEvents InvoiceMainTableAdapter As Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
    
    '''<summary>
    '''InvoiceMainBindingSource 的内容。
    '''</summary>
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As Global.System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet1", "Sheet1")
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Global.ExcelWorkbook6.Globals.salesReport = Me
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeCachedData()
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub BindToData()
        Me.salesReportTable.SetDataBinding(Me.InvoiceMainBindingSource, "", New String() {"CustomerCompany", "InvoiceNo", "SalesRep", "PONo", "CompanyName", "SubTotal", "TaxAmount", "ShipmentAmount", "DiscountAmount", "InvoiceDate", "GrandTotal"})
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        CType(Me.salesReportTable, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUBTOTAL_SLR, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAX_SLR, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DISCOUNT_SLR, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_SLR, Global.System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub EndInitialization()
        CType(Me.GRAND_SLR, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DISCOUNT_SLR, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAX_SLR, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUBTOTAL_SLR, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.salesReportTable, Global.System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeControls()
        Me.salesReportTable = Global.ExcelWorkbook6.Globals.Factory.CreateListObject(Nothing, Nothing, "Sheet1:salesReportTable", "salesReportTable", Me)
        Me.SUBTOTAL_SLR = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUBTOTAL_SLR", "SUBTOTAL_SLR", Me)
        Me.TAX_SLR = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "TAX_SLR", "TAX_SLR", Me)
        Me.DISCOUNT_SLR = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DISCOUNT_SLR", "DISCOUNT_SLR", Me)
        Me.GRAND_SLR = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_SLR", "GRAND_SLR", Me)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeComponents()
        Me.components = New Global.System.ComponentModel.Container()
        If (Me.Excel_Billing_Software_DB1DataSet Is Nothing) Then
            Me.Excel_Billing_Software_DB1DataSet = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        End If
        Me.TableAdapterManager = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.InvoiceMainTableAdapter = New Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter()
        Me.InvoiceMainBindingSource = New Global.System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Excel_Billing_Software_DB1DataSet, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceMainBindingSource, Global.System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'salesReportTable
        '
        Me.salesReportTable.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'SUBTOTAL_SLR
        '
        Me.SUBTOTAL_SLR.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'TAX_SLR
        '
        Me.TAX_SLR.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'DISCOUNT_SLR
        '
        Me.DISCOUNT_SLR.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'GRAND_SLR
        '
        Me.GRAND_SLR.DefaultDataSourceUpdateMode = Global.System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.UpdateOrder = Global.ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        CType(Me.Excel_Billing_Software_DB1DataSet, Global.System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceMainBindingSource, Global.System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub OnShutdown()
        CType(Me.GRAND_SLR, Global.System.IDisposable).Dispose()
        CType(Me.DISCOUNT_SLR, Global.System.IDisposable).Dispose()
        CType(Me.TAX_SLR, Global.System.IDisposable).Dispose()
        CType(Me.SUBTOTAL_SLR, Global.System.IDisposable).Dispose()
        CType(Me.salesReportTable, Global.System.IDisposable).Dispose()
        MyBase.OnShutdown()
    End Sub
End Class
