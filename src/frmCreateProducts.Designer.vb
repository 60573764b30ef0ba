<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateProduct))
        Me.grpStep1 = New System.Windows.Forms.GroupBox()
        Me.txtStockStatus = New System.Windows.Forms.ComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtStockCount = New System.Windows.Forms.TextBox()
        Me.txtStockWarnAt = New System.Windows.Forms.TextBox()
        Me.txtMRP = New System.Windows.Forms.TextBox()
        Me.txtUnitPrice = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.btnCreateUser = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Me.grpStep1.SuspendLayout()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grpStep1
        '
        Me.grpStep1.Controls.Add(Me.txtStockStatus)
        Me.grpStep1.Controls.Add(Me.txtDescription)
        Me.grpStep1.Controls.Add(Label1)
        Me.grpStep1.Controls.Add(Label7)
        Me.grpStep1.Controls.Add(Me.txtStockCount)
        Me.grpStep1.Controls.Add(Label6)
        Me.grpStep1.Controls.Add(Label4)
        Me.grpStep1.Controls.Add(Me.txtStockWarnAt)
        Me.grpStep1.Controls.Add(Me.txtMRP)
        Me.grpStep1.Controls.Add(Label3)
        Me.grpStep1.Controls.Add(Me.txtUnitPrice)
        Me.grpStep1.Controls.Add(Label2)
        Me.grpStep1.Controls.Add(Me.txtName)
        Me.grpStep1.Controls.Add(Label5)
        resources.ApplyResources(Me.grpStep1, "grpStep1")
        Me.grpStep1.Name = "grpStep1"
        Me.grpStep1.TabStop = False
        '
        'txtStockStatus
        '
        Me.txtStockStatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtStockStatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtStockStatus.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.txtStockStatus, "txtStockStatus")
        Me.txtStockStatus.ForeColor = System.Drawing.Color.Firebrick
        Me.txtStockStatus.FormattingEnabled = True
        Me.txtStockStatus.Items.AddRange(New Object() {resources.GetString("txtStockStatus.Items"), resources.GetString("txtStockStatus.Items1"), resources.GetString("txtStockStatus.Items2"), resources.GetString("txtStockStatus.Items3")})
        Me.txtStockStatus.Name = "txtStockStatus"
        '
        'txtDescription
        '
        resources.ApplyResources(Me.txtDescription, "txtDescription")
        Me.txtDescription.Name = "txtDescription"
        '
        'txtStockCount
        '
        resources.ApplyResources(Me.txtStockCount, "txtStockCount")
        Me.txtStockCount.Name = "txtStockCount"
        '
        'txtStockWarnAt
        '
        resources.ApplyResources(Me.txtStockWarnAt, "txtStockWarnAt")
        Me.txtStockWarnAt.Name = "txtStockWarnAt"
        '
        'txtMRP
        '
        resources.ApplyResources(Me.txtMRP, "txtMRP")
        Me.txtMRP.Name = "txtMRP"
        '
        'txtUnitPrice
        '
        resources.ApplyResources(Me.txtUnitPrice, "txtUnitPrice")
        Me.txtUnitPrice.Name = "txtUnitPrice"
        '
        'txtName
        '
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.Name = "txtName"
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientsTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'frmCreateProduct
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
        Me.Name = "frmCreateProduct"
        Me.grpStep1.ResumeLayout(False)
        Me.grpStep1.PerformLayout()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCreateUser As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtStockCount As System.Windows.Forms.TextBox
    Friend WithEvents txtMRP As System.Windows.Forms.TextBox
    Friend WithEvents txtUnitPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtStockStatus As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents txtStockWarnAt As System.Windows.Forms.TextBox
End Class
