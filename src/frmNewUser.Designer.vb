<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewUser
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewUser))
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.UserMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserMasterTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.userMasterTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.txtNewPass2 = New System.Windows.Forms.TextBox()
        Me.txtNewPass1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtAccessLevel = New System.Windows.Forms.ComboBox()
        Me.txtNewUser = New System.Windows.Forms.ComboBox()
        Me.grpModify = New System.Windows.Forms.GroupBox()
        Me.chkAllowDelete = New System.Windows.Forms.CheckBox()
        Me.chkAllowNew = New System.Windows.Forms.CheckBox()
        Me.chkAllowEdit = New System.Windows.Forms.CheckBox()
        Me.chkAllowEditOtherAc = New System.Windows.Forms.CheckBox()
        Me.chkAllowAdminAc = New System.Windows.Forms.CheckBox()
        Me.chkAllowEditOwnAc = New System.Windows.Forms.CheckBox()
        Me.grpAccount = New System.Windows.Forms.GroupBox()
        Me.chkCreateUser = New System.Windows.Forms.CheckBox()
        Me.grpView = New System.Windows.Forms.GroupBox()
        Me.chkAllowViewReports = New System.Windows.Forms.CheckBox()
        Me.chkAllowViewLists = New System.Windows.Forms.CheckBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnCreateUser = New System.Windows.Forms.Button()
        Me.tabUsers = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gridUsers = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccessLevelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllowEditDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllowNewDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllowDeleteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllowViewDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllowFullDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EditOwnAccountDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EditAdminDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EditOtherAccountDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AllowUndoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bnItem = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tlbItemDel = New System.Windows.Forms.ToolStripButton()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpModify.SuspendLayout()
        Me.grpAccount.SuspendLayout()
        Me.grpView.SuspendLayout()
        Me.tabUsers.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.gridUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnItem.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.DimGray
        Label1.Name = "Label1"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.ForeColor = System.Drawing.Color.DimGray
        Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.ForeColor = System.Drawing.Color.DimGray
        Label2.Name = "Label2"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.ForeColor = System.Drawing.Color.DimGray
        Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.DimGray
        Label6.Name = "Label6"
        Label6.UseMnemonic = False
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserMasterBindingSource
        '
        Me.UserMasterBindingSource.DataMember = "userMaster"
        Me.UserMasterBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'UserMasterTableAdapter
        '
        Me.UserMasterTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Me.UserMasterTableAdapter
        '
        'txtNewPass2
        '
        resources.ApplyResources(Me.txtNewPass2, "txtNewPass2")
        Me.txtNewPass2.Name = "txtNewPass2"
        '
        'txtNewPass1
        '
        resources.ApplyResources(Me.txtNewPass1, "txtNewPass1")
        Me.txtNewPass1.Name = "txtNewPass1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtAccessLevel)
        Me.GroupBox1.Controls.Add(Me.txtNewUser)
        Me.GroupBox1.Controls.Add(Me.txtNewPass2)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.txtNewPass1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txtAccessLevel
        '
        Me.txtAccessLevel.BackColor = System.Drawing.Color.AliceBlue
        Me.txtAccessLevel.DisplayMember = "ID"
        Me.txtAccessLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.txtAccessLevel, "txtAccessLevel")
        Me.txtAccessLevel.FormattingEnabled = True
        Me.txtAccessLevel.Items.AddRange(New Object() {resources.GetString("txtAccessLevel.Items"), resources.GetString("txtAccessLevel.Items1"), resources.GetString("txtAccessLevel.Items2"), resources.GetString("txtAccessLevel.Items3"), resources.GetString("txtAccessLevel.Items4")})
        Me.txtAccessLevel.Name = "txtAccessLevel"
        Me.txtAccessLevel.ValueMember = "ID"
        '
        'txtNewUser
        '
        Me.txtNewUser.BackColor = System.Drawing.Color.AliceBlue
        Me.txtNewUser.DisplayMember = "ID"
        resources.ApplyResources(Me.txtNewUser, "txtNewUser")
        Me.txtNewUser.FormattingEnabled = True
        Me.txtNewUser.Name = "txtNewUser"
        Me.txtNewUser.ValueMember = "ID"
        '
        'grpModify
        '
        Me.grpModify.Controls.Add(Me.chkAllowDelete)
        Me.grpModify.Controls.Add(Me.chkAllowNew)
        Me.grpModify.Controls.Add(Me.chkAllowEdit)
        Me.grpModify.Controls.Add(Label5)
        resources.ApplyResources(Me.grpModify, "grpModify")
        Me.grpModify.Name = "grpModify"
        Me.grpModify.TabStop = False
        '
        'chkAllowDelete
        '
        resources.ApplyResources(Me.chkAllowDelete, "chkAllowDelete")
        Me.chkAllowDelete.Checked = True
        Me.chkAllowDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowDelete.Name = "chkAllowDelete"
        Me.chkAllowDelete.UseVisualStyleBackColor = True
        '
        'chkAllowNew
        '
        resources.ApplyResources(Me.chkAllowNew, "chkAllowNew")
        Me.chkAllowNew.Checked = True
        Me.chkAllowNew.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowNew.Name = "chkAllowNew"
        Me.chkAllowNew.UseVisualStyleBackColor = True
        '
        'chkAllowEdit
        '
        resources.ApplyResources(Me.chkAllowEdit, "chkAllowEdit")
        Me.chkAllowEdit.Checked = True
        Me.chkAllowEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowEdit.Name = "chkAllowEdit"
        Me.chkAllowEdit.UseVisualStyleBackColor = True
        '
        'chkAllowEditOtherAc
        '
        resources.ApplyResources(Me.chkAllowEditOtherAc, "chkAllowEditOtherAc")
        Me.chkAllowEditOtherAc.Checked = True
        Me.chkAllowEditOtherAc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowEditOtherAc.Name = "chkAllowEditOtherAc"
        Me.chkAllowEditOtherAc.UseVisualStyleBackColor = True
        '
        'chkAllowAdminAc
        '
        resources.ApplyResources(Me.chkAllowAdminAc, "chkAllowAdminAc")
        Me.chkAllowAdminAc.Checked = True
        Me.chkAllowAdminAc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowAdminAc.Name = "chkAllowAdminAc"
        Me.chkAllowAdminAc.UseVisualStyleBackColor = True
        '
        'chkAllowEditOwnAc
        '
        resources.ApplyResources(Me.chkAllowEditOwnAc, "chkAllowEditOwnAc")
        Me.chkAllowEditOwnAc.Checked = True
        Me.chkAllowEditOwnAc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowEditOwnAc.Name = "chkAllowEditOwnAc"
        Me.chkAllowEditOwnAc.UseVisualStyleBackColor = True
        '
        'grpAccount
        '
        Me.grpAccount.Controls.Add(Me.chkCreateUser)
        Me.grpAccount.Controls.Add(Me.chkAllowEditOwnAc)
        Me.grpAccount.Controls.Add(Me.chkAllowAdminAc)
        Me.grpAccount.Controls.Add(Me.chkAllowEditOtherAc)
        resources.ApplyResources(Me.grpAccount, "grpAccount")
        Me.grpAccount.Name = "grpAccount"
        Me.grpAccount.TabStop = False
        '
        'chkCreateUser
        '
        resources.ApplyResources(Me.chkCreateUser, "chkCreateUser")
        Me.chkCreateUser.Checked = True
        Me.chkCreateUser.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCreateUser.Name = "chkCreateUser"
        Me.chkCreateUser.UseVisualStyleBackColor = True
        '
        'grpView
        '
        Me.grpView.Controls.Add(Me.chkAllowViewReports)
        Me.grpView.Controls.Add(Me.chkAllowViewLists)
        Me.grpView.Controls.Add(Label6)
        resources.ApplyResources(Me.grpView, "grpView")
        Me.grpView.Name = "grpView"
        Me.grpView.TabStop = False
        '
        'chkAllowViewReports
        '
        resources.ApplyResources(Me.chkAllowViewReports, "chkAllowViewReports")
        Me.chkAllowViewReports.Checked = True
        Me.chkAllowViewReports.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowViewReports.Name = "chkAllowViewReports"
        Me.chkAllowViewReports.UseVisualStyleBackColor = True
        '
        'chkAllowViewLists
        '
        resources.ApplyResources(Me.chkAllowViewLists, "chkAllowViewLists")
        Me.chkAllowViewLists.Checked = True
        Me.chkAllowViewLists.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowViewLists.Name = "chkAllowViewLists"
        Me.chkAllowViewLists.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCreateUser
        '
        resources.ApplyResources(Me.btnCreateUser, "btnCreateUser")
        Me.btnCreateUser.Name = "btnCreateUser"
        Me.btnCreateUser.UseVisualStyleBackColor = True
        '
        'tabUsers
        '
        Me.tabUsers.Controls.Add(Me.TabPage1)
        Me.tabUsers.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.tabUsers, "tabUsers")
        Me.tabUsers.Name = "tabUsers"
        Me.tabUsers.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnClose)
        Me.TabPage1.Controls.Add(Me.grpModify)
        Me.TabPage1.Controls.Add(Me.btnCreateUser)
        Me.TabPage1.Controls.Add(Me.grpView)
        Me.TabPage1.Controls.Add(Me.grpAccount)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.gridUsers)
        Me.TabPage2.Controls.Add(Me.bnItem)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gridUsers
        '
        Me.gridUsers.AllowUserToAddRows = False
        Me.gridUsers.AllowUserToDeleteRows = False
        Me.gridUsers.AutoGenerateColumns = False
        Me.gridUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AccessLevelDataGridViewTextBoxColumn, Me.PasswordDataGridViewTextBoxColumn, Me.AllowEditDataGridViewCheckBoxColumn, Me.AllowNewDataGridViewCheckBoxColumn, Me.AllowDeleteDataGridViewCheckBoxColumn, Me.AllowViewDataGridViewCheckBoxColumn, Me.AllowFullDataGridViewCheckBoxColumn, Me.EditOwnAccountDataGridViewCheckBoxColumn, Me.EditAdminDataGridViewCheckBoxColumn, Me.EditOtherAccountDataGridViewCheckBoxColumn, Me.AllowUndoDataGridViewCheckBoxColumn})
        Me.gridUsers.DataSource = Me.UserMasterBindingSource
        resources.ApplyResources(Me.gridUsers, "gridUsers")
        Me.gridUsers.MultiSelect = False
        Me.gridUsers.Name = "gridUsers"
        Me.gridUsers.ReadOnly = True
        Me.gridUsers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'AccessLevelDataGridViewTextBoxColumn
        '
        Me.AccessLevelDataGridViewTextBoxColumn.DataPropertyName = "AccessLevel"
        resources.ApplyResources(Me.AccessLevelDataGridViewTextBoxColumn, "AccessLevelDataGridViewTextBoxColumn")
        Me.AccessLevelDataGridViewTextBoxColumn.Name = "AccessLevelDataGridViewTextBoxColumn"
        Me.AccessLevelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "Password"
        resources.ApplyResources(Me.PasswordDataGridViewTextBoxColumn, "PasswordDataGridViewTextBoxColumn")
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        Me.PasswordDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AllowEditDataGridViewCheckBoxColumn
        '
        Me.AllowEditDataGridViewCheckBoxColumn.DataPropertyName = "AllowEdit"
        resources.ApplyResources(Me.AllowEditDataGridViewCheckBoxColumn, "AllowEditDataGridViewCheckBoxColumn")
        Me.AllowEditDataGridViewCheckBoxColumn.Name = "AllowEditDataGridViewCheckBoxColumn"
        Me.AllowEditDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllowNewDataGridViewCheckBoxColumn
        '
        Me.AllowNewDataGridViewCheckBoxColumn.DataPropertyName = "AllowNew"
        resources.ApplyResources(Me.AllowNewDataGridViewCheckBoxColumn, "AllowNewDataGridViewCheckBoxColumn")
        Me.AllowNewDataGridViewCheckBoxColumn.Name = "AllowNewDataGridViewCheckBoxColumn"
        Me.AllowNewDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllowDeleteDataGridViewCheckBoxColumn
        '
        Me.AllowDeleteDataGridViewCheckBoxColumn.DataPropertyName = "AllowDelete"
        resources.ApplyResources(Me.AllowDeleteDataGridViewCheckBoxColumn, "AllowDeleteDataGridViewCheckBoxColumn")
        Me.AllowDeleteDataGridViewCheckBoxColumn.Name = "AllowDeleteDataGridViewCheckBoxColumn"
        Me.AllowDeleteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllowViewDataGridViewCheckBoxColumn
        '
        Me.AllowViewDataGridViewCheckBoxColumn.DataPropertyName = "AllowView"
        resources.ApplyResources(Me.AllowViewDataGridViewCheckBoxColumn, "AllowViewDataGridViewCheckBoxColumn")
        Me.AllowViewDataGridViewCheckBoxColumn.Name = "AllowViewDataGridViewCheckBoxColumn"
        Me.AllowViewDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllowFullDataGridViewCheckBoxColumn
        '
        Me.AllowFullDataGridViewCheckBoxColumn.DataPropertyName = "AllowFull"
        resources.ApplyResources(Me.AllowFullDataGridViewCheckBoxColumn, "AllowFullDataGridViewCheckBoxColumn")
        Me.AllowFullDataGridViewCheckBoxColumn.Name = "AllowFullDataGridViewCheckBoxColumn"
        Me.AllowFullDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'EditOwnAccountDataGridViewCheckBoxColumn
        '
        Me.EditOwnAccountDataGridViewCheckBoxColumn.DataPropertyName = "EditOwnAccount"
        resources.ApplyResources(Me.EditOwnAccountDataGridViewCheckBoxColumn, "EditOwnAccountDataGridViewCheckBoxColumn")
        Me.EditOwnAccountDataGridViewCheckBoxColumn.Name = "EditOwnAccountDataGridViewCheckBoxColumn"
        Me.EditOwnAccountDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'EditAdminDataGridViewCheckBoxColumn
        '
        Me.EditAdminDataGridViewCheckBoxColumn.DataPropertyName = "EditAdmin"
        resources.ApplyResources(Me.EditAdminDataGridViewCheckBoxColumn, "EditAdminDataGridViewCheckBoxColumn")
        Me.EditAdminDataGridViewCheckBoxColumn.Name = "EditAdminDataGridViewCheckBoxColumn"
        Me.EditAdminDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'EditOtherAccountDataGridViewCheckBoxColumn
        '
        Me.EditOtherAccountDataGridViewCheckBoxColumn.DataPropertyName = "EditOtherAccount"
        resources.ApplyResources(Me.EditOtherAccountDataGridViewCheckBoxColumn, "EditOtherAccountDataGridViewCheckBoxColumn")
        Me.EditOtherAccountDataGridViewCheckBoxColumn.Name = "EditOtherAccountDataGridViewCheckBoxColumn"
        Me.EditOtherAccountDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AllowUndoDataGridViewCheckBoxColumn
        '
        Me.AllowUndoDataGridViewCheckBoxColumn.DataPropertyName = "AllowUndo"
        resources.ApplyResources(Me.AllowUndoDataGridViewCheckBoxColumn, "AllowUndoDataGridViewCheckBoxColumn")
        Me.AllowUndoDataGridViewCheckBoxColumn.Name = "AllowUndoDataGridViewCheckBoxColumn"
        Me.AllowUndoDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'bnItem
        '
        Me.bnItem.AddNewItem = Nothing
        resources.ApplyResources(Me.bnItem, "bnItem")
        Me.bnItem.CountItem = Nothing
        Me.bnItem.DeleteItem = Nothing
        Me.bnItem.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.bnItem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbItemDel})
        Me.bnItem.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.bnItem.MoveFirstItem = Nothing
        Me.bnItem.MoveLastItem = Nothing
        Me.bnItem.MoveNextItem = Nothing
        Me.bnItem.MovePreviousItem = Nothing
        Me.bnItem.Name = "bnItem"
        Me.bnItem.PositionItem = Nothing
        '
        'tlbItemDel
        '
        resources.ApplyResources(Me.tlbItemDel, "tlbItemDel")
        Me.tlbItemDel.Name = "tlbItemDel"
        '
        'frmNewUser
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabUsers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewUser"
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpModify.ResumeLayout(False)
        Me.grpModify.PerformLayout()
        Me.grpAccount.ResumeLayout(False)
        Me.grpAccount.PerformLayout()
        Me.grpView.ResumeLayout(False)
        Me.grpView.PerformLayout()
        Me.tabUsers.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gridUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnItem.ResumeLayout(False)
        Me.bnItem.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents UserMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserMasterTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.userMasterTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtNewPass2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPass1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAccessLevel As System.Windows.Forms.ComboBox
    Friend WithEvents txtNewUser As System.Windows.Forms.ComboBox
    Friend WithEvents grpModify As System.Windows.Forms.GroupBox
    Friend WithEvents chkAllowDelete As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowNew As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowEdit As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowEditOtherAc As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowAdminAc As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowEditOwnAc As System.Windows.Forms.CheckBox
    Friend WithEvents grpAccount As System.Windows.Forms.GroupBox
    Friend WithEvents grpView As System.Windows.Forms.GroupBox
    Friend WithEvents chkAllowViewReports As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowViewLists As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCreateUser As System.Windows.Forms.Button
    Friend WithEvents chkCreateUser As System.Windows.Forms.CheckBox
    Friend WithEvents tabUsers As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents bnItem As System.Windows.Forms.BindingNavigator
    Friend WithEvents tlbItemDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gridUsers As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccessLevelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllowEditDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllowNewDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllowDeleteDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllowViewDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllowFullDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EditOwnAccountDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EditAdminDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EditOtherAccountDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AllowUndoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
