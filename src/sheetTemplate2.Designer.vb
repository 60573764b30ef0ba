<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(2),  _
 System.Security.Permissions.PermissionSetAttribute(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>  _
Partial Public NotInheritable Class sheetTemplate2
    
    Inherits Microsoft.Office.Tools.Excel.WorksheetBase
    
    Friend WithEvents CLIENT_ADDRESS2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_CITY2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_CONTACT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_NAME2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_STATE2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CLIENT_ZIP2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_ADDRESS2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_EMAIL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_NAME2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents COMPANY_PHONE2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_FOUR_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_ONE_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_THREE_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_TWO_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_DATE_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_NO_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO1 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO10 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO11 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO12 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO13 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO14 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO3 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO4 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO5 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO6 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO7 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO8 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_TWO9 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SUB_TOTAL_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents TIN_NO2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PRODUCT_RANGE2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents NOTES_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_WORDS_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_TOTAL_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents AMOUNT_WORDS_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents BILL_TO_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DESCRIPTION_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_FOUR_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_ONE_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_THREE_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents FIELD_TWO_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents GRAND_TOTAL_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_DATE_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents INVOICE_NO_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents NOTES_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents QUANTITY_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SUB_TOTAL_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents UNIT_PRICE_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents BLANK_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SALES_REP_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents REF_NO_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents DUE_DATE_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents PO_NO_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents CUSTOMER_ID_FIELD2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SHIPPING_TEXT2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents SHIPPING_LABEL2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents ITEM_RANGE2 As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents Sheet32_Print_Area As Microsoft.Office.Tools.Excel.NamedRange
    Friend WithEvents cmbClient As Microsoft.Office.Tools.Excel.Controls.ComboBox
    Friend WithEvents cmbProducts As Microsoft.Office.Tools.Excel.Controls.ComboBox
    Friend WithEvents logoBox2 As Microsoft.Office.Tools.Excel.Controls.PictureBox
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")>  _
    Public Sub New(ByVal factory As Microsoft.Office.Tools.Excel.Factory, ByVal serviceProvider As System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "Sheet32", "Sheet32")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub Initialize()
        MyBase.Initialize
        Globals.sheetTemplate2 = Me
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
            Else
            End If
        Else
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
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub BeginInitialization()
        Me.BeginInit
        CType(Me.CLIENT_ADDRESS2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CLIENT_CITY2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CLIENT_CONTACT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CLIENT_NAME2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CLIENT_STATE2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CLIENT_ZIP2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.COMPANY_ADDRESS2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.COMPANY_EMAIL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.COMPANY_NAME2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.COMPANY_PHONE2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CUSTOMER_ID_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DUE_DATE_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_FOUR_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_ONE_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_THREE_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_TWO_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.INVOICE_DATE_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.INVOICE_NO_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_TWO9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PO_NO_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.REF_NO_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SUB_TOTAL_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TIN_NO2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PRODUCT_RANGE2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NOTES_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AMOUNT_WORDS_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.GRAND_TOTAL_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SALES_REP_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AMOUNT_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AMOUNT_WORDS_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.BILL_TO_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CUSTOMER_ID_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DESCRIPTION_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DUE_DATE_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_FOUR_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_ONE_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_THREE_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FIELD_TWO_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.GRAND_TOTAL_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.INVOICE_DATE_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.INVOICE_NO_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NOTES_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PO_NO_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.QUANTITY_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.REF_NO_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SALES_REP_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SUB_TOTAL_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.UNIT_PRICE_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.BLANK_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SALES_REP_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.REF_NO_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DUE_DATE_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PO_NO_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CUSTOMER_ID_FIELD2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SHIPPING_TEXT2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SHIPPING_LABEL2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ITEM_RANGE2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Sheet32_Print_Area,System.ComponentModel.ISupportInitialize).BeginInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub EndInitialization()
        CType(Me.Sheet32_Print_Area,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_RANGE2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SHIPPING_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SHIPPING_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CUSTOMER_ID_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PO_NO_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DUE_DATE_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.REF_NO_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SALES_REP_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BLANK_FIELD2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.UNIT_PRICE_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SUB_TOTAL_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SALES_REP_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.REF_NO_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.QUANTITY_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PO_NO_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NOTES_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.INVOICE_NO_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.INVOICE_DATE_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GRAND_TOTAL_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_TWO_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_THREE_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_ONE_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_FOUR_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DUE_DATE_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DESCRIPTION_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CUSTOMER_ID_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BILL_TO_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AMOUNT_WORDS_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AMOUNT_LABEL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SALES_REP_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GRAND_TOTAL_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AMOUNT_WORDS_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NOTES_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PRODUCT_RANGE2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TIN_NO2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SUB_TOTAL_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.REF_NO_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PO_NO_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ITEM_TWO1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.INVOICE_NO_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.INVOICE_DATE_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_TWO_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_THREE_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_ONE_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FIELD_FOUR_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DUE_DATE_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CUSTOMER_ID_TEXT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.COMPANY_PHONE2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.COMPANY_NAME2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.COMPANY_EMAIL2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.COMPANY_ADDRESS2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_ZIP2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_STATE2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_NAME2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_CONTACT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_CITY2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CLIENT_ADDRESS2,System.ComponentModel.ISupportInitialize).EndInit
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeControls()
        Me.CLIENT_ADDRESS2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ADDRESS2", "CLIENT_ADDRESS2", Me)
        Me.CLIENT_CITY2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CITY2", "CLIENT_CITY2", Me)
        Me.CLIENT_CONTACT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_CONTACT2", "CLIENT_CONTACT2", Me)
        Me.CLIENT_NAME2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_NAME2", "CLIENT_NAME2", Me)
        Me.CLIENT_STATE2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_STATE2", "CLIENT_STATE2", Me)
        Me.CLIENT_ZIP2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CLIENT_ZIP2", "CLIENT_ZIP2", Me)
        Me.COMPANY_ADDRESS2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_ADDRESS2", "COMPANY_ADDRESS2", Me)
        Me.COMPANY_EMAIL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_EMAIL2", "COMPANY_EMAIL2", Me)
        Me.COMPANY_NAME2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_NAME2", "COMPANY_NAME2", Me)
        Me.COMPANY_PHONE2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "COMPANY_PHONE2", "COMPANY_PHONE2", Me)
        Me.CUSTOMER_ID_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_TEXT2", "CUSTOMER_ID_TEXT2", Me)
        Me.DUE_DATE_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_TEXT2", "DUE_DATE_TEXT2", Me)
        Me.FIELD_FOUR_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_TEXT2", "FIELD_FOUR_TEXT2", Me)
        Me.FIELD_ONE_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_TEXT2", "FIELD_ONE_TEXT2", Me)
        Me.FIELD_THREE_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_TEXT2", "FIELD_THREE_TEXT2", Me)
        Me.FIELD_TWO_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_TEXT2", "FIELD_TWO_TEXT2", Me)
        Me.INVOICE_DATE_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_TEXT2", "INVOICE_DATE_TEXT2", Me)
        Me.INVOICE_NO_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_TEXT2", "INVOICE_NO_TEXT2", Me)
        Me.ITEM_TWO1 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO1", "ITEM_TWO1", Me)
        Me.ITEM_TWO10 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO10", "ITEM_TWO10", Me)
        Me.ITEM_TWO11 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO11", "ITEM_TWO11", Me)
        Me.ITEM_TWO12 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO12", "ITEM_TWO12", Me)
        Me.ITEM_TWO13 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO13", "ITEM_TWO13", Me)
        Me.ITEM_TWO14 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO14", "ITEM_TWO14", Me)
        Me.ITEM_TWO2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO2", "ITEM_TWO2", Me)
        Me.ITEM_TWO3 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO3", "ITEM_TWO3", Me)
        Me.ITEM_TWO4 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO4", "ITEM_TWO4", Me)
        Me.ITEM_TWO5 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO5", "ITEM_TWO5", Me)
        Me.ITEM_TWO6 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO6", "ITEM_TWO6", Me)
        Me.ITEM_TWO7 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO7", "ITEM_TWO7", Me)
        Me.ITEM_TWO8 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO8", "ITEM_TWO8", Me)
        Me.ITEM_TWO9 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_TWO9", "ITEM_TWO9", Me)
        Me.PO_NO_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_TEXT2", "PO_NO_TEXT2", Me)
        Me.REF_NO_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_TEXT2", "REF_NO_TEXT2", Me)
        Me.SUB_TOTAL_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_TEXT2", "SUB_TOTAL_TEXT2", Me)
        Me.TIN_NO2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "TIN_NO2", "TIN_NO2", Me)
        Me.PRODUCT_RANGE2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "PRODUCT_RANGE2", "PRODUCT_RANGE2", Me)
        Me.NOTES_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_TEXT2", "NOTES_TEXT2", Me)
        Me.AMOUNT_WORDS_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_TEXT2", "AMOUNT_WORDS_TEXT2", Me)
        Me.GRAND_TOTAL_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_TEXT2", "GRAND_TOTAL_TEXT2", Me)
        Me.SALES_REP_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_TEXT2", "SALES_REP_TEXT2", Me)
        Me.AMOUNT_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_LABEL2", "AMOUNT_LABEL2", Me)
        Me.AMOUNT_WORDS_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "AMOUNT_WORDS_LABEL2", "AMOUNT_WORDS_LABEL2", Me)
        Me.BILL_TO_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "BILL_TO_LABEL2", "BILL_TO_LABEL2", Me)
        Me.CUSTOMER_ID_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_LABEL2", "CUSTOMER_ID_LABEL2", Me)
        Me.DESCRIPTION_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DESCRIPTION_LABEL2", "DESCRIPTION_LABEL2", Me)
        Me.DUE_DATE_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_LABEL2", "DUE_DATE_LABEL2", Me)
        Me.FIELD_FOUR_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_FOUR_LABEL2", "FIELD_FOUR_LABEL2", Me)
        Me.FIELD_ONE_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_ONE_LABEL2", "FIELD_ONE_LABEL2", Me)
        Me.FIELD_THREE_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_THREE_LABEL2", "FIELD_THREE_LABEL2", Me)
        Me.FIELD_TWO_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "FIELD_TWO_LABEL2", "FIELD_TWO_LABEL2", Me)
        Me.GRAND_TOTAL_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "GRAND_TOTAL_LABEL2", "GRAND_TOTAL_LABEL2", Me)
        Me.INVOICE_DATE_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_DATE_LABEL2", "INVOICE_DATE_LABEL2", Me)
        Me.INVOICE_NO_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "INVOICE_NO_LABEL2", "INVOICE_NO_LABEL2", Me)
        Me.NOTES_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "NOTES_LABEL2", "NOTES_LABEL2", Me)
        Me.PO_NO_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_LABEL2", "PO_NO_LABEL2", Me)
        Me.QUANTITY_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "QUANTITY_LABEL2", "QUANTITY_LABEL2", Me)
        Me.REF_NO_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_LABEL2", "REF_NO_LABEL2", Me)
        Me.SALES_REP_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_LABEL2", "SALES_REP_LABEL2", Me)
        Me.SUB_TOTAL_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SUB_TOTAL_LABEL2", "SUB_TOTAL_LABEL2", Me)
        Me.UNIT_PRICE_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "UNIT_PRICE_LABEL2", "UNIT_PRICE_LABEL2", Me)
        Me.BLANK_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "BLANK_FIELD2", "BLANK_FIELD2", Me)
        Me.SALES_REP_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SALES_REP_FIELD2", "SALES_REP_FIELD2", Me)
        Me.REF_NO_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "REF_NO_FIELD2", "REF_NO_FIELD2", Me)
        Me.DUE_DATE_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "DUE_DATE_FIELD2", "DUE_DATE_FIELD2", Me)
        Me.PO_NO_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "PO_NO_FIELD2", "PO_NO_FIELD2", Me)
        Me.CUSTOMER_ID_FIELD2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "CUSTOMER_ID_FIELD2", "CUSTOMER_ID_FIELD2", Me)
        Me.SHIPPING_TEXT2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_TEXT2", "SHIPPING_TEXT2", Me)
        Me.SHIPPING_LABEL2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "SHIPPING_LABEL2", "SHIPPING_LABEL2", Me)
        Me.ITEM_RANGE2 = Globals.Factory.CreateNamedRange(Nothing, Nothing, "ITEM_RANGE2", "ITEM_RANGE2", Me)
        Me.Sheet32_Print_Area = Globals.Factory.CreateNamedRange(Nothing, Nothing, "Sheet32!Print_Area", "Sheet32_Print_Area", Me)
        Me.cmbClient = New Microsoft.Office.Tools.Excel.Controls.ComboBox(Globals.Factory, Me.ItemProvider, Me.HostContext, "136D786BD14A0914438192161064D2255B6111", "136D786BD14A0914438192161064D2255B6111", Me, "cmbClient")
        Me.cmbProducts = New Microsoft.Office.Tools.Excel.Controls.ComboBox(Globals.Factory, Me.ItemProvider, Me.HostContext, "20B05FF4C26191243852971F2EA414019489C2", "20B05FF4C26191243852971F2EA414019489C2", Me, "cmbProducts")
        Me.logoBox2 = New Microsoft.Office.Tools.Excel.Controls.PictureBox(Globals.Factory, Me.ItemProvider, Me.HostContext, "34D8D88D235046343F53830A3F1E3EC1D54B63", "34D8D88D235046343F53830A3F1E3EC1D54B63", Me, "logoBox2")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Sub InitializeComponents()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sheetTemplate2))
        CType(Me.logoBox2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.cmbClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClient.DisplayMember = "ID"
        Me.cmbClient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbClient.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.cmbClient.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.ValueMember = "ID"
        Me.cmbClient.Visible = false
        Me.cmbProducts.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProducts.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProducts.DisplayMember = "Name"
        Me.cmbProducts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbProducts.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.cmbProducts.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbProducts.Name = "cmbProducts"
        Me.cmbProducts.ValueMember = "UnitPrice"
        Me.cmbProducts.Visible = false
        Me.logoBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.logoBox2.Image = CType(resources.GetObject("logoBox2.Image"),System.Drawing.Image)
        Me.logoBox2.Name = "logoBox2"
        Me.logoBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logoBox2.Text = "PictureBox1"
        Me.CLIENT_ADDRESS2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CITY2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_CONTACT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_NAME2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_STATE2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CLIENT_ZIP2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_ADDRESS2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_EMAIL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_NAME2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.COMPANY_PHONE2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO1.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO10.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO11.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO12.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO13.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO14.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO3.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO4.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO5.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO6.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO7.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO8.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_TWO9.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.TIN_NO2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PRODUCT_RANGE2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.AMOUNT_WORDS_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BILL_TO_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DESCRIPTION_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_FOUR_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_ONE_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_THREE_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.FIELD_TWO_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.GRAND_TOTAL_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_DATE_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.INVOICE_NO_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.NOTES_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.QUANTITY_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SUB_TOTAL_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.UNIT_PRICE_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.BLANK_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SALES_REP_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.REF_NO_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.DUE_DATE_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.PO_NO_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.CUSTOMER_ID_FIELD2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_TEXT2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.SHIPPING_LABEL2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.ITEM_RANGE2.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        Me.Sheet32_Print_Area.DefaultDataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
        CType(Me.logoBox2,System.ComponentModel.ISupportInitialize).EndInit
        Me.cmbClient.BindingContext = Me.BindingContext
        Me.cmbProducts.BindingContext = Me.BindingContext
        Me.logoBox2.BindingContext = Me.BindingContext
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Protected Overrides Sub OnShutdown()
        CType(Me.Sheet32_Print_Area,System.IDisposable).Dispose
        CType(Me.ITEM_RANGE2,System.IDisposable).Dispose
        CType(Me.SHIPPING_LABEL2,System.IDisposable).Dispose
        CType(Me.SHIPPING_TEXT2,System.IDisposable).Dispose
        CType(Me.CUSTOMER_ID_FIELD2,System.IDisposable).Dispose
        CType(Me.PO_NO_FIELD2,System.IDisposable).Dispose
        CType(Me.DUE_DATE_FIELD2,System.IDisposable).Dispose
        CType(Me.REF_NO_FIELD2,System.IDisposable).Dispose
        CType(Me.SALES_REP_FIELD2,System.IDisposable).Dispose
        CType(Me.BLANK_FIELD2,System.IDisposable).Dispose
        CType(Me.UNIT_PRICE_LABEL2,System.IDisposable).Dispose
        CType(Me.SUB_TOTAL_LABEL2,System.IDisposable).Dispose
        CType(Me.SALES_REP_LABEL2,System.IDisposable).Dispose
        CType(Me.REF_NO_LABEL2,System.IDisposable).Dispose
        CType(Me.QUANTITY_LABEL2,System.IDisposable).Dispose
        CType(Me.PO_NO_LABEL2,System.IDisposable).Dispose
        CType(Me.NOTES_LABEL2,System.IDisposable).Dispose
        CType(Me.INVOICE_NO_LABEL2,System.IDisposable).Dispose
        CType(Me.INVOICE_DATE_LABEL2,System.IDisposable).Dispose
        CType(Me.GRAND_TOTAL_LABEL2,System.IDisposable).Dispose
        CType(Me.FIELD_TWO_LABEL2,System.IDisposable).Dispose
        CType(Me.FIELD_THREE_LABEL2,System.IDisposable).Dispose
        CType(Me.FIELD_ONE_LABEL2,System.IDisposable).Dispose
        CType(Me.FIELD_FOUR_LABEL2,System.IDisposable).Dispose
        CType(Me.DUE_DATE_LABEL2,System.IDisposable).Dispose
        CType(Me.DESCRIPTION_LABEL2,System.IDisposable).Dispose
        CType(Me.CUSTOMER_ID_LABEL2,System.IDisposable).Dispose
        CType(Me.BILL_TO_LABEL2,System.IDisposable).Dispose
        CType(Me.AMOUNT_WORDS_LABEL2,System.IDisposable).Dispose
        CType(Me.AMOUNT_LABEL2,System.IDisposable).Dispose
        CType(Me.SALES_REP_TEXT2,System.IDisposable).Dispose
        CType(Me.GRAND_TOTAL_TEXT2,System.IDisposable).Dispose
        CType(Me.AMOUNT_WORDS_TEXT2,System.IDisposable).Dispose
        CType(Me.NOTES_TEXT2,System.IDisposable).Dispose
        CType(Me.PRODUCT_RANGE2,System.IDisposable).Dispose
        CType(Me.TIN_NO2,System.IDisposable).Dispose
        CType(Me.SUB_TOTAL_TEXT2,System.IDisposable).Dispose
        CType(Me.REF_NO_TEXT2,System.IDisposable).Dispose
        CType(Me.PO_NO_TEXT2,System.IDisposable).Dispose
        CType(Me.ITEM_TWO9,System.IDisposable).Dispose
        CType(Me.ITEM_TWO8,System.IDisposable).Dispose
        CType(Me.ITEM_TWO7,System.IDisposable).Dispose
        CType(Me.ITEM_TWO6,System.IDisposable).Dispose
        CType(Me.ITEM_TWO5,System.IDisposable).Dispose
        CType(Me.ITEM_TWO4,System.IDisposable).Dispose
        CType(Me.ITEM_TWO3,System.IDisposable).Dispose
        CType(Me.ITEM_TWO2,System.IDisposable).Dispose
        CType(Me.ITEM_TWO14,System.IDisposable).Dispose
        CType(Me.ITEM_TWO13,System.IDisposable).Dispose
        CType(Me.ITEM_TWO12,System.IDisposable).Dispose
        CType(Me.ITEM_TWO11,System.IDisposable).Dispose
        CType(Me.ITEM_TWO10,System.IDisposable).Dispose
        CType(Me.ITEM_TWO1,System.IDisposable).Dispose
        CType(Me.INVOICE_NO_TEXT2,System.IDisposable).Dispose
        CType(Me.INVOICE_DATE_TEXT2,System.IDisposable).Dispose
        CType(Me.FIELD_TWO_TEXT2,System.IDisposable).Dispose
        CType(Me.FIELD_THREE_TEXT2,System.IDisposable).Dispose
        CType(Me.FIELD_ONE_TEXT2,System.IDisposable).Dispose
        CType(Me.FIELD_FOUR_TEXT2,System.IDisposable).Dispose
        CType(Me.DUE_DATE_TEXT2,System.IDisposable).Dispose
        CType(Me.CUSTOMER_ID_TEXT2,System.IDisposable).Dispose
        CType(Me.COMPANY_PHONE2,System.IDisposable).Dispose
        CType(Me.COMPANY_NAME2,System.IDisposable).Dispose
        CType(Me.COMPANY_EMAIL2,System.IDisposable).Dispose
        CType(Me.COMPANY_ADDRESS2,System.IDisposable).Dispose
        CType(Me.CLIENT_ZIP2,System.IDisposable).Dispose
        CType(Me.CLIENT_STATE2,System.IDisposable).Dispose
        CType(Me.CLIENT_NAME2,System.IDisposable).Dispose
        CType(Me.CLIENT_CONTACT2,System.IDisposable).Dispose
        CType(Me.CLIENT_CITY2,System.IDisposable).Dispose
        CType(Me.CLIENT_ADDRESS2,System.IDisposable).Dispose
        MyBase.OnShutdown
    End Sub
    
End Class
