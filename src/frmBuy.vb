' Collects the user's name, contact and email details and either activates the product with a code
' or starts a trial. It switches between a buy panel (groupBox_buyform) and a registration panel
' (registrationForm), and the toolbar button picks which controls that panel shows. Details are
' saved under HKCU software\super_category\ProductRegistryKey\User Info and filled back in on
' load. The GlobalVariables flags EvaluateON, IsRegistered and oCloseApp are set here, and by the
' time the form closes they tell whether the program keeps running.
Imports Microsoft.Win32
Imports System.Net.Mail

Partial Public Class frmBuy
    Dim evalclass As New EvaluationClass
    Dim alrtfrm As frmAlrtLbl

    Public Sub New()
        InitializeComponent()
        ' tryitbutton_Click and tlbEvaluate_Click carry no Handles clause, so without these two
        ' lines their buttons would do nothing.
        AddHandler tryitbutton.Click, AddressOf tryitbutton_Click
        AddHandler tlbEvaluate.Click, AddressOf tlbEvaluate_Click
    End Sub

    ''' <summary>
    ''' Checks the fields in order (first name, last name, email present, email format, contact,
    ''' activation code) and stops at the first failure. On a failure it shows that field's alert
    ''' text, moves focus to the field and returns False; it returns True only when every check
    ''' passes.
    ''' </summary>
    Private Function ValidateFields() As Boolean
        If txt_name.Text.Trim() = "" Then
            ' A frmAlrtLbl is created only so its label text can serve as the message; it is not
            ' shown itself, and the reference is dropped right after.
            Dim x As New frmAlrtLbl

            message.Show(x.lblAlrtTextEnterName.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_name.Focus()
            Return False
        End If

        If txt_lname.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl

            message.Show(x.lblAlrtTextLstName.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_lname.Focus()

            Return False
        End If

        If txt_email.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextEmail.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_email.Focus()
            Return False

        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txt_email.Text.Trim(), "[a-zA-Z0-9]+[a-zA-Z0-9_\-\.]+@[a-zA-Z0-9]+[a-zA-Z0-9_\-\.]+\.([a-zA-Z]{2,5})") Then
            Dim x As New frmAlrtLbl

            message.Show(x.lblAlrtTextMailErrer.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_email.Focus()
            Return False
        ElseIf txt_contact.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl

            message.Show(x.lblAlrtTextContact.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_contact.Focus()
            Return False

        ElseIf ActivationcodetextBox.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextActivationCode.Text, MessageBoxButtons.OK)
            x = Nothing
            ActivationcodetextBox.Focus()
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Runs only when ValidateFields passes. It saves the details to the registry first and then
    ''' tries the activation code, so the details are kept even when activation fails.
    ''' </summary>
    Private Sub Activation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Activation.Click

        If Not ValidateFields() Then
            Exit Sub
        Else

            Dim registry As Microsoft.Win32.RegistryKey = Nothing
            Dim keyParameter As Object = Nothing
            Try
                registry = Microsoft.Win32.Registry.CurrentUser
                ' True opens each key writable. A missing key yields Nothing, and the checks below
                ' skip the remaining levels.
                registry = registry.OpenSubKey("software", True)

                If (registry IsNot Nothing) Then
                    registry = registry.OpenSubKey(GlobalVariables.super_category, True)
                End If
                If (registry IsNot Nothing) Then
                    registry = registry.OpenSubKey(GlobalVariables.ProductRegistryKey, True)
                End If
                If (registry IsNot Nothing) Then
                    keyParameter = registry.OpenSubKey("User Info", True)
                End If
                ' User Info is created under the product key the first time, when OpenSubKey finds
                ' no such key.
                If (keyParameter Is Nothing) Then
                    keyParameter = registry.CreateSubKey("User Info")
                End If

                ' From here registry and keyParameter refer to the same key object.
                registry = keyParameter

                If (registry IsNot Nothing) Then
                    registry.SetValue("lname", txt_lname.Text)
                    registry.SetValue("fname", txt_name.Text)
                    registry.SetValue("contact", txt_contact.Text)
                    registry.SetValue("email", txt_email.Text)
                    registry.SetValue("country", txt_country.Text)
                    registry.SetValue("company", txt_company.Text)
                    ' The index is stored as an integer, and BuyForm_Load reads it back with
                    ' Convert.ToInt32.
                    registry.SetValue("himher", cmb_himher.SelectedIndex)

                End If
            Finally
                If (registry IsNot Nothing) Then
                    registry.Close()

                End If
                If (keyParameter IsNot Nothing) Then
                    keyParameter.Close()
                End If
            End Try

            ' The activation code and details go to GlobalClass.RegisterME. Only its Boolean
            ' result decides whether the form closes.
            If GlobalClass.RegisterME(ActivationcodetextBox.Text, txt_name.Text, txt_email.Text, txt_contact.Text, txt_country.Text) Then
                GlobalVariables.IsRegistered = True

                Dim x As New frmAlrtLbl
                message.Show(x.lblAlrtTextSuccesReg.Text, MessageBoxButtons.OK)
                x = Nothing
                ' Both branches close the form, but EvaluateON is forced to True first, so
                ' BuyForm_FormClosing does not set oCloseApp and the program keeps running.
                If GlobalVariables.EvaluateON = False Then

                    GlobalVariables.EvaluateON = True
                    Me.Close()

                Else

                    Me.Close()
                End If
            Else
                ' On failure the form stays open with the entered values, so the user can correct
                ' the code and try again.
                GlobalVariables.IsRegistered = False
                Exit Sub
            End If

        End If

    End Sub

    Private Sub buttonclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Me.Close()

    End Sub

    Private Sub linkLabel_help_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        GlobalClass.Help()
    End Sub

    Private Sub BuyForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing
        ' Closed without a started trial or a registration, the program ends as with Quit.
        If GlobalVariables.EvaluateON = False Then
            GlobalVariables.oCloseApp = True
        End If
    End Sub

    Private Sub back_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        
        registrationForm.Visible = False
        groupBox_buyform.Visible = True

    End Sub

    ''' <summary>
    ''' oCloseApp is reset on every load. tlbQuit sets it to True before closing, and so does
    ''' closing while EvaluateON is still False.
    ''' </summary>
    Private Sub BuyForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GlobalVariables.oCloseApp = False
        ' Index 0 is the default. The saved index below replaces it when User Info exists.
        cmb_himher.SelectedIndex = 0

        Dim registry As Microsoft.Win32.RegistryKey = Nothing
        Try
            registry = GlobalRegistry.OpenRegistry

            ' When OpenRegistry returns Nothing, or User Info does not exist yet, the fields keep
            ' their designer values and the combo stays at index 0.
            If (registry IsNot Nothing) Then
                registry = registry.OpenSubKey("User Info")
            End If

            If (registry IsNot Nothing) Then
                ' The value names match those written in Activation_Click, so a saved registration
                ' fills the form back in.
                txt_lname.Text = registry.GetValue("lname").ToString
                txt_name.Text = registry.GetValue("fname").ToString
                txt_contact.Text = registry.GetValue("contact").ToString
                txt_email.Text = registry.GetValue("email").ToString
                txt_country.Text = registry.GetValue("country").ToString
                txt_company.Text = registry.GetValue("company").ToString
                cmb_himher.SelectedIndex = Convert.ToInt32(registry.GetValue("himher"))


            End If

        Finally
            If (registry IsNot Nothing) Then
                registry.Close()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same checks as ValidateFields minus the activation code, which a trial does not
    ''' need. Here the email check is its own If block, so contact is checked after it.
    ''' </summary>
    Private Function ValidateFieldsforTrial() As Boolean
        If txt_name.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextEnterName.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_name.Focus()
            Return False
        End If

        If txt_lname.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextLstName.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_lname.Focus()
            Return False
        End If

        If txt_email.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextEmail.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_email.Focus()
            Return False
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txt_email.Text.Trim(), "[a-zA-Z0-9]+[a-zA-Z0-9_\-\.]+@[a-zA-Z0-9]+[a-zA-Z0-9_\-\.]+\.([a-zA-Z]{2,5})") Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextMailErrer.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_email.Focus()
            Return False
        End If

        If txt_contact.Text.Trim() = "" Then
            Dim x As New frmAlrtLbl
            message.Show(x.lblAlrtTextContact.Text, MessageBoxButtons.OK)
            x = Nothing
            txt_contact.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub pictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' When the help target cannot be started, the exception text goes to message through
            ' ErrorFlag and ErrorMessage. The generic alert label is shown as the main text.
            System.Diagnostics.Process.Start(GlobalVariables.Help)
        Catch ex As Exception
            Dim x As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(x.lblAlertText.Text, MessageBoxButtons.OK)
            x = Nothing
        End Try
    End Sub

    Private Sub label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            System.Diagnostics.Process.Start(GlobalVariables.Help)
        Catch ex As Exception
            Dim x As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(x.lblAlertText.Text, MessageBoxButtons.OK)
            x = Nothing
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            System.Diagnostics.Process.Start(GlobalVariables.Help)
        Catch ex As Exception
            Dim x As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(x.lblAlertText.Text, MessageBoxButtons.OK)
            x = Nothing
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Register mode shows the activation button, code box and label and hides the trial button.
    ''' tlbEvaluate_Click does the reverse.
    ''' </summary>
    Private Sub tlbRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbRegister.Click
        groupBox_buyform.Visible = False
        registrationForm.Visible = True
        tryitbutton.Visible = False
        Activation.Visible = True
        ActivationcodetextBox.Visible = True
        act_id_label.Visible = True
    End Sub

    ''' <summary>
    ''' Switches to the registration panel with the trial button in place of the activation
    ''' controls, the counterpart of tlbRegister_Click.
    ''' </summary>
    Private Sub tlbEvaluate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        groupBox_buyform.Visible = False
        registrationForm.Visible = True
        tryitbutton.Visible = True
        Activation.Visible = False
        ActivationcodetextBox.Visible = False
        act_id_label.Visible = False
    End Sub

    ''' <summary>
    ''' Starts or continues the trial. EvaluationChecked writes the trial start to the registry and
    ''' returns False once the trial has expired, and the form then stays open.
    ''' </summary>
    Private Sub tryitbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not ValidateFieldsforTrial() Then
            Exit Sub
        End If
        ' Country is passed on even though ValidateFieldsforTrial does not check it, so it may be
        ' empty.
        If GlobalClass.EvaluationChecked(txt_name.Text, txt_email.Text, txt_contact.Text, txt_country.Text) Then
            ' EvaluateON is set before Close so that BuyForm_FormClosing leaves oCloseApp False
            ' and the program goes on in trial mode.
            GlobalVariables.EvaluateON = True
            Me.Close()
        End If
    End Sub

    Private Sub tlbBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbBuy.Click
        ' Buying is handled entirely by GlobalClass.Buy; the form stays open.
        GlobalClass.Buy()
    End Sub
 
    Private Sub tlbQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbQuit.Click
        ' Set before Close, so Quit ends the program even when EvaluateON is already True. The
        ' closing handler only ever sets this flag to True and never clears it.
        GlobalVariables.oCloseApp = True

        Me.Close()
    End Sub

    Private Sub linkLabel_help_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabel_help.LinkClicked
        ' Help is opened through GlobalClass.Help rather than by a direct Process.Start.
        GlobalClass.Help()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            ' GlobalVariables.Contact goes to Process.Start. Failures are reported the same way as
            ' in the help handlers above.
            System.Diagnostics.Process.Start(GlobalVariables.Contact)
        Catch ex As Exception
            Dim x As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(x.lblAlertText.Text, MessageBoxButtons.OK)
            x = Nothing
        End Try
    End Sub

    Private Sub back_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_btn.Click


        ' Returns to the buy panel. Which registration controls show is decided again by the next
        ' tlbRegister or tlbEvaluate click.
        groupBox_buyform.Visible = True
        registrationForm.Visible = False

    End Sub


End Class
