<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWizard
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
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizard))
        Me.grpStep1 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbCompany = New System.Windows.Forms.ToolStripButton()
        Me.cmbCompany = New System.Windows.Forms.ComboBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.grpStep2 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.cmbClient = New System.Windows.Forms.ComboBox()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.cmbSalesRep = New System.Windows.Forms.ComboBox()
        Me.SalesPersonalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Excel_Billing_Software_DB1DataSet = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSet()
        Me.dateInvoice = New System.Windows.Forms.DateTimePicker()
        Me.txtShipCost = New System.Windows.Forms.TextBox()
        Me.cmbPO = New System.Windows.Forms.TextBox()
        Me.cmbRef = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grpStep3 = New System.Windows.Forms.GroupBox()
        Me.chkWizardStartup = New System.Windows.Forms.CheckBox()
        Me.SalesPersonalsTableAdapter = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter()
        Me.TableAdapterManager = New ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager()
        Me.lblFinish = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.grpStep1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.grpStep2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStep3.SuspendLayout()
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
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.ForeColor = System.Drawing.Color.DimGray
        Label8.Name = "Label8"
        '
        'grpStep1
        '
        Me.grpStep1.Controls.Add(Me.ToolStrip2)
        Me.grpStep1.Controls.Add(Me.cmbCompany)
        Me.grpStep1.Controls.Add(Label5)
        resources.ApplyResources(Me.grpStep1, "grpStep1")
        Me.grpStep1.Name = "grpStep1"
        Me.grpStep1.TabStop = False
        '
        'ToolStrip2
        '
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.tlbCompany})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tlbCompany
        '
        resources.ApplyResources(Me.tlbCompany, "tlbCompany")
        Me.tlbCompany.Name = "tlbCompany"
        '
        'cmbCompany
        '
        Me.cmbCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCompany.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCompany.DisplayMember = "ID"
        resources.ApplyResources(Me.cmbCompany, "cmbCompany")
        Me.cmbCompany.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbCompany.FormattingEnabled = True
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.ValueMember = "ID"
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Tag = "1"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'grpStep2
        '
        Me.grpStep2.Controls.Add(Me.ToolStrip1)
        Me.grpStep2.Controls.Add(Me.cmbClient)
        Me.grpStep2.Controls.Add(Label1)
        resources.ApplyResources(Me.grpStep2, "grpStep2")
        Me.grpStep2.Name = "grpStep2"
        Me.grpStep2.TabStop = False
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButton1
        '
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'cmbClient
        '
        Me.cmbClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbClient.BackColor = System.Drawing.SystemColors.Window
        Me.cmbClient.DisplayMember = "ID"
        resources.ApplyResources(Me.cmbClient, "cmbClient")
        Me.cmbClient.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbClient.FormattingEnabled = True
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.ValueMember = "ID"
        '
        'btnPrev
        '
        resources.ApplyResources(Me.btnPrev, "btnPrev")
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Tag = "1"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'cmbSalesRep
        '
        Me.cmbSalesRep.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSalesRep.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesPersonalsBindingSource, "Name", True))
        Me.cmbSalesRep.DataSource = Me.SalesPersonalsBindingSource
        Me.cmbSalesRep.DisplayMember = "Name"
        resources.ApplyResources(Me.cmbSalesRep, "cmbSalesRep")
        Me.cmbSalesRep.ForeColor = System.Drawing.Color.Firebrick
        Me.cmbSalesRep.FormattingEnabled = True
        Me.cmbSalesRep.Name = "cmbSalesRep"
        Me.cmbSalesRep.ValueMember = "ID"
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
        'dateInvoice
        '
        Me.dateInvoice.CalendarForeColor = System.Drawing.Color.Firebrick
        Me.dateInvoice.CalendarMonthBackground = System.Drawing.Color.White
        Me.dateInvoice.CalendarTitleForeColor = System.Drawing.Color.Firebrick
        resources.ApplyResources(Me.dateInvoice, "dateInvoice")
        Me.dateInvoice.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateInvoice.Name = "dateInvoice"
        '
        'txtShipCost
        '
        Me.txtShipCost.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.txtShipCost, "txtShipCost")
        Me.txtShipCost.Name = "txtShipCost"
        '
        'cmbPO
        '
        Me.cmbPO.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.cmbPO, "cmbPO")
        Me.cmbPO.Name = "cmbPO"
        '
        'cmbRef
        '
        Me.cmbRef.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.cmbRef, "cmbRef")
        Me.cmbRef.Name = "cmbRef"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'grpStep3
        '
        Me.grpStep3.Controls.Add(Label8)
        Me.grpStep3.Controls.Add(Label6)
        Me.grpStep3.Controls.Add(Me.txtShipCost)
        Me.grpStep3.Controls.Add(Label4)
        Me.grpStep3.Controls.Add(Me.cmbRef)
        Me.grpStep3.Controls.Add(Me.Panel6)
        Me.grpStep3.Controls.Add(Label3)
        Me.grpStep3.Controls.Add(Label2)
        Me.grpStep3.Controls.Add(Me.dateInvoice)
        Me.grpStep3.Controls.Add(Me.cmbSalesRep)
        Me.grpStep3.Controls.Add(Me.cmbPO)
        resources.ApplyResources(Me.grpStep3, "grpStep3")
        Me.grpStep3.Name = "grpStep3"
        Me.grpStep3.TabStop = False
        '
        'chkWizardStartup
        '
        resources.ApplyResources(Me.chkWizardStartup, "chkWizardStartup")
        Me.chkWizardStartup.Checked = True
        Me.chkWizardStartup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWizardStartup.Name = "chkWizardStartup"
        Me.chkWizardStartup.UseVisualStyleBackColor = True
        '
        'SalesPersonalsTableAdapter
        '
        Me.SalesPersonalsTableAdapter.ClearBeforeFill = True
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
        'lblFinish
        '
        resources.ApplyResources(Me.lblFinish, "lblFinish")
        Me.lblFinish.Name = "lblFinish"
        '
        'frmWizard
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ControlBox = False
        Me.Controls.Add(Me.chkWizardStartup)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.grpStep1)
        Me.Controls.Add(Me.grpStep3)
        Me.Controls.Add(Me.grpStep2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizard"
        Me.grpStep1.ResumeLayout(False)
        Me.grpStep1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.grpStep2.ResumeLayout(False)
        Me.grpStep2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SalesPersonalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excel_Billing_Software_DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStep3.ResumeLayout(False)
        Me.grpStep3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbCompany As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents grpStep2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbClient As System.Windows.Forms.ComboBox
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents cmbSalesRep As System.Windows.Forms.ComboBox
    Friend WithEvents dateInvoice As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtShipCost As System.Windows.Forms.TextBox
    Friend WithEvents cmbPO As System.Windows.Forms.TextBox
    Friend WithEvents cmbRef As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents grpStep3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkWizardStartup As System.Windows.Forms.CheckBox
    Friend WithEvents Excel_Billing_Software_DB1DataSet As ExcelWorkbook6.Excel_Billing_Software_DB1DataSet
    Friend WithEvents SalesPersonalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesPersonalsTableAdapter As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.SalesPersonalsTableAdapter
    Friend WithEvents TableAdapterManager As ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents lblFinish As System.Windows.Forms.Label
End Class
