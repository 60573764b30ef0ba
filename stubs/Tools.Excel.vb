' Stand-in for the VSTO runtime (Microsoft.Office.Tools.Excel): the base classes of the
' workbook's and the sheets' classes, the factory that makes their host controls, and the host
' controls NamedRange and ListObject with the data binding VSTO gives them.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports XlApp = Microsoft.Office.Interop.Excel

Namespace Microsoft.Office.Tools.Excel

    ''' <summary>What changed in a bound ListObject (named by the workbook code only).</summary>
    Public Enum ListRanges
        DataBody = 1
    End Enum

    ''' <summary>What the host calls on every host item, workbook or sheet, at start and at quit.</summary>
    Friend Interface IHostItem
        Sub HostInitialize()
        Sub HostInitializeDataBindings()
        Sub HostFinishInitialization()
        Sub HostShutdown()
    End Interface

    ''' <summary>The base of ThisWorkbook: the document workbook as a host item.</summary>
    Public Class WorkbookBase
        Implements IHostItem

        Friend ReadOnly Services As Global.ExcelHost.HostServices

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler
        Public Event Open()
        Public Event BeforeSave(ByVal SaveAsUI As Boolean, ByRef Cancel As Boolean)
        Public Event NewSheet(ByVal Sh As Object)

        Public Sub New(ByVal factory As Factory, ByVal serviceProvider As IServiceProvider, ByVal primaryCookie As String, ByVal identifier As String)
            Services = DirectCast(serviceProvider.GetService(GetType(Global.ExcelHost.HostServices)), Global.ExcelHost.HostServices)
        End Sub

        Public ReadOnly Property Application As XlApp.Application
            Get
                Return Services.App
            End Get
        End Property

        ''' <summary>This workbook's active sheet (an XlApp.Worksheet).</summary>
        Public ReadOnly Property ActiveSheet As Object
            Get
                Return Services.DocumentBook.ActiveSheet
            End Get
        End Property

        ''' <summary>The folder of the document.</summary>
        Public ReadOnly Property Path As String
            Get
                Return Services.DocumentFolder
            End Get
        End Property

        Public ReadOnly Property DataHost As Global.Microsoft.Office.Tools.ICachedDataProvider
            Get
                Return Services.DataHost
            End Get
        End Property

        Public Function GetHostItem(Of T)(ByVal type As Type, ByVal primaryCookie As String) As T
            Return DirectCast(Services.GetHostObject(type, primaryCookie), T)
        End Function

        Public Sub BeginInit()
        End Sub

        Public Sub EndInit()
        End Sub

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub InitializeDataBindings()
        End Sub

        Protected Overridable Sub FinishInitialization()
            OnStartup()
        End Sub

        Protected Overridable Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Friend Sub HostInitialize() Implements IHostItem.HostInitialize
            Initialize()
        End Sub

        Friend Sub HostInitializeDataBindings() Implements IHostItem.HostInitializeDataBindings
            InitializeDataBindings()
        End Sub

        Friend Sub HostFinishInitialization() Implements IHostItem.HostFinishInitialization
            FinishInitialization()
        End Sub

        Friend Sub HostShutdown() Implements IHostItem.HostShutdown
            OnShutdown()
        End Sub

        Friend Sub RaiseOpen()
            RaiseEvent Open()
        End Sub

    End Class

    ''' <summary>The base of the sheet classes: one worksheet of the document as a host item.</summary>
    Public Class WorksheetBase
        Implements IHostItem

        Friend ReadOnly Services As Global.ExcelHost.HostServices
        Friend ReadOnly Sheet As XlApp.Worksheet
        Friend ReadOnly HostControls As New List(Of Control)
        Private ReadOnly _bindingContext As New BindingContext()

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler
        Public Event SelectionChange(ByVal Target As XlApp.Range)
        Public Event BeforeDoubleClick(ByVal Target As XlApp.Range, ByRef Cancel As Boolean)

        ''' <summary>primaryCookie is the sheet's code name in the document.</summary>
        Public Sub New(ByVal factory As Factory, ByVal serviceProvider As IServiceProvider, ByVal primaryCookie As String, ByVal identifier As String)
            Services = DirectCast(serviceProvider.GetService(GetType(Global.ExcelHost.HostServices)), Global.ExcelHost.HostServices)
            Sheet = Services.SheetForHostItem(primaryCookie)
            Sheet.HostItem = Me
        End Sub

        Friend Shared Sub AddControl(ByVal container As Object, ByVal control As Control)
            Dim host As WorksheetBase = TryCast(container, WorksheetBase)
            If host IsNot Nothing Then host.HostControls.Add(control)
        End Sub

        Public ReadOnly Property Application As XlApp.Application
            Get
                Return Services.App
            End Get
        End Property

        Public ReadOnly Property DataHost As Global.Microsoft.Office.Tools.ICachedDataProvider
            Get
                Return Services.DataHost
            End Get
        End Property

        Public ReadOnly Property ItemProvider As Global.Microsoft.Office.Tools.IHostItemProvider
            Get
                Return Services
            End Get
        End Property

        Public ReadOnly Property HostContext As IServiceProvider
            Get
                Return Services
            End Get
        End Property

        Public ReadOnly Property BindingContext As BindingContext
            Get
                Return _bindingContext
            End Get
        End Property

        Public Property Visible As XlApp.XlSheetVisibility
            Get
                Return Sheet.Visible
            End Get
            Set(ByVal value As XlApp.XlSheetVisibility)
                Sheet.Visible = value
            End Set
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As XlApp.Range
            Get
                Return Sheet.Range(Cell1, Cell2)
            End Get
        End Property

        Public ReadOnly Property Rows As XlApp.Range
            Get
                Return Sheet.Rows
            End Get
        End Property

        Public ReadOnly Property ListObjects As XlApp.ListObjects
            Get
                Return Sheet.ListObjects
            End Get
        End Property

        Public Sub Activate()
            Sheet.Activate()
        End Sub

        Public Sub Copy()
            Sheet.Copy()
        End Sub

        Public Sub Protect(Optional ByVal Password As Object = Nothing, Optional ByVal DrawingObjects As Object = Nothing,
                           Optional ByVal Contents As Object = Nothing, Optional ByVal Scenarios As Object = Nothing,
                           Optional ByVal UserInterfaceOnly As Object = Nothing)
            Sheet.Protect(Password, DrawingObjects, Contents, Scenarios, UserInterfaceOnly)
        End Sub

        Public Sub Unprotect(Optional ByVal Password As Object = Nothing)
            Sheet.Unprotect(Password)
        End Sub

        Public Sub BeginInit()
        End Sub

        Public Sub EndInit()
        End Sub

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub InitializeDataBindings()
        End Sub

        Protected Overridable Sub FinishInitialization()
            OnStartup()
        End Sub

        Protected Overridable Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Friend Sub HostInitialize() Implements IHostItem.HostInitialize
            Initialize()
        End Sub

        Friend Sub HostInitializeDataBindings() Implements IHostItem.HostInitializeDataBindings
            InitializeDataBindings()
        End Sub

        Friend Sub HostFinishInitialization() Implements IHostItem.HostFinishInitialization
            FinishInitialization()
        End Sub

        Friend Sub HostShutdown() Implements IHostItem.HostShutdown
            OnShutdown()
        End Sub

        Friend Sub RaiseSelectionChange(ByVal target As XlApp.Range)
            RaiseEvent SelectionChange(target)
        End Sub

        Friend Sub RaiseBeforeDoubleClick(ByVal target As XlApp.Range, ByRef cancel As Boolean)
            RaiseEvent BeforeDoubleClick(target, cancel)
        End Sub

    End Class

    ''' <summary>Makes the host controls of the document for the generated code.</summary>
    Public Class Factory

        Private ReadOnly _services As Global.ExcelHost.HostServices

        Friend Sub New(ByVal services As Global.ExcelHost.HostServices)
            _services = services
        End Sub

        ''' <summary>The actions pane, docked in the Excel window as "Document Actions".</summary>
        Public Function CreateActionsPane(ByVal hostItemProvider As Global.Microsoft.Office.Tools.IHostItemProvider, ByVal hostContext As IServiceProvider,
                                          ByVal primaryCookie As String, ByVal identifier As String, ByVal containerComponent As Object) As Global.Microsoft.Office.Tools.ActionsPane
            Dim pane As New Global.Microsoft.Office.Tools.ActionsPane()
            _services.AttachActionsPane(pane)
            Return pane
        End Function

        ''' <summary>A named range for the defined name primaryCookie ("NAME" or "CodeName!NAME").</summary>
        Public Function CreateNamedRange(ByVal range As XlApp.Range, ByVal name As XlApp.Name, ByVal primaryCookie As String,
                                         ByVal identifier As String, ByVal containerComponent As Object) As NamedRange
            Return New NamedRange(DirectCast(containerComponent, WorksheetBase), primaryCookie)
        End Function

        ''' <summary>A list object for the table of primaryCookie ("CodeName:tableName").</summary>
        Public Function CreateListObject(ByVal range As XlApp.Range, ByVal listObject As XlApp.ListObject, ByVal primaryCookie As String,
                                         ByVal identifier As String, ByVal containerComponent As Object) As ListObject
            Return New ListObject(DirectCast(containerComponent, WorksheetBase), primaryCookie)
        End Function

        Public Function GetRibbonFactory() As Global.Microsoft.Office.Tools.Ribbon.RibbonFactory
            Return New Global.Microsoft.Office.Tools.Ribbon.RibbonFactory()
        End Function

    End Class

    ''' <summary>
    ''' A defined name of the document as a bindable control. DataBindings.Add("Value2", source,
    ''' column) writes the column of the source's current item into the cells whenever the current
    ''' item changes. Selected / Deselected are raised when the selection enters / leaves the
    ''' cells, BeforeDoubleClick when one of them is double-clicked.
    ''' </summary>
    Public Class NamedRange
        Implements IBindableComponent, ISupportInitialize

        Private ReadOnly _host As WorksheetBase
        Private ReadOnly _cookie As String
        Private _bindings As ControlBindingsCollection
        Private _bindingContext As BindingContext
        Private _updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnValidation

        Public Event Selected(ByVal Target As XlApp.Range)
        Public Event Deselected(ByVal Target As XlApp.Range)
        Public Event BeforeDoubleClick(ByVal Target As XlApp.Range, ByRef Cancel As Boolean)
        Public Event Disposed As EventHandler Implements IComponent.Disposed

        Friend Sub New(ByVal host As WorksheetBase, ByVal cookie As String)
            _host = host
            _cookie = cookie
            host.Sheet.NamedRangeControls.Add(Me)
            If Target Is Nothing Then Console.Error.WriteLine("Excel stand-in: the document has no defined name " & cookie)
        End Sub

        ''' <summary>The cells of the name now, or Nothing when it is gone (=#REF!).</summary>
        Friend ReadOnly Property Target As XlApp.Range
            Get
                Return _host.Sheet.Book.LookupName(_cookie, _host.Sheet)
            End Get
        End Property

        Private Function Cells() As XlApp.Range
            Dim t As XlApp.Range = Target
            If t Is Nothing Then Throw New System.Runtime.InteropServices.COMException("The named range " & _cookie & " has no cells.", &H800A03EC)
            Return t
        End Function

        Public Property Value As Object
            Get
                Return Cells().Value
            End Get
            Set(ByVal value As Object)
                Cells().Value = value
            End Set
        End Property

        Public Property Value2 As Object
            Get
                Return Cells().Value2
            End Get
            Set(ByVal value As Object)
                Dim t As XlApp.Range = Target
                If t IsNot Nothing Then t.Value2 = value
            End Set
        End Property

        Public ReadOnly Property Text As Object
            Get
                Return Cells().Text
            End Get
        End Property

        Public Sub ClearContents()
            Cells().ClearContents()
        End Sub

        Public Property DefaultDataSourceUpdateMode As DataSourceUpdateMode
            Get
                Return _updateMode
            End Get
            Set(ByVal value As DataSourceUpdateMode)
                _updateMode = value
                DataBindings.DefaultDataSourceUpdateMode = value
            End Set
        End Property

        Public ReadOnly Property DataBindings As ControlBindingsCollection Implements IBindableComponent.DataBindings
            Get
                If _bindings Is Nothing Then
                    _bindings = New ControlBindingsCollection(Me)
                    _bindings.DefaultDataSourceUpdateMode = _updateMode
                End If
                Return _bindings
            End Get
        End Property

        Public Property BindingContext As BindingContext Implements IBindableComponent.BindingContext
            Get
                If _bindingContext Is Nothing Then Return _host.BindingContext
                Return _bindingContext
            End Get
            Set(ByVal value As BindingContext)
                _bindingContext = value
            End Set
        End Property

        Public Property Site As ISite Implements IComponent.Site

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _bindings IsNot Nothing Then _bindings.Clear()
            _host.Sheet.NamedRangeControls.Remove(Me)
            RaiseEvent Disposed(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnSelectionChange(ByVal previous As XlApp.Range, ByVal selection As XlApp.Range)
            Dim cells As XlApp.Range = Target
            If cells Is Nothing Then Return
            If cells.Intersects(selection) Then
                RaiseEvent Selected(selection)
            ElseIf cells.Intersects(previous) Then
                RaiseEvent Deselected(selection)
            End If
        End Sub

        Friend Sub OnBeforeDoubleClick(ByVal clicked As XlApp.Range, ByRef cancel As Boolean)
            Dim cells As XlApp.Range = Target
            If cells IsNot Nothing AndAlso cells.Intersects(clicked) Then RaiseEvent BeforeDoubleClick(clicked, cancel)
        End Sub

    End Class

    ''' <summary>
    ''' A table of the document as a host control. SetDataBinding writes the rows of the bound list
    ''' (its current view: filter and sort) into the table, sizing it to them, and writes them
    ''' again whenever the list changes.
    ''' </summary>
    Public Class ListObject
        Implements IComponent, ISupportInitialize

        Private ReadOnly _host As WorksheetBase
        Private ReadOnly _tableName As String
        Private _source As BindingSource
        Private _columns As String()

        Public Event Disposed As EventHandler Implements IComponent.Disposed

        Friend Sub New(ByVal host As WorksheetBase, ByVal cookie As String)
            _host = host
            _tableName = cookie.Substring(cookie.IndexOf(":"c) + 1)
            If Table() Is Nothing Then Console.Error.WriteLine("Excel stand-in: the document has no table " & cookie)
        End Sub

        Private Function Table() As XlApp.ListObject
            Return _host.Sheet.Tables.FirstOrDefault(Function(t) String.Equals(t.Name, _tableName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Property DefaultDataSourceUpdateMode As DataSourceUpdateMode

        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String, ParamArray mappedColumns As String())
            If _source IsNot Nothing Then RemoveHandler _source.ListChanged, AddressOf SourceListChanged
            _source = TryCast(dataSource, BindingSource)
            If _source Is Nothing OrElse Not String.IsNullOrEmpty(dataMember) Then _source = New BindingSource(dataSource, dataMember)
            _columns = mappedColumns
            AddHandler _source.ListChanged, AddressOf SourceListChanged
            WriteRows()
        End Sub

        Private Sub SourceListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            WriteRows()
        End Sub

        Private Sub WriteRows()
            Dim t As XlApp.ListObject = Table()
            If t Is Nothing OrElse _source Is Nothing Then Return
            Dim properties As PropertyDescriptorCollection = _source.GetItemProperties(Nothing)
            Dim columns As New List(Of PropertyDescriptor)
            For Each column As String In _columns
                columns.Add(properties.Find(column, True))
            Next
            Dim count As Integer = _source.Count
            t.Resize(count, _columns.Length)
            Dim ws = _host.Sheet.XL
            For j As Integer = 0 To _columns.Length - 1
                Dim header = ws.Cell(t.HeaderRow, t.FirstColumn + j)
                If Global.ExcelHost.CellValues.IsBlank(header) Then header.Value = _columns(j)
            Next
            For i As Integer = 0 To Math.Max(count, 1) - 1
                Dim item As Object = If(i < count, _source(i), Nothing)
                For j As Integer = 0 To _columns.Length - 1
                    Dim value As Object = If(item IsNot Nothing AndAlso columns(j) IsNot Nothing, columns(j).GetValue(item), Nothing)
                    Global.ExcelHost.CellValues.WriteValue(ws.Cell(t.HeaderRow + 1 + i, t.FirstColumn + j), value)
                Next
            Next
        End Sub

        Public Property Site As ISite Implements IComponent.Site

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _source IsNot Nothing Then RemoveHandler _source.ListChanged, AddressOf SourceListChanged
            _source = Nothing
            RaiseEvent Disposed(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
