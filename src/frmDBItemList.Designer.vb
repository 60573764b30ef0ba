<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBItemList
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBItemList))
        Me.gridRecords = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.cmbRecordsBy = New System.Windows.Forms.ComboBox()
        Me.panelSearchBy = New System.Windows.Forms.Panel()
        Me.btnAddRecord = New System.Windows.Forms.Button()
        Me.btnCloseItems = New System.Windows.Forms.Button()
        Me.ProductsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter()
        Me.bs = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtInvoiceID = New System.Windows.Forms.TextBox()
        Me.txtItemQty = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.txtInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.gridRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelSearchBy.SuspendLayout()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.ForeColor = System.Drawing.Color.DimGray
        Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.DimGray
        Label1.Name = "Label1"
        '
        'gridRecords
        '
        resources.ApplyResources(Me.gridRecords, "gridRecords")
        Me.gridRecords.AllowUserToAddRows = False
        Me.gridRecords.AllowUserToDeleteRows = False
        Me.gridRecords.AutoGenerateColumns = False
        Me.gridRecords.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridRecords.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridRecords.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.UnitPriceDataGridViewTextBoxColumn, Me.StockCountDataGridViewTextBoxColumn})
        Me.gridRecords.DataSource = Me.ProductsBindingSource
        Me.gridRecords.MultiSelect = False
        Me.gridRecords.Name = "gridRecords"
        Me.gridRecords.ReadOnly = True
        Me.gridRecords.RowHeadersVisible = False
        Me.gridRecords.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridRecords.StandardTab = True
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
        'UnitPriceDataGridViewTextBoxColumn
        '
        Me.UnitPriceDataGridViewTextBoxColumn.DataPropertyName = "UnitPrice"
        resources.ApplyResources(Me.UnitPriceDataGridViewTextBoxColumn, "UnitPriceDataGridViewTextBoxColumn")
        Me.UnitPriceDataGridViewTextBoxColumn.Name = "UnitPriceDataGridViewTextBoxColumn"
        Me.UnitPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StockCountDataGridViewTextBoxColumn
        '
        Me.StockCountDataGridViewTextBoxColumn.DataPropertyName = "StockCount"
        resources.ApplyResources(Me.StockCountDataGridViewTextBoxColumn, "StockCountDataGridViewTextBoxColumn")
        Me.StockCountDataGridViewTextBoxColumn.Name = "StockCountDataGridViewTextBoxColumn"
        Me.StockCountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "Products"
        Me.ProductsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRecordsBy
        '
        resources.ApplyResources(Me.cmbRecordsBy, "cmbRecordsBy")
        Me.cmbRecordsBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsBy.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsBy.DataSource = Me.ProductsBindingSource
        Me.cmbRecordsBy.DisplayMember = "Name"
        Me.cmbRecordsBy.FormattingEnabled = True
        Me.cmbRecordsBy.Name = "cmbRecordsBy"
        '
        'panelSearchBy
        '
        resources.ApplyResources(Me.panelSearchBy, "panelSearchBy")
        Me.panelSearchBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSearchBy.Controls.Add(Me.cmbRecordsBy)
        Me.panelSearchBy.Name = "panelSearchBy"
        '
        'btnAddRecord
        '
        resources.ApplyResources(Me.btnAddRecord, "btnAddRecord")
        Me.btnAddRecord.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAddRecord.Name = "btnAddRecord"
        Me.btnAddRecord.UseVisualStyleBackColor = True
        '
        'btnCloseItems
        '
        resources.ApplyResources(Me.btnCloseItems, "btnCloseItems")
        Me.btnCloseItems.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCloseItems.Name = "btnCloseItems"
        Me.btnCloseItems.UseVisualStyleBackColor = True
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'txtInvoiceID
        '
        resources.ApplyResources(Me.txtInvoiceID, "txtInvoiceID")
        Me.txtInvoiceID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtInvoiceID.Name = "txtInvoiceID"
        '
        'txtItemQty
        '
        resources.ApplyResources(Me.txtItemQty, "txtItemQty")
        Me.txtItemQty.Name = "txtItemQty"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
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
        'txtInvoiceDate
        '
        resources.ApplyResources(Me.txtInvoiceDate, "txtInvoiceDate")
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        '
        'frmDBItemList
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnCloseItems
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtItemQty)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.panelSearchBy)
        Me.Controls.Add(Me.gridRecords)
        Me.Controls.Add(Me.txtInvoiceID)
        Me.Controls.Add(Me.btnCloseItems)
        Me.Controls.Add(Me.btnAddRecord)
        Me.Controls.Add(Me.txtInvoiceDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDBItemList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.gridRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelSearchBy.ResumeLayout(False)
        CType(Me.bs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridRecords As System.Windows.Forms.DataGridView
    Friend WithEvents cmbRecordsBy As System.Windows.Forms.ComboBox
    Friend WithEvents panelSearchBy As System.Windows.Forms.Panel
    Friend WithEvents btnAddRecord As System.Windows.Forms.Button
    Friend WithEvents btnCloseItems As System.Windows.Forms.Button
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents bs As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtInvoiceID As System.Windows.Forms.TextBox
    Friend WithEvents txtItemQty As System.Windows.Forms.TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtInvoiceDate As System.Windows.Forms.DateTimePicker
End Class
