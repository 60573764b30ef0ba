''' <summary>
''' Holds application-wide state as Shared fields, so any code in the assembly reads and writes one
''' common copy without creating an instance. The fields cover product and licensing identity, print
''' and invoice defaults, user permission flags, values carried from the wizard, and registration
''' status. Nothing here enforces an order of writes, so a reader sees whatever was assigned last.
''' LangStruct beside it pairs a code with a text value.
''' </summary>
Friend Class GlobalVariables

#Region "Changable Product Data Sets"
    Public Shared Product_Name As String = "Marathi Billing Software"
    Public Shared Product_Version As String = "v2.5"
    Public Shared Product_Code As String = "WIMBS25"
    Friend Shared super_category As String = "MivoLor"
    Public Shared Help As String = "http://www.mivolor.example/help-marathi-billing-software.html"
    Public Shared Buy As String = "http://www.mivolor.example/order-marathi-billing-software.html"
    Public Shared Contact As String = "http://www.mivolor.example/contact.html"
    Public Shared updatefile As String = "http://www.mivolor.example/updatedversion/marathi-billing-software.ver"
    Public Shared download As String = "http://www.mivolor.example/download/marathi-billing-software.zip"
    ''' <summary>
    ''' Registration and ProductRegistryKey start with identical text, but they are separate fields,
    ''' so assigning one leaves the other unchanged.
    ''' </summary>
    Friend Shared Registration As String = "WIMBS25_REG"
    Public Shared ProductRegistryKey As String = "WIMBS25_REG"
    Friend Shared ActiveDays As Double = 30
    Public Shared CommonURL As String = ""
    Public Shared System_HardDrive_ID As String = ""
    Public Shared ActivationProcessorCode As String = ""
    Public Shared System_Processor_ID As String = ""
    Public Shared ActivationHardDriveCode As String = ""
    ''' <summary>
    ''' These three strings name the licence states; RegisterType below starts from the Trial member
    ''' name, which has the same text as Trial_Type.
    ''' </summary>
    Public Shared Trial_Type As String = "Trial"
    Public Shared Register_Type As String = "Registered"
    Public Shared Expire_Type As String = "Expired"
    Public Shared IsExpired As Boolean = False

#End Region

    Public Shared DefaultLanguage As String = "en"

    Public Shared oDefinedNameSuffix As Integer = 3
    Public Shared oAddProduct As Boolean = False
    Public Shared oPrindAndLoad As Boolean = False
    Public Shared oPrindAndLoadMultiple As Boolean = False
    ''' <summary>
    ''' Fields with no initializer, like this one and the wizard strings, start as Nothing; VB
    ''' string comparison treats Nothing as "", but calling a String method on them raises an error
    ''' until they are assigned.
    ''' </summary>
    Public Shared oPrindAndLoadMultipleFilter As String
    Public Shared oStopProcess As Boolean = False
    Public Shared oChangeLogIn As Boolean = False
    Public Shared oCloseApp As Boolean = False
    Public Shared oNameToAdd As String = ""
    Public Shared oSheetToProcess As String = ""
    Public Shared oProductName As String = ""
    Public Shared oPaymentMark As String = "Pending"
    Public Shared oShipmentMark As String = "No Shipment"
    Public Shared oRandomPass As String = "THEPASSCODE"
    ''' <summary>
    ''' A Date with no initializer holds Date.MinValue until it is set.
    ''' </summary>
    Public Shared oPaymentDate As Date
    Public Shared oSaveDBEditor As Boolean = False
    Public Shared oAccessLevel As String = ""
    ''' <summary>
    ''' Every permission flag below starts False, so nothing is allowed until the flags are
    ''' assigned.
    ''' </summary>
    Public Shared oAdmin As Boolean = False
    Public Shared oAllowEdit As Boolean = False
    Public Shared oAllowNew As Boolean = False
    Public Shared oAllowDelete As Boolean = False
    Public Shared oAllowViewLists As Boolean = False
    Public Shared oAllowViewReports As Boolean = False
    Public Shared oEditAdminAccount As Boolean = False
    Public Shared oEditOwnAccount As Boolean = False
    Public Shared oEditOtherAccount As Boolean = False
    Public Shared oCreateNewUser As Boolean = False
    Public Shared oShowPrintDialog As Boolean = True
    Public Shared oPrinter As String = ""
    Public Shared oPrintCopies As Integer = 1
    Public Shared oInvoiceCount As Integer = 1
    Public Shared oCollate As Boolean = True
    Public Shared oExportOrPrint As String = ""
    Public Shared oSuffixInvoiceDate As Boolean = True
    Public Shared oShipCharge As Double = 0
    Public Shared oShowWizard As Boolean = True
    ''' <summary>
    ''' Both tables are Nothing until some code assigns them.
    ''' </summary>
    Public Shared oPaymentDT As DataTable
    Public Shared oShipmentDT As DataTable
    Public Shared defaultProfileID As Integer = 1
    Public Shared defaultCompany As String = ""
    Public Shared defaultClient As String = "Cash"
    ''' <summary>
    ''' Language choices are kept as digit strings, not numbers.
    ''' </summary>
    Public Shared defaultPriLang As String = "1"
    Public Shared defaultSecLang As String = "0"
    Public Shared defaultTax As String = "VAT"
    Public Shared defaultNotes As String = "E.&.O.E."
    Public Shared defaultCurrency As String = "`"
    Public Shared defaultSalesReps As Boolean = True
    Public Shared defaultPO As Boolean = True
    Public Shared defaultRefNo As Boolean = True
    Public Shared defaultShipCost As Boolean = True
    Public Shared defaultDueDate As Boolean = True
    Public Shared defaultClientID As Boolean = True
    Public Shared wizardOrderNo As String
    Public Shared wizardReferenceNo As String
    Public Shared loadWizardValues As Boolean = False
    Public Shared useWizardValuesOverDefault As Boolean = False
    Public Shared wizardShipCharge As String
    Public Shared wizardClient As String
    Public Shared wizardCompany As String
    Public Shared wizardSalesReps As String
    Public Shared wizardInvoiceDate As String
    ''' <summary>
    ''' Starts as "Guest" until a user name is written here.
    ''' </summary>
    Public Shared loggedInUser As String = "Guest"
    Public Shared firstLoad As Boolean = True
    Public Shared showWizardAtStartup As Integer = 1
    Public Shared reportCreated As Boolean = False
    Public Shared editRequest As String = ""
    Public Shared paidAmount As Double
    Public Shared balanceDue As Double
    Public Shared AskOnExit As Boolean = True
    Friend Shared EncryptedREG As String = ""
    Friend Shared System_ID As String = ""
    Friend Shared HardDrive_ID As String = ""
    Friend Shared MAC_ID As String = ""
    Friend Shared Processor_ID As String = ""
    Friend Shared ActivationCode As String = ""
    Friend Shared tempValue As String = ""
    Friend Shared Regis_Act_Date As Date
    Friend Shared Regis_Exp_Date As Date
    Friend Shared Trial_Act_Date As Date
    Friend Shared Trial_Exp_Date As Date
    Friend Shared Check_Counter As Integer = 0
    ''' <summary>
    ''' De_Act_Found, RegistryAccessError, IsRegistered, IsStartWindow and EvaluateON have no As
    ''' clause, so each is an Object field holding a boxed Boolean.
    ''' </summary>
    Friend Shared De_Act_Found = False
    Friend Shared RegisterType As String = Registration_Type.Trial.ToString
    Friend Shared EntryStatus As EntryType = EntryType.Old
    Friend Shared RegistryAccessError = False
    Friend Shared IsRegistered = False
    Friend Shared IsStartWindow = True
    Friend Shared EvaluateON = False
    ''' <summary>
    ''' These two values are literal marker tokens, with the # characters as part of the text.
    ''' </summary>
    Friend Shared ret_valid_days_str As String = "#valid_days#"
    Friend Shared ret_activation_date_str As String = "#activation_date#"
    ''' <summary>
    ''' Built once by the Shared initializer when the class is first used, so the workbook path must
    ''' already be available then; the database file is expected in the workbook's folder.
    ''' </summary>
    Friend Shared xConnStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                         Globals.ThisWorkbook.Path & "\Excel_Invoice_Manager_DB1.mdb"

End Class

''' <summary>
''' A value type: assigning or passing it copies both fields, and the constructor sets both in one
''' step.
''' </summary>
Friend Structure LangStruct
    Public code As String
    Public value As String

    Public Sub New(ByVal cd As String, ByVal val As String)
        code = cd
        value = val
    End Sub
End Structure
