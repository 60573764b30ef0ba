''' <summary>
''' Hosts one worksheet of an Excel workbook customization and shows a client list on it. The
''' sheet's list object and named range are bound to the Clients table of a typed dataset.
''' Initialize sets things up in a fixed order: it restores cached data, attaches the sheet's
''' controls, then builds the dataset, the adapters and the binding source. Data binding runs
''' between paired BeginInit and EndInit calls. On Startup, the Clients rows are read from the
''' database only when the document cache did not supply them, and OnShutdown disposes the host
''' controls before the base shutdown runs.
''' </summary>
<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(10)> _
<System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class customerList
    Inherits Microsoft.Office.Tools.Excel.WorksheetBase

    ''' <summary>
    ''' Owns the ClientsBindingSource, which is created with this container in InitializeComponents.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Shows the Clients rows. BindToData binds it to ClientsBindingSource, which limits its
    ''' columns to the names listed there.
    ''' </summary>
    Friend WithEvents clientListTable As Microsoft.Office.Tools.Excel.ListObject
    Friend WithEvents TOTAL_CLIENTS_LISTED As Microsoft.Office.Tools.Excel.NamedRange
    ''' <summary>
    ''' NeedsFill looks this member up by the string "Excel_Billing_Software_DB1DataSet", so the
    ''' field name and that string must stay in step. When the document cache restores it,
    ''' InitializeComponents keeps the restored instance.
    ''' </summary>
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    ''' <summary>
    ''' Every adapter property on this manager is set to Nothing in InitializeComponents, so as
    ''' configured it holds no adapter to save through.
    ''' </summary>
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Reads the Clients table in Sheet9_Startup; ClearBeforeFill is set to True in
    ''' InitializeComponents.
    ''' </summary>
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    ''' <summary>
    ''' Connects the list object to the Clients table: DataSource is the dataset and DataMember is
    ''' "Clients".
    ''' </summary>
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Passes the factory and service provider to the base class; it sets no fields of its own.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New(ByVal factory As Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As System.IServiceProvider)
        ' "Sheet9" must match the worksheet's code name in the workbook.
        MyBase.New(factory, serviceProvider, "Sheet9", "Sheet9")
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        ' Other code reaches this sheet through Globals.customerList.
        Globals.customerList = Me
        ' Turns on visual styles for any Windows Forms UI this process shows.
        System.Windows.Forms.Application.EnableVisualStyles()
        ' Cached data is restored before InitializeComponents runs, so the "Is Nothing" check
        ' there keeps a dataset loaded from the document cache instead of replacing it with an
        ' empty one.
        Me.InitializeCachedData()
        ' Controls must exist before InitializeComponents, which sets properties on
        ' clientListTable and TOTAL_CLIENTS_LISTED.
        Me.InitializeControls()
        ' Creates the dataset only when InitializeCachedData left it Nothing, then creates the
        ' adapters and the binding source.
        Me.InitializeComponents()
        ' InitializeData has an empty body, so this call does nothing as the code stands.
        Me.InitializeData()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub FinishInitialization()
        ' OnStartup raises the Startup event, and Sheet9_Startup handles it, so the fill from the
        ' database happens here, after all setup is done.
        Me.OnStartup()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub InitializeDataBindings()
        ' Binding happens between BeginInit and EndInit so the controls apply the new binding
        ' once, at EndInit.
        Me.BeginInitialization()
        ' BindToData reads ClientsBindingSource, which exists only after InitializeComponents has
        ' run in Initialize.
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeCachedData()
        ' With no data host there is no document cache, so nothing is restored and the dataset is
        ' created empty later.
        If (Me.DataHost Is Nothing) Then
            ' Leaving early keeps the code from calling into DataHost while it is Nothing.
            Return
        End If
        ' An uninitialized cache has nothing to restore, so the fields keep their current values.
        If (Me.DataHost.IsCacheInitialized = True) Then
            ' Assigns cached members of this sheet, such as the dataset field, from the document's
            ' cache.
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeData()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub BindToData()
        ' The data member is empty because ClientsBindingSource already points at the Clients
        ' table. The names must match Clients column names, and their order sets the table's
        ' column order.
        Me.clientListTable.SetDataBinding(Me.ClientsBindingSource, "", "ID", "Name", "ContactPerson", "Address", "City", "State", "Country", "Zip_Code", "Contact", "Email", "Status", "DateCreated")
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub StartCaching(ByVal MemberName As String)
        ' Uses DataHost directly, so DataHost must not be Nothing when this is called; the same
        ' holds for StopCaching and IsCached.
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub StopCaching(ByVal MemberName As String)
        ' Removes the named member from the document cache kept by DataHost.
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        ' Reports whether DataHost is currently caching the named member of this sheet.
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub BeginInitialization()
        ' The sheet begins initializing first, then the list object, then the named range.
        Me.BeginInit()
        CType(Me.clientListTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TOTAL_CLIENTS_LISTED, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub EndInitialization()
        ' EndInit is called in the reverse order of BeginInit, with the sheet itself last.
        CType(Me.TOTAL_CLIENTS_LISTED, System.ComponentModel.ISupportInitialize).EndInit()
        ' The list object finishes second, after the named range and before the sheet.
        CType(Me.clientListTable, System.ComponentModel.ISupportInitialize).EndInit()
        ' The sheet's EndInit comes last, after both of its controls have finished initializing.
        Me.EndInit()
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeControls()
        ' These names must match the list object and named range stored on Sheet9 of the workbook,
        ' or the host controls cannot attach.
        Me.clientListTable = Globals.Factory.CreateListObject(Nothing, Nothing, "Sheet9:clientListTable", "clientListTable", Me)
        ' Attaches to the workbook name "TOTAL_CLIENTS_LISTED". Its update mode is set to Never,
        ' so edits do not flow back to a data source.
        Me.TOTAL_CLIENTS_LISTED = Globals.Factory.CreateNamedRange(Nothing, Nothing, "TOTAL_CLIENTS_LISTED", "TOTAL_CLIENTS_LISTED", Me)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeComponents()
        Me.components = New System.ComponentModel.Container
        If (Me.Excel_Billing_Software_DB1DataSet Is Nothing) Then
            Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
        End If
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
        Me.ClientsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'clientListTable
        '
        Me.clientListTable.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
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
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'TOTAL_CLIENTS_LISTED
        '
        Me.TOTAL_CLIENTS_LISTED.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Asks DataHost whether the named member still needs data. Sheet9_Startup uses the answer to
    ''' skip the database query when the cache already held the dataset.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub OnShutdown()
        ' Host controls are disposed before the base shutdown runs.
        Me.TOTAL_CLIENTS_LISTED.Dispose()
        ' Disposes the controls in the reverse order of their creation in InitializeControls, the
        ' named range before the list object.
        Me.clientListTable.Dispose()
        ' The base shutdown runs only after both host controls have been disposed.
        MyBase.OnShutdown()
    End Sub

    ''' <summary>
    ''' Runs when FinishInitialization calls OnStartup, after the binding has been set up, so the
    ''' rows filled here appear in clientListTable through ClientsBindingSource.
    ''' </summary>
    Private Sub Sheet9_Startup() Handles Me.Startup
        ' The database is queried only when the dataset was not restored from the document cache;
        ' a cached copy is shown as saved.
        If NeedsFill("Excel_Billing_Software_DB1DataSet") Then

            ' ClearBeforeFill is True, so each Fill replaces the Clients rows instead of appending
            ' duplicates.
            Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
        End If
    End Sub

    ''' <summary>
    ''' Has an empty body; disposal of the sheet's controls happens in OnShutdown.
    ''' </summary>
    Private Sub Sheet9_Shutdown() Handles Me.Shutdown

    End Sub

End Class
