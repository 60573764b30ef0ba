<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Dim lblUserName As System.Windows.Forms.Label
        Dim lblPassword As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.tabDBEditor = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.panelField = New System.Windows.Forms.Panel()
        Me.txtUserID = New System.Windows.Forms.ComboBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtUserChange = New System.Windows.Forms.ComboBox()
        Me.txtNewPass2 = New System.Windows.Forms.TextBox()
        Me.txtOldPass = New System.Windows.Forms.TextBox()
        Me.txtNewPass1 = New System.Windows.Forms.TextBox()
        Me.btnChangePassword = New System.Windows.Forms.Button()
        Me.chkAutoLogin = New System.Windows.Forms.CheckBox()
        Me.chkSavePass = New System.Windows.Forms.CheckBox()
        Me.gridUser = New System.Windows.Forms.DataGridView()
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
        Me.UserMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.UserMasterTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.userMasterTableAdapter()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.DefaultUserTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.defaultUserTableAdapter()
        Me.DefaultUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        lblUserName = New System.Windows.Forms.Label()
        lblPassword = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.tabDBEditor.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.panelField.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.gridUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUserName
        '
        resources.ApplyResources(lblUserName, "Label10")
        lblUserName.ForeColor = System.Drawing.Color.DimGray
        lblUserName.Name = "Label10"
        '
        'lblPassword
        '
        resources.ApplyResources(lblPassword, "Label13")
        lblPassword.ForeColor = System.Drawing.Color.DimGray
        lblPassword.Name = "Label13"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label1")
        Label4.ForeColor = System.Drawing.Color.DimGray
        Label4.Name = "Label1"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label2")
        Label3.ForeColor = System.Drawing.Color.DimGray
        Label3.Name = "Label2"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label3")
        Label2.ForeColor = System.Drawing.Color.DimGray
        Label2.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label4")
        Label1.ForeColor = System.Drawing.Color.DimGray
        Label1.Name = "Label4"
        '
        'tabDBEditor
        '
        Me.tabDBEditor.Controls.Add(Me.TabPage2)
        Me.tabDBEditor.Controls.Add(Me.TabPage1)
        resources.ApplyResources(Me.tabDBEditor, "tabDBEditor")
        Me.tabDBEditor.Name = "tabDBEditor"
        Me.tabDBEditor.SelectedIndex = 0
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
        Me.panelField.Controls.Add(Me.txtUserID)
        Me.panelField.Controls.Add(lblUserName)
        Me.panelField.Controls.Add(lblPassword)
        Me.panelField.Controls.Add(Me.txtPassword)
        resources.ApplyResources(Me.panelField, "panelField")
        Me.panelField.Name = "panelField"
        '
        'txtUserID
        '
        Me.txtUserID.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUserID.DisplayMember = "ID"
        resources.ApplyResources(Me.txtUserID, "txtUserID")
        Me.txtUserID.FormattingEnabled = True
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.ValueMember = "ID"
        '
        'txtPassword
        '
        resources.ApplyResources(Me.txtPassword, "txtPassword")
        Me.txtPassword.Name = "txtPassword"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtUserChange)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Me.txtNewPass2)
        Me.TabPage1.Controls.Add(Me.txtOldPass)
        Me.TabPage1.Controls.Add(Me.txtNewPass1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtUserChange
        '
        Me.txtUserChange.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUserChange.DisplayMember = "ID"
        resources.ApplyResources(Me.txtUserChange, "txtUserChange")
        Me.txtUserChange.FormattingEnabled = True
        Me.txtUserChange.Name = "txtUserChange"
        Me.txtUserChange.ValueMember = "ID"
        '
        'txtNewPass2
        '
        resources.ApplyResources(Me.txtNewPass2, "txtNewPass2")
        Me.txtNewPass2.Name = "txtNewPass2"
        '
        'txtOldPass
        '
        resources.ApplyResources(Me.txtOldPass, "txtOldPass")
        Me.txtOldPass.Name = "txtOldPass"
        '
        'txtNewPass1
        '
        resources.ApplyResources(Me.txtNewPass1, "txtNewPass1")
        Me.txtNewPass1.Name = "txtNewPass1"
        '
        'btnChangePassword
        '
        resources.ApplyResources(Me.btnChangePassword, "btnChangePassword")
        Me.btnChangePassword.Name = "btnChangePassword"
        Me.btnChangePassword.UseVisualStyleBackColor = True
        '
        'chkAutoLogin
        '
        resources.ApplyResources(Me.chkAutoLogin, "chkAutoLogin")
        Me.chkAutoLogin.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoLogin.Name = "chkAutoLogin"
        Me.chkAutoLogin.UseVisualStyleBackColor = False
        '
        'chkSavePass
        '
        resources.ApplyResources(Me.chkSavePass, "chkSavePass")
        Me.chkSavePass.BackColor = System.Drawing.Color.Transparent
        Me.chkSavePass.Checked = True
        Me.chkSavePass.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSavePass.Name = "chkSavePass"
        Me.chkSavePass.UseVisualStyleBackColor = False
        '
        'gridUser
        '
        Me.gridUser.AutoGenerateColumns = False
        Me.gridUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridUser.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AccessLevelDataGridViewTextBoxColumn, Me.PasswordDataGridViewTextBoxColumn, Me.AllowEditDataGridViewCheckBoxColumn, Me.AllowNewDataGridViewCheckBoxColumn, Me.AllowDeleteDataGridViewCheckBoxColumn, Me.AllowViewDataGridViewCheckBoxColumn, Me.AllowFullDataGridViewCheckBoxColumn, Me.EditOwnAccountDataGridViewCheckBoxColumn, Me.EditAdminDataGridViewCheckBoxColumn, Me.EditOtherAccountDataGridViewCheckBoxColumn, Me.AllowUndoDataGridViewCheckBoxColumn})
        Me.gridUser.DataSource = Me.UserMasterBindingSource
        resources.ApplyResources(Me.gridUser, "gridUser")
        Me.gridUser.Name = "gridUser"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'AccessLevelDataGridViewTextBoxColumn
        '
        Me.AccessLevelDataGridViewTextBoxColumn.DataPropertyName = "AccessLevel"
        resources.ApplyResources(Me.AccessLevelDataGridViewTextBoxColumn, "AccessLevelDataGridViewTextBoxColumn")
        Me.AccessLevelDataGridViewTextBoxColumn.Name = "AccessLevelDataGridViewTextBoxColumn"
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "Password"
        resources.ApplyResources(Me.PasswordDataGridViewTextBoxColumn, "PasswordDataGridViewTextBoxColumn")
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        '
        'AllowEditDataGridViewCheckBoxColumn
        '
        Me.AllowEditDataGridViewCheckBoxColumn.DataPropertyName = "AllowEdit"
        resources.ApplyResources(Me.AllowEditDataGridViewCheckBoxColumn, "AllowEditDataGridViewCheckBoxColumn")
        Me.AllowEditDataGridViewCheckBoxColumn.Name = "AllowEditDataGridViewCheckBoxColumn"
        '
        'AllowNewDataGridViewCheckBoxColumn
        '
        Me.AllowNewDataGridViewCheckBoxColumn.DataPropertyName = "AllowNew"
        resources.ApplyResources(Me.AllowNewDataGridViewCheckBoxColumn, "AllowNewDataGridViewCheckBoxColumn")
        Me.AllowNewDataGridViewCheckBoxColumn.Name = "AllowNewDataGridViewCheckBoxColumn"
        '
        'AllowDeleteDataGridViewCheckBoxColumn
        '
        Me.AllowDeleteDataGridViewCheckBoxColumn.DataPropertyName = "AllowDelete"
        resources.ApplyResources(Me.AllowDeleteDataGridViewCheckBoxColumn, "AllowDeleteDataGridViewCheckBoxColumn")
        Me.AllowDeleteDataGridViewCheckBoxColumn.Name = "AllowDeleteDataGridViewCheckBoxColumn"
        '
        'AllowViewDataGridViewCheckBoxColumn
        '
        Me.AllowViewDataGridViewCheckBoxColumn.DataPropertyName = "AllowView"
        resources.ApplyResources(Me.AllowViewDataGridViewCheckBoxColumn, "AllowViewDataGridViewCheckBoxColumn")
        Me.AllowViewDataGridViewCheckBoxColumn.Name = "AllowViewDataGridViewCheckBoxColumn"
        '
        'AllowFullDataGridViewCheckBoxColumn
        '
        Me.AllowFullDataGridViewCheckBoxColumn.DataPropertyName = "AllowFull"
        resources.ApplyResources(Me.AllowFullDataGridViewCheckBoxColumn, "AllowFullDataGridViewCheckBoxColumn")
        Me.AllowFullDataGridViewCheckBoxColumn.Name = "AllowFullDataGridViewCheckBoxColumn"
        '
        'EditOwnAccountDataGridViewCheckBoxColumn
        '
        Me.EditOwnAccountDataGridViewCheckBoxColumn.DataPropertyName = "EditOwnAccount"
        resources.ApplyResources(Me.EditOwnAccountDataGridViewCheckBoxColumn, "EditOwnAccountDataGridViewCheckBoxColumn")
        Me.EditOwnAccountDataGridViewCheckBoxColumn.Name = "EditOwnAccountDataGridViewCheckBoxColumn"
        '
        'EditAdminDataGridViewCheckBoxColumn
        '
        Me.EditAdminDataGridViewCheckBoxColumn.DataPropertyName = "EditAdmin"
        resources.ApplyResources(Me.EditAdminDataGridViewCheckBoxColumn, "EditAdminDataGridViewCheckBoxColumn")
        Me.EditAdminDataGridViewCheckBoxColumn.Name = "EditAdminDataGridViewCheckBoxColumn"
        '
        'EditOtherAccountDataGridViewCheckBoxColumn
        '
        Me.EditOtherAccountDataGridViewCheckBoxColumn.DataPropertyName = "EditOtherAccount"
        resources.ApplyResources(Me.EditOtherAccountDataGridViewCheckBoxColumn, "EditOtherAccountDataGridViewCheckBoxColumn")
        Me.EditOtherAccountDataGridViewCheckBoxColumn.Name = "EditOtherAccountDataGridViewCheckBoxColumn"
        '
        'AllowUndoDataGridViewCheckBoxColumn
        '
        Me.AllowUndoDataGridViewCheckBoxColumn.DataPropertyName = "AllowUndo"
        resources.ApplyResources(Me.AllowUndoDataGridViewCheckBoxColumn, "AllowUndoDataGridViewCheckBoxColumn")
        Me.AllowUndoDataGridViewCheckBoxColumn.Name = "AllowUndoDataGridViewCheckBoxColumn"
        '
        'UserMasterBindingSource
        '
        Me.UserMasterBindingSource.DataMember = "userMaster"
        Me.UserMasterBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserMasterTableAdapter
        '
        Me.UserMasterTableAdapter.ClearBeforeFill = True
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DefaultUserTableAdapter
        '
        Me.DefaultUserTableAdapter.ClearBeforeFill = True
        '
        'DefaultUserBindingSource
        '
        Me.DefaultUserBindingSource.DataMember = "defaultUser"
        Me.DefaultUserBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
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
        'frmLogin
        '
        Me.AcceptButton = Me.btnOk
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ControlBox = False
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.chkAutoLogin)
        Me.Controls.Add(Me.chkSavePass)
        Me.Controls.Add(Me.gridUser)
        Me.Controls.Add(Me.tabDBEditor)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnChangePassword)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.tabDBEditor.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.panelField.ResumeLayout(False)
        Me.panelField.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.gridUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabDBEditor As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents panelField As System.Windows.Forms.Panel
    Friend WithEvents txtUserID As System.Windows.Forms.ComboBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents UserMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserMasterTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.userMasterTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents gridUser As System.Windows.Forms.DataGridView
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
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSavePass As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoLogin As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtUserChange As System.Windows.Forms.ComboBox
    Friend WithEvents btnChangePassword As System.Windows.Forms.Button
    Friend WithEvents txtNewPass2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOldPass As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPass1 As System.Windows.Forms.TextBox
    Friend WithEvents DefaultUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DefaultUserTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.defaultUserTableAdapter
End Class
