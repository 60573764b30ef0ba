<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class message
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(message))
        Me.txtError = New System.Windows.Forms.TextBox
        Me.btnError = New System.Windows.Forms.Button
        Me.panel11 = New System.Windows.Forms.Panel
        Me.panel10 = New System.Windows.Forms.Panel
        Me.lblAlertHeader = New System.Windows.Forms.Label
        Me.panel9 = New System.Windows.Forms.Panel
        Me.panel8 = New System.Windows.Forms.Panel
        Me.no_button = New System.Windows.Forms.Button
        Me.yesno_no_btn = New System.Windows.Forms.Button
        Me.ok_button = New System.Windows.Forms.Button
        Me.panelAlert = New System.Windows.Forms.Panel
        Me.checkBox1 = New System.Windows.Forms.CheckBox
        Me.lblAlertText = New System.Windows.Forms.Label
        Me.yes_button = New System.Windows.Forms.Button
        Me.btnCloseFields = New System.Windows.Forms.Button
        Me.label9 = New System.Windows.Forms.Label
        Me.yesno_yes_btn = New System.Windows.Forms.Button
        Me.cancel_button = New System.Windows.Forms.Button
        Me.panelAlert.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtError
        '
        Me.txtError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtError, "txtError")
        Me.txtError.ForeColor = System.Drawing.Color.IndianRed
        Me.txtError.Name = "txtError"
        Me.txtError.ReadOnly = True
        '
        'btnError
        '
        resources.ApplyResources(Me.btnError, "btnError")
        Me.btnError.ForeColor = System.Drawing.Color.IndianRed
        Me.btnError.Name = "btnError"
        Me.btnError.UseVisualStyleBackColor = True
        '
        'panel11
        '
        Me.panel11.BackColor = System.Drawing.Color.SteelBlue
        resources.ApplyResources(Me.panel11, "panel11")
        Me.panel11.Name = "panel11"
        '
        'panel10
        '
        Me.panel10.BackColor = System.Drawing.Color.SteelBlue
        resources.ApplyResources(Me.panel10, "panel10")
        Me.panel10.Name = "panel10"
        '
        'lblAlertHeader
        '
        Me.lblAlertHeader.BackColor = System.Drawing.Color.White
        Me.lblAlertHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblAlertHeader, "lblAlertHeader")
        Me.lblAlertHeader.ForeColor = System.Drawing.Color.IndianRed
        Me.lblAlertHeader.Name = "lblAlertHeader"
        '
        'panel9
        '
        Me.panel9.BackColor = System.Drawing.Color.SteelBlue
        resources.ApplyResources(Me.panel9, "panel9")
        Me.panel9.Name = "panel9"
        '
        'panel8
        '
        Me.panel8.BackColor = System.Drawing.Color.SteelBlue
        resources.ApplyResources(Me.panel8, "panel8")
        Me.panel8.Name = "panel8"
        '
        'no_button
        '
        Me.no_button.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.no_button, "no_button")
        Me.no_button.Name = "no_button"
        Me.no_button.UseVisualStyleBackColor = True
        '
        'yesno_no_btn
        '
        Me.yesno_no_btn.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.yesno_no_btn, "yesno_no_btn")
        Me.yesno_no_btn.Name = "yesno_no_btn"
        Me.yesno_no_btn.UseVisualStyleBackColor = True
        '
        'ok_button
        '
        Me.ok_button.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.ok_button, "ok_button")
        Me.ok_button.Name = "ok_button"
        Me.ok_button.UseVisualStyleBackColor = True
        '
        'panelAlert
        '
        Me.panelAlert.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelAlert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelAlert.Controls.Add(Me.checkBox1)
        Me.panelAlert.Controls.Add(Me.lblAlertText)
        Me.panelAlert.Controls.Add(Me.yes_button)
        Me.panelAlert.Controls.Add(Me.txtError)
        Me.panelAlert.Controls.Add(Me.btnError)
        Me.panelAlert.Controls.Add(Me.btnCloseFields)
        Me.panelAlert.Controls.Add(Me.panel11)
        Me.panelAlert.Controls.Add(Me.panel10)
        Me.panelAlert.Controls.Add(Me.panel9)
        Me.panelAlert.Controls.Add(Me.panel8)
        Me.panelAlert.Controls.Add(Me.label9)
        Me.panelAlert.Controls.Add(Me.yesno_yes_btn)
        Me.panelAlert.Controls.Add(Me.no_button)
        Me.panelAlert.Controls.Add(Me.cancel_button)
        Me.panelAlert.Controls.Add(Me.yesno_no_btn)
        Me.panelAlert.Controls.Add(Me.ok_button)
        Me.panelAlert.Controls.Add(Me.lblAlertHeader)
        resources.ApplyResources(Me.panelAlert, "panelAlert")
        Me.panelAlert.Name = "panelAlert"
        '
        'checkBox1
        '
        resources.ApplyResources(Me.checkBox1, "checkBox1")
        Me.checkBox1.BackColor = System.Drawing.Color.Transparent
        Me.checkBox1.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.checkBox1.ForeColor = System.Drawing.Color.Firebrick
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.UseVisualStyleBackColor = False
        '
        'lblAlertText
        '
        resources.ApplyResources(Me.lblAlertText, "lblAlertText")
        Me.lblAlertText.Name = "lblAlertText"
        '
        'yes_button
        '
        Me.yes_button.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.yes_button, "yes_button")
        Me.yes_button.Name = "yes_button"
        Me.yes_button.UseVisualStyleBackColor = True
        '
        'btnCloseFields
        '
        resources.ApplyResources(Me.btnCloseFields, "btnCloseFields")
        Me.btnCloseFields.ForeColor = System.Drawing.Color.Firebrick
        Me.btnCloseFields.Name = "btnCloseFields"
        Me.btnCloseFields.UseVisualStyleBackColor = True
        '
        'label9
        '
        Me.label9.BackColor = System.Drawing.Color.Transparent
        Me.label9.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.label9, "label9")
        Me.label9.Name = "label9"
        '
        'yesno_yes_btn
        '
        Me.yesno_yes_btn.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.yesno_yes_btn, "yesno_yes_btn")
        Me.yesno_yes_btn.Name = "yesno_yes_btn"
        Me.yesno_yes_btn.UseVisualStyleBackColor = True
        '
        'cancel_button
        '
        Me.cancel_button.FlatAppearance.BorderColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.cancel_button, "cancel_button")
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.UseVisualStyleBackColor = True
        '
        'message
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.panelAlert)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "message"
        Me.panelAlert.ResumeLayout(False)
        Me.panelAlert.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents yes_button As System.Windows.Forms.Button
    Private WithEvents btnError As System.Windows.Forms.Button
    Private WithEvents btnCloseFields As System.Windows.Forms.Button
    Private WithEvents panel11 As System.Windows.Forms.Panel
    Private WithEvents panel10 As System.Windows.Forms.Panel
    Private WithEvents lblAlertHeader As System.Windows.Forms.Label
    Private WithEvents panel9 As System.Windows.Forms.Panel
    Private WithEvents panel8 As System.Windows.Forms.Panel
    Friend WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents yesno_yes_btn As System.Windows.Forms.Button
    Private WithEvents no_button As System.Windows.Forms.Button
    Private WithEvents cancel_button As System.Windows.Forms.Button
    Private WithEvents yesno_no_btn As System.Windows.Forms.Button
    Private WithEvents ok_button As System.Windows.Forms.Button
    Private WithEvents panelAlert As System.Windows.Forms.Panel
    Friend WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Public WithEvents txtError As System.Windows.Forms.TextBox
    Friend WithEvents lblAlertText As System.Windows.Forms.Label
End Class
