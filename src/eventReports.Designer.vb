<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eventReports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eventReports))
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmbDurationSR = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.dateToSR = New System.Windows.Forms.DateTimePicker()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dateFromSR = New System.Windows.Forms.DateTimePicker()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnGenReport = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.LogEntiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogEntiesTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.logEntiesTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.gridLogs = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnClearLog = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogEntiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Panel5)
        Me.GroupBox18.Controls.Add(Me.Label31)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel8)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Name = "Label11"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Name = "Label24"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.cmbDurationSR)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'cmbDurationSR
        '
        Me.cmbDurationSR.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cmbDurationSR, "cmbDurationSR")
        Me.cmbDurationSR.FormattingEnabled = True
        Me.cmbDurationSR.Items.AddRange(New Object() {resources.GetString("cmbDurationSR.Items"), resources.GetString("cmbDurationSR.Items1"), resources.GetString("cmbDurationSR.Items2"), resources.GetString("cmbDurationSR.Items3"), resources.GetString("cmbDurationSR.Items4"), resources.GetString("cmbDurationSR.Items5"), resources.GetString("cmbDurationSR.Items6"), resources.GetString("cmbDurationSR.Items7")})
        Me.cmbDurationSR.Name = "cmbDurationSR"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.dateToSR)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'dateToSR
        '
        Me.dateToSR.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateToSR.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateToSR, "dateToSR")
        Me.dateToSR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToSR.Name = "dateToSR"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.dateFromSR)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'dateFromSR
        '
        Me.dateFromSR.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateFromSR.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateFromSR, "dateFromSR")
        Me.dateFromSR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFromSR.Name = "dateFromSR"
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'btnGenReport
        '
        resources.ApplyResources(Me.btnGenReport, "btnGenReport")
        Me.btnGenReport.Name = "btnGenReport"
        Me.btnGenReport.UseMnemonic = False
        Me.btnGenReport.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Excel_Billing_Software_DB1DataSet
        '
        Me.Excel_Billing_Software_DB1DataSet.DataSetName = "Excel_Billing_Software_DB1DataSet"
        Me.Excel_Billing_Software_DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogEntiesBindingSource
        '
        Me.LogEntiesBindingSource.DataMember = "logEnties"
        Me.LogEntiesBindingSource.DataSource = Me.Excel_Billing_Software_DB1DataSet
        '
        'LogEntiesTableAdapter
        '
        Me.LogEntiesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.logEntiesTableAdapter = Me.LogEntiesTableAdapter
        Me.TableAdapterManager.PaymentModeTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.ProfileTableAdapter = Nothing
        Me.TableAdapterManager.SalesPersonalsTableAdapter = Nothing
        Me.TableAdapterManager.ShipmentModeTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userMasterTableAdapter = Nothing
        '
        'gridLogs
        '
        Me.gridLogs.AllowUserToAddRows = False
        Me.gridLogs.AutoGenerateColumns = False
        Me.gridLogs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridLogs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.gridLogs.DataSource = Me.LogEntiesBindingSource
        resources.ApplyResources(Me.gridLogs, "gridLogs")
        Me.gridLogs.Name = "gridLogs"
        Me.gridLogs.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "EventDescription"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DateTimeIn"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DateTimeOut"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "userID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "InvoiceID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Remarks"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'btnClearLog
        '
        Me.btnClearLog.ForeColor = System.Drawing.Color.IndianRed
        resources.ApplyResources(Me.btnClearLog, "btnClearLog")
        Me.btnClearLog.Name = "btnClearLog"
        Me.btnClearLog.UseMnemonic = False
        Me.btnClearLog.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'eventReports
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.gridLogs)
        Me.Controls.Add(Me.btnClearLog)
        Me.Controls.Add(Me.btnGenReport)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eventReports"
        Me.ShowInTaskbar = False
        Me.GroupBox18.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogEntiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLogs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmbDurationSR As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents dateToSR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents dateFromSR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnGenReport As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents LogEntiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogEntiesTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.logEntiesTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents gridLogs As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClearLog As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
