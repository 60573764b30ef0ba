<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayment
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
        Dim Label36 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim BalanceDueLabel As System.Windows.Forms.Label
        Dim PaidAmountLabel As System.Windows.Forms.Label
        Dim PaymentDateLabel As System.Windows.Forms.Label
        Dim PaymentModeLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayment))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtInvoiceID = New System.Windows.Forms.ComboBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.txtInvoiceDate = New System.Windows.Forms.TextBox()
        Me.txtClientCompany = New System.Windows.Forms.TextBox()
        Me.txtTotalPayment = New System.Windows.Forms.TextBox()
        Me.txtClientID = New System.Windows.Forms.TextBox()
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.InvoicePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicePaymentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.PaymentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter()
        Me.PaymentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.txtBalanceDue = New System.Windows.Forms.TextBox()
        Me.txtPaidAmount = New System.Windows.Forms.TextBox()
        Me.txtPaymentDate = New System.Windows.Forms.DateTimePicker()
        Me.txtPaymentMode = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkSameAsBillTo = New System.Windows.Forms.CheckBox()
        Me.txtShipmentMode = New System.Windows.Forms.ComboBox()
        Me.ShipmentModeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtShipmentDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAWB = New System.Windows.Forms.TextBox()
        Me.txtShipmentCharge = New System.Windows.Forms.TextBox()
        Me.txtShipmentAddress = New System.Windows.Forms.TextBox()
        Me.txtBillingAddress = New System.Windows.Forms.TextBox()
        Me.txtShipStatus = New System.Windows.Forms.ComboBox()
        Me.ShipmentModeTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter()
        Me.InvoiceShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceShipmentTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter()
        Label36 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        BalanceDueLabel = New System.Windows.Forms.Label()
        PaidAmountLabel = New System.Windows.Forms.Label()
        PaymentDateLabel = New System.Windows.Forms.Label()
        PaymentModeLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label36
        '
        resources.ApplyResources(Label36, "Label36")
        Label36.ForeColor = System.Drawing.Color.DimGray
        Label36.Name = "Label36"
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
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
        '
        'NotesLabel
        '
        resources.ApplyResources(NotesLabel, "NotesLabel")
        NotesLabel.ForeColor = System.Drawing.Color.DimGray
        NotesLabel.Name = "NotesLabel"
        '
        'BalanceDueLabel
        '
        resources.ApplyResources(BalanceDueLabel, "BalanceDueLabel")
        BalanceDueLabel.ForeColor = System.Drawing.Color.DimGray
        BalanceDueLabel.Name = "BalanceDueLabel"
        '
        'PaidAmountLabel
        '
        resources.ApplyResources(PaidAmountLabel, "PaidAmountLabel")
        PaidAmountLabel.ForeColor = System.Drawing.Color.DimGray
        PaidAmountLabel.Name = "PaidAmountLabel"
        '
        'PaymentDateLabel
        '
        resources.ApplyResources(PaymentDateLabel, "PaymentDateLabel")
        PaymentDateLabel.ForeColor = System.Drawing.Color.DimGray
        PaymentDateLabel.Name = "PaymentDateLabel"
        '
        'PaymentModeLabel
        '
        resources.ApplyResources(PaymentModeLabel, "PaymentModeLabel")
        PaymentModeLabel.ForeColor = System.Drawing.Color.DimGray
        PaymentModeLabel.Name = "PaymentModeLabel"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Name = "Label6"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.ForeColor = System.Drawing.Color.DimGray
        Label14.Name = "Label14"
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
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.ForeColor = System.Drawing.Color.DimGray
        Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.ForeColor = System.Drawing.Color.DimGray
        Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.ForeColor = System.Drawing.Color.DimGray
        Label11.Name = "Label11"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtInvoiceID)
        Me.GroupBox1.Controls.Add(Me.txtCompany)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.txtInvoiceDate)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.txtClientCompany)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.txtTotalPayment)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.txtClientID)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Label36)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txtInvoiceID
        '
        resources.ApplyResources(Me.txtInvoiceID, "txtInvoiceID")
        Me.txtInvoiceID.FormattingEnabled = True
        Me.txtInvoiceID.Name = "txtInvoiceID"
        '
        'txtCompany
        '
        resources.ApplyResources(Me.txtCompany, "txtCompany")
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.ReadOnly = True
        '
        'txtInvoiceDate
        '
        resources.ApplyResources(Me.txtInvoiceDate, "txtInvoiceDate")
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.ReadOnly = True
        '
        'txtClientCompany
        '
        resources.ApplyResources(Me.txtClientCompany, "txtClientCompany")
        Me.txtClientCompany.Name = "txtClientCompany"
        Me.txtClientCompany.ReadOnly = True
        '
        'txtTotalPayment
        '
        resources.ApplyResources(Me.txtTotalPayment, "txtTotalPayment")
        Me.txtTotalPayment.Name = "txtTotalPayment"
        Me.txtTotalPayment.ReadOnly = True
        '
        'txtClientID
        '
        resources.ApplyResources(Me.txtClientID, "txtClientID")
        Me.txtClientID.Name = "txtClientID"
        Me.txtClientID.ReadOnly = True
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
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
        'PaymentModeTableAdapter
        '
        Me.PaymentModeTableAdapter.ClearBeforeFill = True
        '
        'PaymentModeBindingSource
        '
        Me.PaymentModeBindingSource.DataMember = "PaymentMode"
        Me.PaymentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtNotes
        '
        resources.ApplyResources(Me.txtNotes, "txtNotes")
        Me.txtNotes.Name = "txtNotes"
        '
        'txtBalanceDue
        '
        resources.ApplyResources(Me.txtBalanceDue, "txtBalanceDue")
        Me.txtBalanceDue.Name = "txtBalanceDue"
        '
        'txtPaidAmount
        '
        resources.ApplyResources(Me.txtPaidAmount, "txtPaidAmount")
        Me.txtPaidAmount.Name = "txtPaidAmount"
        '
        'txtPaymentDate
        '
        resources.ApplyResources(Me.txtPaymentDate, "txtPaymentDate")
        Me.txtPaymentDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicePaymentBindingSource, "PaymentDate", True))
        Me.txtPaymentDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPaymentDate.Name = "txtPaymentDate"
        '
        'txtPaymentMode
        '
        Me.txtPaymentMode.DataSource = Me.PaymentModeBindingSource
        Me.txtPaymentMode.DisplayMember = "Type"
        resources.ApplyResources(Me.txtPaymentMode, "txtPaymentMode")
        Me.txtPaymentMode.FormattingEnabled = True
        Me.txtPaymentMode.Name = "txtPaymentMode"
        Me.txtPaymentMode.ValueMember = "ID"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPaymentMode)
        Me.GroupBox2.Controls.Add(PaymentModeLabel)
        Me.GroupBox2.Controls.Add(PaymentDateLabel)
        Me.GroupBox2.Controls.Add(Me.txtPaymentDate)
        Me.GroupBox2.Controls.Add(PaidAmountLabel)
        Me.GroupBox2.Controls.Add(Me.txtPaidAmount)
        Me.GroupBox2.Controls.Add(BalanceDueLabel)
        Me.GroupBox2.Controls.Add(Me.txtBalanceDue)
        Me.GroupBox2.Controls.Add(NotesLabel)
        Me.GroupBox2.Controls.Add(Me.txtNotes)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.None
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkSameAsBillTo)
        Me.GroupBox4.Controls.Add(Label11)
        Me.GroupBox4.Controls.Add(Label10)
        Me.GroupBox4.Controls.Add(Me.txtShipmentMode)
        Me.GroupBox4.Controls.Add(Label14)
        Me.GroupBox4.Controls.Add(Label9)
        Me.GroupBox4.Controls.Add(Label8)
        Me.GroupBox4.Controls.Add(Label7)
        Me.GroupBox4.Controls.Add(Me.txtShipmentDate)
        Me.GroupBox4.Controls.Add(Me.txtAWB)
        Me.GroupBox4.Controls.Add(Me.txtShipmentCharge)
        Me.GroupBox4.Controls.Add(Me.txtShipmentAddress)
        Me.GroupBox4.Controls.Add(Me.txtBillingAddress)
        Me.GroupBox4.Controls.Add(Me.txtShipStatus)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'chkSameAsBillTo
        '
        resources.ApplyResources(Me.chkSameAsBillTo, "chkSameAsBillTo")
        Me.chkSameAsBillTo.Checked = True
        Me.chkSameAsBillTo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSameAsBillTo.Name = "chkSameAsBillTo"
        Me.chkSameAsBillTo.UseVisualStyleBackColor = True
        '
        'txtShipmentMode
        '
        Me.txtShipmentMode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipmentModeBindingSource, "Type", True))
        Me.txtShipmentMode.DataSource = Me.ShipmentModeBindingSource
        Me.txtShipmentMode.DisplayMember = "Type"
        resources.ApplyResources(Me.txtShipmentMode, "txtShipmentMode")
        Me.txtShipmentMode.FormattingEnabled = True
        Me.txtShipmentMode.Name = "txtShipmentMode"
        Me.txtShipmentMode.ValueMember = "ID"
        '
        'ShipmentModeBindingSource
        '
        Me.ShipmentModeBindingSource.DataMember = "ShipmentMode"
        Me.ShipmentModeBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'txtShipmentDate
        '
        resources.ApplyResources(Me.txtShipmentDate, "txtShipmentDate")
        Me.txtShipmentDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtShipmentDate.Name = "txtShipmentDate"
        '
        'txtAWB
        '
        resources.ApplyResources(Me.txtAWB, "txtAWB")
        Me.txtAWB.Name = "txtAWB"
        '
        'txtShipmentCharge
        '
        resources.ApplyResources(Me.txtShipmentCharge, "txtShipmentCharge")
        Me.txtShipmentCharge.Name = "txtShipmentCharge"
        '
        'txtShipmentAddress
        '
        resources.ApplyResources(Me.txtShipmentAddress, "txtShipmentAddress")
        Me.txtShipmentAddress.Name = "txtShipmentAddress"
        '
        'txtBillingAddress
        '
        resources.ApplyResources(Me.txtBillingAddress, "txtBillingAddress")
        Me.txtBillingAddress.Name = "txtBillingAddress"
        '
        'txtShipStatus
        '
        resources.ApplyResources(Me.txtShipStatus, "txtShipStatus")
        Me.txtShipStatus.FormattingEnabled = True
        Me.txtShipStatus.Items.AddRange(New Object() {resources.GetString("txtShipStatus.Items"), resources.GetString("txtShipStatus.Items1"), resources.GetString("txtShipStatus.Items2"), resources.GetString("txtShipStatus.Items3")})
        Me.txtShipStatus.Name = "txtShipStatus"
        '
        'ShipmentModeTableAdapter
        '
        Me.ShipmentModeTableAdapter.ClearBeforeFill = True
        '
        'InvoiceShipmentBindingSource
        '
        Me.InvoiceShipmentBindingSource.DataMember = "InvoiceShipment"
        Me.InvoiceShipmentBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'InvoiceShipmentTableAdapter
        '
        Me.InvoiceShipmentTableAdapter.ClearBeforeFill = True
        '
        'frmPayment
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayment"
        Me.ShowInTaskbar = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ShipmentModeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtClientCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtClientID As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPayment As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceDate As System.Windows.Forms.TextBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As Excel_Billing_Software_DB1DataSet
    Friend WithEvents InvoicePaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicePaymentTableAdapter As Excel_Billing_Software_DB1DataSetTableAdapters.InvoicePaymentTableAdapter
    Friend WithEvents TableAdapterManager As Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PaymentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtBalanceDue As System.Windows.Forms.TextBox
    Friend WithEvents txtPaidAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInvoiceID As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PaymentModeTableAdapter As Excel_Billing_Software_DB1DataSetTableAdapters.PaymentModeTableAdapter
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtShipmentMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtShipmentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtShipmentCharge As System.Windows.Forms.TextBox
    Friend WithEvents txtShipmentAddress As System.Windows.Forms.TextBox
    Friend WithEvents chkSameAsBillTo As System.Windows.Forms.CheckBox
    Friend WithEvents txtShipStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtAWB As System.Windows.Forms.TextBox
    Friend WithEvents ShipmentModeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipmentModeTableAdapter As Excel_Billing_Software_DB1DataSetTableAdapters.ShipmentModeTableAdapter
    Friend WithEvents InvoiceShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceShipmentTableAdapter As Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceShipmentTableAdapter
    Friend WithEvents txtBillingAddress As System.Windows.Forms.TextBox

End Class
