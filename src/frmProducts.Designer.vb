<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProducts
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
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProducts))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gridProducts = New System.Windows.Forms.DataGridView()
        Me.panelSearchBy = New System.Windows.Forms.Panel()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.cmbSearchFields = New System.Windows.Forms.ComboBox()
        Me.cmbRecordsBy = New System.Windows.Forms.ComboBox()
        Me.bnProducts = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnNewProduct = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnDeleteProduct = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSaveProduct = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnBackToMenuProduct = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtProductDesc = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProductMRP = New System.Windows.Forms.TextBox()
        Me.txtProductUnitprice = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtProductID = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductStock = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtWarn = New System.Windows.Forms.TextBox()
        Me.txtCount = New System.Windows.Forms.TextBox()
        Me.grpTip = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gridProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelSearchBy.SuspendLayout()
        CType(Me.bnProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnProducts.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpTip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Name = "Label1"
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
        Me.GroupBox2.Controls.Add(Me.gridProducts)
        Me.GroupBox2.Controls.Add(Me.panelSearchBy)
        Me.GroupBox2.Controls.Add(Me.bnProducts)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'gridProducts
        '
        resources.ApplyResources(Me.gridProducts, "gridProducts")
        Me.gridProducts.AllowUserToAddRows = False
        Me.gridProducts.AllowUserToDeleteRows = False
        Me.gridProducts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gridProducts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridProducts.Name = "gridProducts"
        Me.gridProducts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridProducts.StandardTab = True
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
        Me.cmbSearchFields.Items.AddRange(New Object() {resources.GetString("cmbSearchFields.Items"), resources.GetString("cmbSearchFields.Items1"), resources.GetString("cmbSearchFields.Items2")})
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
        'bnProducts
        '
        resources.ApplyResources(Me.bnProducts, "bnProducts")
        Me.bnProducts.AddNewItem = Me.btnNewProduct
        Me.bnProducts.CountItem = Me.BindingNavigatorCountItem1
        Me.bnProducts.DeleteItem = Me.btnDeleteProduct
        Me.bnProducts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.btnNewProduct, Me.tlbEdit, Me.btnDeleteProduct, Me.ToolStripSeparator8, Me.btnSaveProduct, Me.ToolStripSeparator31, Me.ToolStripButton23, Me.ToolStripSeparator9, Me.btnBackToMenuProduct})
        Me.bnProducts.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.bnProducts.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.bnProducts.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.bnProducts.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.bnProducts.Name = "bnProducts"
        Me.bnProducts.PositionItem = Me.BindingNavigatorPositionItem1
        '
        'btnNewProduct
        '
        resources.ApplyResources(Me.btnNewProduct, "btnNewProduct")
        Me.btnNewProduct.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNewProduct.Name = "btnNewProduct"
        '
        'BindingNavigatorCountItem1
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        '
        'btnDeleteProduct
        '
        resources.ApplyResources(Me.btnDeleteProduct, "btnDeleteProduct")
        Me.btnDeleteProduct.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDeleteProduct.Name = "btnDeleteProduct"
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
        'BindingNavigatorSeparator5
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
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
        'btnSaveProduct
        '
        resources.ApplyResources(Me.btnSaveProduct, "btnSaveProduct")
        Me.btnSaveProduct.Name = "btnSaveProduct"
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
        'btnBackToMenuProduct
        '
        resources.ApplyResources(Me.btnBackToMenuProduct, "btnBackToMenuProduct")
        Me.btnBackToMenuProduct.Name = "btnBackToMenuProduct"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.txtProductDesc)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtProductName)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtProductMRP)
        Me.GroupBox1.Controls.Add(Me.txtProductUnitprice)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtProductID)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txtProductDesc
        '
        resources.ApplyResources(Me.txtProductDesc, "txtProductDesc")
        Me.txtProductDesc.Name = "txtProductDesc"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Name = "Label15"
        '
        'txtProductName
        '
        resources.ApplyResources(Me.txtProductName, "txtProductName")
        Me.txtProductName.Name = "txtProductName"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Name = "Label16"
        '
        'txtProductMRP
        '
        resources.ApplyResources(Me.txtProductMRP, "txtProductMRP")
        Me.txtProductMRP.Name = "txtProductMRP"
        '
        'txtProductUnitprice
        '
        resources.ApplyResources(Me.txtProductUnitprice, "txtProductUnitprice")
        Me.txtProductUnitprice.Name = "txtProductUnitprice"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Name = "Label23"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Name = "Label17"
        '
        'txtProductID
        '
        resources.ApplyResources(Me.txtProductID, "txtProductID")
        Me.txtProductID.Name = "txtProductID"
        Me.txtProductID.ReadOnly = True
        Me.txtProductID.TabStop = False
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Name = "Label19"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtProductStock)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtWarn)
        Me.GroupBox3.Controls.Add(Me.txtCount)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Name = "Label2"
        '
        'txtProductStock
        '
        resources.ApplyResources(Me.txtProductStock, "txtProductStock")
        Me.txtProductStock.FormattingEnabled = True
        Me.txtProductStock.Items.AddRange(New Object() {resources.GetString("txtProductStock.Items"), resources.GetString("txtProductStock.Items1"), resources.GetString("txtProductStock.Items2")})
        Me.txtProductStock.Name = "txtProductStock"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Name = "Label18"
        '
        'txtWarn
        '
        resources.ApplyResources(Me.txtWarn, "txtWarn")
        Me.txtWarn.Name = "txtWarn"
        '
        'txtCount
        '
        resources.ApplyResources(Me.txtCount, "txtCount")
        Me.txtCount.Name = "txtCount"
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
        'frmProducts
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpTip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProducts"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gridProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelSearchBy.ResumeLayout(False)
        CType(Me.bnProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnProducts.ResumeLayout(False)
        Me.bnProducts.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpTip.ResumeLayout(False)
        Me.grpTip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProductDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtProductStock As System.Windows.Forms.ComboBox
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProductMRP As System.Windows.Forms.TextBox
    Friend WithEvents txtProductUnitprice As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtProductID As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNewProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSaveProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnBackToMenuProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnProducts As System.Windows.Forms.BindingNavigator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panelSearchBy As System.Windows.Forms.Panel
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents cmbSearchFields As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRecordsBy As System.Windows.Forms.ComboBox
    Friend WithEvents tlbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents grpTip As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents gridProducts As System.Windows.Forms.DataGridView
    Friend WithEvents txtWarn As System.Windows.Forms.TextBox
    Friend WithEvents txtCount As System.Windows.Forms.TextBox
End Class
