<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label15 As System.Windows.Forms.Label
        Dim PaymentModeLabel As System.Windows.Forms.Label
        Dim PaymentDateLabel As System.Windows.Forms.Label
        Dim PaidAmountLabel As System.Windows.Forms.Label
        Dim BalanceDueLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim lblInvoiceID As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBEditor))
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.ShipmentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipmentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter
        Me.tabDBEditor = New System.Windows.Forms.TabControl
        Me.tabPayment = New System.Windows.Forms.TabPage
        Me.panelPayment = New System.Windows.Forms.Panel
        Me.txtPaidAmount = New System.Windows.Forms.TextBox
        Me.txtPayDate = New System.Windows.Forms.DateTimePicker
        Me.txtClientName = New System.Windows.Forms.TextBox
        Me.dateInvoice = New System.Windows.Forms.DateTimePicker
        Me.txtPayTotal = New System.Windows.Forms.TextBox
        Me.txtPayInvoiceID = New System.Windows.Forms.TextBox
        Me.txtPayID = New System.Windows.Forms.TextBox
        Me.txtPayMode = New System.Windows.Forms.ComboBox
        Me.txtPayBalanceDue = New System.Windows.Forms.TextBox
        Me.txtPayNotes = New System.Windows.Forms.TextBox
        Me.tabShipment = New System.Windows.Forms.TabPage
        Me.panelShipment = New System.Windows.Forms.Panel
        Me.txtShipInvoiceID = New System.Windows.Forms.TextBox
        Me.txtShipID = New System.Windows.Forms.TextBox
        Me.txtShipMode = New System.Windows.Forms.ComboBox
        Me.txtShipDate = New System.Windows.Forms.DateTimePicker
        Me.txtShipAWB = New System.Windows.Forms.TextBox
        Me.txtShipCharge = New System.Windows.Forms.TextBox
        Me.txtShipAddress = New System.Windows.Forms.TextBox
        Me.txtBillingAddress = New System.Windows.Forms.TextBox
        Me.txtShipStatus = New System.Windows.Forms.ComboBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.panelItem = New System.Windows.Forms.Panel
        Me.txtItemPID = New System.Windows.Forms.TextBox
        Me.txtItemID = New System.Windows.Forms.TextBox
        Me.txtItemName = New System.Windows.Forms.ComboBox
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtItemQty = New System.Windows.Forms.TextBox
        Me.txtItemAmount = New System.Windows.Forms.TextBox
        Me.txtItemUnitPrice = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.panelField = New System.Windows.Forms.Panel
        Me.txtFieldSubTotal = New System.Windows.Forms.TextBox
        Me.txtFieldInvoiceID = New System.Windows.Forms.TextBox
        Me.txtFieldID = New System.Windows.Forms.TextBox
        Me.txtFieldPlus = New System.Windows.Forms.ComboBox
        Me.txtFieldFix = New System.Windows.Forms.ComboBox
        Me.txtFieldName = New System.Windows.Forms.ComboBox
        Me.FieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtFieldValue = New System.Windows.Forms.TextBox
        Me.txtFieldRate = New System.Windows.Forms.TextBox
        Me.bs = New System.Windows.Forms.BindingSource(Me.components)
        Me.FieldsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter
        Me.ProductsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
        Me.InvoicePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicePaymentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
        Label15 = New System.Windows.Forms.Label
        PaymentModeLabel = New System.Windows.Forms.Label
        PaymentDateLabel = New System.Windows.Forms.Label
        PaidAmountLabel = New System.Windows.Forms.Label
        BalanceDueLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        lblInvoiceID = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDBEditor.SuspendLayout()
        Me.tabPayment.SuspendLayout()
        Me.panelPayment.SuspendLayout()
        Me.tabShipment.SuspendLayout()
        Me.panelShipment.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.panelItem.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.panelField.SuspendLayout()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.ForeColor = System.Drawing.Color.DimGray
        Label15.Name = "Label15"
        '
        'PaymentModeLabel
        '
        resources.ApplyResources(PaymentModeLabel, "PaymentModeLabel")
        PaymentModeLabel.ForeColor = System.Drawing.Color.DimGray
        PaymentModeLabel.Name = "PaymentModeLabel"
        '
        'PaymentDateLabel
        '
        resources.ApplyResources(PaymentDateLabel, "PaymentDateLabel")
        PaymentDateLabel.ForeColor = System.Drawing.Color.DimGray
        PaymentDateLabel.Name = "PaymentDateLabel"
        '
        'PaidAmountLabel
        '
        resources.ApplyResources(PaidAmountLabel, "PaidAmountLabel")
        PaidAmountLabel.ForeColor = System.Drawing.Color.DimGray
        PaidAmountLabel.Name = "PaidAmountLabel"
        '
        'BalanceDueLabel
        '
        resources.ApplyResources(BalanceDueLabel, "BalanceDueLabel")
        BalanceDueLabel.ForeColor = System.Drawing.Color.DimGray
        BalanceDueLabel.Name = "BalanceDueLabel"
        '
        'NotesLabel
        '
        resources.ApplyResources(NotesLabel, "NotesLabel")
        NotesLabel.ForeColor = System.Drawing.Color.DimGray
        NotesLabel.Name = "NotesLabel"
        '
        'Label36
        '
        resources.ApplyResources(Label36, "Label36")
        Label36.ForeColor = System.Drawing.Color.DimGray
        Label36.Name = "Label36"
        '
        'Label29
        '
        resources.ApplyResources(Label29, "Label29")
        Label29.ForeColor = System.Drawing.Color.DimGray
        Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Label30, "Label30")
        Label30.ForeColor = System.Drawing.Color.DimGray
        Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Label31, "Label31")
        Label31.ForeColor = System.Drawing.Color.DimGray
        Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Label32, "Label32")
        Label32.ForeColor = System.Drawing.Color.DimGray
        Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Label33, "Label33")
        Label33.ForeColor = System.Drawing.Color.DimGray
        Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Label34, "Label34")
        Label34.ForeColor = System.Drawing.Color.DimGray
        Label34.Name = "Label34"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.DimGray
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.ForeColor = System.Drawing.Color.DimGray
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.ForeColor = System.Drawing.Color.DimGray
        Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.ForeColor = System.Drawing.Color.DimGray
        Label4.Name = "Label4"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.ForeColor = System.Drawing.Color.DimGray
        Label8.Name = "Label8"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.ForeColor = System.Drawing.Color.DimGray
        Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.ForeColor = System.Drawing.Color.DimGray
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.DimGray
        Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.ForeColor = System.Drawing.Color.DimGray
        Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.ForeColor = System.Drawing.Color.DimGray
        Label13.Name = "Label13"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.ForeColor = System.Drawing.Color.DimGray
        Label7.Name = "Label7"
        '
        'lblInvoiceID
        '
        resources.ApplyResources(lblInvoiceID, "lblInvoiceID")
        lblInvoiceID.ForeColor = System.Drawing.Color.DimGray
        lblInvoiceID.Name = "lblInvoiceID"
        '
        'Label16
        '
        resources.ApplyResources(Label16, "Label16")
        Label16.ForeColor = System.Drawing.Color.DimGray
        Label16.Name = "Label16"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.ForeColor = System.Drawing.Color.DimGray
        Label14.Name = "Label14"
        '
        'Label17
        '
        resources.ApplyResources(Label17, "Label17")
        Label17.ForeColor = System.Drawing.Color.DimGray
        Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Label18, "Label18")
        Label18.ForeColor = System.Drawing.Color.DimGray
        Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Label19, "Label19")
        Label19.ForeColor = System.Drawing.Color.DimGray
        Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Label20, "Label20")
        Label20.ForeColor = System.Drawing.Color.DimGray
        Label20.Name = "Label20"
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
        Me.TableAdapterManager.PaymentModeTableAdapter = Me.PaymentModeTableAdapter
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'PaymentModeTableAdapter
        '
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        '
        'PaymentModeBindingSource
        '
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.None
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ShipmentModeBindingSource
        '
        Me.ShipmentModeBindingSource.DataMember = "ShipmentMode"
        Me.ShipmentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'ShipmentModeTableAdapter
        '
        Me.ShipmentModeTableAdapter.ClearBeforeFill = True
        '
        'tabDBEditor
        '
        Me.tabDBEditor.Controls.Add(Me.tabPayment)
        Me.tabDBEditor.Controls.Add(Me.tabShipment)
        Me.tabDBEditor.Controls.Add(Me.TabPage1)
        Me.tabDBEditor.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.tabDBEditor, "tabDBEditor")
        Me.tabDBEditor.Name = "tabDBEditor"
        Me.tabDBEditor.SelectedIndex = 0
        '
        'tabPayment
        '
        Me.tabPayment.Controls.Add(Me.panelPayment)
        resources.ApplyResources(Me.tabPayment, "tabPayment")
        Me.tabPayment.Name = "tabPayment"
        Me.tabPayment.UseVisualStyleBackColor = True
        '
        'panelPayment
        '
        Me.panelPayment.Controls.Add(Me.txtPaidAmount)
        Me.panelPayment.Controls.Add(Me.txtPayDate)
        Me.panelPayment.Controls.Add(Me.txtClientName)
        Me.panelPayment.Controls.Add(Me.dateInvoice)
        Me.panelPayment.Controls.Add(Me.txtPayTotal)
        Me.panelPayment.Controls.Add(Me.txtPayInvoiceID)
        Me.panelPayment.Controls.Add(Label16)
        Me.panelPayment.Controls.Add(Me.txtPayID)
        Me.panelPayment.Controls.Add(lblInvoiceID)
        Me.panelPayment.Controls.Add(Label15)
        Me.panelPayment.Controls.Add(Me.txtPayMode)
        Me.panelPayment.Controls.Add(PaymentModeLabel)
        Me.panelPayment.Controls.Add(PaymentDateLabel)
        Me.panelPayment.Controls.Add(PaidAmountLabel)
        Me.panelPayment.Controls.Add(Label20)
        Me.panelPayment.Controls.Add(Label19)
        Me.panelPayment.Controls.Add(BalanceDueLabel)
        Me.panelPayment.Controls.Add(Me.txtPayBalanceDue)
        Me.panelPayment.Controls.Add(NotesLabel)
        Me.panelPayment.Controls.Add(Me.txtPayNotes)
        resources.ApplyResources(Me.panelPayment, "panelPayment")
        Me.panelPayment.Name = "panelPayment"
        '
        'txtPaidAmount
        '
        resources.ApplyResources(Me.txtPaidAmount, "txtPaidAmount")
        Me.txtPaidAmount.Name = "txtPaidAmount"
        '
        'txtPayDate
        '
        resources.ApplyResources(Me.txtPayDate, "txtPayDate")
        Me.txtPayDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtPayDate.Name = "txtPayDate"
        '
        'txtClientName
        '
        resources.ApplyResources(Me.txtClientName, "txtClientName")
        Me.txtClientName.Name = "txtClientName"
        '
        'dateInvoice
        '
        resources.ApplyResources(Me.dateInvoice, "dateInvoice")
        Me.dateInvoice.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dateInvoice.Name = "dateInvoice"
        '
        'txtPayTotal
        '
        Me.txtPayTotal.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtPayTotal, "txtPayTotal")
        Me.txtPayTotal.Name = "txtPayTotal"
        '
        'txtPayInvoiceID
        '
        Me.txtPayInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtPayInvoiceID, "txtPayInvoiceID")
        Me.txtPayInvoiceID.Name = "txtPayInvoiceID"
        '
        'txtPayID
        '
        Me.txtPayID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtPayID, "txtPayID")
        Me.txtPayID.Name = "txtPayID"
        '
        'txtPayMode
        '
        Me.txtPayMode.DataSource = Me.PaymentModeBindingSource
        Me.txtPayMode.DisplayMember = "Type"
        resources.ApplyResources(Me.txtPayMode, "txtPayMode")
        Me.txtPayMode.FormattingEnabled = True
        Me.txtPayMode.Name = "txtPayMode"
        Me.txtPayMode.ValueMember = "ID"
        '
        'txtPayBalanceDue
        '
        resources.ApplyResources(Me.txtPayBalanceDue, "txtPayBalanceDue")
        Me.txtPayBalanceDue.Name = "txtPayBalanceDue"
        '
        'txtPayNotes
        '
        resources.ApplyResources(Me.txtPayNotes, "txtPayNotes")
        Me.txtPayNotes.Name = "txtPayNotes"
        '
        'tabShipment
        '
        Me.tabShipment.Controls.Add(Me.panelShipment)
        resources.ApplyResources(Me.tabShipment, "tabShipment")
        Me.tabShipment.Name = "tabShipment"
        Me.tabShipment.UseVisualStyleBackColor = True
        '
        'panelShipment
        '
        Me.panelShipment.Controls.Add(Me.txtShipInvoiceID)
        Me.panelShipment.Controls.Add(Label14)
        Me.panelShipment.Controls.Add(Label36)
        Me.panelShipment.Controls.Add(Me.txtShipID)
        Me.panelShipment.Controls.Add(Label29)
        Me.panelShipment.Controls.Add(Label30)
        Me.panelShipment.Controls.Add(Me.txtShipMode)
        Me.panelShipment.Controls.Add(Label31)
        Me.panelShipment.Controls.Add(Label32)
        Me.panelShipment.Controls.Add(Label33)
        Me.panelShipment.Controls.Add(Label34)
        Me.panelShipment.Controls.Add(Me.txtShipDate)
        Me.panelShipment.Controls.Add(Me.txtShipAWB)
        Me.panelShipment.Controls.Add(Me.txtShipCharge)
        Me.panelShipment.Controls.Add(Me.txtShipAddress)
        Me.panelShipment.Controls.Add(Me.txtBillingAddress)
        Me.panelShipment.Controls.Add(Me.txtShipStatus)
        resources.ApplyResources(Me.panelShipment, "panelShipment")
        Me.panelShipment.Name = "panelShipment"
        '
        'txtShipInvoiceID
        '
        Me.txtShipInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtShipInvoiceID, "txtShipInvoiceID")
        Me.txtShipInvoiceID.Name = "txtShipInvoiceID"
        '
        'txtShipID
        '
        Me.txtShipID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtShipID, "txtShipID")
        Me.txtShipID.Name = "txtShipID"
        '
        'txtShipMode
        '
        Me.txtShipMode.DataSource = Me.ShipmentModeBindingSource
        Me.txtShipMode.DisplayMember = "Type"
        Me.txtShipMode.FormattingEnabled = True
        resources.ApplyResources(Me.txtShipMode, "txtShipMode")
        Me.txtShipMode.Name = "txtShipMode"
        Me.txtShipMode.ValueMember = "ID"
        '
        'txtShipDate
        '
        Me.txtShipDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.txtShipDate, "txtShipDate")
        Me.txtShipDate.Name = "txtShipDate"
        '
        'txtShipAWB
        '
        resources.ApplyResources(Me.txtShipAWB, "txtShipAWB")
        Me.txtShipAWB.Name = "txtShipAWB"
        '
        'txtShipCharge
        '
        resources.ApplyResources(Me.txtShipCharge, "txtShipCharge")
        Me.txtShipCharge.Name = "txtShipCharge"
        '
        'txtShipAddress
        '
        resources.ApplyResources(Me.txtShipAddress, "txtShipAddress")
        Me.txtShipAddress.Name = "txtShipAddress"
        '
        'txtBillingAddress
        '
        resources.ApplyResources(Me.txtBillingAddress, "txtBillingAddress")
        Me.txtBillingAddress.Name = "txtBillingAddress"
        '
        'txtShipStatus
        '
        Me.txtShipStatus.FormattingEnabled = True
        Me.txtShipStatus.Items.AddRange(New Object() {resources.GetString("txtShipStatus.Items"), resources.GetString("txtShipStatus.Items1"), resources.GetString("txtShipStatus.Items2"), resources.GetString("txtShipStatus.Items3")})
        resources.ApplyResources(Me.txtShipStatus, "txtShipStatus")
        Me.txtShipStatus.Name = "txtShipStatus"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panelItem)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'panelItem
        '
        Me.panelItem.Controls.Add(Me.txtItemPID)
        Me.panelItem.Controls.Add(Label5)
        Me.panelItem.Controls.Add(Me.txtItemID)
        Me.panelItem.Controls.Add(Label1)
        Me.panelItem.Controls.Add(Me.txtItemName)
        Me.panelItem.Controls.Add(Label2)
        Me.panelItem.Controls.Add(Label3)
        Me.panelItem.Controls.Add(Label4)
        Me.panelItem.Controls.Add(Me.txtItemQty)
        Me.panelItem.Controls.Add(Me.txtItemAmount)
        Me.panelItem.Controls.Add(Label8)
        Me.panelItem.Controls.Add(Me.txtItemUnitPrice)
        resources.ApplyResources(Me.panelItem, "panelItem")
        Me.panelItem.Name = "panelItem"
        '
        'txtItemPID
        '
        Me.txtItemPID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtItemPID, "txtItemPID")
        Me.txtItemPID.Name = "txtItemPID"
        '
        'txtItemID
        '
        Me.txtItemID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtItemID, "txtItemID")
        Me.txtItemID.Name = "txtItemID"
        '
        'txtItemName
        '
        Me.txtItemName.DataSource = Me.ProductsBindingSource
        Me.txtItemName.DisplayMember = "Name"
        resources.ApplyResources(Me.txtItemName, "txtItemName")
        Me.txtItemName.FormattingEnabled = True
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.ValueMember = "UnitPrice"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtItemQty
        '
        resources.ApplyResources(Me.txtItemQty, "txtItemQty")
        Me.txtItemQty.Name = "txtItemQty"
        '
        'txtItemAmount
        '
        resources.ApplyResources(Me.txtItemAmount, "txtItemAmount")
        Me.txtItemAmount.Name = "txtItemAmount"
        '
        'txtItemUnitPrice
        '
        resources.ApplyResources(Me.txtItemUnitPrice, "txtItemUnitPrice")
        Me.txtItemUnitPrice.Name = "txtItemUnitPrice"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.panelField)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'panelField
        '
        Me.panelField.Controls.Add(Me.txtFieldSubTotal)
        Me.panelField.Controls.Add(Label18)
        Me.panelField.Controls.Add(Me.txtFieldInvoiceID)
        Me.panelField.Controls.Add(Label17)
        Me.panelField.Controls.Add(Me.txtFieldID)
        Me.panelField.Controls.Add(Label9)
        Me.panelField.Controls.Add(Me.txtFieldPlus)
        Me.panelField.Controls.Add(Me.txtFieldFix)
        Me.panelField.Controls.Add(Me.txtFieldName)
        Me.panelField.Controls.Add(Label7)
        Me.panelField.Controls.Add(Label10)
        Me.panelField.Controls.Add(Label11)
        Me.panelField.Controls.Add(Label12)
        Me.panelField.Controls.Add(Me.txtFieldValue)
        Me.panelField.Controls.Add(Label13)
        Me.panelField.Controls.Add(Me.txtFieldRate)
        resources.ApplyResources(Me.panelField, "panelField")
        Me.panelField.Name = "panelField"
        '
        'txtFieldSubTotal
        '
        Me.txtFieldSubTotal.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtFieldSubTotal, "txtFieldSubTotal")
        Me.txtFieldSubTotal.Name = "txtFieldSubTotal"
        '
        'txtFieldInvoiceID
        '
        Me.txtFieldInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtFieldInvoiceID, "txtFieldInvoiceID")
        Me.txtFieldInvoiceID.Name = "txtFieldInvoiceID"
        '
        'txtFieldID
        '
        Me.txtFieldID.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.txtFieldID, "txtFieldID")
        Me.txtFieldID.Name = "txtFieldID"
        '
        'txtFieldPlus
        '
        Me.txtFieldPlus.DisplayMember = "Type"
        resources.ApplyResources(Me.txtFieldPlus, "txtFieldPlus")
        Me.txtFieldPlus.FormattingEnabled = True
        Me.txtFieldPlus.Items.AddRange(New Object() {resources.GetString("txtFieldPlus.Items"), resources.GetString("txtFieldPlus.Items1")})
        Me.txtFieldPlus.Name = "txtFieldPlus"
        Me.txtFieldPlus.ValueMember = "ID"
        '
        'txtFieldFix
        '
        Me.txtFieldFix.DisplayMember = "Type"
        resources.ApplyResources(Me.txtFieldFix, "txtFieldFix")
        Me.txtFieldFix.FormattingEnabled = True
        Me.txtFieldFix.Items.AddRange(New Object() {resources.GetString("txtFieldFix.Items"), resources.GetString("txtFieldFix.Items1")})
        Me.txtFieldFix.Name = "txtFieldFix"
        Me.txtFieldFix.ValueMember = "ID"
        '
        'txtFieldName
        '
        Me.txtFieldName.DataSource = Me.FieldsBindingSource
        Me.txtFieldName.DisplayMember = "Type"
        resources.ApplyResources(Me.txtFieldName, "txtFieldName")
        Me.txtFieldName.FormattingEnabled = True
        Me.txtFieldName.Name = "txtFieldName"
        Me.txtFieldName.ValueMember = "ID"
        '
        'FieldsBindingSource
        '
        Me.FieldsBindingSource.DataMember = "Fields"
        Me.FieldsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtFieldValue
        '
        resources.ApplyResources(Me.txtFieldValue, "txtFieldValue")
        Me.txtFieldValue.Name = "txtFieldValue"
        '
        'txtFieldRate
        '
        resources.ApplyResources(Me.txtFieldRate, "txtFieldRate")
        Me.txtFieldRate.Name = "txtFieldRate"
        '
        'FieldsTableAdapter
        '
        Me.FieldsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'InvoicePaymentBindingSource
        '
        Me.InvoicePaymentBindingSource.DataMember = "InvoicePayment"
        Me.InvoicePaymentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'InvoicePaymentTableAdapter
        '
        Me.InvoicePaymentTableAdapter.ClearBeforeFill = True
        '
        'frmDBEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tabDBEditor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDBEditor"
        Me.ShowInTaskbar = False
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDBEditor.ResumeLayout(False)
        Me.tabPayment.ResumeLayout(False)
        Me.panelPayment.ResumeLayout(False)
        Me.panelPayment.PerformLayout()
        Me.tabShipment.ResumeLayout(False)
        Me.panelShipment.ResumeLayout(False)
        Me.panelShipment.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.panelItem.ResumeLayout(False)
        Me.panelItem.PerformLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.panelField.ResumeLayout(False)
        Me.panelField.PerformLayout()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents ShipmentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipmentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter
    Friend WithEvents tabDBEditor As System.Windows.Forms.TabControl
    Friend WithEvents tabPayment As System.Windows.Forms.TabPage
    Friend WithEvents tabShipment As System.Windows.Forms.TabPage
    Friend WithEvents panelPayment As System.Windows.Forms.Panel
    Friend WithEvents txtPayID As System.Windows.Forms.TextBox
    Friend WithEvents txtPayMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtPayDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPaidAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtPayBalanceDue As System.Windows.Forms.TextBox
    Friend WithEvents txtPayNotes As System.Windows.Forms.TextBox
    Friend WithEvents panelShipment As System.Windows.Forms.Panel
    Friend WithEvents txtShipID As System.Windows.Forms.TextBox
    Friend WithEvents txtShipMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtShipDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtShipAWB As System.Windows.Forms.TextBox
    Friend WithEvents txtShipCharge As System.Windows.Forms.TextBox
    Friend WithEvents txtShipAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtBillingAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtShipStatus As System.Windows.Forms.ComboBox
    Friend WithEvents bs As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents panelItem As System.Windows.Forms.Panel
    Friend WithEvents txtItemID As System.Windows.Forms.TextBox
    Friend WithEvents txtItemName As System.Windows.Forms.ComboBox
    Friend WithEvents txtItemAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtItemQty As System.Windows.Forms.TextBox
    Friend WithEvents txtItemUnitPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtItemPID As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents panelField As System.Windows.Forms.Panel
    Friend WithEvents txtFieldID As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldName As System.Windows.Forms.ComboBox
    Friend WithEvents txtFieldValue As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldRate As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldPlus As System.Windows.Forms.ComboBox
    Friend WithEvents txtFieldFix As System.Windows.Forms.ComboBox
    Friend WithEvents txtPayInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents txtPayTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtShipInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents FieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FieldsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter
    Friend WithEvents txtFieldSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents dateInvoice As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents InvoicePaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicePaymentTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
End Class
