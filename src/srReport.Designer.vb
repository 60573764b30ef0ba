Option Strict Off
Option Explicit On

<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(6),  _
 System.Security.Permissions.PermissionSetAttribute(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>  _
Partial Public NotInheritable Class srReport
    Inherits Microsoft.Office.Tools.Excel.WorksheetBase
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal factory As Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet3", "Sheet3")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Globals.srReport = Me
        System.Windows.Forms.Application.EnableVisualStyles
        Me.InitializeCachedData
        Me.InitializeControls
        Me.InitializeComponents
        Me.InitializeData
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub FinishInitialization()
        Me.OnStartup
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization
        Me.BindToData
        Me.EndInitialization
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeCachedData()
        If (Not (Me.DataHost) Is Nothing) Then
            If Me.DataHost.IsCacheInitialized Then
                Me.DataHost.FillCachedData(Me)
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeData()
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BindToData()
        Me.srReportTable.SetDataBinding(Me.InvoiceMainBindingSource, "", "CompanyName", "InvoiceNo", "InvoiceDate", "PONo", "CustomerCompany", "SubTotal", "Ta"& _ 
                "xAmount", "DiscountAmount", "SalesRep", "GrandTotal")
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me,MemberName)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me,MemberName)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me,MemberName)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BeginInitialization()
        Me.BeginInit
        CType(Me.srReportTable,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SUBTOTAL_SR,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TAX_SR,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DISCOUNT_SR,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.GRAND_SR,System.ComponentModel.ISupportInitialize).BeginInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub EndInitialization()
        CType(Me.GRAND_SR,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DISCOUNT_SR,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TAX_SR,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SUBTOTAL_SR,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.srReportTable,System.ComponentModel.ISupportInitialize).EndInit
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeControls()
        Me.srReportTable = Globals.Factory.CreateListObject(Nothing, Nothing, "Sheet3:srReportTable", "srReportTable", Me)
        Me.SUBTOTAL_SR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUBTOTAL_SR", "SUBTOTAL_SR", Me)
        Me.TAX_SR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "TAX_SR", "TAX_SR", Me)
        Me.DISCOUNT_SR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DISCOUNT_SR", "DISCOUNT_SR", Me)
        Me.GRAND_SR = Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_SR", "GRAND_SR", Me)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeComponents()
        Me.components = New System.ComponentModel.Container
        If (Me.Excel_Billing_Software_DB1DataSet Is Nothing) Then
            Me.Excel_Billing_Software_DB1DataSet = New Excel_Billing_Software_DB1DataSet
        End If
        Me.TableAdapterManager = New Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
        Me.InvoiceMainTableAdapter = New Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
        Me.InvoiceMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Excel_Billing_Software_DB1DataSet,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.InvoiceMainBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        Me.srReportTable.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = false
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
        Me.TableAdapterManager.UpdateOrder = Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'InvoiceMainTableAdapter
        '
        Me.InvoiceMainTableAdapter.ClearBeforeFill = true
        '
        'InvoiceMainBindingSource
        '
        Me.InvoiceMainBindingSource.DataMember = "InvoiceMain"
        Me.InvoiceMainBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'SUBTOTAL_SR
        '
        Me.SUBTOTAL_SR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'TAX_SR
        '
        Me.TAX_SR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'DISCOUNT_SR
        '
        Me.DISCOUNT_SR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        '
        'GRAND_SR
        '
        Me.GRAND_SR.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        CType(Me.Excel_Billing_Software_DB1DataSet,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.InvoiceMainBindingSource,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me,MemberName)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub OnShutdown()
        CType(Me.GRAND_SR,System.IDisposable).Dispose
        CType(Me.DISCOUNT_SR,System.IDisposable).Dispose
        CType(Me.TAX_SR,System.IDisposable).Dispose
        CType(Me.SUBTOTAL_SR,System.IDisposable).Dispose
        CType(Me.srReportTable,System.IDisposable).Dispose
        MyBase.OnShutdown
    End Sub
    
    Private components As System.ComponentModel.IContainer
    
    Friend WithEvents srReportTable As Microsoft.Office.Tools.Excel.ListObject
    
    Friend WithEvents SUBTOTAL_SR As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents TAX_SR As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents DISCOUNT_SR As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents GRAND_SR As Microsoft.Office.Tools.Excel.NamedRange
    
    Friend WithEvents Excel_Billing_Software_DB1DataSet As Excel_Billing_Software_DB1DataSet
    
    Friend WithEvents TableAdapterManager As Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    
    Friend WithEvents InvoiceMainTableAdapter As Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
    
    Friend WithEvents InvoiceMainBindingSource As System.Windows.Forms.BindingSource
    
End Class
