' Starts an Excel workbook customization and gates its use behind registration and login.
' Initialize connects the host application, creates the actions pane and fills any cached data,
' and FinishInitialization then raises Startup. The Startup handler hides Excel's chrome, checks
' registration and shows the login form. If both pass, it loads the datasets, docks the menu in
' the actions pane and very-hides the helper sheets. GlobalVariables.oCloseApp is the shared flag
' the forms set to make Startup quit Excel, and Startup checks it after each step. Open turns
' screen updating, events and automatic calculation back on and closes the splash form.
Imports System.Windows.Forms
Imports Microsoft.Win32
<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(0), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class ThisWorkbook
    Inherits Global.Microsoft.Office.Tools.Excel.WorkbookBase

    ''' <summary>
    ''' Created in InitializeControls, bracketed by BeginInitialization/EndInitialization, filled
    ''' with menuLoad in Startup and disposed in OnShutdown.
    ''' </summary>
    Friend WithEvents ActionsPane As Global.Microsoft.Office.Tools.ActionsPane

    Friend WithEvents ThisApplication As Global.Microsoft.Office.Interop.Excel.Application

    ''' <summary>
    ''' Stays Nothing until setActionMenuGUI runs, so Startup must call that before adding it to the
    ''' actions pane.
    ''' </summary>
    Private menuLoad As acMenu

    ''' <summary>
    ''' Created together with the workbook, so chkRegistration shows the same instance that the Open
    ''' handler later closes.
    ''' </summary>
    Private ofrmSplash As New frmSplash

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub Initialize()
        ' Globals.ThisWorkbook is set before the controls are built, so any later code that goes
        ' through Globals reaches this instance. InitializeControls must run before
        ' InitializeDataBindings, which calls BeginInit on the pane it creates.
        MyBase.Initialize()
        Me.ThisApplication = Me.GetHostItem(Of Global.Microsoft.Office.Interop.Excel.Application)(GetType(Global.Microsoft.Office.Interop.Excel.Application), "Application")
        Globals.ThisWorkbook = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub FinishInitialization()
        ' OnStartup raises the Startup event, which is how ThisWorkbook_Startup gets to run.
        Me.OnStartup()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub InitializeDataBindings()
        ' The init calls nest: the workbook begins first and the pane second, and
        ' EndInitialization ends them in reverse order.
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeCachedData()
        ' With no data host nothing is filled, and with a host only an already initialized cache
        ' is copied into this object.
        If (Me.DataHost Is Nothing) Then
        Else
            If Me.DataHost.IsCacheInitialized Then
                Me.DataHost.FillCachedData(Me)
            End If
        End If
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Private Sub InitializeData()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BindToData()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub StartCaching(ByVal MemberName As String)
        ' Unlike InitializeCachedData, this and the three helpers below use DataHost without
        ' checking it for Nothing.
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        Me.ActionsPane.BeginInit()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub EndInitialization()
        Me.ActionsPane.EndInit()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        Me.ActionsPane = Globals.Factory.CreateActionsPane(Nothing, Nothing, "ActionsPane", "ActionsPane", Me)
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponents()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        ' Used by fillAllImportantDataSets to skip a table fill when the cached dataset already
        ' holds data.
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
    Protected Overrides Sub OnShutdown()
        ' The pane is disposed before the base shutdown runs.
        Me.ActionsPane.Dispose()
        MyBase.OnShutdown()
    End Sub

    Public Sub chngLanguage()
        Dim TypeSystemValue As Microsoft.Win32.RegistryKey
        ' If the key is missing, the language and exit setting keep their earlier values. If a
        ' value is missing, "mr" and True are used.
        TypeSystemValue = GlobalRegistry.OpenRegistry
        If Not (TypeSystemValue Is Nothing) Then
            GlobalVariables.DefaultLanguage = TypeSystemValue.GetValue("defLang", "mr").ToString
            GlobalVariables.AskOnExit = Convert.ToBoolean(TypeSystemValue.GetValue("askonexit", True))
        End If
        ' The culture is set even without a registry key. An invalid language name makes
        ' CultureInfo throw, and chkRegistration's Catch then shows the message.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVariables.DefaultLanguage)

    End Sub

    Public Sub chkRegistration()
        ' Update paints the splash at once, before the blocking registry and registration work
        ' starts.
        ofrmSplash.Show()
        ofrmSplash.Update()
        ' Only a successful registry update leads to the language and registration checks. A
        ' failure shows the error, and this path leaves oCloseApp as it was.
        If GlobalClass.UpdateRegistry() = True Then
            Try
                chngLanguage()
                GlobalVariables.IsRegistered = GlobalClass.RegistrationValidation
                ' frmBuy is modal. Closed without a trial or a registration, it sets oCloseApp
                ' as Quit does.
                If GlobalVariables.IsRegistered = False Then
                    Dim objfrm As New frmBuy
                    objfrm.ShowDialog()
                End If
            Catch ex As Exception
                ' Startup still goes on to the oCloseApp check after this message.
                MsgBox(ex.Message)
            End Try
        Else
            MessageBox.Show("System access denied , Error in updating product information." & vbNewLine & "Please Contact To Vendor!", "Access Denied Error - 105", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


    Private Sub ThisWorkbook_Deactivate()
        ' Shows the ribbon that Startup hid, using the same Excel 4 macro call.
        Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
    End Sub
    Private Sub ThisWorkbook_Startup() Handles Me.Startup

        If Globals.sheetTemplate3.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible Then
            Globals.loader.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
            Globals.sheetTemplate3.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetHidden
        End If
        Application.DisplayFormulaBar = False
        Application.DisplayStatusBar = False
        Globals.ThisWorkbook.Application.ActiveWindow.DisplayHeadings = False
        Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")
        chkRegistration()
        ' frmBuy sets oCloseApp, which frmLogin's Load would clear again.
        If GlobalVariables.oCloseApp = True Then
            ' Exit Sub keeps the login form from opening once the registration step has asked to
            ' close.
            Globals.ThisWorkbook.Application.Quit()
            Exit Sub
        End If
        Dim objfrm As New frmLogin
        objfrm.ShowDialog()
        ' The login form sets oCloseApp when the user is not let in.
        If GlobalVariables.oCloseApp = True Then
            Globals.ThisWorkbook.Application.Quit()
        Else
            With Application
                ' Turned off while the datasets and sheets are loaded. Only the Open handler turns
                ' them back on.
                .ScreenUpdating = False
                .EnableEvents = False
                .Calculation = Microsoft.Office.Interop.Excel.XlCalculation.xlCalculationManual
            End With

            Globals.sheetTemplate3.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
            Globals.sheetTemplate3.Activate()
            'fill import datasets
            fillAllImportantDataSets()

            'end import datasets
            setActionMenuGUI()
            ' menuLoad was created by setActionMenuGUI just above, so the order of these two calls
            ' matters.
            Globals.ThisWorkbook.ActionsPane.Controls.Add(menuLoad)
            ' VeryHidden sheets can't be unhidden from Excel's Unhide dialog, only from code, so
            ' sheetTemplate3 stays the only sheet the user sees.
            Globals.loader.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.salesReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.companyReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.customersReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.srReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.productReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.paymentReport.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden

            Globals.sheetTemplate1.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.sheetTemplate2.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden

            Globals.eventLogs.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.customerList.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.productList.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            Globals.ThisWorkbook.Application.ActiveWindow.DisplayHeadings = False
        End If
    End Sub
    Public Sub fillAllImportantDataSets()
        ' Only the first load fills the tables.
        If GlobalVariables.firstLoad = True Then

            Try
                With Globals.sheetTemplate3
                    ' All three guards test the same dataset name, so the three tables are either
                    ' all filled or all skipped, in the order Company, Clients, Products.
                    If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then


                        .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                    End If
                    If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then


                        .ClientsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Clients)
                    End If
                    If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then


                        .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
                    End If
                End With
            Catch ex As Exception
                ' An exception in one fill skips the fills after it, and startup goes on with
                ' those tables left empty.
                MsgBox(ex.Message)
            End Try


        End If
    End Sub
    Public Sub setActionMenuGUI()
        menuLoad = New acMenu
        Globals.ThisWorkbook.ActionsPane.AutoRecover = True
        ' "Document Actions" is the command bar that hosts the actions pane. It is docked on the
        ' left at 475 wide.
        Globals.ThisWorkbook.Application.CommandBars("Document Actions").Position = Microsoft.Office.Core.MsoBarPosition.msoBarLeft
        Globals.ThisWorkbook.Application.CommandBars("Document Actions").Width = 475

    End Sub
    Private Sub ThisWorkbook_Shutdown() Handles Me.Shutdown
        Try
            ' Errors are swallowed because Excel may already be tearing down the UI at shutdown.
            Application.DisplayFormulaBar = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ThisWorkbook_NewSheet(ByVal Sh As Object) Handles Me.NewSheet
        ' Every sheet the user adds is deleted at once. Alerts are off so the delete asks for no
        ' confirmation, and ActiveSheet is taken to be the new sheet.
        Application.DisplayAlerts = False
        ActiveSheet.Delete()
        Application.DisplayAlerts = True
    End Sub

    Private Sub ThisWorkbook_Open() Handles Me.Open
        ' Resume Next lets each later step run even if an earlier one fails, so the splash is
        ' still closed.
        On Error Resume Next
        With Application
            .ScreenUpdating = True
            .EnableEvents = True
            .Calculation = Microsoft.Office.Interop.Excel.XlCalculation.xlCalculationAutomatic
        End With
        ofrmSplash.Close()

    End Sub
End Class
