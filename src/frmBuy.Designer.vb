<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuy))
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Activation = New System.Windows.Forms.Button()
        Me.tryitbutton = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ActivationcodetextBox = New System.Windows.Forms.TextBox()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.act_id_label = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmb_himher = New System.Windows.Forms.ComboBox()
        Me.txt_contact = New System.Windows.Forms.TextBox()
        Me.txt_country = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_lname = New System.Windows.Forms.TextBox()
        Me.registrationForm = New System.Windows.Forms.GroupBox()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_email = New System.Windows.Forms.TextBox()
        Me.txt_company = New System.Windows.Forms.TextBox()
        Me.groupBox_buyform = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlbEvaluate = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbRegister = New System.Windows.Forms.ToolStripButton()
        Me.tlbBuy = New System.Windows.Forms.ToolStripButton()
        Me.tlbQuit = New System.Windows.Forms.ToolStripButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.linkLabel_help = New System.Windows.Forms.LinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.backgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Panel12.SuspendLayout()
        Me.registrationForm.SuspendLayout()
        Me.groupBox_buyform.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.toolStrip1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        resources.ApplyResources(Me.toolStripSeparator8, "toolStripSeparator8")
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Activation)
        Me.Panel12.Controls.Add(Me.tryitbutton)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'Activation
        '
        resources.ApplyResources(Me.Activation, "Activation")
        Me.Activation.ForeColor = System.Drawing.Color.Firebrick
        Me.Activation.Name = "Activation"
        Me.Activation.UseVisualStyleBackColor = True
        '
        'tryitbutton
        '
        resources.ApplyResources(Me.tryitbutton, "tryitbutton")
        Me.tryitbutton.ForeColor = System.Drawing.Color.Firebrick
        Me.tryitbutton.Name = "tryitbutton"
        Me.tryitbutton.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'ActivationcodetextBox
        '
        Me.ActivationcodetextBox.BackColor = System.Drawing.Color.LightYellow
        Me.ActivationcodetextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.ActivationcodetextBox, "ActivationcodetextBox")
        Me.ActivationcodetextBox.Name = "ActivationcodetextBox"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        resources.ApplyResources(Me.toolStripSeparator2, "toolStripSeparator2")
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label11.Name = "Label11"
        '
        'act_id_label
        '
        resources.ApplyResources(Me.act_id_label, "act_id_label")
        Me.act_id_label.ForeColor = System.Drawing.Color.IndianRed
        Me.act_id_label.Name = "act_id_label"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label13.Name = "Label13"
        '
        'cmb_himher
        '
        Me.cmb_himher.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_himher.FormattingEnabled = True
        Me.cmb_himher.Items.AddRange(New Object() {resources.GetString("cmb_himher.Items"), resources.GetString("cmb_himher.Items1"), resources.GetString("cmb_himher.Items2"), resources.GetString("cmb_himher.Items3")})
        resources.ApplyResources(Me.cmb_himher, "cmb_himher")
        Me.cmb_himher.Name = "cmb_himher"
        '
        'txt_contact
        '
        resources.ApplyResources(Me.txt_contact, "txt_contact")
        Me.txt_contact.Name = "txt_contact"
        '
        'txt_country
        '
        resources.ApplyResources(Me.txt_country, "txt_country")
        Me.txt_country.Name = "txt_country"
        '
        'txt_name
        '
        resources.ApplyResources(Me.txt_name, "txt_name")
        Me.txt_name.Name = "txt_name"
        '
        'txt_lname
        '
        resources.ApplyResources(Me.txt_lname, "txt_lname")
        Me.txt_lname.Name = "txt_lname"
        '
        'registrationForm
        '
        Me.registrationForm.Controls.Add(Me.back_btn)
        Me.registrationForm.Controls.Add(Me.Panel13)
        Me.registrationForm.Controls.Add(Me.ActivationcodetextBox)
        Me.registrationForm.Controls.Add(Me.Label11)
        Me.registrationForm.Controls.Add(Me.act_id_label)
        Me.registrationForm.Controls.Add(Me.Label13)
        Me.registrationForm.Controls.Add(Me.cmb_himher)
        Me.registrationForm.Controls.Add(Me.txt_contact)
        Me.registrationForm.Controls.Add(Me.txt_country)
        Me.registrationForm.Controls.Add(Me.txt_name)
        Me.registrationForm.Controls.Add(Me.txt_lname)
        Me.registrationForm.Controls.Add(Me.Label14)
        Me.registrationForm.Controls.Add(Me.Label15)
        Me.registrationForm.Controls.Add(Me.Label16)
        Me.registrationForm.Controls.Add(Me.Label17)
        Me.registrationForm.Controls.Add(Me.Label18)
        Me.registrationForm.Controls.Add(Me.txt_email)
        Me.registrationForm.Controls.Add(Me.txt_company)
        Me.registrationForm.Controls.Add(Me.Panel12)
        resources.ApplyResources(Me.registrationForm, "registrationForm")
        Me.registrationForm.Name = "registrationForm"
        Me.registrationForm.TabStop = False
        '
        'back_btn
        '
        resources.ApplyResources(Me.back_btn, "back_btn")
        Me.back_btn.ForeColor = System.Drawing.Color.Firebrick
        Me.back_btn.Name = "back_btn"
        Me.back_btn.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label18.Name = "Label18"
        '
        'txt_email
        '
        resources.ApplyResources(Me.txt_email, "txt_email")
        Me.txt_email.Name = "txt_email"
        '
        'txt_company
        '
        resources.ApplyResources(Me.txt_company, "txt_company")
        Me.txt_company.Name = "txt_company"
        '
        'groupBox_buyform
        '
        resources.ApplyResources(Me.groupBox_buyform, "groupBox_buyform")
        Me.groupBox_buyform.Controls.Add(Me.PictureBox1, 0, 0)
        Me.groupBox_buyform.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.groupBox_buyform.Name = "groupBox_buyform"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.toolStrip1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox8, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'toolStrip1
        '
        Me.toolStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.toolStrip1, "toolStrip1")
        Me.toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbEvaluate, Me.toolStripSeparator12, Me.tlbRegister, Me.toolStripSeparator2, Me.tlbBuy, Me.toolStripSeparator8, Me.tlbQuit})
        Me.toolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.toolStrip1.Stretch = True
        '
        'tlbEvaluate
        '
        resources.ApplyResources(Me.tlbEvaluate, "tlbEvaluate")
        Me.tlbEvaluate.ForeColor = System.Drawing.Color.IndianRed
        Me.tlbEvaluate.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.tlbEvaluate.Name = "tlbEvaluate"
        '
        'toolStripSeparator12
        '
        Me.toolStripSeparator12.Name = "toolStripSeparator12"
        resources.ApplyResources(Me.toolStripSeparator12, "toolStripSeparator12")
        '
        'tlbRegister
        '
        resources.ApplyResources(Me.tlbRegister, "tlbRegister")
        Me.tlbRegister.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.tlbRegister.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.tlbRegister.Name = "tlbRegister"
        '
        'tlbBuy
        '
        resources.ApplyResources(Me.tlbBuy, "tlbBuy")
        Me.tlbBuy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.tlbBuy.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.tlbBuy.Name = "tlbBuy"
        '
        'tlbQuit
        '
        resources.ApplyResources(Me.tlbQuit, "tlbQuit")
        Me.tlbQuit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.tlbQuit.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.tlbQuit.Name = "tlbQuit"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.groupBox_buyform)
        Me.Panel14.Controls.Add(Me.registrationForm)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Panel14, 0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.linkLabel_help, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LinkLabel3, 0, 1)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'linkLabel_help
        '
        resources.ApplyResources(Me.linkLabel_help, "linkLabel_help")
        Me.linkLabel_help.Name = "linkLabel_help"
        Me.linkLabel_help.TabStop = True
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel5.SetColumnSpan(Me.LinkLabel3, 3)
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'frmBuy
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuy"
        Me.ShowIcon = False
        Me.Panel12.ResumeLayout(False)
        Me.registrationForm.ResumeLayout(False)
        Me.registrationForm.PerformLayout()
        Me.groupBox_buyform.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents back_btn As System.Windows.Forms.Button
    Friend WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Private WithEvents Activation As System.Windows.Forms.Button
    Private WithEvents tryitbutton As System.Windows.Forms.Button
    Friend WithEvents tlbQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents ActivationcodetextBox As System.Windows.Forms.TextBox
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbBuy As System.Windows.Forms.ToolStripButton
    Private WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tlbRegister As System.Windows.Forms.ToolStripButton
    Private WithEvents act_id_label As System.Windows.Forms.Label
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents cmb_himher As System.Windows.Forms.ComboBox
    Private WithEvents txt_contact As System.Windows.Forms.TextBox
    Private WithEvents txt_country As System.Windows.Forms.TextBox
    Private WithEvents txt_name As System.Windows.Forms.TextBox
    Private WithEvents txt_lname As System.Windows.Forms.TextBox
    Private WithEvents registrationForm As System.Windows.Forms.GroupBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents txt_email As System.Windows.Forms.TextBox
    Private WithEvents txt_company As System.Windows.Forms.TextBox
    Private WithEvents groupBox_buyform As System.Windows.Forms.TableLayoutPanel
    Private WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents toolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbEvaluate As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents TextBox8 As System.Windows.Forms.TextBox
    Private WithEvents Panel14 As System.Windows.Forms.Panel
    Private WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Private WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents linkLabel_help As System.Windows.Forms.LinkLabel
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents backgroundWorker1 As System.ComponentModel.BackgroundWorker
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
