<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesReps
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim JoiningDateLabel As System.Windows.Forms.Label
        Dim EmployeeIDLabel As System.Windows.Forms.Label
        Dim IncentiveRateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesReps))
        Me.bnSR = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.SalesPersonalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnBack = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.dateJoin = New System.Windows.Forms.DateTimePicker()
        Me.EmployeeIDTextBox = New System.Windows.Forms.TextBox()
        Me.IncentiveRateTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.gridSalesReps = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JoiningDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastInvoiceDateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.SalesPersonalsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter()
        Me.grpTip = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        JoiningDateLabel = New System.Windows.Forms.Label()
        EmployeeIDLabel = New System.Windows.Forms.Label()
        IncentiveRateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.bnSR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnSR.SuspendLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.gridSalesReps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTip.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        resources.ApplyResources(IDLabel, "IDLabel")
        IDLabel.ForeColor = System.Drawing.Color.DimGray
        IDLabel.Name = "IDLabel"
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.ForeColor = System.Drawing.Color.DimGray
        NameLabel.Name = "NameLabel"
        '
        'JoiningDateLabel
        '
        resources.ApplyResources(JoiningDateLabel, "JoiningDateLabel")
        JoiningDateLabel.ForeColor = System.Drawing.Color.DimGray
        JoiningDateLabel.Name = "JoiningDateLabel"
        '
        'EmployeeIDLabel
        '
        resources.ApplyResources(EmployeeIDLabel, "EmployeeIDLabel")
        EmployeeIDLabel.ForeColor = System.Drawing.Color.DimGray
        EmployeeIDLabel.Name = "EmployeeIDLabel"
        '
        'IncentiveRateLabel
        '
        resources.ApplyResources(IncentiveRateLabel, "IncentiveRateLabel")
        IncentiveRateLabel.ForeColor = System.Drawing.Color.DimGray
        IncentiveRateLabel.Name = "IncentiveRateLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Name = "Label1"
        '
        'bnSR
        '
        resources.ApplyResources(Me.bnSR, "bnSR")
        Me.bnSR.AddNewItem = Me.btnAdd
        Me.bnSR.BindingSource = Me.SalesPersonalsBindingSource
        Me.bnSR.CountItem = Me.ToolStripLabel2
        Me.bnSR.DeleteItem = Me.btnDelete
        Me.bnSR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator2, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator15, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator16, Me.btnAdd, Me.tlbEdit, Me.btnDelete, Me.ToolStripSeparator17, Me.btnSave, Me.ToolStripSeparator18, Me.btnBack})
        Me.bnSR.MoveFirstItem = Me.ToolStripButton7
        Me.bnSR.MoveLastItem = Me.ToolStripButton10
        Me.bnSR.MoveNextItem = Me.ToolStripButton9
        Me.bnSR.MovePreviousItem = Me.ToolStripButton8
        Me.bnSR.Name = "bnSR"
        Me.bnSR.PositionItem = Me.ToolStripTextBox2
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAdd.Name = "btnAdd"
        '
        'SalesPersonalsBindingSource
        '
        Me.SalesPersonalsBindingSource.DataMember = "SalesPersonals"
        Me.SalesPersonalsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel2
        '
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Name = "btnDelete"
        '
        'ToolStripButton7
        '
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripButton8
        '
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripTextBox2
        '
        resources.ApplyResources(Me.ToolStripTextBox2, "ToolStripTextBox2")
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        '
        'ToolStripSeparator15
        '
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        'ToolStripButton9
        '
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'ToolStripButton10
        '
        resources.ApplyResources(Me.ToolStripButton10, "ToolStripButton10")
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripSeparator16
        '
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'tlbEdit
        '
        resources.ApplyResources(Me.tlbEdit, "tlbEdit")
        Me.tlbEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbEdit.Name = "tlbEdit"
        '
        'ToolStripSeparator17
        '
        resources.ApplyResources(Me.ToolStripSeparator17, "ToolStripSeparator17")
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        '
        'ToolStripSeparator18
        '
        resources.ApplyResources(Me.ToolStripSeparator18, "ToolStripSeparator18")
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'btnBack
        '
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.Name = "btnBack"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(IDLabel)
        Me.GroupBox6.Controls.Add(Me.IDTextBox)
        Me.GroupBox6.Controls.Add(NameLabel)
        Me.GroupBox6.Controls.Add(Me.NameTextBox)
        Me.GroupBox6.Controls.Add(JoiningDateLabel)
        Me.GroupBox6.Controls.Add(Me.dateJoin)
        Me.GroupBox6.Controls.Add(EmployeeIDLabel)
        Me.GroupBox6.Controls.Add(Me.EmployeeIDTextBox)
        Me.GroupBox6.Controls.Add(IncentiveRateLabel)
        Me.GroupBox6.Controls.Add(Me.IncentiveRateTextBox)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'IDTextBox
        '
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesPersonalsBindingSource, "ID", True))
        Me.IDTextBox.Name = "IDTextBox"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesPersonalsBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        '
        'dateJoin
        '
        resources.ApplyResources(Me.dateJoin, "dateJoin")
        ' Mono's DateTimePicker takes Text only in its own display format, so the date is bound
        ' by Value; a row without a date shows today, as .NET's picker does for empty text.
        Me.dateJoin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesPersonalsBindingSource, "JoiningDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Now))
        Me.dateJoin.Name = "dateJoin"
        '
        'EmployeeIDTextBox
        '
        resources.ApplyResources(Me.EmployeeIDTextBox, "EmployeeIDTextBox")
        Me.EmployeeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesPersonalsBindingSource, "EmployeeID", True))
        Me.EmployeeIDTextBox.Name = "EmployeeIDTextBox"
        '
        'IncentiveRateTextBox
        '
        resources.ApplyResources(Me.IncentiveRateTextBox, "IncentiveRateTextBox")
        Me.IncentiveRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesPersonalsBindingSource, "IncentiveRate", True))
        Me.IncentiveRateTextBox.Name = "IncentiveRateTextBox"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.gridSalesReps)
        Me.GroupBox5.Controls.Add(Me.bnSR)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'gridSalesReps
        '
        resources.ApplyResources(Me.gridSalesReps, "gridSalesReps")
        Me.gridSalesReps.AllowUserToAddRows = False
        Me.gridSalesReps.AllowUserToDeleteRows = False
        Me.gridSalesReps.AutoGenerateColumns = False
        Me.gridSalesReps.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridSalesReps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridSalesReps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.JoiningDateDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.LastInvoiceDateTimeDataGridViewTextBoxColumn})
        Me.gridSalesReps.DataSource = Me.SalesPersonalsBindingSource
        Me.gridSalesReps.Name = "gridSalesReps"
        Me.gridSalesReps.ReadOnly = True
        Me.gridSalesReps.RowHeadersVisible = False
        Me.gridSalesReps.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridSalesReps.StandardTab = True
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
        'JoiningDateDataGridViewTextBoxColumn
        '
        Me.JoiningDateDataGridViewTextBoxColumn.DataPropertyName = "JoiningDate"
        resources.ApplyResources(Me.JoiningDateDataGridViewTextBoxColumn, "JoiningDateDataGridViewTextBoxColumn")
        Me.JoiningDateDataGridViewTextBoxColumn.Name = "JoiningDateDataGridViewTextBoxColumn"
        Me.JoiningDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "EmployeeID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "IncentiveRate"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'LastInvoiceDateTimeDataGridViewTextBoxColumn
        '
        Me.LastInvoiceDateTimeDataGridViewTextBoxColumn.DataPropertyName = "LastInvoiceDateTime"
        resources.ApplyResources(Me.LastInvoiceDateTimeDataGridViewTextBoxColumn, "LastInvoiceDateTimeDataGridViewTextBoxColumn")
        Me.LastInvoiceDateTimeDataGridViewTextBoxColumn.Name = "LastInvoiceDateTimeDataGridViewTextBoxColumn"
        Me.LastInvoiceDateTimeDataGridViewTextBoxColumn.ReadOnly = True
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
        Me.TableAdapterManager.PaymentModeTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Me.SalesPersonalsTableAdapter
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'SalesPersonalsTableAdapter
        '
        Me.SalesPersonalsTableAdapter.ClearBeforeFill = True
        '
        'grpTip
        '
        resources.ApplyResources(Me.grpTip, "grpTip")
        Me.grpTip.Controls.Add(Label1)
        Me.grpTip.Controls.Add(Me.btnClose)
        Me.grpTip.Name = "grpTip"
        Me.grpTip.TabStop = False
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSalesReps
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.grpTip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesReps"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.bnSR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnSR.ResumeLayout(False)
        Me.bnSR.PerformLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.gridSalesReps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTip.ResumeLayout(False)
        Me.grpTip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bnSR As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents gridSalesReps As System.Windows.Forms.DataGridView
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dateJoin As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmployeeIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncentiveRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncentiveRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tlbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents grpTip As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JoiningDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastInvoiceDateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
