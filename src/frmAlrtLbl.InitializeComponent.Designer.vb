Partial Class frmAlrtLbl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlrtLbl))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblAlrtTxtInvoiceAlrdy = New System.Windows.Forms.Label
        Me.lblAlrtTxtPrint = New System.Windows.Forms.Label
        Me.lblAlrtTxtExport = New System.Windows.Forms.Label
        Me.lblAlrtTxtCnclPrnt = New System.Windows.Forms.Label
        Me.lblAlrtTxtExportCncl = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoLog = New System.Windows.Forms.Label
        Me.lblAlrtTxtNext = New System.Windows.Forms.Label
        Me.lblAlrtTxtSaleRepDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlrtTxtPaymodeDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlrtTxtlabelDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlrtTxtFieldsDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlrtTxtCurncyDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlrtTxtCmpnyDtlNotAuth = New System.Windows.Forms.Label
        Me.lblAlertText = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoTax = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoShipment = New System.Windows.Forms.Label
        Me.lblAlrtTxtOf = New System.Windows.Forms.Label
        Me.lblAlrtTxtPrintingProces = New System.Windows.Forms.Label
        Me.lblAlrtTxtLicnsExpire = New System.Windows.Forms.Label
        Me.lblAlrtTxtShimModDtl = New System.Windows.Forms.Label
        Me.lblAlrtTxtSaleRepDtl = New System.Windows.Forms.Label
        Me.lblAlrtTxtProdDtls = New System.Windows.Forms.Label
        Me.lblAlrtTxtPayModeDtl = New System.Windows.Forms.Label
        Me.lblAlrtTxtLoginAdmin = New System.Windows.Forms.Label
        Me.lblAlrtTxtAcountDetail = New System.Windows.Forms.Label
        Me.lblAlrtTxtAcountNotEdit = New System.Windows.Forms.Label
        Me.lblAlrtTxtWith = New System.Windows.Forms.Label
        Me.lblAlrtTxtLabelDetl = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthEditInvoiceDetl = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthDeletInvoiceTax = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthAddInvoiceTax = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthEditInvoiceTax = New System.Windows.Forms.Label
        Me.lblAlrtTxtItemDelet = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthDeletInvoiceItm = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthEditInvoiceItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthAddInvoiceItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthDeleteInvoiceShip = New System.Windows.Forms.Label
        Me.lblAlrtTxtAuthEditInvoiceShip = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthAddInvoiceShip = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthDeletInvoicePay = New System.Windows.Forms.Label
        Me.lblAlrtTxtBNotAuthEditInvoicePay = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthAddInvoicePayDtl = New System.Windows.Forms.Label
        Me.lblAlrtTxtFieldsDetail = New System.Windows.Forms.Label
        Me.lblAlrtTxtErorAdingItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtCurencyDetail = New System.Windows.Forms.Label
        Me.lblAlrtTxtClientDetail = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthToViewLog = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthTOGenViewItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthGenListClient = New System.Windows.Forms.Label
        Me.lblAlrtTxtLoginAsAdmin = New System.Windows.Forms.Label
        Me.lblAlrtTxtCmpnyDetal = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthorize = New System.Windows.Forms.Label
        Me.lblAlrtTxtChngDfltLang = New System.Windows.Forms.Label
        Me.lblAlrtTxtUnReg = New System.Windows.Forms.Label
        Me.lblAlrtTxtCanclPrint = New System.Windows.Forms.Label
        Me.lblAlrtTxtOnlyAdminMngUsrAcc = New System.Windows.Forms.Label
        Me.lblAlrtTxtAdmnLognForNewUsr = New System.Windows.Forms.Label
        Me.lblAlrtTxtClearItmInvoice = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoDefltValue = New System.Windows.Forms.Label
        Me.lblAlrtTxtSavOnlyTrial = New System.Windows.Forms.Label
        Me.lblAlrtTxtInvoiceSavToPrint = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctBillBfrPrint = New System.Windows.Forms.Label
        Me.lblAlrtTxtGrndTotlNotNul = New System.Windows.Forms.Label
        Me.lblAlrtTxtErrInSavInv = New System.Windows.Forms.Label
        Me.lblAlrtTxtSveInvoiceWithoutField = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoFieldTxDisAddInvoice = New System.Windows.Forms.Label
        Me.lblAlrtTxtItemLsitEmpty = New System.Windows.Forms.Label
        Me.lblAlrtTxtEmptyinvoiceNo = New System.Windows.Forms.Label
        Me.lblAlrtTxtChngTemplt = New System.Windows.Forms.Label
        Me.lblAlrtTxtInvoiceFormt = New System.Windows.Forms.Label
        Me.lblAlrtTxtCalcField = New System.Windows.Forms.Label
        Me.lblAlrtTxtAddProdct = New System.Windows.Forms.Label
        Me.lblAlrtTxtItemInInvoic = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblAlrtTxtAddOnly = New System.Windows.Forms.Label
        Me.lblAlrtTxtAvlblInStock = New System.Windows.Forms.Label
        Me.lblAlrtTxtOnly = New System.Windows.Forms.Label
        Me.lblAlrtTxtAftrAdding = New System.Windows.Forms.Label
        Me.lblAlrtTxtLesItemUChngIt = New System.Windows.Forms.Label
        Me.lblAlrtTxtStockWarningSet = New System.Windows.Forms.Label
        Me.lblAlrtTxtCncleToAdjstQuant = New System.Windows.Forms.Label
        Me.lblAlrtTxtUpdatStock = New System.Windows.Forms.Label
        Me.lblAlrtTxtItems = New System.Windows.Forms.Label
        Me.lblAlrtTxtURAdding = New System.Windows.Forms.Label
        Me.lblAlrtTxtItemAvlblInStock = New System.Windows.Forms.Label
        Me.lblAlrtTxtThereIs = New System.Windows.Forms.Label
        Me.lblAlrtTxtLoadAcsn = New System.Windows.Forms.Label
        Me.lblAlrtTxtAcessDenidSysAcces = New System.Windows.Forms.Label
        Me.lblAlrtTxtAccessDenied002 = New System.Windows.Forms.Label
        Me.lblAlrtTxtAccesDenid = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotReg = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeRegScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtAcessDenid = New System.Windows.Forms.Label
        Me.lblAlrtTxtSomeValueMiss = New System.Windows.Forms.Label
        Me.lblAlrtShipModeDeleteScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtNewShipModeAddScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtSalsRepDeletScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtSaleRepAddScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtSalesRepAlreadyInList = New System.Windows.Forms.Label
        Me.lblAlrtTxtCustomerAlrdyAdd = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoCmpnySaleRec = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoPayRec = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoProdItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoSaleRep = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoCustomerSale = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoSaleRecord = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotAuthorized = New System.Windows.Forms.Label
        Me.lblAlrtTxtItmProdDelete = New System.Windows.Forms.Label
        Me.lblAlrtTxtItmProdAddSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeletePayMod = New System.Windows.Forms.Label
        Me.lblAlrtNewPayAdd = New System.Windows.Forms.Label
        Me.lblAlrtTxtShipModInList = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteSlctUser = New System.Windows.Forms.Label
        Me.lblAlrtTxtNewUsrCreat = New System.Windows.Forms.Label
        Me.lblAlrtTxtEntrDiffID = New System.Windows.Forms.Label
        Me.lblAlrtTxtEntrValidIDPsw = New System.Windows.Forms.Label
        Me.lblAlrtTxtOkToLogin = New System.Windows.Forms.Label
        Me.lblAlrtTxtPswUpdtSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtCnfrmPswNotMatch = New System.Windows.Forms.Label
        Me.lblAlrtTxtNewCnfrmPsw = New System.Windows.Forms.Label
        Me.lblAlrtTxtEntrOldPswrd = New System.Windows.Forms.Label
        Me.lblAlrtTxtEntrUserID = New System.Windows.Forms.Label
        Me.lblAlrtTxtExit = New System.Windows.Forms.Label
        Me.lblAlrtTxtEntrIdPswrd = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtLabelAddSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtAlreadyLabelName = New System.Windows.Forms.Label
        Me.lblAlrtTxtUdatInvoiceSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteSlctField = New System.Windows.Forms.Label
        Me.lblAlrtTxtAddFourFile = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteSlctItem = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteInvoiceAmtCalc = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeletShip = New System.Windows.Forms.Label
        Me.lblAlrtTxtShipMarkAlready = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeletPayEditInvoice = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeletSlctPay = New System.Windows.Forms.Label
        Me.lblAlrtTxtNoPayMark = New System.Windows.Forms.Label
        Me.lblAlrtTxtFullPayDon = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctInvoiceRow = New System.Windows.Forms.Label
        Me.lblAlrtTxtValueInSearchField = New System.Windows.Forms.Label
        Me.lblAlrtTxtEnterNumValu = New System.Windows.Forms.Label
        Me.lblAlrtTxtAllChabgesSave = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeletField = New System.Windows.Forms.Label
        Me.lblAlrtTxtTaxDisAddSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtFieldNameExist = New System.Windows.Forms.Label
        Me.lblAlrtTxtErrOnDfltValue = New System.Windows.Forms.Label
        Me.lblAlrtTxtSetDfltValue = New System.Windows.Forms.Label
        Me.lblAlrtTxtAmountCrctly = New System.Windows.Forms.Label
        Me.lblAlrtTxtShipCharg = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctShipAdd = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctShipmntMod = New System.Windows.Forms.Label
        Me.lblAlrtTxtShipmentStats = New System.Windows.Forms.Label
        Me.lblAlrtTxtFieldRatFix = New System.Windows.Forms.Label
        Me.lblAlrtTxtFieldRate = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctFieldASFix = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctFieldPlsMins = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlctFieldName = New System.Windows.Forms.Label
        Me.lblAlrtTxtPaidAmount = New System.Windows.Forms.Label
        Me.lblAlrtTxtSlectPayment = New System.Windows.Forms.Label
        Me.lblAlrtTxtDeleteCurrency = New System.Windows.Forms.Label
        Me.lblAlrtTextCurrencyAdd = New System.Windows.Forms.Label
        Me.lblAlrtTxtCurrencyNameAllready = New System.Windows.Forms.Label
        Me.lblAlrtTxtItmAddScs = New System.Windows.Forms.Label
        Me.lblAlrtTxtCorctStockCuont = New System.Windows.Forms.Label
        Me.lblAlrtTxtNotLvItemNameEmpty = New System.Windows.Forms.Label
        Me.lblAlrtTxtItmProdAlready = New System.Windows.Forms.Label
        Me.lblAlrtTextCmpnySavSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtLvCmpnyNamEmpty = New System.Windows.Forms.Label
        Me.lblAlrtTextClentAddSucs = New System.Windows.Forms.Label
        Me.lblAlrtTextLeavCklintEmpty = New System.Windows.Forms.Label
        Me.lblALrtTxtDeletCmpny = New System.Windows.Forms.Label
        Me.lblAlrtTxtCmplyAdd = New System.Windows.Forms.Label
        Me.lblAlrtTxtCmpnyNamALrdy = New System.Windows.Forms.Label
        Me.lblAlrtTxtErrOnDeletLog = New System.Windows.Forms.Label
        Me.lblAlrtTxtDoClearLog = New System.Windows.Forms.Label
        Me.lblAlrtTxtClearLog = New System.Windows.Forms.Label
        Me.lblAlrtTxtSaveChanges = New System.Windows.Forms.Label
        Me.lblAlrtTxtClientDeletSucs = New System.Windows.Forms.Label
        Me.lblAlrtTxtNewClientSucs = New System.Windows.Forms.Label
        Me.lblAlrtTextLogin = New System.Windows.Forms.Label
        Me.lblAlrtTxtNameAlready = New System.Windows.Forms.Label
        Me.lblAlrtTextSuccesReg = New System.Windows.Forms.Label
        Me.lblAlrtTextActivationCode = New System.Windows.Forms.Label
        Me.lblAlrtTextContact = New System.Windows.Forms.Label
        Me.lblAlrtTextMailErrer = New System.Windows.Forms.Label
        Me.lblAlrtTextEmail = New System.Windows.Forms.Label
        Me.lblAlrtTextLstName = New System.Windows.Forms.Label
        Me.lblAlrtTextEnterName = New System.Windows.Forms.Label
        Me.lblAlrtTxtShipCost = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblAlrtTxtInvoiceAlrdy)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShipCost)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPrint)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtExport)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCnclPrnt)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtExportCncl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoLog)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNext)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSaleRepDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPaymodeDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtlabelDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFieldsDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCurncyDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCmpnyDtlNotAuth)
        Me.Panel1.Controls.Add(Me.lblAlertText)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoTax)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoShipment)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtOf)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPrintingProces)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLicnsExpire)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShimModDtl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSaleRepDtl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtProdDtls)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPayModeDtl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLoginAdmin)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAcountDetail)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAcountNotEdit)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtWith)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLabelDetl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthEditInvoiceDetl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthDeletInvoiceTax)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthAddInvoiceTax)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthEditInvoiceTax)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItemDelet)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthDeletInvoiceItm)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthEditInvoiceItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthAddInvoiceItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthDeleteInvoiceShip)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAuthEditInvoiceShip)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthAddInvoiceShip)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthDeletInvoicePay)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtBNotAuthEditInvoicePay)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthAddInvoicePayDtl)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFieldsDetail)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtErorAdingItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCurencyDetail)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtClientDetail)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthToViewLog)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthTOGenViewItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthGenListClient)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLoginAsAdmin)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCmpnyDetal)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthorize)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtChngDfltLang)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtUnReg)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCanclPrint)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtOnlyAdminMngUsrAcc)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAdmnLognForNewUsr)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtClearItmInvoice)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoDefltValue)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSavOnlyTrial)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtInvoiceSavToPrint)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctBillBfrPrint)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtGrndTotlNotNul)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtErrInSavInv)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSveInvoiceWithoutField)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoFieldTxDisAddInvoice)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItemLsitEmpty)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEmptyinvoiceNo)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtChngTemplt)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtInvoiceFormt)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCalcField)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAddProdct)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItemInInvoic)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAddOnly)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAvlblInStock)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtOnly)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAftrAdding)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLesItemUChngIt)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtStockWarningSet)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCncleToAdjstQuant)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtUpdatStock)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItems)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtURAdding)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItemAvlblInStock)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtThereIs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLoadAcsn)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAcessDenidSysAcces)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAccessDenied002)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAccesDenid)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotReg)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeRegScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAcessDenid)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSomeValueMiss)
        Me.Panel1.Controls.Add(Me.lblAlrtShipModeDeleteScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNewShipModeAddScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSalsRepDeletScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSaleRepAddScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSalesRepAlreadyInList)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCustomerAlrdyAdd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoCmpnySaleRec)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoPayRec)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoProdItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoSaleRep)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoCustomerSale)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoSaleRecord)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotAuthorized)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItmProdDelete)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItmProdAddSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeletePayMod)
        Me.Panel1.Controls.Add(Me.lblAlrtNewPayAdd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShipModInList)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteSlctUser)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNewUsrCreat)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEntrDiffID)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEntrValidIDPsw)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtOkToLogin)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPswUpdtSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCnfrmPswNotMatch)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNewCnfrmPsw)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEntrOldPswrd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEntrUserID)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtExit)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEntrIdPswrd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLabelAddSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAlreadyLabelName)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtUdatInvoiceSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteSlctField)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAddFourFile)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteSlctItem)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteInvoiceAmtCalc)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeletShip)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShipMarkAlready)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeletPayEditInvoice)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeletSlctPay)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNoPayMark)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFullPayDon)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctInvoiceRow)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtValueInSearchField)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtEnterNumValu)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAllChabgesSave)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeletField)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtTaxDisAddSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFieldNameExist)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtErrOnDfltValue)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSetDfltValue)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtAmountCrctly)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShipCharg)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctShipAdd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctShipmntMod)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtShipmentStats)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFieldRatFix)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtFieldRate)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctFieldASFix)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctFieldPlsMins)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlctFieldName)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtPaidAmount)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSlectPayment)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDeleteCurrency)
        Me.Panel1.Controls.Add(Me.lblAlrtTextCurrencyAdd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCurrencyNameAllready)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItmAddScs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCorctStockCuont)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNotLvItemNameEmpty)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtItmProdAlready)
        Me.Panel1.Controls.Add(Me.lblAlrtTextCmpnySavSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtLvCmpnyNamEmpty)
        Me.Panel1.Controls.Add(Me.lblAlrtTextClentAddSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTextLeavCklintEmpty)
        Me.Panel1.Controls.Add(Me.lblALrtTxtDeletCmpny)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCmplyAdd)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtCmpnyNamALrdy)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtErrOnDeletLog)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtDoClearLog)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtClearLog)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtSaveChanges)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtClientDeletSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNewClientSucs)
        Me.Panel1.Controls.Add(Me.lblAlrtTextLogin)
        Me.Panel1.Controls.Add(Me.lblAlrtTxtNameAlready)
        Me.Panel1.Controls.Add(Me.lblAlrtTextSuccesReg)
        Me.Panel1.Controls.Add(Me.lblAlrtTextActivationCode)
        Me.Panel1.Controls.Add(Me.lblAlrtTextContact)
        Me.Panel1.Controls.Add(Me.lblAlrtTextMailErrer)
        Me.Panel1.Controls.Add(Me.lblAlrtTextEmail)
        Me.Panel1.Controls.Add(Me.lblAlrtTextLstName)
        Me.Panel1.Controls.Add(Me.lblAlrtTextEnterName)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblAlrtTxtInvoiceAlrdy
        '
        resources.ApplyResources(Me.lblAlrtTxtInvoiceAlrdy, "lblAlrtTxtInvoiceAlrdy")
        Me.lblAlrtTxtInvoiceAlrdy.Name = "lblAlrtTxtInvoiceAlrdy"
        '
        'lblAlrtTxtPrint
        '
        resources.ApplyResources(Me.lblAlrtTxtPrint, "lblAlrtTxtPrint")
        Me.lblAlrtTxtPrint.Name = "lblAlrtTxtPrint"
        '
        'lblAlrtTxtExport
        '
        resources.ApplyResources(Me.lblAlrtTxtExport, "lblAlrtTxtExport")
        Me.lblAlrtTxtExport.Name = "lblAlrtTxtExport"
        '
        'lblAlrtTxtCnclPrnt
        '
        resources.ApplyResources(Me.lblAlrtTxtCnclPrnt, "lblAlrtTxtCnclPrnt")
        Me.lblAlrtTxtCnclPrnt.Name = "lblAlrtTxtCnclPrnt"
        '
        'lblAlrtTxtExportCncl
        '
        resources.ApplyResources(Me.lblAlrtTxtExportCncl, "lblAlrtTxtExportCncl")
        Me.lblAlrtTxtExportCncl.Name = "lblAlrtTxtExportCncl"
        '
        'lblAlrtTxtNoLog
        '
        resources.ApplyResources(Me.lblAlrtTxtNoLog, "lblAlrtTxtNoLog")
        Me.lblAlrtTxtNoLog.Name = "lblAlrtTxtNoLog"
        '
        'lblAlrtTxtNext
        '
        resources.ApplyResources(Me.lblAlrtTxtNext, "lblAlrtTxtNext")
        Me.lblAlrtTxtNext.Name = "lblAlrtTxtNext"
        '
        'lblAlrtTxtSaleRepDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtSaleRepDtlNotAuth, "lblAlrtTxtSaleRepDtlNotAuth")
        Me.lblAlrtTxtSaleRepDtlNotAuth.Name = "lblAlrtTxtSaleRepDtlNotAuth"
        '
        'lblAlrtTxtPaymodeDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtPaymodeDtlNotAuth, "lblAlrtTxtPaymodeDtlNotAuth")
        Me.lblAlrtTxtPaymodeDtlNotAuth.Name = "lblAlrtTxtPaymodeDtlNotAuth"
        '
        'lblAlrtTxtlabelDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtlabelDtlNotAuth, "lblAlrtTxtlabelDtlNotAuth")
        Me.lblAlrtTxtlabelDtlNotAuth.Name = "lblAlrtTxtlabelDtlNotAuth"
        '
        'lblAlrtTxtFieldsDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtFieldsDtlNotAuth, "lblAlrtTxtFieldsDtlNotAuth")
        Me.lblAlrtTxtFieldsDtlNotAuth.Name = "lblAlrtTxtFieldsDtlNotAuth"
        '
        'lblAlrtTxtCurncyDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtCurncyDtlNotAuth, "lblAlrtTxtCurncyDtlNotAuth")
        Me.lblAlrtTxtCurncyDtlNotAuth.Name = "lblAlrtTxtCurncyDtlNotAuth"
        '
        'lblAlrtTxtCmpnyDtlNotAuth
        '
        resources.ApplyResources(Me.lblAlrtTxtCmpnyDtlNotAuth, "lblAlrtTxtCmpnyDtlNotAuth")
        Me.lblAlrtTxtCmpnyDtlNotAuth.Name = "lblAlrtTxtCmpnyDtlNotAuth"
        '
        'lblAlertText
        '
        resources.ApplyResources(Me.lblAlertText, "lblAlertText")
        Me.lblAlertText.Name = "lblAlertText"
        '
        'lblAlrtTxtNoTax
        '
        resources.ApplyResources(Me.lblAlrtTxtNoTax, "lblAlrtTxtNoTax")
        Me.lblAlrtTxtNoTax.Name = "lblAlrtTxtNoTax"
        '
        'lblAlrtTxtNoItem
        '
        resources.ApplyResources(Me.lblAlrtTxtNoItem, "lblAlrtTxtNoItem")
        Me.lblAlrtTxtNoItem.Name = "lblAlrtTxtNoItem"
        '
        'lblAlrtTxtNoShipment
        '
        resources.ApplyResources(Me.lblAlrtTxtNoShipment, "lblAlrtTxtNoShipment")
        Me.lblAlrtTxtNoShipment.Name = "lblAlrtTxtNoShipment"
        '
        'lblAlrtTxtOf
        '
        resources.ApplyResources(Me.lblAlrtTxtOf, "lblAlrtTxtOf")
        Me.lblAlrtTxtOf.Name = "lblAlrtTxtOf"
        '
        'lblAlrtTxtPrintingProces
        '
        resources.ApplyResources(Me.lblAlrtTxtPrintingProces, "lblAlrtTxtPrintingProces")
        Me.lblAlrtTxtPrintingProces.Name = "lblAlrtTxtPrintingProces"
        '
        'lblAlrtTxtLicnsExpire
        '
        resources.ApplyResources(Me.lblAlrtTxtLicnsExpire, "lblAlrtTxtLicnsExpire")
        Me.lblAlrtTxtLicnsExpire.Name = "lblAlrtTxtLicnsExpire"
        '
        'lblAlrtTxtShimModDtl
        '
        resources.ApplyResources(Me.lblAlrtTxtShimModDtl, "lblAlrtTxtShimModDtl")
        Me.lblAlrtTxtShimModDtl.Name = "lblAlrtTxtShimModDtl"
        '
        'lblAlrtTxtSaleRepDtl
        '
        resources.ApplyResources(Me.lblAlrtTxtSaleRepDtl, "lblAlrtTxtSaleRepDtl")
        Me.lblAlrtTxtSaleRepDtl.Name = "lblAlrtTxtSaleRepDtl"
        '
        'lblAlrtTxtProdDtls
        '
        resources.ApplyResources(Me.lblAlrtTxtProdDtls, "lblAlrtTxtProdDtls")
        Me.lblAlrtTxtProdDtls.Name = "lblAlrtTxtProdDtls"
        '
        'lblAlrtTxtPayModeDtl
        '
        resources.ApplyResources(Me.lblAlrtTxtPayModeDtl, "lblAlrtTxtPayModeDtl")
        Me.lblAlrtTxtPayModeDtl.Name = "lblAlrtTxtPayModeDtl"
        '
        'lblAlrtTxtLoginAdmin
        '
        resources.ApplyResources(Me.lblAlrtTxtLoginAdmin, "lblAlrtTxtLoginAdmin")
        Me.lblAlrtTxtLoginAdmin.Name = "lblAlrtTxtLoginAdmin"
        '
        'lblAlrtTxtAcountDetail
        '
        resources.ApplyResources(Me.lblAlrtTxtAcountDetail, "lblAlrtTxtAcountDetail")
        Me.lblAlrtTxtAcountDetail.Name = "lblAlrtTxtAcountDetail"
        '
        'lblAlrtTxtAcountNotEdit
        '
        resources.ApplyResources(Me.lblAlrtTxtAcountNotEdit, "lblAlrtTxtAcountNotEdit")
        Me.lblAlrtTxtAcountNotEdit.Name = "lblAlrtTxtAcountNotEdit"
        '
        'lblAlrtTxtWith
        '
        resources.ApplyResources(Me.lblAlrtTxtWith, "lblAlrtTxtWith")
        Me.lblAlrtTxtWith.Name = "lblAlrtTxtWith"
        '
        'lblAlrtTxtLabelDetl
        '
        resources.ApplyResources(Me.lblAlrtTxtLabelDetl, "lblAlrtTxtLabelDetl")
        Me.lblAlrtTxtLabelDetl.Name = "lblAlrtTxtLabelDetl"
        '
        'lblAlrtTxtNotAuthEditInvoiceDetl
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthEditInvoiceDetl, "lblAlrtTxtNotAuthEditInvoiceDetl")
        Me.lblAlrtTxtNotAuthEditInvoiceDetl.Name = "lblAlrtTxtNotAuthEditInvoiceDetl"
        '
        'lblAlrtTxtNotAuthDeletInvoiceTax
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthDeletInvoiceTax, "lblAlrtTxtNotAuthDeletInvoiceTax")
        Me.lblAlrtTxtNotAuthDeletInvoiceTax.Name = "lblAlrtTxtNotAuthDeletInvoiceTax"
        '
        'lblAlrtTxtNotAuthAddInvoiceTax
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthAddInvoiceTax, "lblAlrtTxtNotAuthAddInvoiceTax")
        Me.lblAlrtTxtNotAuthAddInvoiceTax.Name = "lblAlrtTxtNotAuthAddInvoiceTax"
        '
        'lblAlrtTxtNotAuthEditInvoiceTax
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthEditInvoiceTax, "lblAlrtTxtNotAuthEditInvoiceTax")
        Me.lblAlrtTxtNotAuthEditInvoiceTax.Name = "lblAlrtTxtNotAuthEditInvoiceTax"
        '
        'lblAlrtTxtItemDelet
        '
        resources.ApplyResources(Me.lblAlrtTxtItemDelet, "lblAlrtTxtItemDelet")
        Me.lblAlrtTxtItemDelet.Name = "lblAlrtTxtItemDelet"
        '
        'lblAlrtTxtNotAuthDeletInvoiceItm
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthDeletInvoiceItm, "lblAlrtTxtNotAuthDeletInvoiceItm")
        Me.lblAlrtTxtNotAuthDeletInvoiceItm.Name = "lblAlrtTxtNotAuthDeletInvoiceItm"
        '
        'lblAlrtTxtNotAuthEditInvoiceItem
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthEditInvoiceItem, "lblAlrtTxtNotAuthEditInvoiceItem")
        Me.lblAlrtTxtNotAuthEditInvoiceItem.Name = "lblAlrtTxtNotAuthEditInvoiceItem"
        '
        'lblAlrtTxtNotAuthAddInvoiceItem
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthAddInvoiceItem, "lblAlrtTxtNotAuthAddInvoiceItem")
        Me.lblAlrtTxtNotAuthAddInvoiceItem.Name = "lblAlrtTxtNotAuthAddInvoiceItem"
        '
        'lblAlrtTxtNotAuthDeleteInvoiceShip
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthDeleteInvoiceShip, "lblAlrtTxtNotAuthDeleteInvoiceShip")
        Me.lblAlrtTxtNotAuthDeleteInvoiceShip.Name = "lblAlrtTxtNotAuthDeleteInvoiceShip"
        '
        'lblAlrtTxtAuthEditInvoiceShip
        '
        resources.ApplyResources(Me.lblAlrtTxtAuthEditInvoiceShip, "lblAlrtTxtAuthEditInvoiceShip")
        Me.lblAlrtTxtAuthEditInvoiceShip.Name = "lblAlrtTxtAuthEditInvoiceShip"
        '
        'lblAlrtTxtNotAuthAddInvoiceShip
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthAddInvoiceShip, "lblAlrtTxtNotAuthAddInvoiceShip")
        Me.lblAlrtTxtNotAuthAddInvoiceShip.Name = "lblAlrtTxtNotAuthAddInvoiceShip"
        '
        'lblAlrtTxtNotAuthDeletInvoicePay
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthDeletInvoicePay, "lblAlrtTxtNotAuthDeletInvoicePay")
        Me.lblAlrtTxtNotAuthDeletInvoicePay.Name = "lblAlrtTxtNotAuthDeletInvoicePay"
        '
        'lblAlrtTxtBNotAuthEditInvoicePay
        '
        resources.ApplyResources(Me.lblAlrtTxtBNotAuthEditInvoicePay, "lblAlrtTxtBNotAuthEditInvoicePay")
        Me.lblAlrtTxtBNotAuthEditInvoicePay.Name = "lblAlrtTxtBNotAuthEditInvoicePay"
        '
        'lblAlrtTxtNotAuthAddInvoicePayDtl
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthAddInvoicePayDtl, "lblAlrtTxtNotAuthAddInvoicePayDtl")
        Me.lblAlrtTxtNotAuthAddInvoicePayDtl.Name = "lblAlrtTxtNotAuthAddInvoicePayDtl"
        '
        'lblAlrtTxtFieldsDetail
        '
        resources.ApplyResources(Me.lblAlrtTxtFieldsDetail, "lblAlrtTxtFieldsDetail")
        Me.lblAlrtTxtFieldsDetail.Name = "lblAlrtTxtFieldsDetail"
        '
        'lblAlrtTxtErorAdingItem
        '
        resources.ApplyResources(Me.lblAlrtTxtErorAdingItem, "lblAlrtTxtErorAdingItem")
        Me.lblAlrtTxtErorAdingItem.Name = "lblAlrtTxtErorAdingItem"
        '
        'lblAlrtTxtCurencyDetail
        '
        resources.ApplyResources(Me.lblAlrtTxtCurencyDetail, "lblAlrtTxtCurencyDetail")
        Me.lblAlrtTxtCurencyDetail.Name = "lblAlrtTxtCurencyDetail"
        '
        'lblAlrtTxtClientDetail
        '
        resources.ApplyResources(Me.lblAlrtTxtClientDetail, "lblAlrtTxtClientDetail")
        Me.lblAlrtTxtClientDetail.Name = "lblAlrtTxtClientDetail"
        '
        'lblAlrtTxtNotAuthToViewLog
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthToViewLog, "lblAlrtTxtNotAuthToViewLog")
        Me.lblAlrtTxtNotAuthToViewLog.Name = "lblAlrtTxtNotAuthToViewLog"
        '
        'lblAlrtTxtNotAuthTOGenViewItem
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthTOGenViewItem, "lblAlrtTxtNotAuthTOGenViewItem")
        Me.lblAlrtTxtNotAuthTOGenViewItem.Name = "lblAlrtTxtNotAuthTOGenViewItem"
        '
        'lblAlrtTxtNotAuthGenListClient
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthGenListClient, "lblAlrtTxtNotAuthGenListClient")
        Me.lblAlrtTxtNotAuthGenListClient.Name = "lblAlrtTxtNotAuthGenListClient"
        '
        'lblAlrtTxtLoginAsAdmin
        '
        resources.ApplyResources(Me.lblAlrtTxtLoginAsAdmin, "lblAlrtTxtLoginAsAdmin")
        Me.lblAlrtTxtLoginAsAdmin.Name = "lblAlrtTxtLoginAsAdmin"
        '
        'lblAlrtTxtCmpnyDetal
        '
        resources.ApplyResources(Me.lblAlrtTxtCmpnyDetal, "lblAlrtTxtCmpnyDetal")
        Me.lblAlrtTxtCmpnyDetal.Name = "lblAlrtTxtCmpnyDetal"
        '
        'lblAlrtTxtNotAuthorize
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthorize, "lblAlrtTxtNotAuthorize")
        Me.lblAlrtTxtNotAuthorize.Name = "lblAlrtTxtNotAuthorize"
        '
        'lblAlrtTxtChngDfltLang
        '
        resources.ApplyResources(Me.lblAlrtTxtChngDfltLang, "lblAlrtTxtChngDfltLang")
        Me.lblAlrtTxtChngDfltLang.Name = "lblAlrtTxtChngDfltLang"
        '
        'lblAlrtTxtUnReg
        '
        resources.ApplyResources(Me.lblAlrtTxtUnReg, "lblAlrtTxtUnReg")
        Me.lblAlrtTxtUnReg.Name = "lblAlrtTxtUnReg"
        '
        'lblAlrtTxtCanclPrint
        '
        resources.ApplyResources(Me.lblAlrtTxtCanclPrint, "lblAlrtTxtCanclPrint")
        Me.lblAlrtTxtCanclPrint.Name = "lblAlrtTxtCanclPrint"
        '
        'lblAlrtTxtOnlyAdminMngUsrAcc
        '
        resources.ApplyResources(Me.lblAlrtTxtOnlyAdminMngUsrAcc, "lblAlrtTxtOnlyAdminMngUsrAcc")
        Me.lblAlrtTxtOnlyAdminMngUsrAcc.Name = "lblAlrtTxtOnlyAdminMngUsrAcc"
        '
        'lblAlrtTxtAdmnLognForNewUsr
        '
        resources.ApplyResources(Me.lblAlrtTxtAdmnLognForNewUsr, "lblAlrtTxtAdmnLognForNewUsr")
        Me.lblAlrtTxtAdmnLognForNewUsr.Name = "lblAlrtTxtAdmnLognForNewUsr"
        '
        'lblAlrtTxtClearItmInvoice
        '
        resources.ApplyResources(Me.lblAlrtTxtClearItmInvoice, "lblAlrtTxtClearItmInvoice")
        Me.lblAlrtTxtClearItmInvoice.Name = "lblAlrtTxtClearItmInvoice"
        '
        'lblAlrtTxtNoDefltValue
        '
        resources.ApplyResources(Me.lblAlrtTxtNoDefltValue, "lblAlrtTxtNoDefltValue")
        Me.lblAlrtTxtNoDefltValue.Name = "lblAlrtTxtNoDefltValue"
        '
        'lblAlrtTxtSavOnlyTrial
        '
        resources.ApplyResources(Me.lblAlrtTxtSavOnlyTrial, "lblAlrtTxtSavOnlyTrial")
        Me.lblAlrtTxtSavOnlyTrial.Name = "lblAlrtTxtSavOnlyTrial"
        '
        'lblAlrtTxtInvoiceSavToPrint
        '
        resources.ApplyResources(Me.lblAlrtTxtInvoiceSavToPrint, "lblAlrtTxtInvoiceSavToPrint")
        Me.lblAlrtTxtInvoiceSavToPrint.Name = "lblAlrtTxtInvoiceSavToPrint"
        '
        'lblAlrtTxtSlctBillBfrPrint
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctBillBfrPrint, "lblAlrtTxtSlctBillBfrPrint")
        Me.lblAlrtTxtSlctBillBfrPrint.Name = "lblAlrtTxtSlctBillBfrPrint"
        '
        'lblAlrtTxtGrndTotlNotNul
        '
        resources.ApplyResources(Me.lblAlrtTxtGrndTotlNotNul, "lblAlrtTxtGrndTotlNotNul")
        Me.lblAlrtTxtGrndTotlNotNul.Name = "lblAlrtTxtGrndTotlNotNul"
        '
        'lblAlrtTxtErrInSavInv
        '
        resources.ApplyResources(Me.lblAlrtTxtErrInSavInv, "lblAlrtTxtErrInSavInv")
        Me.lblAlrtTxtErrInSavInv.Name = "lblAlrtTxtErrInSavInv"
        '
        'lblAlrtTxtSveInvoiceWithoutField
        '
        resources.ApplyResources(Me.lblAlrtTxtSveInvoiceWithoutField, "lblAlrtTxtSveInvoiceWithoutField")
        Me.lblAlrtTxtSveInvoiceWithoutField.Name = "lblAlrtTxtSveInvoiceWithoutField"
        '
        'lblAlrtTxtNoFieldTxDisAddInvoice
        '
        resources.ApplyResources(Me.lblAlrtTxtNoFieldTxDisAddInvoice, "lblAlrtTxtNoFieldTxDisAddInvoice")
        Me.lblAlrtTxtNoFieldTxDisAddInvoice.Name = "lblAlrtTxtNoFieldTxDisAddInvoice"
        '
        'lblAlrtTxtItemLsitEmpty
        '
        resources.ApplyResources(Me.lblAlrtTxtItemLsitEmpty, "lblAlrtTxtItemLsitEmpty")
        Me.lblAlrtTxtItemLsitEmpty.Name = "lblAlrtTxtItemLsitEmpty"
        '
        'lblAlrtTxtEmptyinvoiceNo
        '
        resources.ApplyResources(Me.lblAlrtTxtEmptyinvoiceNo, "lblAlrtTxtEmptyinvoiceNo")
        Me.lblAlrtTxtEmptyinvoiceNo.Name = "lblAlrtTxtEmptyinvoiceNo"
        '
        'lblAlrtTxtChngTemplt
        '
        resources.ApplyResources(Me.lblAlrtTxtChngTemplt, "lblAlrtTxtChngTemplt")
        Me.lblAlrtTxtChngTemplt.Name = "lblAlrtTxtChngTemplt"
        '
        'lblAlrtTxtInvoiceFormt
        '
        resources.ApplyResources(Me.lblAlrtTxtInvoiceFormt, "lblAlrtTxtInvoiceFormt")
        Me.lblAlrtTxtInvoiceFormt.Name = "lblAlrtTxtInvoiceFormt"
        '
        'lblAlrtTxtCalcField
        '
        resources.ApplyResources(Me.lblAlrtTxtCalcField, "lblAlrtTxtCalcField")
        Me.lblAlrtTxtCalcField.Name = "lblAlrtTxtCalcField"
        '
        'lblAlrtTxtAddProdct
        '
        resources.ApplyResources(Me.lblAlrtTxtAddProdct, "lblAlrtTxtAddProdct")
        Me.lblAlrtTxtAddProdct.Name = "lblAlrtTxtAddProdct"
        '
        'lblAlrtTxtItemInInvoic
        '
        resources.ApplyResources(Me.lblAlrtTxtItemInInvoic, "lblAlrtTxtItemInInvoic")
        Me.lblAlrtTxtItemInInvoic.Name = "lblAlrtTxtItemInInvoic"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lblAlrtTxtAddOnly
        '
        resources.ApplyResources(Me.lblAlrtTxtAddOnly, "lblAlrtTxtAddOnly")
        Me.lblAlrtTxtAddOnly.Name = "lblAlrtTxtAddOnly"
        '
        'lblAlrtTxtAvlblInStock
        '
        resources.ApplyResources(Me.lblAlrtTxtAvlblInStock, "lblAlrtTxtAvlblInStock")
        Me.lblAlrtTxtAvlblInStock.Name = "lblAlrtTxtAvlblInStock"
        '
        'lblAlrtTxtOnly
        '
        resources.ApplyResources(Me.lblAlrtTxtOnly, "lblAlrtTxtOnly")
        Me.lblAlrtTxtOnly.Name = "lblAlrtTxtOnly"
        '
        'lblAlrtTxtAftrAdding
        '
        resources.ApplyResources(Me.lblAlrtTxtAftrAdding, "lblAlrtTxtAftrAdding")
        Me.lblAlrtTxtAftrAdding.Name = "lblAlrtTxtAftrAdding"
        '
        'lblAlrtTxtLesItemUChngIt
        '
        resources.ApplyResources(Me.lblAlrtTxtLesItemUChngIt, "lblAlrtTxtLesItemUChngIt")
        Me.lblAlrtTxtLesItemUChngIt.Name = "lblAlrtTxtLesItemUChngIt"
        '
        'lblAlrtTxtStockWarningSet
        '
        resources.ApplyResources(Me.lblAlrtTxtStockWarningSet, "lblAlrtTxtStockWarningSet")
        Me.lblAlrtTxtStockWarningSet.Name = "lblAlrtTxtStockWarningSet"
        '
        'lblAlrtTxtCncleToAdjstQuant
        '
        resources.ApplyResources(Me.lblAlrtTxtCncleToAdjstQuant, "lblAlrtTxtCncleToAdjstQuant")
        Me.lblAlrtTxtCncleToAdjstQuant.Name = "lblAlrtTxtCncleToAdjstQuant"
        '
        'lblAlrtTxtUpdatStock
        '
        resources.ApplyResources(Me.lblAlrtTxtUpdatStock, "lblAlrtTxtUpdatStock")
        Me.lblAlrtTxtUpdatStock.Name = "lblAlrtTxtUpdatStock"
        '
        'lblAlrtTxtItems
        '
        resources.ApplyResources(Me.lblAlrtTxtItems, "lblAlrtTxtItems")
        Me.lblAlrtTxtItems.Name = "lblAlrtTxtItems"
        '
        'lblAlrtTxtURAdding
        '
        resources.ApplyResources(Me.lblAlrtTxtURAdding, "lblAlrtTxtURAdding")
        Me.lblAlrtTxtURAdding.Name = "lblAlrtTxtURAdding"
        '
        'lblAlrtTxtItemAvlblInStock
        '
        resources.ApplyResources(Me.lblAlrtTxtItemAvlblInStock, "lblAlrtTxtItemAvlblInStock")
        Me.lblAlrtTxtItemAvlblInStock.Name = "lblAlrtTxtItemAvlblInStock"
        '
        'lblAlrtTxtThereIs
        '
        resources.ApplyResources(Me.lblAlrtTxtThereIs, "lblAlrtTxtThereIs")
        Me.lblAlrtTxtThereIs.Name = "lblAlrtTxtThereIs"
        '
        'lblAlrtTxtLoadAcsn
        '
        resources.ApplyResources(Me.lblAlrtTxtLoadAcsn, "lblAlrtTxtLoadAcsn")
        Me.lblAlrtTxtLoadAcsn.Name = "lblAlrtTxtLoadAcsn"
        '
        'lblAlrtTxtAcessDenidSysAcces
        '
        resources.ApplyResources(Me.lblAlrtTxtAcessDenidSysAcces, "lblAlrtTxtAcessDenidSysAcces")
        Me.lblAlrtTxtAcessDenidSysAcces.Name = "lblAlrtTxtAcessDenidSysAcces"
        '
        'lblAlrtTxtAccessDenied002
        '
        resources.ApplyResources(Me.lblAlrtTxtAccessDenied002, "lblAlrtTxtAccessDenied002")
        Me.lblAlrtTxtAccessDenied002.Name = "lblAlrtTxtAccessDenied002"
        '
        'lblAlrtTxtAccesDenid
        '
        resources.ApplyResources(Me.lblAlrtTxtAccesDenid, "lblAlrtTxtAccesDenid")
        Me.lblAlrtTxtAccesDenid.Name = "lblAlrtTxtAccesDenid"
        '
        'lblAlrtTxtNotReg
        '
        resources.ApplyResources(Me.lblAlrtTxtNotReg, "lblAlrtTxtNotReg")
        Me.lblAlrtTxtNotReg.Name = "lblAlrtTxtNotReg"
        '
        'lblAlrtTxtDeRegScs
        '
        resources.ApplyResources(Me.lblAlrtTxtDeRegScs, "lblAlrtTxtDeRegScs")
        Me.lblAlrtTxtDeRegScs.Name = "lblAlrtTxtDeRegScs"
        '
        'lblAlrtTxtAcessDenid
        '
        resources.ApplyResources(Me.lblAlrtTxtAcessDenid, "lblAlrtTxtAcessDenid")
        Me.lblAlrtTxtAcessDenid.Name = "lblAlrtTxtAcessDenid"
        '
        'lblAlrtTxtSomeValueMiss
        '
        resources.ApplyResources(Me.lblAlrtTxtSomeValueMiss, "lblAlrtTxtSomeValueMiss")
        Me.lblAlrtTxtSomeValueMiss.Name = "lblAlrtTxtSomeValueMiss"
        '
        'lblAlrtShipModeDeleteScs
        '
        resources.ApplyResources(Me.lblAlrtShipModeDeleteScs, "lblAlrtShipModeDeleteScs")
        Me.lblAlrtShipModeDeleteScs.Name = "lblAlrtShipModeDeleteScs"
        '
        'lblAlrtTxtNewShipModeAddScs
        '
        resources.ApplyResources(Me.lblAlrtTxtNewShipModeAddScs, "lblAlrtTxtNewShipModeAddScs")
        Me.lblAlrtTxtNewShipModeAddScs.Name = "lblAlrtTxtNewShipModeAddScs"
        '
        'lblAlrtTxtSalsRepDeletScs
        '
        resources.ApplyResources(Me.lblAlrtTxtSalsRepDeletScs, "lblAlrtTxtSalsRepDeletScs")
        Me.lblAlrtTxtSalsRepDeletScs.Name = "lblAlrtTxtSalsRepDeletScs"
        '
        'lblAlrtTxtSaleRepAddScs
        '
        resources.ApplyResources(Me.lblAlrtTxtSaleRepAddScs, "lblAlrtTxtSaleRepAddScs")
        Me.lblAlrtTxtSaleRepAddScs.Name = "lblAlrtTxtSaleRepAddScs"
        '
        'lblAlrtTxtSalesRepAlreadyInList
        '
        resources.ApplyResources(Me.lblAlrtTxtSalesRepAlreadyInList, "lblAlrtTxtSalesRepAlreadyInList")
        Me.lblAlrtTxtSalesRepAlreadyInList.Name = "lblAlrtTxtSalesRepAlreadyInList"
        '
        'lblAlrtTxtCustomerAlrdyAdd
        '
        resources.ApplyResources(Me.lblAlrtTxtCustomerAlrdyAdd, "lblAlrtTxtCustomerAlrdyAdd")
        Me.lblAlrtTxtCustomerAlrdyAdd.Name = "lblAlrtTxtCustomerAlrdyAdd"
        '
        'lblAlrtTxtNoCmpnySaleRec
        '
        resources.ApplyResources(Me.lblAlrtTxtNoCmpnySaleRec, "lblAlrtTxtNoCmpnySaleRec")
        Me.lblAlrtTxtNoCmpnySaleRec.Name = "lblAlrtTxtNoCmpnySaleRec"
        '
        'lblAlrtTxtNoPayRec
        '
        resources.ApplyResources(Me.lblAlrtTxtNoPayRec, "lblAlrtTxtNoPayRec")
        Me.lblAlrtTxtNoPayRec.Name = "lblAlrtTxtNoPayRec"
        '
        'lblAlrtTxtNoProdItem
        '
        resources.ApplyResources(Me.lblAlrtTxtNoProdItem, "lblAlrtTxtNoProdItem")
        Me.lblAlrtTxtNoProdItem.Name = "lblAlrtTxtNoProdItem"
        '
        'lblAlrtTxtNoSaleRep
        '
        resources.ApplyResources(Me.lblAlrtTxtNoSaleRep, "lblAlrtTxtNoSaleRep")
        Me.lblAlrtTxtNoSaleRep.Name = "lblAlrtTxtNoSaleRep"
        '
        'lblAlrtTxtNoCustomerSale
        '
        resources.ApplyResources(Me.lblAlrtTxtNoCustomerSale, "lblAlrtTxtNoCustomerSale")
        Me.lblAlrtTxtNoCustomerSale.Name = "lblAlrtTxtNoCustomerSale"
        '
        'lblAlrtTxtNoSaleRecord
        '
        resources.ApplyResources(Me.lblAlrtTxtNoSaleRecord, "lblAlrtTxtNoSaleRecord")
        Me.lblAlrtTxtNoSaleRecord.Name = "lblAlrtTxtNoSaleRecord"
        '
        'lblAlrtTxtNotAuthorized
        '
        resources.ApplyResources(Me.lblAlrtTxtNotAuthorized, "lblAlrtTxtNotAuthorized")
        Me.lblAlrtTxtNotAuthorized.Name = "lblAlrtTxtNotAuthorized"
        '
        'lblAlrtTxtItmProdDelete
        '
        resources.ApplyResources(Me.lblAlrtTxtItmProdDelete, "lblAlrtTxtItmProdDelete")
        Me.lblAlrtTxtItmProdDelete.Name = "lblAlrtTxtItmProdDelete"
        '
        'lblAlrtTxtItmProdAddSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtItmProdAddSucs, "lblAlrtTxtItmProdAddSucs")
        Me.lblAlrtTxtItmProdAddSucs.Name = "lblAlrtTxtItmProdAddSucs"
        '
        'lblAlrtTxtDeletePayMod
        '
        resources.ApplyResources(Me.lblAlrtTxtDeletePayMod, "lblAlrtTxtDeletePayMod")
        Me.lblAlrtTxtDeletePayMod.Name = "lblAlrtTxtDeletePayMod"
        '
        'lblAlrtNewPayAdd
        '
        resources.ApplyResources(Me.lblAlrtNewPayAdd, "lblAlrtNewPayAdd")
        Me.lblAlrtNewPayAdd.Name = "lblAlrtNewPayAdd"
        '
        'lblAlrtTxtShipModInList
        '
        resources.ApplyResources(Me.lblAlrtTxtShipModInList, "lblAlrtTxtShipModInList")
        Me.lblAlrtTxtShipModInList.Name = "lblAlrtTxtShipModInList"
        '
        'lblAlrtTxtDeleteSlctUser
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteSlctUser, "lblAlrtTxtDeleteSlctUser")
        Me.lblAlrtTxtDeleteSlctUser.Name = "lblAlrtTxtDeleteSlctUser"
        '
        'lblAlrtTxtNewUsrCreat
        '
        resources.ApplyResources(Me.lblAlrtTxtNewUsrCreat, "lblAlrtTxtNewUsrCreat")
        Me.lblAlrtTxtNewUsrCreat.Name = "lblAlrtTxtNewUsrCreat"
        '
        'lblAlrtTxtEntrDiffID
        '
        resources.ApplyResources(Me.lblAlrtTxtEntrDiffID, "lblAlrtTxtEntrDiffID")
        Me.lblAlrtTxtEntrDiffID.Name = "lblAlrtTxtEntrDiffID"
        '
        'lblAlrtTxtEntrValidIDPsw
        '
        resources.ApplyResources(Me.lblAlrtTxtEntrValidIDPsw, "lblAlrtTxtEntrValidIDPsw")
        Me.lblAlrtTxtEntrValidIDPsw.Name = "lblAlrtTxtEntrValidIDPsw"
        '
        'lblAlrtTxtOkToLogin
        '
        resources.ApplyResources(Me.lblAlrtTxtOkToLogin, "lblAlrtTxtOkToLogin")
        Me.lblAlrtTxtOkToLogin.Name = "lblAlrtTxtOkToLogin"
        '
        'lblAlrtTxtPswUpdtSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtPswUpdtSucs, "lblAlrtTxtPswUpdtSucs")
        Me.lblAlrtTxtPswUpdtSucs.Name = "lblAlrtTxtPswUpdtSucs"
        '
        'lblAlrtTxtCnfrmPswNotMatch
        '
        resources.ApplyResources(Me.lblAlrtTxtCnfrmPswNotMatch, "lblAlrtTxtCnfrmPswNotMatch")
        Me.lblAlrtTxtCnfrmPswNotMatch.Name = "lblAlrtTxtCnfrmPswNotMatch"
        '
        'lblAlrtTxtNewCnfrmPsw
        '
        resources.ApplyResources(Me.lblAlrtTxtNewCnfrmPsw, "lblAlrtTxtNewCnfrmPsw")
        Me.lblAlrtTxtNewCnfrmPsw.Name = "lblAlrtTxtNewCnfrmPsw"
        '
        'lblAlrtTxtEntrOldPswrd
        '
        resources.ApplyResources(Me.lblAlrtTxtEntrOldPswrd, "lblAlrtTxtEntrOldPswrd")
        Me.lblAlrtTxtEntrOldPswrd.Name = "lblAlrtTxtEntrOldPswrd"
        '
        'lblAlrtTxtEntrUserID
        '
        resources.ApplyResources(Me.lblAlrtTxtEntrUserID, "lblAlrtTxtEntrUserID")
        Me.lblAlrtTxtEntrUserID.Name = "lblAlrtTxtEntrUserID"
        '
        'lblAlrtTxtExit
        '
        resources.ApplyResources(Me.lblAlrtTxtExit, "lblAlrtTxtExit")
        Me.lblAlrtTxtExit.Name = "lblAlrtTxtExit"
        '
        'lblAlrtTxtEntrIdPswrd
        '
        resources.ApplyResources(Me.lblAlrtTxtEntrIdPswrd, "lblAlrtTxtEntrIdPswrd")
        Me.lblAlrtTxtEntrIdPswrd.Name = "lblAlrtTxtEntrIdPswrd"
        '
        'lblAlrtTxtDeleteSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteSucs, "lblAlrtTxtDeleteSucs")
        Me.lblAlrtTxtDeleteSucs.Name = "lblAlrtTxtDeleteSucs"
        '
        'lblAlrtTxtLabelAddSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtLabelAddSucs, "lblAlrtTxtLabelAddSucs")
        Me.lblAlrtTxtLabelAddSucs.Name = "lblAlrtTxtLabelAddSucs"
        '
        'lblAlrtTxtAlreadyLabelName
        '
        resources.ApplyResources(Me.lblAlrtTxtAlreadyLabelName, "lblAlrtTxtAlreadyLabelName")
        Me.lblAlrtTxtAlreadyLabelName.Name = "lblAlrtTxtAlreadyLabelName"
        '
        'lblAlrtTxtUdatInvoiceSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtUdatInvoiceSucs, "lblAlrtTxtUdatInvoiceSucs")
        Me.lblAlrtTxtUdatInvoiceSucs.Name = "lblAlrtTxtUdatInvoiceSucs"
        '
        'lblAlrtTxtDeleteSlctField
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteSlctField, "lblAlrtTxtDeleteSlctField")
        Me.lblAlrtTxtDeleteSlctField.Name = "lblAlrtTxtDeleteSlctField"
        '
        'lblAlrtTxtAddFourFile
        '
        resources.ApplyResources(Me.lblAlrtTxtAddFourFile, "lblAlrtTxtAddFourFile")
        Me.lblAlrtTxtAddFourFile.Name = "lblAlrtTxtAddFourFile"
        '
        'lblAlrtTxtDeleteSlctItem
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteSlctItem, "lblAlrtTxtDeleteSlctItem")
        Me.lblAlrtTxtDeleteSlctItem.Name = "lblAlrtTxtDeleteSlctItem"
        '
        'lblAlrtTxtDeleteInvoiceAmtCalc
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteInvoiceAmtCalc, "lblAlrtTxtDeleteInvoiceAmtCalc")
        Me.lblAlrtTxtDeleteInvoiceAmtCalc.Name = "lblAlrtTxtDeleteInvoiceAmtCalc"
        '
        'lblAlrtTxtDeletShip
        '
        resources.ApplyResources(Me.lblAlrtTxtDeletShip, "lblAlrtTxtDeletShip")
        Me.lblAlrtTxtDeletShip.Name = "lblAlrtTxtDeletShip"
        '
        'lblAlrtTxtShipMarkAlready
        '
        resources.ApplyResources(Me.lblAlrtTxtShipMarkAlready, "lblAlrtTxtShipMarkAlready")
        Me.lblAlrtTxtShipMarkAlready.Name = "lblAlrtTxtShipMarkAlready"
        '
        'lblAlrtTxtDeletPayEditInvoice
        '
        resources.ApplyResources(Me.lblAlrtTxtDeletPayEditInvoice, "lblAlrtTxtDeletPayEditInvoice")
        Me.lblAlrtTxtDeletPayEditInvoice.Name = "lblAlrtTxtDeletPayEditInvoice"
        '
        'lblAlrtTxtDeletSlctPay
        '
        resources.ApplyResources(Me.lblAlrtTxtDeletSlctPay, "lblAlrtTxtDeletSlctPay")
        Me.lblAlrtTxtDeletSlctPay.Name = "lblAlrtTxtDeletSlctPay"
        '
        'lblAlrtTxtNoPayMark
        '
        resources.ApplyResources(Me.lblAlrtTxtNoPayMark, "lblAlrtTxtNoPayMark")
        Me.lblAlrtTxtNoPayMark.Name = "lblAlrtTxtNoPayMark"
        '
        'lblAlrtTxtFullPayDon
        '
        resources.ApplyResources(Me.lblAlrtTxtFullPayDon, "lblAlrtTxtFullPayDon")
        Me.lblAlrtTxtFullPayDon.Name = "lblAlrtTxtFullPayDon"
        '
        'lblAlrtTxtSlctInvoiceRow
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctInvoiceRow, "lblAlrtTxtSlctInvoiceRow")
        Me.lblAlrtTxtSlctInvoiceRow.Name = "lblAlrtTxtSlctInvoiceRow"
        '
        'lblAlrtTxtValueInSearchField
        '
        resources.ApplyResources(Me.lblAlrtTxtValueInSearchField, "lblAlrtTxtValueInSearchField")
        Me.lblAlrtTxtValueInSearchField.Name = "lblAlrtTxtValueInSearchField"
        '
        'lblAlrtTxtEnterNumValu
        '
        resources.ApplyResources(Me.lblAlrtTxtEnterNumValu, "lblAlrtTxtEnterNumValu")
        Me.lblAlrtTxtEnterNumValu.Name = "lblAlrtTxtEnterNumValu"
        '
        'lblAlrtTxtAllChabgesSave
        '
        resources.ApplyResources(Me.lblAlrtTxtAllChabgesSave, "lblAlrtTxtAllChabgesSave")
        Me.lblAlrtTxtAllChabgesSave.Name = "lblAlrtTxtAllChabgesSave"
        '
        'lblAlrtTxtDeletField
        '
        resources.ApplyResources(Me.lblAlrtTxtDeletField, "lblAlrtTxtDeletField")
        Me.lblAlrtTxtDeletField.Name = "lblAlrtTxtDeletField"
        '
        'lblAlrtTxtTaxDisAddSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtTaxDisAddSucs, "lblAlrtTxtTaxDisAddSucs")
        Me.lblAlrtTxtTaxDisAddSucs.Name = "lblAlrtTxtTaxDisAddSucs"
        '
        'lblAlrtTxtFieldNameExist
        '
        resources.ApplyResources(Me.lblAlrtTxtFieldNameExist, "lblAlrtTxtFieldNameExist")
        Me.lblAlrtTxtFieldNameExist.Name = "lblAlrtTxtFieldNameExist"
        '
        'lblAlrtTxtErrOnDfltValue
        '
        resources.ApplyResources(Me.lblAlrtTxtErrOnDfltValue, "lblAlrtTxtErrOnDfltValue")
        Me.lblAlrtTxtErrOnDfltValue.Name = "lblAlrtTxtErrOnDfltValue"
        '
        'lblAlrtTxtSetDfltValue
        '
        resources.ApplyResources(Me.lblAlrtTxtSetDfltValue, "lblAlrtTxtSetDfltValue")
        Me.lblAlrtTxtSetDfltValue.Name = "lblAlrtTxtSetDfltValue"
        '
        'lblAlrtTxtAmountCrctly
        '
        resources.ApplyResources(Me.lblAlrtTxtAmountCrctly, "lblAlrtTxtAmountCrctly")
        Me.lblAlrtTxtAmountCrctly.Name = "lblAlrtTxtAmountCrctly"
        '
        'lblAlrtTxtShipCharg
        '
        resources.ApplyResources(Me.lblAlrtTxtShipCharg, "lblAlrtTxtShipCharg")
        Me.lblAlrtTxtShipCharg.Name = "lblAlrtTxtShipCharg"
        '
        'lblAlrtTxtSlctShipAdd
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctShipAdd, "lblAlrtTxtSlctShipAdd")
        Me.lblAlrtTxtSlctShipAdd.Name = "lblAlrtTxtSlctShipAdd"
        '
        'lblAlrtTxtSlctShipmntMod
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctShipmntMod, "lblAlrtTxtSlctShipmntMod")
        Me.lblAlrtTxtSlctShipmntMod.Name = "lblAlrtTxtSlctShipmntMod"
        '
        'lblAlrtTxtShipmentStats
        '
        resources.ApplyResources(Me.lblAlrtTxtShipmentStats, "lblAlrtTxtShipmentStats")
        Me.lblAlrtTxtShipmentStats.Name = "lblAlrtTxtShipmentStats"
        '
        'lblAlrtTxtFieldRatFix
        '
        resources.ApplyResources(Me.lblAlrtTxtFieldRatFix, "lblAlrtTxtFieldRatFix")
        Me.lblAlrtTxtFieldRatFix.Name = "lblAlrtTxtFieldRatFix"
        '
        'lblAlrtTxtFieldRate
        '
        resources.ApplyResources(Me.lblAlrtTxtFieldRate, "lblAlrtTxtFieldRate")
        Me.lblAlrtTxtFieldRate.Name = "lblAlrtTxtFieldRate"
        '
        'lblAlrtTxtSlctFieldASFix
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctFieldASFix, "lblAlrtTxtSlctFieldASFix")
        Me.lblAlrtTxtSlctFieldASFix.Name = "lblAlrtTxtSlctFieldASFix"
        '
        'lblAlrtTxtSlctFieldPlsMins
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctFieldPlsMins, "lblAlrtTxtSlctFieldPlsMins")
        Me.lblAlrtTxtSlctFieldPlsMins.Name = "lblAlrtTxtSlctFieldPlsMins"
        '
        'lblAlrtTxtSlctFieldName
        '
        resources.ApplyResources(Me.lblAlrtTxtSlctFieldName, "lblAlrtTxtSlctFieldName")
        Me.lblAlrtTxtSlctFieldName.Name = "lblAlrtTxtSlctFieldName"
        '
        'lblAlrtTxtPaidAmount
        '
        resources.ApplyResources(Me.lblAlrtTxtPaidAmount, "lblAlrtTxtPaidAmount")
        Me.lblAlrtTxtPaidAmount.Name = "lblAlrtTxtPaidAmount"
        '
        'lblAlrtTxtSlectPayment
        '
        resources.ApplyResources(Me.lblAlrtTxtSlectPayment, "lblAlrtTxtSlectPayment")
        Me.lblAlrtTxtSlectPayment.Name = "lblAlrtTxtSlectPayment"
        '
        'lblAlrtTxtDeleteCurrency
        '
        resources.ApplyResources(Me.lblAlrtTxtDeleteCurrency, "lblAlrtTxtDeleteCurrency")
        Me.lblAlrtTxtDeleteCurrency.Name = "lblAlrtTxtDeleteCurrency"
        '
        'lblAlrtTextCurrencyAdd
        '
        resources.ApplyResources(Me.lblAlrtTextCurrencyAdd, "lblAlrtTextCurrencyAdd")
        Me.lblAlrtTextCurrencyAdd.Name = "lblAlrtTextCurrencyAdd"
        '
        'lblAlrtTxtCurrencyNameAllready
        '
        resources.ApplyResources(Me.lblAlrtTxtCurrencyNameAllready, "lblAlrtTxtCurrencyNameAllready")
        Me.lblAlrtTxtCurrencyNameAllready.Name = "lblAlrtTxtCurrencyNameAllready"
        '
        'lblAlrtTxtItmAddScs
        '
        resources.ApplyResources(Me.lblAlrtTxtItmAddScs, "lblAlrtTxtItmAddScs")
        Me.lblAlrtTxtItmAddScs.Name = "lblAlrtTxtItmAddScs"
        '
        'lblAlrtTxtCorctStockCuont
        '
        resources.ApplyResources(Me.lblAlrtTxtCorctStockCuont, "lblAlrtTxtCorctStockCuont")
        Me.lblAlrtTxtCorctStockCuont.Name = "lblAlrtTxtCorctStockCuont"
        '
        'lblAlrtTxtNotLvItemNameEmpty
        '
        resources.ApplyResources(Me.lblAlrtTxtNotLvItemNameEmpty, "lblAlrtTxtNotLvItemNameEmpty")
        Me.lblAlrtTxtNotLvItemNameEmpty.Name = "lblAlrtTxtNotLvItemNameEmpty"
        '
        'lblAlrtTxtItmProdAlready
        '
        resources.ApplyResources(Me.lblAlrtTxtItmProdAlready, "lblAlrtTxtItmProdAlready")
        Me.lblAlrtTxtItmProdAlready.Name = "lblAlrtTxtItmProdAlready"
        '
        'lblAlrtTextCmpnySavSucs
        '
        resources.ApplyResources(Me.lblAlrtTextCmpnySavSucs, "lblAlrtTextCmpnySavSucs")
        Me.lblAlrtTextCmpnySavSucs.Name = "lblAlrtTextCmpnySavSucs"
        '
        'lblAlrtTxtLvCmpnyNamEmpty
        '
        resources.ApplyResources(Me.lblAlrtTxtLvCmpnyNamEmpty, "lblAlrtTxtLvCmpnyNamEmpty")
        Me.lblAlrtTxtLvCmpnyNamEmpty.Name = "lblAlrtTxtLvCmpnyNamEmpty"
        '
        'lblAlrtTextClentAddSucs
        '
        resources.ApplyResources(Me.lblAlrtTextClentAddSucs, "lblAlrtTextClentAddSucs")
        Me.lblAlrtTextClentAddSucs.Name = "lblAlrtTextClentAddSucs"
        '
        'lblAlrtTextLeavCklintEmpty
        '
        resources.ApplyResources(Me.lblAlrtTextLeavCklintEmpty, "lblAlrtTextLeavCklintEmpty")
        Me.lblAlrtTextLeavCklintEmpty.Name = "lblAlrtTextLeavCklintEmpty"
        '
        'lblALrtTxtDeletCmpny
        '
        resources.ApplyResources(Me.lblALrtTxtDeletCmpny, "lblALrtTxtDeletCmpny")
        Me.lblALrtTxtDeletCmpny.Name = "lblALrtTxtDeletCmpny"
        '
        'lblAlrtTxtCmplyAdd
        '
        resources.ApplyResources(Me.lblAlrtTxtCmplyAdd, "lblAlrtTxtCmplyAdd")
        Me.lblAlrtTxtCmplyAdd.Name = "lblAlrtTxtCmplyAdd"
        '
        'lblAlrtTxtCmpnyNamALrdy
        '
        resources.ApplyResources(Me.lblAlrtTxtCmpnyNamALrdy, "lblAlrtTxtCmpnyNamALrdy")
        Me.lblAlrtTxtCmpnyNamALrdy.Name = "lblAlrtTxtCmpnyNamALrdy"
        '
        'lblAlrtTxtErrOnDeletLog
        '
        resources.ApplyResources(Me.lblAlrtTxtErrOnDeletLog, "lblAlrtTxtErrOnDeletLog")
        Me.lblAlrtTxtErrOnDeletLog.Name = "lblAlrtTxtErrOnDeletLog"
        '
        'lblAlrtTxtDoClearLog
        '
        resources.ApplyResources(Me.lblAlrtTxtDoClearLog, "lblAlrtTxtDoClearLog")
        Me.lblAlrtTxtDoClearLog.Name = "lblAlrtTxtDoClearLog"
        '
        'lblAlrtTxtClearLog
        '
        resources.ApplyResources(Me.lblAlrtTxtClearLog, "lblAlrtTxtClearLog")
        Me.lblAlrtTxtClearLog.Name = "lblAlrtTxtClearLog"
        '
        'lblAlrtTxtSaveChanges
        '
        resources.ApplyResources(Me.lblAlrtTxtSaveChanges, "lblAlrtTxtSaveChanges")
        Me.lblAlrtTxtSaveChanges.Name = "lblAlrtTxtSaveChanges"
        '
        'lblAlrtTxtClientDeletSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtClientDeletSucs, "lblAlrtTxtClientDeletSucs")
        Me.lblAlrtTxtClientDeletSucs.Name = "lblAlrtTxtClientDeletSucs"
        '
        'lblAlrtTxtNewClientSucs
        '
        resources.ApplyResources(Me.lblAlrtTxtNewClientSucs, "lblAlrtTxtNewClientSucs")
        Me.lblAlrtTxtNewClientSucs.Name = "lblAlrtTxtNewClientSucs"
        '
        'lblAlrtTextLogin
        '
        resources.ApplyResources(Me.lblAlrtTextLogin, "lblAlrtTextLogin")
        Me.lblAlrtTextLogin.Name = "lblAlrtTextLogin"
        '
        'lblAlrtTxtNameAlready
        '
        resources.ApplyResources(Me.lblAlrtTxtNameAlready, "lblAlrtTxtNameAlready")
        Me.lblAlrtTxtNameAlready.Name = "lblAlrtTxtNameAlready"
        '
        'lblAlrtTextSuccesReg
        '
        resources.ApplyResources(Me.lblAlrtTextSuccesReg, "lblAlrtTextSuccesReg")
        Me.lblAlrtTextSuccesReg.Name = "lblAlrtTextSuccesReg"
        '
        'lblAlrtTextActivationCode
        '
        resources.ApplyResources(Me.lblAlrtTextActivationCode, "lblAlrtTextActivationCode")
        Me.lblAlrtTextActivationCode.Name = "lblAlrtTextActivationCode"
        '
        'lblAlrtTextContact
        '
        resources.ApplyResources(Me.lblAlrtTextContact, "lblAlrtTextContact")
        Me.lblAlrtTextContact.Name = "lblAlrtTextContact"
        '
        'lblAlrtTextMailErrer
        '
        resources.ApplyResources(Me.lblAlrtTextMailErrer, "lblAlrtTextMailErrer")
        Me.lblAlrtTextMailErrer.Name = "lblAlrtTextMailErrer"
        '
        'lblAlrtTextEmail
        '
        resources.ApplyResources(Me.lblAlrtTextEmail, "lblAlrtTextEmail")
        Me.lblAlrtTextEmail.Name = "lblAlrtTextEmail"
        '
        'lblAlrtTextLstName
        '
        resources.ApplyResources(Me.lblAlrtTextLstName, "lblAlrtTextLstName")
        Me.lblAlrtTextLstName.Name = "lblAlrtTextLstName"
        '
        'lblAlrtTextEnterName
        '
        resources.ApplyResources(Me.lblAlrtTextEnterName, "lblAlrtTextEnterName")
        Me.lblAlrtTextEnterName.Name = "lblAlrtTextEnterName"
        '
        'lblAlrtTxtShipCost
        '
        resources.ApplyResources(Me.lblAlrtTxtShipCost, "lblAlrtTxtShipCost")
        Me.lblAlrtTxtShipCost.Name = "lblAlrtTxtShipCost"
        '
        'frmAlrtLbl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmAlrtLbl"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
