<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefault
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDefault))
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbTemplate = New System.Windows.Forms.ComboBox()
        Me.DefaultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lstLanguagePri = New System.Windows.Forms.ListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lstLanguageSec = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbCompany = New System.Windows.Forms.ComboBox()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.FieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbClients = New System.Windows.Forms.ComboBox()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkClientID = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.chkShipCost = New System.Windows.Forms.CheckBox()
        Me.chkRefNo = New System.Windows.Forms.CheckBox()
        Me.chkPO = New System.Windows.Forms.CheckBox()
        Me.chkInvoiceDueDate = New System.Windows.Forms.CheckBox()
        Me.chkSalesRep = New System.Windows.Forms.CheckBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.txtCurrentID = New System.Windows.Forms.TextBox()
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDefaultProfile = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DefaultsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.DefaultsTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.gridDefault = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbProfile = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bnProfile = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tlbDel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbSet = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbClose = New System.Windows.Forms.ToolStripButton()
        Me.ProfileTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProfileTableAdapter()
        Me.CurrencyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter()
        Me.FieldsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.CompanyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.ClientsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnProfile.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmbTemplate)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'cmbTemplate
        '
        Me.cmbTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbTemplate, "cmbTemplate")
        Me.cmbTemplate.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbTemplate.FormattingEnabled = True
        Me.cmbTemplate.Items.AddRange(New Object() {resources.GetString("cmbTemplate.Items"), resources.GetString("cmbTemplate.Items1"), resources.GetString("cmbTemplate.Items2")})
        Me.cmbTemplate.Name = "cmbTemplate"
        '
        'DefaultsBindingSource
        '
        Me.DefaultsBindingSource.DataMember = "Defaults"
        Me.DefaultsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguagePri, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lstLanguageSec, 1, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lstLanguagePri
        '
        Me.lstLanguagePri.BackColor = System.Drawing.Color.AliceBlue
        Me.lstLanguagePri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguagePri.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.DefaultsBindingSource, "primaryLanguageID", True))
        Me.lstLanguagePri.ForeColor = System.Drawing.Color.Firebrick
        Me.lstLanguagePri.FormattingEnabled = True
        resources.ApplyResources(Me.lstLanguagePri, "lstLanguagePri")
        Me.lstLanguagePri.Items.AddRange(New Object() {resources.GetString("lstLanguagePri.Items"), resources.GetString("lstLanguagePri.Items1")})
        Me.lstLanguagePri.Name = "lstLanguagePri"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Name = "Label10"
        '
        'lstLanguageSec
        '
        Me.lstLanguageSec.BackColor = System.Drawing.Color.AliceBlue
        Me.lstLanguageSec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstLanguageSec.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.DefaultsBindingSource, "secondaryLanguageID", True))
        Me.lstLanguageSec.ForeColor = System.Drawing.Color.IndianRed
        Me.lstLanguageSec.FormattingEnabled = True
        resources.ApplyResources(Me.lstLanguageSec, "lstLanguageSec")
        Me.lstLanguageSec.Items.AddRange(New Object() {resources.GetString("lstLanguageSec.Items"), resources.GetString("lstLanguageSec.Items1")})
        Me.lstLanguageSec.Name = "lstLanguageSec"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.cmbCompany)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.cmbClients)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Name = "Label4"
        '
        'cmbCompany
        '
        Me.cmbCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCompany.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "companyName", True))
        Me.cmbCompany.DataSource = Me.CompanyBindingSource
        Me.cmbCompany.DisplayMember = "Name"
        resources.ApplyResources(Me.cmbCompany, "cmbCompany")
        Me.cmbCompany.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbCompany.FormattingEnabled = True
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.ValueMember = "ID"
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Name = "Label3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Name = "Label6"
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "templateID", True))
        Me.ComboBox3.DataSource = Me.FieldsBindingSource
        Me.ComboBox3.DisplayMember = "Type"
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Firebrick
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.ValueMember = "ID"
        '
        'FieldsBindingSource
        '
        Me.FieldsBindingSource.DataMember = "Fields"
        Me.FieldsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "currency", True))
        Me.ComboBox2.DataSource = Me.CurrencyBindingSource
        Me.ComboBox2.DisplayMember = "Symbol"
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.ValueMember = "ID"
        '
        'CurrencyBindingSource
        '
        Me.CurrencyBindingSource.DataMember = "Currency"
        Me.CurrencyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'cmbClients
        '
        Me.cmbClients.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClients.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClients.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbClients.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "clientName", True))
        Me.cmbClients.DataSource = Me.ClientsBindingSource
        Me.cmbClients.DisplayMember = "Name"
        resources.ApplyResources(Me.cmbClients, "cmbClients")
        Me.cmbClients.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbClients.FormattingEnabled = True
        Me.cmbClients.Name = "cmbClients"
        Me.cmbClients.ValueMember = "ID"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel1)
        Me.GroupBox7.Controls.Add(Me.chkClientID)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.txtNotes)
        Me.GroupBox7.Controls.Add(Me.chkShipCost)
        Me.GroupBox7.Controls.Add(Me.chkRefNo)
        Me.GroupBox7.Controls.Add(Me.chkPO)
        Me.GroupBox7.Controls.Add(Me.chkInvoiceDueDate)
        Me.GroupBox7.Controls.Add(Me.chkSalesRep)
        Me.GroupBox7.Controls.Add(Me.IDTextBox)
        Me.GroupBox7.Controls.Add(Me.txtCurrentID)
        Me.GroupBox7.Controls.Add(Me.txtDefaultProfile)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'chkClientID
        '
        resources.ApplyResources(Me.chkClientID, "chkClientID")
        Me.chkClientID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "clientID", True))
        Me.chkClientID.ForeColor = System.Drawing.Color.DimGray
        Me.chkClientID.Name = "chkClientID"
        Me.chkClientID.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Name = "Label1"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "notes", True))
        resources.ApplyResources(Me.txtNotes, "txtNotes")
        Me.txtNotes.ForeColor = System.Drawing.Color.Navy
        Me.txtNotes.Name = "txtNotes"
        '
        'chkShipCost
        '
        resources.ApplyResources(Me.chkShipCost, "chkShipCost")
        Me.chkShipCost.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "shipCost", True))
        Me.chkShipCost.ForeColor = System.Drawing.Color.DimGray
        Me.chkShipCost.Name = "chkShipCost"
        Me.chkShipCost.UseVisualStyleBackColor = True
        '
        'chkRefNo
        '
        resources.ApplyResources(Me.chkRefNo, "chkRefNo")
        Me.chkRefNo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "refNo", True))
        Me.chkRefNo.ForeColor = System.Drawing.Color.DimGray
        Me.chkRefNo.Name = "chkRefNo"
        Me.chkRefNo.UseVisualStyleBackColor = True
        '
        'chkPO
        '
        resources.ApplyResources(Me.chkPO, "chkPO")
        Me.chkPO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "poNo", True))
        Me.chkPO.ForeColor = System.Drawing.Color.DimGray
        Me.chkPO.Name = "chkPO"
        Me.chkPO.UseVisualStyleBackColor = True
        '
        'chkInvoiceDueDate
        '
        resources.ApplyResources(Me.chkInvoiceDueDate, "chkInvoiceDueDate")
        Me.chkInvoiceDueDate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "dueDays", True))
        Me.chkInvoiceDueDate.ForeColor = System.Drawing.Color.DimGray
        Me.chkInvoiceDueDate.Name = "chkInvoiceDueDate"
        Me.chkInvoiceDueDate.UseVisualStyleBackColor = True
        '
        'chkSalesRep
        '
        resources.ApplyResources(Me.chkSalesRep, "chkSalesRep")
        Me.chkSalesRep.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DefaultsBindingSource, "salesRep", True))
        Me.chkSalesRep.ForeColor = System.Drawing.Color.DimGray
        Me.chkSalesRep.Name = "chkSalesRep"
        Me.chkSalesRep.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        '
        'txtCurrentID
        '
        Me.txtCurrentID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileBindingSource, "defaultProfile", True))
        resources.ApplyResources(Me.txtCurrentID, "txtCurrentID")
        Me.txtCurrentID.Name = "txtCurrentID"
        '
        'ProfileBindingSource
        '
        Me.ProfileBindingSource.DataMember = "Profile"
        Me.ProfileBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtDefaultProfile
        '
        Me.txtDefaultProfile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DefaultsBindingSource, "ID", True))
        resources.ApplyResources(Me.txtDefaultProfile, "txtDefaultProfile")
        Me.txtDefaultProfile.Name = "txtDefaultProfile"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DefaultsTableAdapter
        '
        Me.DefaultsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyTableAdapter = Nothing
        Me.TableAdapterManager.DefaultsTableAdapter = Me.DefaultsTableAdapter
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
        'gridDefault
        '
        Me.gridDefault.AutoGenerateColumns = False
        Me.gridDefault.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridDefault.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.gridDefault.DataSource = Me.DefaultsBindingSource
        resources.ApplyResources(Me.gridDefault, "gridDefault")
        Me.gridDefault.Name = "gridDefault"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "templateID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "primaryLanguageID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "secondaryLanguageID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "companyName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "clientName"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "salesRep"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "poNo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "refNo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "shipCost"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "dueDays"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "notes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "userBy"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "dateChange"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'cmbProfile
        '
        Me.cmbProfile.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProfile.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProfile.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbProfile.DataSource = Me.DefaultsBindingSource
        Me.cmbProfile.DisplayMember = "ID"
        resources.ApplyResources(Me.cmbProfile, "cmbProfile")
        Me.cmbProfile.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbProfile.FormattingEnabled = True
        Me.cmbProfile.Name = "cmbProfile"
        Me.cmbProfile.ValueMember = "profileName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Name = "Label2"
        '
        'bnProfile
        '
        Me.bnProfile.AddNewItem = Me.tlbAdd
        Me.bnProfile.BindingSource = Me.DefaultsBindingSource
        Me.bnProfile.CountItem = Nothing
        Me.bnProfile.DeleteItem = Me.tlbDel
        resources.ApplyResources(Me.bnProfile, "bnProfile")
        Me.bnProfile.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnProfile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbAdd, Me.ToolStripSeparator1, Me.tlbDel, Me.ToolStripSeparator2, Me.tlbSave, Me.ToolStripSeparator3, Me.tlbSet, Me.ToolStripSeparator4, Me.tlbClose})
        Me.bnProfile.MoveFirstItem = Nothing
        Me.bnProfile.MoveLastItem = Nothing
        Me.bnProfile.MoveNextItem = Nothing
        Me.bnProfile.MovePreviousItem = Nothing
        Me.bnProfile.Name = "bnProfile"
        Me.bnProfile.PositionItem = Nothing
        '
        'tlbAdd
        '
        Me.tlbAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.tlbAdd, "tlbAdd")
        Me.tlbAdd.Name = "tlbAdd"
        '
        'tlbDel
        '
        Me.tlbDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.tlbDel, "tlbDel")
        Me.tlbDel.Name = "tlbDel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tlbSave
        '
        Me.tlbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.tlbSave, "tlbSave")
        Me.tlbSave.Name = "tlbSave"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tlbSet
        '
        resources.ApplyResources(Me.tlbSet, "tlbSet")
        Me.tlbSet.Name = "tlbSet"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'tlbClose
        '
        Me.tlbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.tlbClose, "tlbClose")
        Me.tlbClose.Name = "tlbClose"
        '
        'ProfileTableAdapter
        '
        Me.ProfileTableAdapter.ClearBeforeFill = True
        '
        'CurrencyTableAdapter
        '
        Me.CurrencyTableAdapter.ClearBeforeFill = True
        '
        'FieldsTableAdapter
        '
        Me.FieldsTableAdapter.ClearBeforeFill = True
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'frmDefault
        '
        Me.AcceptButton = Me.btnSave
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.bnProfile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbProfile)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.gridDefault)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDefault"
        Me.ShowInTaskbar = False
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDefault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnProfile.ResumeLayout(False)
        Me.bnProfile.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstLanguagePri As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lstLanguageSec As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbClients As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkShipCost As System.Windows.Forms.CheckBox
    Friend WithEvents chkRefNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkPO As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvoiceDueDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkSalesRep As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DefaultsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.DefaultsTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents gridDefault As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbProfile As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bnProfile As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProfileTableAdapter
    Friend WithEvents chkClientID As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrencyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents FieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FieldsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.FieldsTableAdapter
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbSet As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultProfile As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrentID As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ClientsTableAdapter
End Class
