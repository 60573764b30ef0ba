<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class frmPrintSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintSettings))
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnCancelExport = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.lblSelectedDir = New System.Windows.Forms.TextBox()
        Me.chkSuffixDate = New System.Windows.Forms.CheckBox()
        Me.btnChangeFolder = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbPrinterList = New System.Windows.Forms.ComboBox()
        Me.chkCollate = New System.Windows.Forms.CheckBox()
        Me.txtPrintCopies = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.chkShowPrintDialog = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Dim NameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtPrintCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        resources.ApplyResources(NameLabel, "NameLabel")
        NameLabel.ForeColor = System.Drawing.Color.DimGray
        NameLabel.Name = "NameLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.ForeColor = System.Drawing.Color.DimGray
        Label1.Name = "Label1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnCancelExport)
        Me.TabPage2.Controls.Add(Me.btnExport)
        Me.TabPage2.Controls.Add(Me.lblSelectedDir)
        Me.TabPage2.Controls.Add(Me.chkSuffixDate)
        Me.TabPage2.Controls.Add(Me.btnChangeFolder)
        Me.TabPage2.Controls.Add(Me.Label64)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnCancelExport
        '
        resources.ApplyResources(Me.btnCancelExport, "btnCancelExport")
        Me.btnCancelExport.Name = "btnCancelExport"
        Me.btnCancelExport.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        resources.ApplyResources(Me.btnExport, "btnExport")
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Tag = "1"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'lblSelectedDir
        '
        resources.ApplyResources(Me.lblSelectedDir, "lblSelectedDir")
        Me.lblSelectedDir.Name = "lblSelectedDir"
        '
        'chkSuffixDate
        '
        resources.ApplyResources(Me.chkSuffixDate, "chkSuffixDate")
        Me.chkSuffixDate.Name = "chkSuffixDate"
        Me.chkSuffixDate.UseVisualStyleBackColor = True
        '
        'btnChangeFolder
        '
        resources.ApplyResources(Me.btnChangeFolder, "btnChangeFolder")
        Me.btnChangeFolder.ForeColor = System.Drawing.Color.Maroon
        Me.btnChangeFolder.Name = "btnChangeFolder"
        Me.btnChangeFolder.UseVisualStyleBackColor = True
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Name = "Label64"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.btnOk)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Tag = "1"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbPrinterList)
        Me.GroupBox1.Controls.Add(NameLabel)
        Me.GroupBox1.Controls.Add(Me.chkCollate)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.txtPrintCopies)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'cmbPrinterList
        '
        Me.cmbPrinterList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbPrinterList, "cmbPrinterList")
        Me.cmbPrinterList.FormattingEnabled = True
        Me.cmbPrinterList.Name = "cmbPrinterList"
        '
        'chkCollate
        '
        resources.ApplyResources(Me.chkCollate, "chkCollate")
        Me.chkCollate.Name = "chkCollate"
        Me.chkCollate.UseVisualStyleBackColor = True
        '
        'txtPrintCopies
        '
        resources.ApplyResources(Me.txtPrintCopies, "txtPrintCopies")
        Me.txtPrintCopies.Name = "txtPrintCopies"
        Me.txtPrintCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'chkShowPrintDialog
        '
        resources.ApplyResources(Me.chkShowPrintDialog, "chkShowPrintDialog")
        Me.chkShowPrintDialog.Name = "chkShowPrintDialog"
        Me.chkShowPrintDialog.UseVisualStyleBackColor = True
        '
        'frmPrintSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkShowPrintDialog)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintSettings"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtPrintCopies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cmbPrinterList As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrintCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkShowPrintDialog As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCollate As System.Windows.Forms.CheckBox
    Friend WithEvents lblSelectedDir As System.Windows.Forms.TextBox
    Friend WithEvents btnChangeFolder As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents chkSuffixDate As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnCancelExport As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
End Class
