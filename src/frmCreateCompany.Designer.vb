<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateCompany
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateCompany))
        Me.grpStep1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbCurrency = New System.Windows.Forms.ComboBox()
        Me.CurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.cmbPaymentMode = New System.Windows.Forms.ComboBox()
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtLogoPath = New System.Windows.Forms.TextBox()
        Me.txtTIN = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.btnCreateUser = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CurrencyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.CompanyTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter()
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.openFD = New System.Windows.Forms.OpenFileDialog()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.grpStep1.SuspendLayout()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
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
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.DimGray
        Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.ForeColor = System.Drawing.Color.DimGray
        Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.ForeColor = System.Drawing.Color.DimGray
        Label8.Name = "Label8"
        '
        'grpStep1
        '
        Me.grpStep1.Controls.Add(Me.Button1)
        Me.grpStep1.Controls.Add(Me.cmbCurrency)
        Me.grpStep1.Controls.Add(Me.cmbPaymentMode)
        Me.grpStep1.Controls.Add(Me.txtAddress)
        Me.grpStep1.Controls.Add(Label1)
        Me.grpStep1.Controls.Add(Label7)
        Me.grpStep1.Controls.Add(Me.txtLogoPath)
        Me.grpStep1.Controls.Add(Me.txtTIN)
        Me.grpStep1.Controls.Add(Label8)
        Me.grpStep1.Controls.Add(Label6)
        Me.grpStep1.Controls.Add(Label4)
        Me.grpStep1.Controls.Add(Me.txtEmail)
        Me.grpStep1.Controls.Add(Label3)
        Me.grpStep1.Controls.Add(Me.txtContact)
        Me.grpStep1.Controls.Add(Label2)
        Me.grpStep1.Controls.Add(Me.txtCompany)
        Me.grpStep1.Controls.Add(Label5)
        resources.ApplyResources(Me.grpStep1, "grpStep1")
        Me.grpStep1.Name = "grpStep1"
        Me.grpStep1.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbCurrency
        '
        Me.cmbCurrency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCurrency.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCurrency.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCurrency.DataSource = Me.CurrencyBindingSource
        Me.cmbCurrency.DisplayMember = "Symbol"
        resources.ApplyResources(Me.cmbCurrency, "cmbCurrency")
        Me.cmbCurrency.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbCurrency.FormattingEnabled = True
        Me.cmbCurrency.Name = "cmbCurrency"
        Me.cmbCurrency.ValueMember = "ID"
        '
        'CurrencyBindingSource
        '
        Me.CurrencyBindingSource.DataMember = "Currency"
        Me.CurrencyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbPaymentMode
        '
        Me.cmbPaymentMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbPaymentMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPaymentMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPaymentMode.DataSource = Me.PaymentModeBindingSource
        Me.cmbPaymentMode.DisplayMember = "Type"
        resources.ApplyResources(Me.cmbPaymentMode, "cmbPaymentMode")
        Me.cmbPaymentMode.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbPaymentMode.FormattingEnabled = True
        Me.cmbPaymentMode.Name = "cmbPaymentMode"
        Me.cmbPaymentMode.ValueMember = "ID"
        '
        'PaymentModeBindingSource
        '
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtAddress
        '
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.Name = "txtAddress"
        '
        'txtLogoPath
        '
        resources.ApplyResources(Me.txtLogoPath, "txtLogoPath")
        Me.txtLogoPath.Name = "txtLogoPath"
        '
        'txtTIN
        '
        resources.ApplyResources(Me.txtTIN, "txtTIN")
        Me.txtTIN.Name = "txtTIN"
        '
        'txtEmail
        '
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.Name = "txtEmail"
        '
        'txtContact
        '
        resources.ApplyResources(Me.txtContact, "txtContact")
        Me.txtContact.Name = "txtContact"
        '
        'txtCompany
        '
        resources.ApplyResources(Me.txtCompany, "txtCompany")
        Me.txtCompany.Name = "txtCompany"
        '
        'btnCreateUser
        '
        resources.ApplyResources(Me.btnCreateUser, "btnCreateUser")
        Me.btnCreateUser.Name = "btnCreateUser"
        Me.btnCreateUser.Tag = "Step1"
        Me.btnCreateUser.UseMnemonic = False
        Me.btnCreateUser.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnCreateUser)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CurrencyTableAdapter
        '
        Me.CurrencyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
        Me.TableAdapterManager.CurrencyTableAdapter = Me.CurrencyTableAdapter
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
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'PaymentModeTableAdapter
        '
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'openFD
        '
        Me.openFD.FileName = "OpenFileDialog1"
        '
        'frmCreateCompany
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.grpStep1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreateCompany"
        Me.grpStep1.ResumeLayout(False)
        Me.grpStep1.PerformLayout()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCreateUser As System.Windows.Forms.Button
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtTIN As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents cmbCurrency As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents CurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrencyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CurrencyTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PaymentModeTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtLogoPath As System.Windows.Forms.TextBox
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
