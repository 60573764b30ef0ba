<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabels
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
        Dim Defined_NamesLabel As System.Windows.Forms.Label
        Dim CellAddressLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim EnglishLabel As System.Windows.Forms.Label
        Dim HindiLabel As System.Windows.Forms.Label
        Dim MarathiLabel As System.Windows.Forms.Label
        Dim LblAlrtLabels As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLabels))
        Me.bnLabel = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtDefinedName = New System.Windows.Forms.TextBox()
        Me.txtCellAddress = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtEnglish = New System.Windows.Forms.TextBox()
        Me.txtHindi = New System.Windows.Forms.TextBox()
        Me.txtMarathi = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.gridLabels = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnglishDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HindiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarathiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefinedNamesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GujaratiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunjabiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BengaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TeluguDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TamilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TermsTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.grpTip = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Defined_NamesLabel = New System.Windows.Forms.Label()
        CellAddressLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        EnglishLabel = New System.Windows.Forms.Label()
        HindiLabel = New System.Windows.Forms.Label()
        MarathiLabel = New System.Windows.Forms.Label()
        LblAlrtLabels = New System.Windows.Forms.Label()
        CType(Me.bnLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnLabel.SuspendLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.gridLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Defined_NamesLabel
        '
        resources.ApplyResources(Defined_NamesLabel, "Defined_NamesLabel")
        Defined_NamesLabel.ForeColor = System.Drawing.Color.DimGray
        Defined_NamesLabel.Name = "Defined_NamesLabel"
        '
        'CellAddressLabel
        '
        resources.ApplyResources(CellAddressLabel, "CellAddressLabel")
        CellAddressLabel.ForeColor = System.Drawing.Color.DimGray
        CellAddressLabel.Name = "CellAddressLabel"
        '
        'IDLabel
        '
        resources.ApplyResources(IDLabel, "IDLabel")
        IDLabel.ForeColor = System.Drawing.Color.DimGray
        IDLabel.Name = "IDLabel"
        '
        'EnglishLabel
        '
        resources.ApplyResources(EnglishLabel, "EnglishLabel")
        EnglishLabel.ForeColor = System.Drawing.Color.DimGray
        EnglishLabel.Name = "EnglishLabel"
        '
        'HindiLabel
        '
        resources.ApplyResources(HindiLabel, "HindiLabel")
        HindiLabel.ForeColor = System.Drawing.Color.DimGray
        HindiLabel.Name = "HindiLabel"
        '
        'MarathiLabel
        '
        resources.ApplyResources(MarathiLabel, "MarathiLabel")
        MarathiLabel.ForeColor = System.Drawing.Color.DimGray
        MarathiLabel.Name = "MarathiLabel"
        '
        'LblAlrtLabels
        '
        resources.ApplyResources(LblAlrtLabels, "Label1")
        LblAlrtLabels.ForeColor = System.Drawing.Color.Black
        LblAlrtLabels.Name = "Label1"
        '
        'bnLabel
        '
        resources.ApplyResources(Me.bnLabel, "bnLabel")
        Me.bnLabel.AddNewItem = Me.btnAdd
        Me.bnLabel.BindingSource = Me.TermsBindingSource
        Me.bnLabel.CountItem = Me.ToolStripLabel2
        Me.bnLabel.DeleteItem = Me.btnDelete
        Me.bnLabel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator2, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator15, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator16, Me.btnAdd, Me.tlbEdit, Me.btnDelete, Me.ToolStripSeparator17, Me.btnSave, Me.ToolStripSeparator18, Me.btnBack})
        Me.bnLabel.MoveFirstItem = Me.ToolStripButton7
        Me.bnLabel.MoveLastItem = Me.ToolStripButton10
        Me.bnLabel.MoveNextItem = Me.ToolStripButton9
        Me.bnLabel.MovePreviousItem = Me.ToolStripButton8
        Me.bnLabel.Name = "bnLabel"
        Me.bnLabel.PositionItem = Me.ToolStripTextBox2
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAdd.Name = "btnAdd"
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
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
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(IDLabel)
        Me.GroupBox6.Controls.Add(Me.txtID)
        Me.GroupBox6.Controls.Add(EnglishLabel)
        Me.GroupBox6.Controls.Add(Me.txtEnglish)
        Me.GroupBox6.Controls.Add(HindiLabel)
        Me.GroupBox6.Controls.Add(Me.txtHindi)
        Me.GroupBox6.Controls.Add(MarathiLabel)
        Me.GroupBox6.Controls.Add(Me.txtMarathi)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Defined_NamesLabel)
        Me.GroupBox7.Controls.Add(Me.txtDefinedName)
        Me.GroupBox7.Controls.Add(CellAddressLabel)
        Me.GroupBox7.Controls.Add(Me.txtCellAddress)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'txtDefinedName
        '
        resources.ApplyResources(Me.txtDefinedName, "txtDefinedName")
        Me.txtDefinedName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "Defined_Names", True))
        Me.txtDefinedName.Name = "txtDefinedName"
        '
        'txtCellAddress
        '
        resources.ApplyResources(Me.txtCellAddress, "txtCellAddress")
        Me.txtCellAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "CellAddress", True))
        Me.txtCellAddress.Name = "txtCellAddress"
        '
        'txtID
        '
        resources.ApplyResources(Me.txtID, "txtID")
        Me.txtID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "ID", True))
        Me.txtID.Name = "txtID"
        '
        'txtEnglish
        '
        resources.ApplyResources(Me.txtEnglish, "txtEnglish")
        Me.txtEnglish.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "English", True))
        Me.txtEnglish.Name = "txtEnglish"
        '
        'txtHindi
        '
        resources.ApplyResources(Me.txtHindi, "txtHindi")
        Me.txtHindi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "Hindi", True))
        Me.txtHindi.Name = "txtHindi"
        '
        'txtMarathi
        '
        resources.ApplyResources(Me.txtMarathi, "txtMarathi")
        Me.txtMarathi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TermsBindingSource, "Marathi", True))
        Me.txtMarathi.Name = "txtMarathi"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.gridLabels)
        Me.GroupBox5.Controls.Add(Me.bnLabel)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'gridLabels
        '
        resources.ApplyResources(Me.gridLabels, "gridLabels")
        Me.gridLabels.AllowUserToAddRows = False
        Me.gridLabels.AllowUserToDeleteRows = False
        Me.gridLabels.AutoGenerateColumns = False
        Me.gridLabels.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridLabels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridLabels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.EnglishDataGridViewTextBoxColumn, Me.HindiDataGridViewTextBoxColumn, Me.MarathiDataGridViewTextBoxColumn, Me.DefinedNamesDataGridViewTextBoxColumn, Me.CellAddressDataGridViewTextBoxColumn, Me.GujaratiDataGridViewTextBoxColumn, Me.PunjabiDataGridViewTextBoxColumn, Me.BengaliDataGridViewTextBoxColumn, Me.TeluguDataGridViewTextBoxColumn, Me.TamilDataGridViewTextBoxColumn})
        Me.gridLabels.DataSource = Me.TermsBindingSource
        Me.gridLabels.Name = "gridLabels"
        Me.gridLabels.ReadOnly = True
        Me.gridLabels.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridLabels.StandardTab = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EnglishDataGridViewTextBoxColumn
        '
        Me.EnglishDataGridViewTextBoxColumn.DataPropertyName = "English"
        resources.ApplyResources(Me.EnglishDataGridViewTextBoxColumn, "EnglishDataGridViewTextBoxColumn")
        Me.EnglishDataGridViewTextBoxColumn.Name = "EnglishDataGridViewTextBoxColumn"
        Me.EnglishDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HindiDataGridViewTextBoxColumn
        '
        Me.HindiDataGridViewTextBoxColumn.DataPropertyName = "Hindi"
        resources.ApplyResources(Me.HindiDataGridViewTextBoxColumn, "HindiDataGridViewTextBoxColumn")
        Me.HindiDataGridViewTextBoxColumn.Name = "HindiDataGridViewTextBoxColumn"
        Me.HindiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MarathiDataGridViewTextBoxColumn
        '
        Me.MarathiDataGridViewTextBoxColumn.DataPropertyName = "Marathi"
        resources.ApplyResources(Me.MarathiDataGridViewTextBoxColumn, "MarathiDataGridViewTextBoxColumn")
        Me.MarathiDataGridViewTextBoxColumn.Name = "MarathiDataGridViewTextBoxColumn"
        Me.MarathiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DefinedNamesDataGridViewTextBoxColumn
        '
        Me.DefinedNamesDataGridViewTextBoxColumn.DataPropertyName = "Defined_Names"
        resources.ApplyResources(Me.DefinedNamesDataGridViewTextBoxColumn, "DefinedNamesDataGridViewTextBoxColumn")
        Me.DefinedNamesDataGridViewTextBoxColumn.Name = "DefinedNamesDataGridViewTextBoxColumn"
        Me.DefinedNamesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CellAddressDataGridViewTextBoxColumn
        '
        Me.CellAddressDataGridViewTextBoxColumn.DataPropertyName = "CellAddress"
        resources.ApplyResources(Me.CellAddressDataGridViewTextBoxColumn, "CellAddressDataGridViewTextBoxColumn")
        Me.CellAddressDataGridViewTextBoxColumn.Name = "CellAddressDataGridViewTextBoxColumn"
        Me.CellAddressDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GujaratiDataGridViewTextBoxColumn
        '
        Me.GujaratiDataGridViewTextBoxColumn.DataPropertyName = "Gujarati"
        resources.ApplyResources(Me.GujaratiDataGridViewTextBoxColumn, "GujaratiDataGridViewTextBoxColumn")
        Me.GujaratiDataGridViewTextBoxColumn.Name = "GujaratiDataGridViewTextBoxColumn"
        Me.GujaratiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PunjabiDataGridViewTextBoxColumn
        '
        Me.PunjabiDataGridViewTextBoxColumn.DataPropertyName = "Punjabi"
        resources.ApplyResources(Me.PunjabiDataGridViewTextBoxColumn, "PunjabiDataGridViewTextBoxColumn")
        Me.PunjabiDataGridViewTextBoxColumn.Name = "PunjabiDataGridViewTextBoxColumn"
        Me.PunjabiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BengaliDataGridViewTextBoxColumn
        '
        Me.BengaliDataGridViewTextBoxColumn.DataPropertyName = "Bengali"
        resources.ApplyResources(Me.BengaliDataGridViewTextBoxColumn, "BengaliDataGridViewTextBoxColumn")
        Me.BengaliDataGridViewTextBoxColumn.Name = "BengaliDataGridViewTextBoxColumn"
        Me.BengaliDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TeluguDataGridViewTextBoxColumn
        '
        Me.TeluguDataGridViewTextBoxColumn.DataPropertyName = "Telugu"
        resources.ApplyResources(Me.TeluguDataGridViewTextBoxColumn, "TeluguDataGridViewTextBoxColumn")
        Me.TeluguDataGridViewTextBoxColumn.Name = "TeluguDataGridViewTextBoxColumn"
        Me.TeluguDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TamilDataGridViewTextBoxColumn
        '
        Me.TamilDataGridViewTextBoxColumn.DataPropertyName = "Tamil"
        resources.ApplyResources(Me.TamilDataGridViewTextBoxColumn, "TamilDataGridViewTextBoxColumn")
        Me.TamilDataGridViewTextBoxColumn.Name = "TamilDataGridViewTextBoxColumn"
        Me.TamilDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TermsTableAdapter = Me.TermsTableAdapter
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'grpTip
        '
        resources.ApplyResources(Me.grpTip, "grpTip")
        Me.grpTip.Controls.Add(LblAlrtLabels)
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
        'frmLabels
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
        Me.Name = "frmLabels"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.bnLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnLabel.ResumeLayout(False)
        Me.bnLabel.PerformLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.gridLabels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTip.ResumeLayout(False)
        Me.grpTip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bnLabel As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDefinedName As System.Windows.Forms.TextBox
    Friend WithEvents txtCellAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtEnglish As System.Windows.Forms.TextBox
    Friend WithEvents txtHindi As System.Windows.Forms.TextBox
    Friend WithEvents txtMarathi As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents gridLabels As System.Windows.Forms.DataGridView
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents TermsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TermsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TermsTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnglishDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HindiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarathiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefinedNamesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GujaratiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunjabiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BengaliDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TeluguDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TamilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tlbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents grpTip As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
