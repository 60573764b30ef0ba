Partial Class frmReports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReports))
        Me.tabReports = New System.Windows.Forms.TabControl()
        Me.tabSales = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel_duration = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.cmbDuration = New System.Windows.Forms.ComboBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.dateTo = New System.Windows.Forms.DateTimePicker()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.dateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.btnDelAllCompanySales = New System.Windows.Forms.Button()
        Me.btnAddSelectedCompanySales = New System.Windows.Forms.Button()
        Me.btnAddAllCompanySales = New System.Windows.Forms.Button()
        Me.lstFinalCompanySales = New System.Windows.Forms.ListBox()
        Me.lstCompanySales = New System.Windows.Forms.ListBox()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstReportFieldsSales = New System.Windows.Forms.CheckedListBox()
        Me.chkGrandTotal = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceDate = New System.Windows.Forms.CheckBox()
        Me.chkClientName = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceID = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.btnDelAllCompanyCust = New System.Windows.Forms.Button()
        Me.btnAddSelectedCompanyCust = New System.Windows.Forms.Button()
        Me.btnAddAllCompanyCust = New System.Windows.Forms.Button()
        Me.lstFinalCompanyCust = New System.Windows.Forms.ListBox()
        Me.lstCompanyCust = New System.Windows.Forms.ListBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lstReportFieldsCust = New System.Windows.Forms.CheckedListBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceDateCust = New System.Windows.Forms.CheckBox()
        Me.chkClientNameCust = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceIDCust = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnRemoveCust = New System.Windows.Forms.Button()
        Me.lstCustomer = New System.Windows.Forms.ListBox()
        Me.btnClearCust = New System.Windows.Forms.Button()
        Me.btnCustomerSelect = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbDurationCust = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dateToCust = New System.Windows.Forms.DateTimePicker()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dateFromCust = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.btnDelAllCompanySR = New System.Windows.Forms.Button()
        Me.btnAddSelectedCompanySR = New System.Windows.Forms.Button()
        Me.btnAddAllCompanySR = New System.Windows.Forms.Button()
        Me.lstFinalCompanySR = New System.Windows.Forms.ListBox()
        Me.lstCompanySR = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmbDurationSR = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.dateToSR = New System.Windows.Forms.DateTimePicker()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dateFromSR = New System.Windows.Forms.DateTimePicker()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lstReportFieldsSR = New System.Windows.Forms.CheckedListBox()
        Me.chkGrandTotalSR = New System.Windows.Forms.CheckBox()
        Me.chkSalesRep = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceDateSR = New System.Windows.Forms.CheckBox()
        Me.chkClientNameSR = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceIDSR = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnRemoveSR = New System.Windows.Forms.Button()
        Me.lstSalesRep = New System.Windows.Forms.ListBox()
        Me.btnClearSR = New System.Windows.Forms.Button()
        Me.btnSRSelect = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmbDurationItem = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.dateToItem = New System.Windows.Forms.DateTimePicker()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.dateFromItem = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnRemoveItem = New System.Windows.Forms.Button()
        Me.lstItems = New System.Windows.Forms.ListBox()
        Me.btnClearItem = New System.Windows.Forms.Button()
        Me.btnSelectItem = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnRemovePay = New System.Windows.Forms.Button()
        Me.btnClearPay = New System.Windows.Forms.Button()
        Me.btnAddPay = New System.Windows.Forms.Button()
        Me.lstPayment = New System.Windows.Forms.ListBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.cmbDurationPay = New System.Windows.Forms.ComboBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.dateToPay = New System.Windows.Forms.DateTimePicker()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.dateFromPay = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lstReportFieldsCompany = New System.Windows.Forms.CheckedListBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnCompanyClear = New System.Windows.Forms.Button()
        Me.btnAddSelectedCompany = New System.Windows.Forms.Button()
        Me.btnAddAllCompany = New System.Windows.Forms.Button()
        Me.lstFinalCompany = New System.Windows.Forms.ListBox()
        Me.ListBoxCompany = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.cmbDurationCompany = New System.Windows.Forms.ComboBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.dateToCompany = New System.Windows.Forms.DateTimePicker()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.dateFromCompany = New System.Windows.Forms.DateTimePicker()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnGenReport = New System.Windows.Forms.Button()
        Me.CompanyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.gridReport = New System.Windows.Forms.DataGridView()
        Me.InvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrandTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PONoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactPersonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerStreeAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimaryLanguageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondaryLanguageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceMainTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter()
        Me.InvoiceBodyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceBodyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceBodyTableAdapter()
        Me.gridItems = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitiesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicePaymentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter()
        Me.gridPayment = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPaymentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentModeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceDueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkCloseReport = New System.Windows.Forms.CheckBox()
        Me.tabReports.SuspendLayout()
        Me.tabSales.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_duration.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.gridReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabReports
        '
        resources.ApplyResources(Me.tabReports, "tabReports")
        Me.tabReports.Controls.Add(Me.tabSales)
        Me.tabReports.Controls.Add(Me.TabPage4)
        Me.tabReports.Controls.Add(Me.TabPage5)
        Me.tabReports.Controls.Add(Me.TabPage6)
        Me.tabReports.Controls.Add(Me.TabPage7)
        Me.tabReports.Controls.Add(Me.TabPage3)
        Me.tabReports.Name = "tabReports"
        Me.tabReports.SelectedIndex = 0
        '
        'tabSales
        '
        resources.ApplyResources(Me.tabSales, "tabSales")
        Me.tabSales.Controls.Add(Me.GroupBox2)
        Me.tabSales.Controls.Add(Me.GroupBox16)
        Me.tabSales.Controls.Add(Me.GroupBox1)
        Me.tabSales.Name = "tabSales"
        Me.tabSales.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Panel_duration)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel_duration
        '
        resources.ApplyResources(Me.Panel_duration, "Panel_duration")
        Me.Panel_duration.Controls.Add(Me.Label20)
        Me.Panel_duration.Controls.Add(Me.Label21)
        Me.Panel_duration.Controls.Add(Me.Label22)
        Me.Panel_duration.Controls.Add(Me.Panel20)
        Me.Panel_duration.Controls.Add(Me.Panel21)
        Me.Panel_duration.Controls.Add(Me.Panel22)
        Me.Panel_duration.Name = "Panel_duration"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Name = "Label22"
        '
        'Panel20
        '
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.cmbDuration)
        Me.Panel20.Name = "Panel20"
        '
        'cmbDuration
        '
        resources.ApplyResources(Me.cmbDuration, "cmbDuration")
        Me.cmbDuration.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDuration.FormattingEnabled = True
        Me.cmbDuration.Items.AddRange(New Object() {resources.GetString("cmbDuration.Items"), resources.GetString("cmbDuration.Items1"), resources.GetString("cmbDuration.Items2"), resources.GetString("cmbDuration.Items3"), resources.GetString("cmbDuration.Items4"), resources.GetString("cmbDuration.Items5"), resources.GetString("cmbDuration.Items6"), resources.GetString("cmbDuration.Items7")})
        Me.cmbDuration.Name = "cmbDuration"
        '
        'Panel21
        '
        resources.ApplyResources(Me.Panel21, "Panel21")
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.dateTo)
        Me.Panel21.Name = "Panel21"
        '
        'dateTo
        '
        resources.ApplyResources(Me.dateTo, "dateTo")
        Me.dateTo.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateTo.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Name = "dateTo"
        '
        'Panel22
        '
        resources.ApplyResources(Me.Panel22, "Panel22")
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.dateFrom)
        Me.Panel22.Name = "Panel22"
        '
        'dateFrom
        '
        resources.ApplyResources(Me.dateFrom, "dateFrom")
        Me.dateFrom.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFrom.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Name = "dateFrom"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Name = "Label1"
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.btnDelAllCompanySales)
        Me.GroupBox16.Controls.Add(Me.btnAddSelectedCompanySales)
        Me.GroupBox16.Controls.Add(Me.btnAddAllCompanySales)
        Me.GroupBox16.Controls.Add(Me.lstFinalCompanySales)
        Me.GroupBox16.Controls.Add(Me.lstCompanySales)
        Me.GroupBox16.Controls.Add(Me.Label29)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'btnDelAllCompanySales
        '
        resources.ApplyResources(Me.btnDelAllCompanySales, "btnDelAllCompanySales")
        Me.btnDelAllCompanySales.Name = "btnDelAllCompanySales"
        Me.btnDelAllCompanySales.UseVisualStyleBackColor = True
        '
        'btnAddSelectedCompanySales
        '
        resources.ApplyResources(Me.btnAddSelectedCompanySales, "btnAddSelectedCompanySales")
        Me.btnAddSelectedCompanySales.Name = "btnAddSelectedCompanySales"
        Me.btnAddSelectedCompanySales.UseVisualStyleBackColor = True
        '
        'btnAddAllCompanySales
        '
        resources.ApplyResources(Me.btnAddAllCompanySales, "btnAddAllCompanySales")
        Me.btnAddAllCompanySales.Name = "btnAddAllCompanySales"
        Me.btnAddAllCompanySales.UseVisualStyleBackColor = True
        '
        'lstFinalCompanySales
        '
        resources.ApplyResources(Me.lstFinalCompanySales, "lstFinalCompanySales")
        Me.lstFinalCompanySales.FormattingEnabled = True
        Me.lstFinalCompanySales.Items.AddRange(New Object() {resources.GetString("lstFinalCompanySales.Items")})
        Me.lstFinalCompanySales.Name = "lstFinalCompanySales"
        '
        'lstCompanySales
        '
        resources.ApplyResources(Me.lstCompanySales, "lstCompanySales")
        Me.lstCompanySales.DataSource = Me.CompanyBindingSource
        Me.lstCompanySales.DisplayMember = "Name"
        Me.lstCompanySales.FormattingEnabled = True
        Me.lstCompanySales.Name = "lstCompanySales"
        Me.lstCompanySales.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCompanySales.ValueMember = "ID"
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.Name = "Label29"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.lstReportFieldsSales)
        Me.GroupBox1.Controls.Add(Me.chkGrandTotal)
        Me.GroupBox1.Controls.Add(Me.chkInvoiceDate)
        Me.GroupBox1.Controls.Add(Me.chkClientName)
        Me.GroupBox1.Controls.Add(Me.chkInvoiceID)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lstReportFieldsSales
        '
        resources.ApplyResources(Me.lstReportFieldsSales, "lstReportFieldsSales")
        Me.lstReportFieldsSales.CheckOnClick = True
        Me.lstReportFieldsSales.FormattingEnabled = True
        Me.lstReportFieldsSales.Items.AddRange(New Object() {resources.GetString("lstReportFieldsSales.Items"), resources.GetString("lstReportFieldsSales.Items1"), resources.GetString("lstReportFieldsSales.Items2"), resources.GetString("lstReportFieldsSales.Items3"), resources.GetString("lstReportFieldsSales.Items4"), resources.GetString("lstReportFieldsSales.Items5"), resources.GetString("lstReportFieldsSales.Items6")})
        Me.lstReportFieldsSales.Name = "lstReportFieldsSales"
        '
        'chkGrandTotal
        '
        resources.ApplyResources(Me.chkGrandTotal, "chkGrandTotal")
        Me.chkGrandTotal.Checked = True
        Me.chkGrandTotal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGrandTotal.Name = "chkGrandTotal"
        Me.chkGrandTotal.UseVisualStyleBackColor = True
        '
        'chkInvoiceDate
        '
        resources.ApplyResources(Me.chkInvoiceDate, "chkInvoiceDate")
        Me.chkInvoiceDate.Checked = True
        Me.chkInvoiceDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceDate.Name = "chkInvoiceDate"
        Me.chkInvoiceDate.UseVisualStyleBackColor = True
        '
        'chkClientName
        '
        resources.ApplyResources(Me.chkClientName, "chkClientName")
        Me.chkClientName.Checked = True
        Me.chkClientName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientName.Name = "chkClientName"
        Me.chkClientName.UseVisualStyleBackColor = True
        '
        'chkInvoiceID
        '
        resources.ApplyResources(Me.chkInvoiceID, "chkInvoiceID")
        Me.chkInvoiceID.Checked = True
        Me.chkInvoiceID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceID.Name = "chkInvoiceID"
        Me.chkInvoiceID.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Controls.Add(Me.btnDelAllCompanyCust)
        Me.GroupBox17.Controls.Add(Me.btnAddSelectedCompanyCust)
        Me.GroupBox17.Controls.Add(Me.btnAddAllCompanyCust)
        Me.GroupBox17.Controls.Add(Me.lstFinalCompanyCust)
        Me.GroupBox17.Controls.Add(Me.lstCompanyCust)
        Me.GroupBox17.Controls.Add(Me.Label30)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'btnDelAllCompanyCust
        '
        resources.ApplyResources(Me.btnDelAllCompanyCust, "btnDelAllCompanyCust")
        Me.btnDelAllCompanyCust.Name = "btnDelAllCompanyCust"
        Me.btnDelAllCompanyCust.UseVisualStyleBackColor = True
        '
        'btnAddSelectedCompanyCust
        '
        resources.ApplyResources(Me.btnAddSelectedCompanyCust, "btnAddSelectedCompanyCust")
        Me.btnAddSelectedCompanyCust.Name = "btnAddSelectedCompanyCust"
        Me.btnAddSelectedCompanyCust.UseVisualStyleBackColor = True
        '
        'btnAddAllCompanyCust
        '
        resources.ApplyResources(Me.btnAddAllCompanyCust, "btnAddAllCompanyCust")
        Me.btnAddAllCompanyCust.Name = "btnAddAllCompanyCust"
        Me.btnAddAllCompanyCust.UseVisualStyleBackColor = True
        '
        'lstFinalCompanyCust
        '
        resources.ApplyResources(Me.lstFinalCompanyCust, "lstFinalCompanyCust")
        Me.lstFinalCompanyCust.FormattingEnabled = True
        Me.lstFinalCompanyCust.Items.AddRange(New Object() {resources.GetString("lstFinalCompanyCust.Items")})
        Me.lstFinalCompanyCust.Name = "lstFinalCompanyCust"
        '
        'lstCompanyCust
        '
        resources.ApplyResources(Me.lstCompanyCust, "lstCompanyCust")
        Me.lstCompanyCust.DataSource = Me.CompanyBindingSource
        Me.lstCompanyCust.DisplayMember = "Name"
        Me.lstCompanyCust.FormattingEnabled = True
        Me.lstCompanyCust.Name = "lstCompanyCust"
        Me.lstCompanyCust.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCompanyCust.ValueMember = "ID"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.Name = "Label30"
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Controls.Add(Me.lstReportFieldsCust)
        Me.GroupBox13.Controls.Add(Me.CheckBox1)
        Me.GroupBox13.Controls.Add(Me.chkInvoiceDateCust)
        Me.GroupBox13.Controls.Add(Me.chkClientNameCust)
        Me.GroupBox13.Controls.Add(Me.chkInvoiceIDCust)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'lstReportFieldsCust
        '
        resources.ApplyResources(Me.lstReportFieldsCust, "lstReportFieldsCust")
        Me.lstReportFieldsCust.CheckOnClick = True
        Me.lstReportFieldsCust.FormattingEnabled = True
        Me.lstReportFieldsCust.Items.AddRange(New Object() {resources.GetString("lstReportFieldsCust.Items"), resources.GetString("lstReportFieldsCust.Items1"), resources.GetString("lstReportFieldsCust.Items2"), resources.GetString("lstReportFieldsCust.Items3"), resources.GetString("lstReportFieldsCust.Items4"), resources.GetString("lstReportFieldsCust.Items5")})
        Me.lstReportFieldsCust.Name = "lstReportFieldsCust"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'chkInvoiceDateCust
        '
        resources.ApplyResources(Me.chkInvoiceDateCust, "chkInvoiceDateCust")
        Me.chkInvoiceDateCust.Checked = True
        Me.chkInvoiceDateCust.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceDateCust.Name = "chkInvoiceDateCust"
        Me.chkInvoiceDateCust.UseVisualStyleBackColor = True
        '
        'chkClientNameCust
        '
        resources.ApplyResources(Me.chkClientNameCust, "chkClientNameCust")
        Me.chkClientNameCust.Checked = True
        Me.chkClientNameCust.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientNameCust.Name = "chkClientNameCust"
        Me.chkClientNameCust.UseVisualStyleBackColor = True
        '
        'chkInvoiceIDCust
        '
        resources.ApplyResources(Me.chkInvoiceIDCust, "chkInvoiceIDCust")
        Me.chkInvoiceIDCust.Checked = True
        Me.chkInvoiceIDCust.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceIDCust.Name = "chkInvoiceIDCust"
        Me.chkInvoiceIDCust.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.btnRemoveCust)
        Me.GroupBox3.Controls.Add(Me.lstCustomer)
        Me.GroupBox3.Controls.Add(Me.btnClearCust)
        Me.GroupBox3.Controls.Add(Me.btnCustomerSelect)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'btnRemoveCust
        '
        resources.ApplyResources(Me.btnRemoveCust, "btnRemoveCust")
        Me.btnRemoveCust.Name = "btnRemoveCust"
        Me.btnRemoveCust.UseVisualStyleBackColor = True
        '
        'lstCustomer
        '
        resources.ApplyResources(Me.lstCustomer, "lstCustomer")
        Me.lstCustomer.FormattingEnabled = True
        Me.lstCustomer.Name = "lstCustomer"
        '
        'btnClearCust
        '
        resources.ApplyResources(Me.btnClearCust, "btnClearCust")
        Me.btnClearCust.Name = "btnClearCust"
        Me.btnClearCust.UseVisualStyleBackColor = True
        '
        'btnCustomerSelect
        '
        resources.ApplyResources(Me.btnCustomerSelect, "btnCustomerSelect")
        Me.btnCustomerSelect.Name = "btnCustomerSelect"
        Me.btnCustomerSelect.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Name = "Panel1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Name = "Label4"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Name = "Label7"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmbDurationCust)
        Me.Panel2.Name = "Panel2"
        '
        'cmbDurationCust
        '
        resources.ApplyResources(Me.cmbDurationCust, "cmbDurationCust")
        Me.cmbDurationCust.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDurationCust.FormattingEnabled = True
        Me.cmbDurationCust.Items.AddRange(New Object() {resources.GetString("cmbDurationCust.Items"), resources.GetString("cmbDurationCust.Items1"), resources.GetString("cmbDurationCust.Items2"), resources.GetString("cmbDurationCust.Items3"), resources.GetString("cmbDurationCust.Items4"), resources.GetString("cmbDurationCust.Items5"), resources.GetString("cmbDurationCust.Items6"), resources.GetString("cmbDurationCust.Items7")})
        Me.cmbDurationCust.Name = "cmbDurationCust"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.dateToCust)
        Me.Panel3.Name = "Panel3"
        '
        'dateToCust
        '
        resources.ApplyResources(Me.dateToCust, "dateToCust")
        Me.dateToCust.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToCust.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateToCust.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToCust.Name = "dateToCust"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.dateFromCust)
        Me.Panel4.Name = "Panel4"
        '
        'dateFromCust
        '
        resources.ApplyResources(Me.dateFromCust, "dateFromCust")
        Me.dateFromCust.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromCust.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFromCust.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromCust.Name = "dateFromCust"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Name = "Label23"
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Controls.Add(Me.btnDelAllCompanySR)
        Me.GroupBox14.Controls.Add(Me.btnAddSelectedCompanySR)
        Me.GroupBox14.Controls.Add(Me.btnAddAllCompanySR)
        Me.GroupBox14.Controls.Add(Me.lstFinalCompanySR)
        Me.GroupBox14.Controls.Add(Me.lstCompanySR)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'btnDelAllCompanySR
        '
        resources.ApplyResources(Me.btnDelAllCompanySR, "btnDelAllCompanySR")
        Me.btnDelAllCompanySR.Name = "btnDelAllCompanySR"
        Me.btnDelAllCompanySR.UseVisualStyleBackColor = True
        '
        'btnAddSelectedCompanySR
        '
        resources.ApplyResources(Me.btnAddSelectedCompanySR, "btnAddSelectedCompanySR")
        Me.btnAddSelectedCompanySR.Name = "btnAddSelectedCompanySR"
        Me.btnAddSelectedCompanySR.UseVisualStyleBackColor = True
        '
        'btnAddAllCompanySR
        '
        resources.ApplyResources(Me.btnAddAllCompanySR, "btnAddAllCompanySR")
        Me.btnAddAllCompanySR.Name = "btnAddAllCompanySR"
        Me.btnAddAllCompanySR.UseVisualStyleBackColor = True
        '
        'lstFinalCompanySR
        '
        resources.ApplyResources(Me.lstFinalCompanySR, "lstFinalCompanySR")
        Me.lstFinalCompanySR.FormattingEnabled = True
        Me.lstFinalCompanySR.Items.AddRange(New Object() {resources.GetString("lstFinalCompanySR.Items")})
        Me.lstFinalCompanySR.Name = "lstFinalCompanySR"
        '
        'lstCompanySR
        '
        resources.ApplyResources(Me.lstCompanySR, "lstCompanySR")
        Me.lstCompanySR.DataSource = Me.CompanyBindingSource
        Me.lstCompanySR.DisplayMember = "Name"
        Me.lstCompanySR.FormattingEnabled = True
        Me.lstCompanySR.Name = "lstCompanySR"
        Me.lstCompanySR.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCompanySR.ValueMember = "ID"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Name = "Label8"
        '
        'GroupBox18
        '
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Controls.Add(Me.Panel5)
        Me.GroupBox18.Controls.Add(Me.Label31)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Name = "Panel5"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Name = "Label11"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Name = "Label24"
        '
        'Panel6
        '
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.cmbDurationSR)
        Me.Panel6.Name = "Panel6"
        '
        'cmbDurationSR
        '
        resources.ApplyResources(Me.cmbDurationSR, "cmbDurationSR")
        Me.cmbDurationSR.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDurationSR.FormattingEnabled = True
        Me.cmbDurationSR.Items.AddRange(New Object() {resources.GetString("cmbDurationSR.Items"), resources.GetString("cmbDurationSR.Items1"), resources.GetString("cmbDurationSR.Items2"), resources.GetString("cmbDurationSR.Items3"), resources.GetString("cmbDurationSR.Items4"), resources.GetString("cmbDurationSR.Items5"), resources.GetString("cmbDurationSR.Items6"), resources.GetString("cmbDurationSR.Items7")})
        Me.cmbDurationSR.Name = "cmbDurationSR"
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.dateToSR)
        Me.Panel7.Name = "Panel7"
        '
        'dateToSR
        '
        resources.ApplyResources(Me.dateToSR, "dateToSR")
        Me.dateToSR.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToSR.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateToSR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToSR.Name = "dateToSR"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.dateFromSR)
        Me.Panel8.Name = "Panel8"
        '
        'dateFromSR
        '
        resources.ApplyResources(Me.dateFromSR, "dateFromSR")
        Me.dateFromSR.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromSR.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFromSR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromSR.Name = "dateFromSR"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Name = "Label31"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.lstReportFieldsSR)
        Me.GroupBox7.Controls.Add(Me.chkGrandTotalSR)
        Me.GroupBox7.Controls.Add(Me.chkSalesRep)
        Me.GroupBox7.Controls.Add(Me.chkInvoiceDateSR)
        Me.GroupBox7.Controls.Add(Me.chkClientNameSR)
        Me.GroupBox7.Controls.Add(Me.chkInvoiceIDSR)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'lstReportFieldsSR
        '
        resources.ApplyResources(Me.lstReportFieldsSR, "lstReportFieldsSR")
        Me.lstReportFieldsSR.CheckOnClick = True
        Me.lstReportFieldsSR.FormattingEnabled = True
        Me.lstReportFieldsSR.Items.AddRange(New Object() {resources.GetString("lstReportFieldsSR.Items"), resources.GetString("lstReportFieldsSR.Items1"), resources.GetString("lstReportFieldsSR.Items2"), resources.GetString("lstReportFieldsSR.Items3"), resources.GetString("lstReportFieldsSR.Items4")})
        Me.lstReportFieldsSR.Name = "lstReportFieldsSR"
        '
        'chkGrandTotalSR
        '
        resources.ApplyResources(Me.chkGrandTotalSR, "chkGrandTotalSR")
        Me.chkGrandTotalSR.Checked = True
        Me.chkGrandTotalSR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGrandTotalSR.Name = "chkGrandTotalSR"
        Me.chkGrandTotalSR.UseVisualStyleBackColor = True
        '
        'chkSalesRep
        '
        resources.ApplyResources(Me.chkSalesRep, "chkSalesRep")
        Me.chkSalesRep.Checked = True
        Me.chkSalesRep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSalesRep.Name = "chkSalesRep"
        Me.chkSalesRep.UseVisualStyleBackColor = True
        '
        'chkInvoiceDateSR
        '
        resources.ApplyResources(Me.chkInvoiceDateSR, "chkInvoiceDateSR")
        Me.chkInvoiceDateSR.Checked = True
        Me.chkInvoiceDateSR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceDateSR.Name = "chkInvoiceDateSR"
        Me.chkInvoiceDateSR.UseVisualStyleBackColor = True
        '
        'chkClientNameSR
        '
        resources.ApplyResources(Me.chkClientNameSR, "chkClientNameSR")
        Me.chkClientNameSR.Checked = True
        Me.chkClientNameSR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientNameSR.Name = "chkClientNameSR"
        Me.chkClientNameSR.UseVisualStyleBackColor = True
        '
        'chkInvoiceIDSR
        '
        resources.ApplyResources(Me.chkInvoiceIDSR, "chkInvoiceIDSR")
        Me.chkInvoiceIDSR.Checked = True
        Me.chkInvoiceIDSR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoiceIDSR.Name = "chkInvoiceIDSR"
        Me.chkInvoiceIDSR.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.btnRemoveSR)
        Me.GroupBox8.Controls.Add(Me.lstSalesRep)
        Me.GroupBox8.Controls.Add(Me.btnClearSR)
        Me.GroupBox8.Controls.Add(Me.btnSRSelect)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'btnRemoveSR
        '
        resources.ApplyResources(Me.btnRemoveSR, "btnRemoveSR")
        Me.btnRemoveSR.Name = "btnRemoveSR"
        Me.btnRemoveSR.UseVisualStyleBackColor = True
        '
        'lstSalesRep
        '
        resources.ApplyResources(Me.lstSalesRep, "lstSalesRep")
        Me.lstSalesRep.FormattingEnabled = True
        Me.lstSalesRep.Name = "lstSalesRep"
        '
        'btnClearSR
        '
        resources.ApplyResources(Me.btnClearSR, "btnClearSR")
        Me.btnClearSR.Name = "btnClearSR"
        Me.btnClearSR.UseVisualStyleBackColor = True
        '
        'btnSRSelect
        '
        resources.ApplyResources(Me.btnSRSelect, "btnSRSelect")
        Me.btnSRSelect.Name = "btnSRSelect"
        Me.btnSRSelect.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TabPage6
        '
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.Panel9)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.Name = "Label32"
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.Label15)
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Name = "Panel9"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Name = "Label15"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Name = "Label25"
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmbDurationItem)
        Me.Panel10.Name = "Panel10"
        '
        'cmbDurationItem
        '
        resources.ApplyResources(Me.cmbDurationItem, "cmbDurationItem")
        Me.cmbDurationItem.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDurationItem.FormattingEnabled = True
        Me.cmbDurationItem.Items.AddRange(New Object() {resources.GetString("cmbDurationItem.Items"), resources.GetString("cmbDurationItem.Items1"), resources.GetString("cmbDurationItem.Items2"), resources.GetString("cmbDurationItem.Items3"), resources.GetString("cmbDurationItem.Items4"), resources.GetString("cmbDurationItem.Items5"), resources.GetString("cmbDurationItem.Items6"), resources.GetString("cmbDurationItem.Items7")})
        Me.cmbDurationItem.Name = "cmbDurationItem"
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.dateToItem)
        Me.Panel11.Name = "Panel11"
        '
        'dateToItem
        '
        resources.ApplyResources(Me.dateToItem, "dateToItem")
        Me.dateToItem.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToItem.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateToItem.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToItem.Name = "dateToItem"
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.dateFromItem)
        Me.Panel12.Name = "Panel12"
        '
        'dateFromItem
        '
        resources.ApplyResources(Me.dateFromItem, "dateFromItem")
        Me.dateFromItem.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromItem.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFromItem.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromItem.Name = "dateFromItem"
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.btnRemoveItem)
        Me.GroupBox10.Controls.Add(Me.lstItems)
        Me.GroupBox10.Controls.Add(Me.btnClearItem)
        Me.GroupBox10.Controls.Add(Me.btnSelectItem)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'btnRemoveItem
        '
        resources.ApplyResources(Me.btnRemoveItem, "btnRemoveItem")
        Me.btnRemoveItem.Name = "btnRemoveItem"
        Me.btnRemoveItem.UseVisualStyleBackColor = True
        '
        'lstItems
        '
        resources.ApplyResources(Me.lstItems, "lstItems")
        Me.lstItems.FormattingEnabled = True
        Me.lstItems.Name = "lstItems"
        '
        'btnClearItem
        '
        resources.ApplyResources(Me.btnClearItem, "btnClearItem")
        Me.btnClearItem.Name = "btnClearItem"
        Me.btnClearItem.UseVisualStyleBackColor = True
        '
        'btnSelectItem
        '
        resources.ApplyResources(Me.btnSelectItem, "btnSelectItem")
        Me.btnSelectItem.Name = "btnSelectItem"
        Me.btnSelectItem.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.btnRemovePay)
        Me.GroupBox11.Controls.Add(Me.btnClearPay)
        Me.GroupBox11.Controls.Add(Me.btnAddPay)
        Me.GroupBox11.Controls.Add(Me.lstPayment)
        Me.GroupBox11.Controls.Add(Me.Label16)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'btnRemovePay
        '
        resources.ApplyResources(Me.btnRemovePay, "btnRemovePay")
        Me.btnRemovePay.Name = "btnRemovePay"
        Me.btnRemovePay.UseVisualStyleBackColor = True
        '
        'btnClearPay
        '
        resources.ApplyResources(Me.btnClearPay, "btnClearPay")
        Me.btnClearPay.Name = "btnClearPay"
        Me.btnClearPay.UseVisualStyleBackColor = True
        '
        'btnAddPay
        '
        resources.ApplyResources(Me.btnAddPay, "btnAddPay")
        Me.btnAddPay.Name = "btnAddPay"
        Me.btnAddPay.UseVisualStyleBackColor = True
        '
        'lstPayment
        '
        resources.ApplyResources(Me.lstPayment, "lstPayment")
        Me.lstPayment.FormattingEnabled = True
        Me.lstPayment.Name = "lstPayment"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Controls.Add(Me.Label33)
        Me.GroupBox12.Controls.Add(Me.Panel13)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.Name = "Label33"
        '
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Controls.Add(Me.Label17)
        Me.Panel13.Controls.Add(Me.Label18)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.Panel15)
        Me.Panel13.Controls.Add(Me.Panel16)
        Me.Panel13.Name = "Panel13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Name = "Label12"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Name = "Label18"
        '
        'Panel14
        '
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.cmbDurationPay)
        Me.Panel14.Name = "Panel14"
        '
        'cmbDurationPay
        '
        resources.ApplyResources(Me.cmbDurationPay, "cmbDurationPay")
        Me.cmbDurationPay.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDurationPay.FormattingEnabled = True
        Me.cmbDurationPay.Items.AddRange(New Object() {resources.GetString("cmbDurationPay.Items"), resources.GetString("cmbDurationPay.Items1"), resources.GetString("cmbDurationPay.Items2"), resources.GetString("cmbDurationPay.Items3"), resources.GetString("cmbDurationPay.Items4"), resources.GetString("cmbDurationPay.Items5"), resources.GetString("cmbDurationPay.Items6"), resources.GetString("cmbDurationPay.Items7")})
        Me.cmbDurationPay.Name = "cmbDurationPay"
        '
        'Panel15
        '
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.dateToPay)
        Me.Panel15.Name = "Panel15"
        '
        'dateToPay
        '
        resources.ApplyResources(Me.dateToPay, "dateToPay")
        Me.dateToPay.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToPay.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateToPay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToPay.Name = "dateToPay"
        '
        'Panel16
        '
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.dateFromPay)
        Me.Panel16.Name = "Panel16"
        '
        'dateFromPay
        '
        resources.ApplyResources(Me.dateFromPay, "dateFromPay")
        Me.dateFromPay.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromPay.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFromPay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromPay.Name = "dateFromPay"
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Controls.Add(Me.lstReportFieldsCompany)
        Me.GroupBox9.Controls.Add(Me.CheckBox2)
        Me.GroupBox9.Controls.Add(Me.CheckBox3)
        Me.GroupBox9.Controls.Add(Me.CheckBox6)
        Me.GroupBox9.Controls.Add(Me.CheckBox4)
        Me.GroupBox9.Controls.Add(Me.CheckBox5)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'lstReportFieldsCompany
        '
        resources.ApplyResources(Me.lstReportFieldsCompany, "lstReportFieldsCompany")
        Me.lstReportFieldsCompany.CheckOnClick = True
        Me.lstReportFieldsCompany.FormattingEnabled = True
        Me.lstReportFieldsCompany.Items.AddRange(New Object() {resources.GetString("lstReportFieldsCompany.Items"), resources.GetString("lstReportFieldsCompany.Items1"), resources.GetString("lstReportFieldsCompany.Items2"), resources.GetString("lstReportFieldsCompany.Items3"), resources.GetString("lstReportFieldsCompany.Items4")})
        Me.lstReportFieldsCompany.Name = "lstReportFieldsCompany"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.btnCompanyClear)
        Me.GroupBox5.Controls.Add(Me.btnAddSelectedCompany)
        Me.GroupBox5.Controls.Add(Me.btnAddAllCompany)
        Me.GroupBox5.Controls.Add(Me.lstFinalCompany)
        Me.GroupBox5.Controls.Add(Me.ListBoxCompany)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'btnCompanyClear
        '
        resources.ApplyResources(Me.btnCompanyClear, "btnCompanyClear")
        Me.btnCompanyClear.Name = "btnCompanyClear"
        Me.btnCompanyClear.UseVisualStyleBackColor = True
        '
        'btnAddSelectedCompany
        '
        resources.ApplyResources(Me.btnAddSelectedCompany, "btnAddSelectedCompany")
        Me.btnAddSelectedCompany.Name = "btnAddSelectedCompany"
        Me.btnAddSelectedCompany.UseVisualStyleBackColor = True
        '
        'btnAddAllCompany
        '
        resources.ApplyResources(Me.btnAddAllCompany, "btnAddAllCompany")
        Me.btnAddAllCompany.Name = "btnAddAllCompany"
        Me.btnAddAllCompany.UseVisualStyleBackColor = True
        '
        'lstFinalCompany
        '
        resources.ApplyResources(Me.lstFinalCompany, "lstFinalCompany")
        Me.lstFinalCompany.FormattingEnabled = True
        Me.lstFinalCompany.Items.AddRange(New Object() {resources.GetString("lstFinalCompany.Items")})
        Me.lstFinalCompany.Name = "lstFinalCompany"
        '
        'ListBoxCompany
        '
        resources.ApplyResources(Me.ListBoxCompany, "ListBoxCompany")
        Me.ListBoxCompany.DataSource = Me.CompanyBindingSource
        Me.ListBoxCompany.DisplayMember = "Name"
        Me.ListBoxCompany.FormattingEnabled = True
        Me.ListBoxCompany.Name = "ListBoxCompany"
        Me.ListBoxCompany.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBoxCompany.ValueMember = "ID"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Panel17)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.Name = "Label34"
        '
        'Panel17
        '
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Controls.Add(Me.Label19)
        Me.Panel17.Controls.Add(Me.Label26)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.Panel19)
        Me.Panel17.Controls.Add(Me.Panel23)
        Me.Panel17.Name = "Panel17"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Name = "Label19"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Name = "Label27"
        '
        'Panel18
        '
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.cmbDurationCompany)
        Me.Panel18.Name = "Panel18"
        '
        'cmbDurationCompany
        '
        resources.ApplyResources(Me.cmbDurationCompany, "cmbDurationCompany")
        Me.cmbDurationCompany.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbDurationCompany.FormattingEnabled = True
        Me.cmbDurationCompany.Items.AddRange(New Object() {resources.GetString("cmbDurationCompany.Items"), resources.GetString("cmbDurationCompany.Items1"), resources.GetString("cmbDurationCompany.Items2"), resources.GetString("cmbDurationCompany.Items3"), resources.GetString("cmbDurationCompany.Items4"), resources.GetString("cmbDurationCompany.Items5"), resources.GetString("cmbDurationCompany.Items6"), resources.GetString("cmbDurationCompany.Items7")})
        Me.cmbDurationCompany.Name = "cmbDurationCompany"
        '
        'Panel19
        '
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.dateToCompany)
        Me.Panel19.Name = "Panel19"
        '
        'dateToCompany
        '
        resources.ApplyResources(Me.dateToCompany, "dateToCompany")
        Me.dateToCompany.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToCompany.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateToCompany.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToCompany.Name = "dateToCompany"
        '
        'Panel23
        '
        resources.ApplyResources(Me.Panel23, "Panel23")
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.dateFromCompany)
        Me.Panel23.Name = "Panel23"
        '
        'dateFromCompany
        '
        resources.ApplyResources(Me.dateFromCompany, "dateFromCompany")
        Me.dateFromCompany.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromCompany.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        Me.dateFromCompany.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromCompany.Name = "dateFromCompany"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnGenReport
        '
        resources.ApplyResources(Me.btnGenReport, "btnGenReport")
        Me.btnGenReport.Name = "btnGenReport"
        Me.btnGenReport.UseVisualStyleBackColor = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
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
        'gridReport
        '
        resources.ApplyResources(Me.gridReport, "gridReport")
        Me.gridReport.AllowUserToAddRows = False
        Me.gridReport.AllowUserToDeleteRows = False
        Me.gridReport.AutoGenerateColumns = False
        Me.gridReport.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNoDataGridViewTextBoxColumn, Me.CustomerCompanyDataGridViewTextBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn, Me.GrandTotalDataGridViewTextBoxColumn, Me.SubTotalDataGridViewTextBoxColumn, Me.TaxAmountDataGridViewTextBoxColumn, Me.DiscountAmountDataGridViewTextBoxColumn, Me.SalesRepDataGridViewTextBoxColumn, Me.PONoDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.CompanyNameDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn, Me.DueDateDataGridViewTextBoxColumn, Me.CustomerIDDataGridViewTextBoxColumn, Me.ContactPersonDataGridViewTextBoxColumn, Me.CustomerStreeAddressDataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.ZipDataGridViewTextBoxColumn, Me.CountryDataGridViewTextBoxColumn, Me.PaymentStatusDataGridViewTextBoxColumn, Me.ShipmentStatusDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.PrimaryLanguageDataGridViewTextBoxColumn, Me.SecondaryLanguageDataGridViewTextBoxColumn})
        Me.gridReport.DataSource = Me.InvoiceMainBindingSource
        Me.gridReport.Name = "gridReport"
        Me.gridReport.ReadOnly = True
        Me.gridReport.RowHeadersVisible = False
        Me.gridReport.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridReport.StandardTab = True
        '
        'InvoiceNoDataGridViewTextBoxColumn
        '
        Me.InvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNo"
        resources.ApplyResources(Me.InvoiceNoDataGridViewTextBoxColumn, "InvoiceNoDataGridViewTextBoxColumn")
        Me.InvoiceNoDataGridViewTextBoxColumn.Name = "InvoiceNoDataGridViewTextBoxColumn"
        Me.InvoiceNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerCompanyDataGridViewTextBoxColumn
        '
        Me.CustomerCompanyDataGridViewTextBoxColumn.DataPropertyName = "CustomerCompany"
        resources.ApplyResources(Me.CustomerCompanyDataGridViewTextBoxColumn, "CustomerCompanyDataGridViewTextBoxColumn")
        Me.CustomerCompanyDataGridViewTextBoxColumn.Name = "CustomerCompanyDataGridViewTextBoxColumn"
        Me.CustomerCompanyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceDateDataGridViewTextBoxColumn
        '
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        resources.ApplyResources(Me.InvoiceDateDataGridViewTextBoxColumn, "InvoiceDateDataGridViewTextBoxColumn")
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        Me.InvoiceDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GrandTotalDataGridViewTextBoxColumn
        '
        Me.GrandTotalDataGridViewTextBoxColumn.DataPropertyName = "GrandTotal"
        resources.ApplyResources(Me.GrandTotalDataGridViewTextBoxColumn, "GrandTotalDataGridViewTextBoxColumn")
        Me.GrandTotalDataGridViewTextBoxColumn.Name = "GrandTotalDataGridViewTextBoxColumn"
        Me.GrandTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubTotalDataGridViewTextBoxColumn
        '
        Me.SubTotalDataGridViewTextBoxColumn.DataPropertyName = "SubTotal"
        resources.ApplyResources(Me.SubTotalDataGridViewTextBoxColumn, "SubTotalDataGridViewTextBoxColumn")
        Me.SubTotalDataGridViewTextBoxColumn.Name = "SubTotalDataGridViewTextBoxColumn"
        Me.SubTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxAmountDataGridViewTextBoxColumn
        '
        Me.TaxAmountDataGridViewTextBoxColumn.DataPropertyName = "TaxAmount"
        resources.ApplyResources(Me.TaxAmountDataGridViewTextBoxColumn, "TaxAmountDataGridViewTextBoxColumn")
        Me.TaxAmountDataGridViewTextBoxColumn.Name = "TaxAmountDataGridViewTextBoxColumn"
        Me.TaxAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiscountAmountDataGridViewTextBoxColumn
        '
        Me.DiscountAmountDataGridViewTextBoxColumn.DataPropertyName = "DiscountAmount"
        resources.ApplyResources(Me.DiscountAmountDataGridViewTextBoxColumn, "DiscountAmountDataGridViewTextBoxColumn")
        Me.DiscountAmountDataGridViewTextBoxColumn.Name = "DiscountAmountDataGridViewTextBoxColumn"
        Me.DiscountAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SalesRepDataGridViewTextBoxColumn
        '
        Me.SalesRepDataGridViewTextBoxColumn.DataPropertyName = "SalesRep"
        resources.ApplyResources(Me.SalesRepDataGridViewTextBoxColumn, "SalesRepDataGridViewTextBoxColumn")
        Me.SalesRepDataGridViewTextBoxColumn.Name = "SalesRepDataGridViewTextBoxColumn"
        Me.SalesRepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PONoDataGridViewTextBoxColumn
        '
        Me.PONoDataGridViewTextBoxColumn.DataPropertyName = "PONo"
        resources.ApplyResources(Me.PONoDataGridViewTextBoxColumn, "PONoDataGridViewTextBoxColumn")
        Me.PONoDataGridViewTextBoxColumn.Name = "PONoDataGridViewTextBoxColumn"
        Me.PONoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        resources.ApplyResources(Me.RefNoDataGridViewTextBoxColumn, "RefNoDataGridViewTextBoxColumn")
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CompanyNameDataGridViewTextBoxColumn
        '
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "CompanyName"
        resources.ApplyResources(Me.CompanyNameDataGridViewTextBoxColumn, "CompanyNameDataGridViewTextBoxColumn")
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        Me.CompanyNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "PaymentDate"
        resources.ApplyResources(Me.PaymentDateDataGridViewTextBoxColumn, "PaymentDateDataGridViewTextBoxColumn")
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        Me.PaymentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DueDateDataGridViewTextBoxColumn
        '
        Me.DueDateDataGridViewTextBoxColumn.DataPropertyName = "DueDate"
        resources.ApplyResources(Me.DueDateDataGridViewTextBoxColumn, "DueDateDataGridViewTextBoxColumn")
        Me.DueDateDataGridViewTextBoxColumn.Name = "DueDateDataGridViewTextBoxColumn"
        Me.DueDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        resources.ApplyResources(Me.CustomerIDDataGridViewTextBoxColumn, "CustomerIDDataGridViewTextBoxColumn")
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        Me.CustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactPersonDataGridViewTextBoxColumn
        '
        Me.ContactPersonDataGridViewTextBoxColumn.DataPropertyName = "ContactPerson"
        resources.ApplyResources(Me.ContactPersonDataGridViewTextBoxColumn, "ContactPersonDataGridViewTextBoxColumn")
        Me.ContactPersonDataGridViewTextBoxColumn.Name = "ContactPersonDataGridViewTextBoxColumn"
        Me.ContactPersonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerStreeAddressDataGridViewTextBoxColumn
        '
        Me.CustomerStreeAddressDataGridViewTextBoxColumn.DataPropertyName = "CustomerStreeAddress"
        resources.ApplyResources(Me.CustomerStreeAddressDataGridViewTextBoxColumn, "CustomerStreeAddressDataGridViewTextBoxColumn")
        Me.CustomerStreeAddressDataGridViewTextBoxColumn.Name = "CustomerStreeAddressDataGridViewTextBoxColumn"
        Me.CustomerStreeAddressDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        resources.ApplyResources(Me.CityDataGridViewTextBoxColumn, "CityDataGridViewTextBoxColumn")
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        Me.CityDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        resources.ApplyResources(Me.PhoneDataGridViewTextBoxColumn, "PhoneDataGridViewTextBoxColumn")
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        resources.ApplyResources(Me.EmailDataGridViewTextBoxColumn, "EmailDataGridViewTextBoxColumn")
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZipDataGridViewTextBoxColumn
        '
        Me.ZipDataGridViewTextBoxColumn.DataPropertyName = "Zip"
        resources.ApplyResources(Me.ZipDataGridViewTextBoxColumn, "ZipDataGridViewTextBoxColumn")
        Me.ZipDataGridViewTextBoxColumn.Name = "ZipDataGridViewTextBoxColumn"
        Me.ZipDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CountryDataGridViewTextBoxColumn
        '
        Me.CountryDataGridViewTextBoxColumn.DataPropertyName = "Country"
        resources.ApplyResources(Me.CountryDataGridViewTextBoxColumn, "CountryDataGridViewTextBoxColumn")
        Me.CountryDataGridViewTextBoxColumn.Name = "CountryDataGridViewTextBoxColumn"
        Me.CountryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentStatusDataGridViewTextBoxColumn
        '
        Me.PaymentStatusDataGridViewTextBoxColumn.DataPropertyName = "PaymentStatus"
        resources.ApplyResources(Me.PaymentStatusDataGridViewTextBoxColumn, "PaymentStatusDataGridViewTextBoxColumn")
        Me.PaymentStatusDataGridViewTextBoxColumn.Name = "PaymentStatusDataGridViewTextBoxColumn"
        Me.PaymentStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShipmentStatusDataGridViewTextBoxColumn
        '
        Me.ShipmentStatusDataGridViewTextBoxColumn.DataPropertyName = "ShipmentStatus"
        resources.ApplyResources(Me.ShipmentStatusDataGridViewTextBoxColumn, "ShipmentStatusDataGridViewTextBoxColumn")
        Me.ShipmentStatusDataGridViewTextBoxColumn.Name = "ShipmentStatusDataGridViewTextBoxColumn"
        Me.ShipmentStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        resources.ApplyResources(Me.NotesDataGridViewTextBoxColumn, "NotesDataGridViewTextBoxColumn")
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrimaryLanguageDataGridViewTextBoxColumn
        '
        Me.PrimaryLanguageDataGridViewTextBoxColumn.DataPropertyName = "PrimaryLanguage"
        resources.ApplyResources(Me.PrimaryLanguageDataGridViewTextBoxColumn, "PrimaryLanguageDataGridViewTextBoxColumn")
        Me.PrimaryLanguageDataGridViewTextBoxColumn.Name = "PrimaryLanguageDataGridViewTextBoxColumn"
        Me.PrimaryLanguageDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SecondaryLanguageDataGridViewTextBoxColumn
        '
        Me.SecondaryLanguageDataGridViewTextBoxColumn.DataPropertyName = "SecondaryLanguage"
        resources.ApplyResources(Me.SecondaryLanguageDataGridViewTextBoxColumn, "SecondaryLanguageDataGridViewTextBoxColumn")
        Me.SecondaryLanguageDataGridViewTextBoxColumn.Name = "SecondaryLanguageDataGridViewTextBoxColumn"
        Me.SecondaryLanguageDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceMainBindingSource
        '
        Me.InvoiceMainBindingSource.DataMember = "InvoiceMain"
        Me.InvoiceMainBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'InvoiceMainTableAdapter
        '
        Me.InvoiceMainTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBodyBindingSource
        '
        Me.InvoiceBodyBindingSource.DataMember = "InvoiceBody"
        Me.InvoiceBodyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'InvoiceBodyTableAdapter
        '
        Me.InvoiceBodyTableAdapter.ClearBeforeFill = True
        '
        'gridItems
        '
        resources.ApplyResources(Me.gridItems, "gridItems")
        Me.gridItems.AllowUserToAddRows = False
        Me.gridItems.AllowUserToDeleteRows = False
        Me.gridItems.AutoGenerateColumns = False
        Me.gridItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.ProductIDDataGridViewTextBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn1, Me.InvoiceIDDataGridViewTextBoxColumn, Me.ItemsDataGridViewTextBoxColumn, Me.QuantitiesDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.gridItems.DataSource = Me.InvoiceBodyBindingSource
        Me.gridItems.Name = "gridItems"
        Me.gridItems.ReadOnly = True
        Me.gridItems.RowHeadersVisible = False
        Me.gridItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridItems.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn1, "IDDataGridViewTextBoxColumn1")
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ProductIDDataGridViewTextBoxColumn
        '
        Me.ProductIDDataGridViewTextBoxColumn.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductIDDataGridViewTextBoxColumn, "ProductIDDataGridViewTextBoxColumn")
        Me.ProductIDDataGridViewTextBoxColumn.Name = "ProductIDDataGridViewTextBoxColumn"
        Me.ProductIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceDateDataGridViewTextBoxColumn1
        '
        Me.InvoiceDateDataGridViewTextBoxColumn1.DataPropertyName = "InvoiceDate"
        resources.ApplyResources(Me.InvoiceDateDataGridViewTextBoxColumn1, "InvoiceDateDataGridViewTextBoxColumn1")
        Me.InvoiceDateDataGridViewTextBoxColumn1.Name = "InvoiceDateDataGridViewTextBoxColumn1"
        Me.InvoiceDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "InvoiceID"
        resources.ApplyResources(Me.InvoiceIDDataGridViewTextBoxColumn, "InvoiceIDDataGridViewTextBoxColumn")
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        Me.InvoiceIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemsDataGridViewTextBoxColumn
        '
        Me.ItemsDataGridViewTextBoxColumn.DataPropertyName = "Items"
        resources.ApplyResources(Me.ItemsDataGridViewTextBoxColumn, "ItemsDataGridViewTextBoxColumn")
        Me.ItemsDataGridViewTextBoxColumn.Name = "ItemsDataGridViewTextBoxColumn"
        Me.ItemsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantitiesDataGridViewTextBoxColumn
        '
        Me.QuantitiesDataGridViewTextBoxColumn.DataPropertyName = "Quantities"
        resources.ApplyResources(Me.QuantitiesDataGridViewTextBoxColumn, "QuantitiesDataGridViewTextBoxColumn")
        Me.QuantitiesDataGridViewTextBoxColumn.Name = "QuantitiesDataGridViewTextBoxColumn"
        Me.QuantitiesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        resources.ApplyResources(Me.AmountDataGridViewTextBoxColumn, "AmountDataGridViewTextBoxColumn")
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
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
        'gridPayment
        '
        resources.ApplyResources(Me.gridPayment, "gridPayment")
        Me.gridPayment.AllowUserToAddRows = False
        Me.gridPayment.AllowUserToDeleteRows = False
        Me.gridPayment.AutoGenerateColumns = False
        Me.gridPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.InvoiceIDDataGridViewTextBoxColumn1, Me.InvoiceDateDataGridViewTextBoxColumn2, Me.TotalPaymentDataGridViewTextBoxColumn, Me.PaymentModeDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn1, Me.PaidAmountDataGridViewTextBoxColumn, Me.BalanceDueDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn1})
        Me.gridPayment.DataSource = Me.InvoicePaymentBindingSource
        Me.gridPayment.Name = "gridPayment"
        Me.gridPayment.ReadOnly = True
        Me.gridPayment.RowHeadersVisible = False
        Me.gridPayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridPayment.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn2, "IDDataGridViewTextBoxColumn2")
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'InvoiceIDDataGridViewTextBoxColumn1
        '
        Me.InvoiceIDDataGridViewTextBoxColumn1.DataPropertyName = "InvoiceID"
        resources.ApplyResources(Me.InvoiceIDDataGridViewTextBoxColumn1, "InvoiceIDDataGridViewTextBoxColumn1")
        Me.InvoiceIDDataGridViewTextBoxColumn1.Name = "InvoiceIDDataGridViewTextBoxColumn1"
        Me.InvoiceIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'InvoiceDateDataGridViewTextBoxColumn2
        '
        Me.InvoiceDateDataGridViewTextBoxColumn2.DataPropertyName = "InvoiceDate"
        resources.ApplyResources(Me.InvoiceDateDataGridViewTextBoxColumn2, "InvoiceDateDataGridViewTextBoxColumn2")
        Me.InvoiceDateDataGridViewTextBoxColumn2.Name = "InvoiceDateDataGridViewTextBoxColumn2"
        Me.InvoiceDateDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TotalPaymentDataGridViewTextBoxColumn
        '
        Me.TotalPaymentDataGridViewTextBoxColumn.DataPropertyName = "TotalPayment"
        resources.ApplyResources(Me.TotalPaymentDataGridViewTextBoxColumn, "TotalPaymentDataGridViewTextBoxColumn")
        Me.TotalPaymentDataGridViewTextBoxColumn.Name = "TotalPaymentDataGridViewTextBoxColumn"
        Me.TotalPaymentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentModeDataGridViewTextBoxColumn
        '
        Me.PaymentModeDataGridViewTextBoxColumn.DataPropertyName = "PaymentMode"
        resources.ApplyResources(Me.PaymentModeDataGridViewTextBoxColumn, "PaymentModeDataGridViewTextBoxColumn")
        Me.PaymentModeDataGridViewTextBoxColumn.Name = "PaymentModeDataGridViewTextBoxColumn"
        Me.PaymentModeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentDateDataGridViewTextBoxColumn1
        '
        Me.PaymentDateDataGridViewTextBoxColumn1.DataPropertyName = "PaymentDate"
        resources.ApplyResources(Me.PaymentDateDataGridViewTextBoxColumn1, "PaymentDateDataGridViewTextBoxColumn1")
        Me.PaymentDateDataGridViewTextBoxColumn1.Name = "PaymentDateDataGridViewTextBoxColumn1"
        Me.PaymentDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PaidAmountDataGridViewTextBoxColumn
        '
        Me.PaidAmountDataGridViewTextBoxColumn.DataPropertyName = "PaidAmount"
        resources.ApplyResources(Me.PaidAmountDataGridViewTextBoxColumn, "PaidAmountDataGridViewTextBoxColumn")
        Me.PaidAmountDataGridViewTextBoxColumn.Name = "PaidAmountDataGridViewTextBoxColumn"
        Me.PaidAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BalanceDueDataGridViewTextBoxColumn
        '
        Me.BalanceDueDataGridViewTextBoxColumn.DataPropertyName = "BalanceDue"
        resources.ApplyResources(Me.BalanceDueDataGridViewTextBoxColumn, "BalanceDueDataGridViewTextBoxColumn")
        Me.BalanceDueDataGridViewTextBoxColumn.Name = "BalanceDueDataGridViewTextBoxColumn"
        Me.BalanceDueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotesDataGridViewTextBoxColumn1
        '
        Me.NotesDataGridViewTextBoxColumn1.DataPropertyName = "Notes"
        resources.ApplyResources(Me.NotesDataGridViewTextBoxColumn1, "NotesDataGridViewTextBoxColumn1")
        Me.NotesDataGridViewTextBoxColumn1.Name = "NotesDataGridViewTextBoxColumn1"
        Me.NotesDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'chkCloseReport
        '
        resources.ApplyResources(Me.chkCloseReport, "chkCloseReport")
        Me.chkCloseReport.Checked = True
        Me.chkCloseReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCloseReport.Name = "chkCloseReport"
        Me.chkCloseReport.UseVisualStyleBackColor = True
        '
        'frmReports
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.chkCloseReport)
        Me.Controls.Add(Me.gridReport)
        Me.Controls.Add(Me.btnGenReport)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tabReports)
        Me.Controls.Add(Me.gridPayment)
        Me.Controls.Add(Me.gridItems)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReports"
        Me.ShowInTaskbar = False
        Me.tabReports.ResumeLayout(False)
        Me.tabSales.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_duration.ResumeLayout(False)
        Me.Panel_duration.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.gridReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBodyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
