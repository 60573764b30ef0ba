<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBAddToList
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBAddToList))
        Me.gridRecordsCustomer = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactPersonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.cmbRecordsByCust = New System.Windows.Forms.ComboBox()
        Me.panelSearchBy = New System.Windows.Forms.Panel()
        Me.btnAddRecordCust = New System.Windows.Forms.Button()
        Me.btnCloseCust = New System.Windows.Forms.Button()
        Me.txtInvoiceID = New System.Windows.Forms.TextBox()
        Me.btnResetCust = New System.Windows.Forms.Button()
        Me.btnFilterCust = New System.Windows.Forms.Button()
        Me.ClientsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.tabLists = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnCloseSR = New System.Windows.Forms.Button()
        Me.gridRecordSR = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncentiveRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnResetSR = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbRecordsBySR = New System.Windows.Forms.ComboBox()
        Me.btnFilterSR = New System.Windows.Forms.Button()
        Me.btnAddSR = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gridRecordItems = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnResetItems = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbRecordsByItems = New System.Windows.Forms.ComboBox()
        Me.btnFilterItems = New System.Windows.Forms.Button()
        Me.btnAddItems = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.tabPayment = New System.Windows.Forms.TabPage()
        Me.btnClosePay = New System.Windows.Forms.Button()
        Me.gridRecordPayment = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnResetPay = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmbRecordsByPay = New System.Windows.Forms.ComboBox()
        Me.btnFilterPay = New System.Windows.Forms.Button()
        Me.btnAddPay = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SalesPersonalsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter()
        Me.ProductsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter()
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter()
        Me.btnFormClose = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.gridRecordsCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelSearchBy.SuspendLayout()
        Me.tabLists.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.gridRecordSR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.gridRecordItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tabPayment.SuspendLayout()
        CType(Me.gridRecordPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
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
        'gridRecordsCustomer
        '
        resources.ApplyResources(Me.gridRecordsCustomer, "gridRecordsCustomer")
        Me.gridRecordsCustomer.AllowUserToAddRows = False
        Me.gridRecordsCustomer.AllowUserToDeleteRows = False
        Me.gridRecordsCustomer.AutoGenerateColumns = False
        Me.gridRecordsCustomer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridRecordsCustomer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecordsCustomer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.ContactPersonDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn})
        Me.gridRecordsCustomer.DataSource = Me.ClientsBindingSource
        Me.gridRecordsCustomer.Name = "gridRecordsCustomer"
        Me.gridRecordsCustomer.ReadOnly = True
        Me.gridRecordsCustomer.RowHeadersVisible = False
        Me.gridRecordsCustomer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecordsCustomer.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContactPersonDataGridViewTextBoxColumn
        '
        Me.ContactPersonDataGridViewTextBoxColumn.DataPropertyName = "ContactPerson"
        resources.ApplyResources(Me.ContactPersonDataGridViewTextBoxColumn, "ContactPersonDataGridViewTextBoxColumn")
        Me.ContactPersonDataGridViewTextBoxColumn.Name = "ContactPersonDataGridViewTextBoxColumn"
        Me.ContactPersonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        resources.ApplyResources(Me.StatusDataGridViewTextBoxColumn, "StatusDataGridViewTextBoxColumn")
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRecordsByCust
        '
        resources.ApplyResources(Me.cmbRecordsByCust, "cmbRecordsByCust")
        Me.cmbRecordsByCust.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsByCust.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsByCust.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsByCust.DataSource = Me.ClientsBindingSource
        Me.cmbRecordsByCust.DisplayMember = "Name"
        Me.cmbRecordsByCust.FormattingEnabled = True
        Me.cmbRecordsByCust.Name = "cmbRecordsByCust"
        '
        'panelSearchBy
        '
        resources.ApplyResources(Me.panelSearchBy, "panelSearchBy")
        Me.panelSearchBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSearchBy.Controls.Add(Me.cmbRecordsByCust)
        Me.panelSearchBy.Name = "panelSearchBy"
        '
        'btnAddRecordCust
        '
        resources.ApplyResources(Me.btnAddRecordCust, "btnAddRecordCust")
        Me.btnAddRecordCust.Name = "btnAddRecordCust"
        Me.btnAddRecordCust.UseVisualStyleBackColor = True
        '
        'btnCloseCust
        '
        resources.ApplyResources(Me.btnCloseCust, "btnCloseCust")
        Me.btnCloseCust.Name = "btnCloseCust"
        Me.btnCloseCust.UseVisualStyleBackColor = True
        '
        'txtInvoiceID
        '
        resources.ApplyResources(Me.txtInvoiceID, "txtInvoiceID")
        Me.txtInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtInvoiceID.Name = "txtInvoiceID"
        '
        'btnResetCust
        '
        resources.ApplyResources(Me.btnResetCust, "btnResetCust")
        Me.btnResetCust.Name = "btnResetCust"
        Me.btnResetCust.UseVisualStyleBackColor = True
        '
        'btnFilterCust
        '
        resources.ApplyResources(Me.btnFilterCust, "btnFilterCust")
        Me.btnFilterCust.Name = "btnFilterCust"
        Me.btnFilterCust.UseVisualStyleBackColor = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Me.ClientsTableAdapter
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
        Me.TableAdapterManager.PaymentModeTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'tabLists
        '
        resources.ApplyResources(Me.tabLists, "tabLists")
        Me.tabLists.Controls.Add(Me.TabPage1)
        Me.tabLists.Controls.Add(Me.TabPage2)
        Me.tabLists.Controls.Add(Me.TabPage3)
        Me.tabLists.Controls.Add(Me.tabPayment)
        Me.tabLists.Name = "tabLists"
        Me.tabLists.SelectedIndex = 0
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.btnCloseCust)
        Me.TabPage1.Controls.Add(Me.gridRecordsCustomer)
        Me.TabPage1.Controls.Add(Me.btnResetCust)
        Me.TabPage1.Controls.Add(Me.panelSearchBy)
        Me.TabPage1.Controls.Add(Me.btnFilterCust)
        Me.TabPage1.Controls.Add(Me.btnAddRecordCust)
        Me.TabPage1.Controls.Add(Me.txtInvoiceID)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.btnCloseSR)
        Me.TabPage2.Controls.Add(Me.gridRecordSR)
        Me.TabPage2.Controls.Add(Me.btnResetSR)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.btnFilterSR)
        Me.TabPage2.Controls.Add(Me.btnAddSR)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnCloseSR
        '
        resources.ApplyResources(Me.btnCloseSR, "btnCloseSR")
        Me.btnCloseSR.Name = "btnCloseSR"
        Me.btnCloseSR.UseVisualStyleBackColor = True
        '
        'gridRecordSR
        '
        resources.ApplyResources(Me.gridRecordSR, "gridRecordSR")
        Me.gridRecordSR.AllowUserToAddRows = False
        Me.gridRecordSR.AllowUserToDeleteRows = False
        Me.gridRecordSR.AutoGenerateColumns = False
        Me.gridRecordSR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridRecordSR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecordSR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.IncentiveRateDataGridViewTextBoxColumn})
        Me.gridRecordSR.DataSource = Me.SalesPersonalsBindingSource
        Me.gridRecordSR.Name = "gridRecordSR"
        Me.gridRecordSR.ReadOnly = True
        Me.gridRecordSR.RowHeadersVisible = False
        Me.gridRecordSR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecordSR.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn1, "IDDataGridViewTextBoxColumn1")
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn1, "NameDataGridViewTextBoxColumn1")
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        Me.NameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IncentiveRateDataGridViewTextBoxColumn
        '
        Me.IncentiveRateDataGridViewTextBoxColumn.DataPropertyName = "IncentiveRate"
        resources.ApplyResources(Me.IncentiveRateDataGridViewTextBoxColumn, "IncentiveRateDataGridViewTextBoxColumn")
        Me.IncentiveRateDataGridViewTextBoxColumn.Name = "IncentiveRateDataGridViewTextBoxColumn"
        Me.IncentiveRateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SalesPersonalsBindingSource
        '
        Me.SalesPersonalsBindingSource.DataMember = "SalesPersonals"
        Me.SalesPersonalsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'btnResetSR
        '
        resources.ApplyResources(Me.btnResetSR, "btnResetSR")
        Me.btnResetSR.Name = "btnResetSR"
        Me.btnResetSR.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmbRecordsBySR)
        Me.Panel1.Name = "Panel1"
        '
        'cmbRecordsBySR
        '
        resources.ApplyResources(Me.cmbRecordsBySR, "cmbRecordsBySR")
        Me.cmbRecordsBySR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsBySR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsBySR.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsBySR.DataSource = Me.SalesPersonalsBindingSource
        Me.cmbRecordsBySR.DisplayMember = "Name"
        Me.cmbRecordsBySR.FormattingEnabled = True
        Me.cmbRecordsBySR.Name = "cmbRecordsBySR"
        '
        'btnFilterSR
        '
        resources.ApplyResources(Me.btnFilterSR, "btnFilterSR")
        Me.btnFilterSR.Name = "btnFilterSR"
        Me.btnFilterSR.UseVisualStyleBackColor = True
        '
        'btnAddSR
        '
        resources.ApplyResources(Me.btnAddSR, "btnAddSR")
        Me.btnAddSR.Name = "btnAddSR"
        Me.btnAddSR.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox1.Name = "TextBox1"
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Label3)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.gridRecordItems)
        Me.TabPage3.Controls.Add(Me.btnResetItems)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.btnFilterItems)
        Me.TabPage3.Controls.Add(Me.btnAddItems)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gridRecordItems
        '
        resources.ApplyResources(Me.gridRecordItems, "gridRecordItems")
        Me.gridRecordItems.AllowUserToAddRows = False
        Me.gridRecordItems.AllowUserToDeleteRows = False
        Me.gridRecordItems.AutoGenerateColumns = False
        Me.gridRecordItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridRecordItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecordItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.NameDataGridViewTextBoxColumn2, Me.DescriptionDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn})
        Me.gridRecordItems.DataSource = Me.ProductsBindingSource
        Me.gridRecordItems.Name = "gridRecordItems"
        Me.gridRecordItems.ReadOnly = True
        Me.gridRecordItems.RowHeadersVisible = False
        Me.gridRecordItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecordItems.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn2, "IDDataGridViewTextBoxColumn2")
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn2
        '
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn2, "NameDataGridViewTextBoxColumn2")
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        Me.NameDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        resources.ApplyResources(Me.DescriptionDataGridViewTextBoxColumn, "DescriptionDataGridViewTextBoxColumn")
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'btnResetItems
        '
        resources.ApplyResources(Me.btnResetItems, "btnResetItems")
        Me.btnResetItems.Name = "btnResetItems"
        Me.btnResetItems.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmbRecordsByItems)
        Me.Panel2.Name = "Panel2"
        '
        'cmbRecordsByItems
        '
        resources.ApplyResources(Me.cmbRecordsByItems, "cmbRecordsByItems")
        Me.cmbRecordsByItems.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsByItems.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsByItems.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsByItems.DataSource = Me.ProductsBindingSource
        Me.cmbRecordsByItems.DisplayMember = "Name"
        Me.cmbRecordsByItems.FormattingEnabled = True
        Me.cmbRecordsByItems.Name = "cmbRecordsByItems"
        '
        'btnFilterItems
        '
        resources.ApplyResources(Me.btnFilterItems, "btnFilterItems")
        Me.btnFilterItems.Name = "btnFilterItems"
        Me.btnFilterItems.UseVisualStyleBackColor = True
        '
        'btnAddItems
        '
        resources.ApplyResources(Me.btnAddItems, "btnAddItems")
        Me.btnAddItems.Name = "btnAddItems"
        Me.btnAddItems.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox2.Name = "TextBox2"
        '
        'tabPayment
        '
        resources.ApplyResources(Me.tabPayment, "tabPayment")
        Me.tabPayment.Controls.Add(Label4)
        Me.tabPayment.Controls.Add(Me.btnClosePay)
        Me.tabPayment.Controls.Add(Me.gridRecordPayment)
        Me.tabPayment.Controls.Add(Me.btnResetPay)
        Me.tabPayment.Controls.Add(Me.Panel3)
        Me.tabPayment.Controls.Add(Me.btnFilterPay)
        Me.tabPayment.Controls.Add(Me.btnAddPay)
        Me.tabPayment.Controls.Add(Me.TextBox3)
        Me.tabPayment.Name = "tabPayment"
        Me.tabPayment.UseVisualStyleBackColor = True
        '
        'btnClosePay
        '
        resources.ApplyResources(Me.btnClosePay, "btnClosePay")
        Me.btnClosePay.Name = "btnClosePay"
        Me.btnClosePay.UseVisualStyleBackColor = True
        '
        'gridRecordPayment
        '
        resources.ApplyResources(Me.gridRecordPayment, "gridRecordPayment")
        Me.gridRecordPayment.AllowUserToAddRows = False
        Me.gridRecordPayment.AllowUserToDeleteRows = False
        Me.gridRecordPayment.AutoGenerateColumns = False
        Me.gridRecordPayment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridRecordPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecordPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn3, Me.TypeDataGridViewTextBoxColumn})
        Me.gridRecordPayment.DataSource = Me.PaymentModeBindingSource
        Me.gridRecordPayment.Name = "gridRecordPayment"
        Me.gridRecordPayment.ReadOnly = True
        Me.gridRecordPayment.RowHeadersVisible = False
        Me.gridRecordPayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecordPayment.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn3, "IDDataGridViewTextBoxColumn3")
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        Me.IDDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        resources.ApplyResources(Me.TypeDataGridViewTextBoxColumn, "TypeDataGridViewTextBoxColumn")
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentModeBindingSource
        '
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'btnResetPay
        '
        resources.ApplyResources(Me.btnResetPay, "btnResetPay")
        Me.btnResetPay.Name = "btnResetPay"
        Me.btnResetPay.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmbRecordsByPay)
        Me.Panel3.Name = "Panel3"
        '
        'cmbRecordsByPay
        '
        resources.ApplyResources(Me.cmbRecordsByPay, "cmbRecordsByPay")
        Me.cmbRecordsByPay.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsByPay.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsByPay.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsByPay.DataSource = Me.PaymentModeBindingSource
        Me.cmbRecordsByPay.DisplayMember = "Type"
        Me.cmbRecordsByPay.FormattingEnabled = True
        Me.cmbRecordsByPay.Name = "cmbRecordsByPay"
        '
        'btnFilterPay
        '
        resources.ApplyResources(Me.btnFilterPay, "btnFilterPay")
        Me.btnFilterPay.Name = "btnFilterPay"
        Me.btnFilterPay.UseVisualStyleBackColor = True
        '
        'btnAddPay
        '
        resources.ApplyResources(Me.btnAddPay, "btnAddPay")
        Me.btnAddPay.Name = "btnAddPay"
        Me.btnAddPay.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox3.Name = "TextBox3"
        '
        'SalesPersonalsTableAdapter
        '
        Me.SalesPersonalsTableAdapter.ClearBeforeFill = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'PaymentModeTableAdapter
        '
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        '
        'btnFormClose
        '
        resources.ApplyResources(Me.btnFormClose, "btnFormClose")
        Me.btnFormClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFormClose.Name = "btnFormClose"
        Me.btnFormClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmDBAddToList
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.tabLists)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnFormClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDBAddToList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.gridRecordsCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelSearchBy.ResumeLayout(False)
        Me.tabLists.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.gridRecordSR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.gridRecordItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.tabPayment.ResumeLayout(False)
        Me.tabPayment.PerformLayout()
        CType(Me.gridRecordPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridRecordsCustomer As System.Windows.Forms.DataGridView
    Friend WithEvents cmbRecordsByCust As System.Windows.Forms.ComboBox
    Friend WithEvents panelSearchBy As System.Windows.Forms.Panel
    Friend WithEvents btnAddRecordCust As System.Windows.Forms.Button
    Friend WithEvents btnCloseCust As System.Windows.Forms.Button
    Friend WithEvents txtInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents btnFilterCust As System.Windows.Forms.Button
    Friend WithEvents btnResetCust As System.Windows.Forms.Button
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactPersonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabLists As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnCloseSR As System.Windows.Forms.Button
    Friend WithEvents gridRecordSR As System.Windows.Forms.DataGridView
    Friend WithEvents btnResetSR As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbRecordsBySR As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterSR As System.Windows.Forms.Button
    Friend WithEvents btnAddSR As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncentiveRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents gridRecordItems As System.Windows.Forms.DataGridView
    Friend WithEvents btnResetItems As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbRecordsByItems As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterItems As System.Windows.Forms.Button
    Friend WithEvents btnAddItems As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabPayment As System.Windows.Forms.TabPage
    Friend WithEvents btnClosePay As System.Windows.Forms.Button
    Friend WithEvents gridRecordPayment As System.Windows.Forms.DataGridView
    Friend WithEvents btnResetPay As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbRecordsByPay As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterPay As System.Windows.Forms.Button
    Friend WithEvents btnAddPay As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnFormClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
