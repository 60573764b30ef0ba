<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(1),  _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>  _
Partial Public NotInheritable Class sheetTemplate1
    Inherits Microsoft.Office.Tools.Excel.WorksheetBase

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents COMPANY_NAME1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_ID As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE10 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE11 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE12 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE13 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE14 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE15 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE16 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE17 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE18 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE19 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE2 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE20 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE21 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE22 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE23 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE24 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE3 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE4 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE5 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE6 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE7 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE8 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_ONE9 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents ITEM_RANGE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_NAME1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_ADDRESS1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_CITY1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_STATE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_CONTACT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents COMPANY_ADDRESS1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents COMPANY_PHONE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents COMPANY_EMAIL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_DATE_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CLIENT_ZIP1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_NO_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_NO_TITLE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CUSTOMER_ID_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents DUE_DATE_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents REF_NO_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents TIN_NO1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_FOUR_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_ONE_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_THREE_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_TWO_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents PO_NO_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SUB_TOTAL_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents PRODUCT_RANGE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents NOTES_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents AMOUNT_WORDS_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents GRAND_TOTAL_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_FOUR_RATE1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents Sheet31_Print_Area As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SALES_REP_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents AMOUNT_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents AMOUNT_WORDS_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents BILL_TO_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CUSTOMER_ID_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents DESCRIPTION_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents DUE_DATE_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_FOUR_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_ONE_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_THREE_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents FIELD_TWO_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents GRAND_TOTAL_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_DATE_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents INVOICE_NO_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents NOTES_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents PO_NO_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents QUANTITY_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents REF_NO_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SALES_REP_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SUB_TOTAL_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents UNIT_PRICE_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents BLANK_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SALES_REP_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents REF_NO_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents DUE_DATE_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents PO_NO_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents CUSTOMER_ID_FIELD1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SHIPPING_TEXT1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents SHIPPING_LABEL1 As Microsoft.Office.Tools.Excel.NamedRange

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents cmbClient As Microsoft.Office.Tools.Excel.Controls.ComboBox

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents cmbProducts As Microsoft.Office.Tools.Excel.Controls.ComboBox

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Friend WithEvents logoBox1 As Microsoft.Office.Tools.Excel.Controls.PictureBox

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As Global.System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet31", "Sheet31")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Global.ExcelWorkbook6.Globals.sheetTemplate1 = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub FinishInitialization()
        Me.OnStartup()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub InitializeDataBindings()
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeCachedData()
        If (Not (Me.DataHost) Is Nothing) Then
            If Me.DataHost.IsCacheInitialized Then
                Me.DataHost.FillCachedData(Me)
            Else
            End If
        Else
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BindToData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BeginInitialization()
        Me.BeginInit()
        CType(Me.COMPANY_NAME1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_ONE9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITEM_RANGE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_NAME1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_ADDRESS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_CITY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_STATE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_CONTACT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_ADDRESS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_PHONE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMPANY_EMAIL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_DATE_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENT_ZIP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_NO_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_NO_TITLE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIN_NO1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_FOUR_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_ONE_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_THREE_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_TWO_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUB_TOTAL_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRODUCT_RANGE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOTES_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_WORDS_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_TOTAL_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_FOUR_RATE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sheet31_Print_Area, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMOUNT_WORDS_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BILL_TO_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DESCRIPTION_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_FOUR_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_ONE_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_THREE_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIELD_TWO_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRAND_TOTAL_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_DATE_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVOICE_NO_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOTES_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QUANTITY_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUB_TOTAL_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UNIT_PRICE_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLANK_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALES_REP_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REF_NO_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DUE_DATE_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PO_NO_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUSTOMER_ID_FIELD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SHIPPING_TEXT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SHIPPING_LABEL1, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub EndInitialization()
        CType(Me.SHIPPING_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SHIPPING_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLANK_FIELD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UNIT_PRICE_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUB_TOTAL_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QUANTITY_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOTES_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_NO_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_DATE_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRAND_TOTAL_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_TWO_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_THREE_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_ONE_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_FOUR_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DESCRIPTION_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BILL_TO_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_WORDS_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_LABEL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALES_REP_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sheet31_Print_Area, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_FOUR_RATE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRAND_TOTAL_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMOUNT_WORDS_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOTES_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRODUCT_RANGE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUB_TOTAL_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PO_NO_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_TWO_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_THREE_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_ONE_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIELD_FOUR_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIN_NO1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REF_NO_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DUE_DATE_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUSTOMER_ID_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_NO_TITLE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_NO_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_ZIP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_DATE_TEXT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_EMAIL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_PHONE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_ADDRESS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_CONTACT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_STATE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_CITY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_ADDRESS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENT_NAME1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_RANGE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITEM_ONE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVOICE_ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMPANY_NAME1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeControls()
        Me.COMPANY_NAME1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_NAME1", "COMPANY_NAME1", Me)
        Me.INVOICE_ID = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_ID", "INVOICE_ID", Me)
        Me.ITEM_ONE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE1", "ITEM_ONE1", Me)
        Me.ITEM_ONE10 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE10", "ITEM_ONE10", Me)
        Me.ITEM_ONE11 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE11", "ITEM_ONE11", Me)
        Me.ITEM_ONE12 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE12", "ITEM_ONE12", Me)
        Me.ITEM_ONE13 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE13", "ITEM_ONE13", Me)
        Me.ITEM_ONE14 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE14", "ITEM_ONE14", Me)
        Me.ITEM_ONE15 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE15", "ITEM_ONE15", Me)
        Me.ITEM_ONE16 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE16", "ITEM_ONE16", Me)
        Me.ITEM_ONE17 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE17", "ITEM_ONE17", Me)
        Me.ITEM_ONE18 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE18", "ITEM_ONE18", Me)
        Me.ITEM_ONE19 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE19", "ITEM_ONE19", Me)
        Me.ITEM_ONE2 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE2", "ITEM_ONE2", Me)
        Me.ITEM_ONE20 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE20", "ITEM_ONE20", Me)
        Me.ITEM_ONE21 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE21", "ITEM_ONE21", Me)
        Me.ITEM_ONE22 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE22", "ITEM_ONE22", Me)
        Me.ITEM_ONE23 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE23", "ITEM_ONE23", Me)
        Me.ITEM_ONE24 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE24", "ITEM_ONE24", Me)
        Me.ITEM_ONE3 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE3", "ITEM_ONE3", Me)
        Me.ITEM_ONE4 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE4", "ITEM_ONE4", Me)
        Me.ITEM_ONE5 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE5", "ITEM_ONE5", Me)
        Me.ITEM_ONE6 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE6", "ITEM_ONE6", Me)
        Me.ITEM_ONE7 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE7", "ITEM_ONE7", Me)
        Me.ITEM_ONE8 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE8", "ITEM_ONE8", Me)
        Me.ITEM_ONE9 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_ONE9", "ITEM_ONE9", Me)
        Me.ITEM_RANGE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_RANGE1", "ITEM_RANGE1", Me)
        Me.CLIENT_NAME1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_NAME1", "CLIENT_NAME1", Me)
        Me.CLIENT_ADDRESS1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ADDRESS1", "CLIENT_ADDRESS1", Me)
        Me.CLIENT_CITY1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CITY1", "CLIENT_CITY1", Me)
        Me.CLIENT_STATE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_STATE1", "CLIENT_STATE1", Me)
        Me.CLIENT_CONTACT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CONTACT1", "CLIENT_CONTACT1", Me)
        Me.COMPANY_ADDRESS1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_ADDRESS1", "COMPANY_ADDRESS1", Me)
        Me.COMPANY_PHONE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_PHONE1", "COMPANY_PHONE1", Me)
        Me.COMPANY_EMAIL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_EMAIL1", "COMPANY_EMAIL1", Me)
        Me.INVOICE_DATE_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_TEXT1", "INVOICE_DATE_TEXT1", Me)
        Me.CLIENT_ZIP1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ZIP1", "CLIENT_ZIP1", Me)
        Me.INVOICE_NO_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_TEXT1", "INVOICE_NO_TEXT1", Me)
        Me.INVOICE_NO_TITLE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_TITLE1", "INVOICE_NO_TITLE1", Me)
        Me.CUSTOMER_ID_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_TEXT1", "CUSTOMER_ID_TEXT1", Me)
        Me.DUE_DATE_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_TEXT1", "DUE_DATE_TEXT1", Me)
        Me.REF_NO_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_TEXT1", "REF_NO_TEXT1", Me)
        Me.TIN_NO1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "TIN_NO1", "TIN_NO1", Me)
        Me.FIELD_FOUR_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_TEXT1", "FIELD_FOUR_TEXT1", Me)
        Me.FIELD_ONE_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_TEXT1", "FIELD_ONE_TEXT1", Me)
        Me.FIELD_THREE_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_TEXT1", "FIELD_THREE_TEXT1", Me)
        Me.FIELD_TWO_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_TEXT1", "FIELD_TWO_TEXT1", Me)
        Me.PO_NO_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_TEXT1", "PO_NO_TEXT1", Me)
        Me.SUB_TOTAL_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_TEXT1", "SUB_TOTAL_TEXT1", Me)
        Me.PRODUCT_RANGE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PRODUCT_RANGE1", "PRODUCT_RANGE1", Me)
        Me.NOTES_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_TEXT1", "NOTES_TEXT1", Me)
        Me.AMOUNT_WORDS_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_TEXT1", "AMOUNT_WORDS_TEXT1", Me)
        Me.GRAND_TOTAL_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_TEXT1", "GRAND_TOTAL_TEXT1", Me)
        Me.FIELD_FOUR_RATE1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_RATE1", "FIELD_FOUR_RATE1", Me)
        Me.Sheet31_Print_Area = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "Sheet31!Print_Area", "Sheet31_Print_Area", Me)
        Me.SALES_REP_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_TEXT1", "SALES_REP_TEXT1", Me)
        Me.AMOUNT_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_LABEL1", "AMOUNT_LABEL1", Me)
        Me.AMOUNT_WORDS_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_LABEL1", "AMOUNT_WORDS_LABEL1", Me)
        Me.BILL_TO_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "BILL_TO_LABEL1", "BILL_TO_LABEL1", Me)
        Me.CUSTOMER_ID_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_LABEL1", "CUSTOMER_ID_LABEL1", Me)
        Me.DESCRIPTION_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DESCRIPTION_LABEL1", "DESCRIPTION_LABEL1", Me)
        Me.DUE_DATE_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_LABEL1", "DUE_DATE_LABEL1", Me)
        Me.FIELD_FOUR_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_LABEL1", "FIELD_FOUR_LABEL1", Me)
        Me.FIELD_ONE_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_LABEL1", "FIELD_ONE_LABEL1", Me)
        Me.FIELD_THREE_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_LABEL1", "FIELD_THREE_LABEL1", Me)
        Me.FIELD_TWO_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_LABEL1", "FIELD_TWO_LABEL1", Me)
        Me.GRAND_TOTAL_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_LABEL1", "GRAND_TOTAL_LABEL1", Me)
        Me.INVOICE_DATE_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_LABEL1", "INVOICE_DATE_LABEL1", Me)
        Me.INVOICE_NO_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_LABEL1", "INVOICE_NO_LABEL1", Me)
        Me.NOTES_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_LABEL1", "NOTES_LABEL1", Me)
        Me.PO_NO_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_LABEL1", "PO_NO_LABEL1", Me)
        Me.QUANTITY_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "QUANTITY_LABEL1", "QUANTITY_LABEL1", Me)
        Me.REF_NO_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_LABEL1", "REF_NO_LABEL1", Me)
        Me.SALES_REP_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_LABEL1", "SALES_REP_LABEL1", Me)
        Me.SUB_TOTAL_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_LABEL1", "SUB_TOTAL_LABEL1", Me)
        Me.UNIT_PRICE_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "UNIT_PRICE_LABEL1", "UNIT_PRICE_LABEL1", Me)
        Me.BLANK_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "BLANK_FIELD1", "BLANK_FIELD1", Me)
        Me.SALES_REP_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_FIELD1", "SALES_REP_FIELD1", Me)
        Me.REF_NO_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_FIELD1", "REF_NO_FIELD1", Me)
        Me.DUE_DATE_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_FIELD1", "DUE_DATE_FIELD1", Me)
        Me.PO_NO_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_FIELD1", "PO_NO_FIELD1", Me)
        Me.CUSTOMER_ID_FIELD1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_FIELD1", "CUSTOMER_ID_FIELD1", Me)
        Me.SHIPPING_TEXT1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_TEXT1", "SHIPPING_TEXT1", Me)
        Me.SHIPPING_LABEL1 = Global.ExcelWorkbook6.Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_LABEL1", "SHIPPING_LABEL1", Me)
        Me.cmbClient = New Microsoft.Office.Tools.Excel.Controls.ComboBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "111DB36991CE2B14FA01B8181AF3AED0C671A1", "111DB36991CE2B14FA01B8181AF3AED0C671A1", CType(Me, Object), "cmbClient")
        Me.cmbProducts = New Microsoft.Office.Tools.Excel.Controls.ComboBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "2C47035B226331244212964D2A317CDC2490E2", "2C47035B226331244212964D2A317CDC2490E2", CType(Me, Object), "cmbProducts")
        Me.logoBox1 = New Microsoft.Office.Tools.Excel.Controls.PictureBox(Global.ExcelWorkbook6.Globals.Factory, Me.ItemProvider, Me.HostContext, "3CF171E7B35CE734FC4391DE3943B360796E63", "3CF171E7B35CE734FC4391DE3943B360796E63", CType(Me, Object), "logoBox1")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeComponents()
        Dim resources As Global.System.ComponentModel.ComponentResourceManager = New Global.System.ComponentModel.ComponentResourceManager(GetType(sheetTemplate1))
        CType(Me.logoBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmbClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClient.DisplayMember = "ID"
        Me.cmbClient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbClient.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.cmbClient.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.ValueMember = "ID"
        Me.cmbClient.Visible = False
        Me.cmbProducts.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProducts.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProducts.DisplayMember = "Name"
        Me.cmbProducts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbProducts.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.cmbProducts.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbProducts.Name = "cmbProducts"
        Me.cmbProducts.ValueMember = "UnitPrice"
        Me.cmbProducts.Visible = False
        Me.logoBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.logoBox1.Image = CType(resources.GetObject("logoBox1.Image"), System.Drawing.Image)
        Me.logoBox1.Name = "logoBox1"
        Me.logoBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logoBox1.Text = "PictureBox1"
        Me.COMPANY_NAME1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_ID.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE10.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE11.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE12.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE13.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE14.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE15.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE16.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE17.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE18.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE19.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE20.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE21.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE22.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE23.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE24.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE3.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE4.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE5.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE6.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE7.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE8.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_ONE9.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_RANGE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_NAME1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_ADDRESS1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CITY1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_STATE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CONTACT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_ADDRESS1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_PHONE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_EMAIL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_ZIP1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_TITLE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.TIN_NO1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PRODUCT_RANGE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_RATE1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.Sheet31_Print_Area.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BILL_TO_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DESCRIPTION_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.QUANTITY_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.UNIT_PRICE_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BLANK_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_FIELD1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_TEXT1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_LABEL1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        CType(Me.logoBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmbClient.BindingContext = Me.BindingContext
        Me.cmbProducts.BindingContext = Me.BindingContext
        Me.logoBox1.BindingContext = Me.BindingContext
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub OnShutdown()
        DirectCast(Me.SHIPPING_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.SHIPPING_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.CUSTOMER_ID_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.PO_NO_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.DUE_DATE_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.REF_NO_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.SALES_REP_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.BLANK_FIELD1, System.IDisposable).Dispose()
        DirectCast(Me.UNIT_PRICE_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.SUB_TOTAL_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.SALES_REP_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.REF_NO_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.QUANTITY_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.PO_NO_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.NOTES_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_NO_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_DATE_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.GRAND_TOTAL_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_TWO_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_THREE_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_ONE_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_FOUR_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.DUE_DATE_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.DESCRIPTION_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.CUSTOMER_ID_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.BILL_TO_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.AMOUNT_WORDS_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.AMOUNT_LABEL1, System.IDisposable).Dispose()
        DirectCast(Me.SALES_REP_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.Sheet31_Print_Area, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_FOUR_RATE1, System.IDisposable).Dispose()
        DirectCast(Me.GRAND_TOTAL_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.AMOUNT_WORDS_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.NOTES_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.PRODUCT_RANGE1, System.IDisposable).Dispose()
        DirectCast(Me.SUB_TOTAL_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.PO_NO_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_TWO_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_THREE_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_ONE_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.FIELD_FOUR_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.TIN_NO1, System.IDisposable).Dispose()
        DirectCast(Me.REF_NO_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.DUE_DATE_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.CUSTOMER_ID_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_NO_TITLE1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_NO_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_ZIP1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_DATE_TEXT1, System.IDisposable).Dispose()
        DirectCast(Me.COMPANY_EMAIL1, System.IDisposable).Dispose()
        DirectCast(Me.COMPANY_PHONE1, System.IDisposable).Dispose()
        DirectCast(Me.COMPANY_ADDRESS1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_CONTACT1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_STATE1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_CITY1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_ADDRESS1, System.IDisposable).Dispose()
        DirectCast(Me.CLIENT_NAME1, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_RANGE1, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE9, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE8, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE7, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE6, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE5, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE4, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE3, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE24, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE23, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE22, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE21, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE20, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE2, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE19, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE18, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE17, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE16, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE15, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE14, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE13, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE12, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE11, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE10, System.IDisposable).Dispose()
        DirectCast(Me.ITEM_ONE1, System.IDisposable).Dispose()
        DirectCast(Me.INVOICE_ID, System.IDisposable).Dispose()
        DirectCast(Me.COMPANY_NAME1, System.IDisposable).Dispose()
        MyBase.OnShutdown()
    End Sub

End Class
