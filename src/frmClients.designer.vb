<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClients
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
        Dim IDLabel2 As System.Windows.Forms.Label
        Dim NameLabel1 As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim Zip_CodeLabel As System.Windows.Forms.Label
        Dim ContactLabel1 As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClients))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.bnClients = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnBackToMenu = New System.Windows.Forms.ToolStripButton()
        Me.panelSearchBy = New System.Windows.Forms.Panel()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.cmbSearchFields = New System.Windows.Forms.ComboBox()
        Me.cmbRecordsBy = New System.Windows.Forms.ComboBox()
        Me.gridClients = New System.Windows.Forms.DataGridView()
        Me.grpDetail = New System.Windows.Forms.GroupBox()
        Me.dateJoin = New System.Windows.Forms.DateTimePicker()
        Me.txtClientStatus = New System.Windows.Forms.ComboBox()
        Me.txtClientID = New System.Windows.Forms.TextBox()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.txtClientAddress = New System.Windows.Forms.TextBox()
        Me.txtClientCity = New System.Windows.Forms.TextBox()
        Me.txtClientCountry = New System.Windows.Forms.TextBox()
        Me.txtClientState = New System.Windows.Forms.TextBox()
        Me.txtClientZipCode = New System.Windows.Forms.TextBox()
        Me.txtClientContact = New System.Windows.Forms.TextBox()
        Me.txtClientEmail = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpTip = New System.Windows.Forms.GroupBox()
        IDLabel2 = New System.Windows.Forms.Label()
        NameLabel1 = New System.Windows.Forms.Label()
        AddressLabel1 = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        Zip_CodeLabel = New System.Windows.Forms.Label()
        ContactLabel1 = New System.Windows.Forms.Label()
        EmailLabel1 = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.bnClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnClients.SuspendLayout()
        Me.panelSearchBy.SuspendLayout()
        CType(Me.gridClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetail.SuspendLayout()
        Me.grpTip.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel2
        '
        resources.ApplyResources(IDLabel2, "IDLabel2")
        IDLabel2.ForeColor = System.Drawing.Color.DimGray
        IDLabel2.Name = "IDLabel2"
        '
        'NameLabel1
        '
        resources.ApplyResources(NameLabel1, "NameLabel1")
        NameLabel1.ForeColor = System.Drawing.Color.DimGray
        NameLabel1.Name = "NameLabel1"
        '
        'AddressLabel1
        '
        resources.ApplyResources(AddressLabel1, "AddressLabel1")
        AddressLabel1.ForeColor = System.Drawing.Color.DimGray
        AddressLabel1.Name = "AddressLabel1"
        '
        'CityLabel
        '
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.ForeColor = System.Drawing.Color.DimGray
        CityLabel.Name = "CityLabel"
        '
        'StateLabel
        '
        resources.ApplyResources(StateLabel, "StateLabel")
        StateLabel.ForeColor = System.Drawing.Color.DimGray
        StateLabel.Name = "StateLabel"
        '
        'Zip_CodeLabel
        '
        resources.ApplyResources(Zip_CodeLabel, "Zip_CodeLabel")
        Zip_CodeLabel.ForeColor = System.Drawing.Color.DimGray
        Zip_CodeLabel.Name = "Zip_CodeLabel"
        '
        'ContactLabel1
        '
        resources.ApplyResources(ContactLabel1, "ContactLabel1")
        ContactLabel1.ForeColor = System.Drawing.Color.DimGray
        ContactLabel1.Name = "ContactLabel1"
        '
        'EmailLabel1
        '
        resources.ApplyResources(EmailLabel1, "EmailLabel1")
        EmailLabel1.ForeColor = System.Drawing.Color.DimGray
        EmailLabel1.Name = "EmailLabel1"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.Color.DimGray
        StatusLabel.Name = "StatusLabel"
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
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Name = "Label1"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.ForeColor = System.Drawing.Color.DimGray
        Label4.Name = "Label4"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.bnClients)
        Me.GroupBox2.Controls.Add(Me.panelSearchBy)
        Me.GroupBox2.Controls.Add(Me.gridClients)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'bnClients
        '
        resources.ApplyResources(Me.bnClients, "bnClients")
        Me.bnClients.AddNewItem = Me.btnNew
        Me.bnClients.CountItem = Me.BindingNavigatorCountItem1
        Me.bnClients.DeleteItem = Me.btnDelete
        Me.bnClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.ToolStripSeparator1, Me.btnNew, Me.tlbEdit, Me.btnDelete, Me.ToolStripSeparator8, Me.btnSave, Me.ToolStripSeparator31, Me.ToolStripButton23, Me.ToolStripSeparator9, Me.btnBackToMenu})
        Me.bnClients.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.bnClients.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.bnClients.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.bnClients.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.bnClients.Name = "bnClients"
        Me.bnClients.PositionItem = Me.BindingNavigatorPositionItem1
        '
        'btnNew
        '
        resources.ApplyResources(Me.btnNew, "btnNew")
        Me.btnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNew.Name = "btnNew"
        '
        'BindingNavigatorCountItem1
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Name = "btnDelete"
        '
        'BindingNavigatorMoveFirstItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tlbEdit
        '
        resources.ApplyResources(Me.tlbEdit, "tlbEdit")
        Me.tlbEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbEdit.Name = "tlbEdit"
        '
        'ToolStripSeparator8
        '
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        '
        'ToolStripSeparator31
        '
        resources.ApplyResources(Me.ToolStripSeparator31, "ToolStripSeparator31")
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        '
        'ToolStripButton23
        '
        resources.ApplyResources(Me.ToolStripButton23, "ToolStripButton23")
        Me.ToolStripButton23.Name = "ToolStripButton23"
        '
        'ToolStripSeparator9
        '
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'btnBackToMenu
        '
        resources.ApplyResources(Me.btnBackToMenu, "btnBackToMenu")
        Me.btnBackToMenu.Name = "btnBackToMenu"
        '
        'panelSearchBy
        '
        resources.ApplyResources(Me.panelSearchBy, "panelSearchBy")
        Me.panelSearchBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSearchBy.Controls.Add(Me.btnReset)
        Me.panelSearchBy.Controls.Add(Label4)
        Me.panelSearchBy.Controls.Add(Me.btnFilter)
        Me.panelSearchBy.Controls.Add(Me.cmbSearchFields)
        Me.panelSearchBy.Controls.Add(Me.cmbRecordsBy)
        Me.panelSearchBy.Name = "panelSearchBy"
        '
        'btnReset
        '
        resources.ApplyResources(Me.btnReset, "btnReset")
        Me.btnReset.Name = "btnReset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnFilter
        '
        resources.ApplyResources(Me.btnFilter, "btnFilter")
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'cmbSearchFields
        '
        resources.ApplyResources(Me.cmbSearchFields, "cmbSearchFields")
        Me.cmbSearchFields.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbSearchFields.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSearchFields.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbSearchFields.DisplayMember = "Name"
        Me.cmbSearchFields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearchFields.FormattingEnabled = True
        Me.cmbSearchFields.Items.AddRange(New Object() {resources.GetString("cmbSearchFields.Items"), resources.GetString("cmbSearchFields.Items1"), resources.GetString("cmbSearchFields.Items2"), resources.GetString("cmbSearchFields.Items3"), resources.GetString("cmbSearchFields.Items4"), resources.GetString("cmbSearchFields.Items5"), resources.GetString("cmbSearchFields.Items6"), resources.GetString("cmbSearchFields.Items7"), resources.GetString("cmbSearchFields.Items8")})
        Me.cmbSearchFields.Name = "cmbSearchFields"
        '
        'cmbRecordsBy
        '
        resources.ApplyResources(Me.cmbRecordsBy, "cmbRecordsBy")
        Me.cmbRecordsBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecordsBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecordsBy.BackColor = System.Drawing.Color.AliceBlue
        Me.cmbRecordsBy.DisplayMember = "Name"
        Me.cmbRecordsBy.DropDownHeight = 1
        Me.cmbRecordsBy.FormattingEnabled = True
        Me.cmbRecordsBy.Name = "cmbRecordsBy"
        '
        'gridClients
        '
        resources.ApplyResources(Me.gridClients, "gridClients")
        Me.gridClients.AllowUserToAddRows = False
        Me.gridClients.AllowUserToDeleteRows = False
        Me.gridClients.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridClients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridClients.Name = "gridClients"
        Me.gridClients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridClients.StandardTab = True
        '
        'grpDetail
        '
        resources.ApplyResources(Me.grpDetail, "grpDetail")
        Me.grpDetail.Controls.Add(Me.dateJoin)
        Me.grpDetail.Controls.Add(Me.txtClientStatus)
        Me.grpDetail.Controls.Add(IDLabel2)
        Me.grpDetail.Controls.Add(Me.txtClientID)
        Me.grpDetail.Controls.Add(Label2)
        Me.grpDetail.Controls.Add(NameLabel1)
        Me.grpDetail.Controls.Add(Me.txtContactPerson)
        Me.grpDetail.Controls.Add(Me.txtClientName)
        Me.grpDetail.Controls.Add(AddressLabel1)
        Me.grpDetail.Controls.Add(Me.txtClientAddress)
        Me.grpDetail.Controls.Add(CityLabel)
        Me.grpDetail.Controls.Add(Me.txtClientCity)
        Me.grpDetail.Controls.Add(Label5)
        Me.grpDetail.Controls.Add(StateLabel)
        Me.grpDetail.Controls.Add(Me.txtClientCountry)
        Me.grpDetail.Controls.Add(Me.txtClientState)
        Me.grpDetail.Controls.Add(Zip_CodeLabel)
        Me.grpDetail.Controls.Add(Me.txtClientZipCode)
        Me.grpDetail.Controls.Add(Label3)
        Me.grpDetail.Controls.Add(ContactLabel1)
        Me.grpDetail.Controls.Add(Me.txtClientContact)
        Me.grpDetail.Controls.Add(EmailLabel1)
        Me.grpDetail.Controls.Add(Me.txtClientEmail)
        Me.grpDetail.Controls.Add(StatusLabel)
        Me.grpDetail.ForeColor = System.Drawing.Color.Firebrick
        Me.grpDetail.Name = "grpDetail"
        Me.grpDetail.TabStop = False
        '
        'dateJoin
        '
        resources.ApplyResources(Me.dateJoin, "dateJoin")
        Me.dateJoin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dateJoin.Name = "dateJoin"
        '
        'txtClientStatus
        '
        resources.ApplyResources(Me.txtClientStatus, "txtClientStatus")
        Me.txtClientStatus.FormattingEnabled = True
        Me.txtClientStatus.Name = "txtClientStatus"
        '
        'txtClientID
        '
        resources.ApplyResources(Me.txtClientID, "txtClientID")
        Me.txtClientID.Name = "txtClientID"
        Me.txtClientID.TabStop = False
        '
        'txtContactPerson
        '
        resources.ApplyResources(Me.txtContactPerson, "txtContactPerson")
        Me.txtContactPerson.Name = "txtContactPerson"
        '
        'txtClientName
        '
        resources.ApplyResources(Me.txtClientName, "txtClientName")
        Me.txtClientName.Name = "txtClientName"
        '
        'txtClientAddress
        '
        resources.ApplyResources(Me.txtClientAddress, "txtClientAddress")
        Me.txtClientAddress.Name = "txtClientAddress"
        '
        'txtClientCity
        '
        resources.ApplyResources(Me.txtClientCity, "txtClientCity")
        Me.txtClientCity.Name = "txtClientCity"
        '
        'txtClientCountry
        '
        resources.ApplyResources(Me.txtClientCountry, "txtClientCountry")
        Me.txtClientCountry.Name = "txtClientCountry"
        '
        'txtClientState
        '
        resources.ApplyResources(Me.txtClientState, "txtClientState")
        Me.txtClientState.Name = "txtClientState"
        '
        'txtClientZipCode
        '
        resources.ApplyResources(Me.txtClientZipCode, "txtClientZipCode")
        Me.txtClientZipCode.Name = "txtClientZipCode"
        '
        'txtClientContact
        '
        resources.ApplyResources(Me.txtClientContact, "txtClientContact")
        Me.txtClientContact.Name = "txtClientContact"
        '
        'txtClientEmail
        '
        resources.ApplyResources(Me.txtClientEmail, "txtClientEmail")
        Me.txtClientEmail.Name = "txtClientEmail"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpTip
        '
        resources.ApplyResources(Me.grpTip, "grpTip")
        Me.grpTip.Controls.Add(Me.btnClose)
        Me.grpTip.Controls.Add(Label1)
        Me.grpTip.Name = "grpTip"
        Me.grpTip.TabStop = False
        '
        'frmClients
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpDetail)
        Me.Controls.Add(Me.grpTip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClients"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.bnClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnClients.ResumeLayout(False)
        Me.bnClients.PerformLayout()
        Me.panelSearchBy.ResumeLayout(False)
        CType(Me.gridClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetail.ResumeLayout(False)
        Me.grpDetail.PerformLayout()
        Me.grpTip.ResumeLayout(False)
        Me.grpTip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grpDetail As System.Windows.Forms.GroupBox
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnClients As System.Windows.Forms.BindingNavigator
    Friend WithEvents gridClients As System.Windows.Forms.DataGridView
    Friend WithEvents txtClientStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtClientID As System.Windows.Forms.TextBox
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents txtClientAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtClientCity As System.Windows.Forms.TextBox
    Friend WithEvents txtClientState As System.Windows.Forms.TextBox
    Friend WithEvents txtClientZipCode As System.Windows.Forms.TextBox
    Friend WithEvents txtClientContact As System.Windows.Forms.TextBox
    Friend WithEvents txtClientEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents dateJoin As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents panelSearchBy As System.Windows.Forms.Panel
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents cmbRecordsBy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSearchFields As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpTip As System.Windows.Forms.GroupBox
    Friend WithEvents tlbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtClientCountry As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnBackToMenu As System.Windows.Forms.ToolStripButton
End Class
