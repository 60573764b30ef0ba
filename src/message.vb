''' <summary>
''' A modal alert dialog that callers use only through the shared Show overloads. Each call builds a
''' new form and copies the shared ErrorFlag, ErrorMessage and IsQuitPressed settings onto its
''' controls. It then picks a button set, blocks on ShowDialog and disposes the form. Button
''' handlers write the choice to the shared dialogResult field rather than the form's own
''' DialogResult, so callers read message.dialogResult after Show returns. Every close clears
''' ErrorFlag and ErrorMessage, so error details must be set again before each Show. When
''' IsQuitPressed is set, the OK and Yes buttons also save the checkbox to the registry.
''' </summary>
Public Class message
    Friend Shared dialogResult As DialogResult
    Private PanelMouseDownLocation As Point
    Private Shared Title As String = Application.ProductName
    Friend Shared ErrorFlag As Boolean = False
    Friend Shared ErrorMessage As String = ""
    Friend Shared IsQuitPressed As Boolean = False
    Private Shared msg As message = Nothing

    Private Sub message_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs inside ShowDialog, so a close that bypasses the buttons, such as the header
        ' close button or Alt+F4, leaves Cancel as the result.
        dialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Only shows OK; the other buttons keep whatever visibility the designer gave them.
    ''' </summary>
    Public Shared Sub Show(ByVal Message As String)

        msg = New message
        msg.btnError.Visible = ErrorFlag

        ' An empty message keeps the label's designer text instead of blanking it.
        If Message <> "" Then
            msg.lblAlertText.Text = Message
        End If

        msg.txtError.Text = ErrorMessage
        msg.ok_button.Visible = True
        msg.checkBox1.Visible = IsQuitPressed
        msg.ShowDialog()
        msg.Dispose()
    End Sub

    ''' <summary>
    ''' Any MessageBoxButtons value other than OK, YesNoCancel or YesNo matches no branch. In that
    ''' case no dialog appears, and dialogResult keeps the value from the previous call.
    ''' </summary>
    Public Shared Sub Show(ByVal Message As String, ByVal btn As MessageBoxButtons)

        msg = New message
        If Message <> "" Then msg.lblAlertText.Text = Message
        msg.btnError.Visible = ErrorFlag
        msg.txtError.Text = ErrorMessage
        msg.checkBox1.Visible = IsQuitPressed
        ' There are two separate Yes/No button pairs: yes_button and no_button belong to
        ' YesNoCancel, while yesno_yes_btn and yesno_no_btn belong to YesNo. Each branch hides
        ' every button outside its own set.
        If btn = MessageBoxButtons.OK Then
            msg.yes_button.Visible = False
            msg.no_button.Visible = False
            msg.cancel_button.Visible = False
            msg.yesno_yes_btn.Visible = False
            msg.yesno_no_btn.Visible = False
            msg.ok_button.Visible = True
            msg.ShowDialog()
        ElseIf btn = MessageBoxButtons.YesNoCancel Then
            msg.yesno_yes_btn.Visible = False
            msg.yesno_no_btn.Visible = False
            msg.ok_button.Visible = False
            msg.yes_button.Visible = True
            msg.no_button.Visible = True
            msg.cancel_button.Visible = True
            msg.ShowDialog()
        ElseIf btn = MessageBoxButtons.YesNo Then
            msg.ok_button.Visible = False
            msg.yes_button.Visible = False
            msg.no_button.Visible = False
            msg.cancel_button.Visible = False
            msg.yesno_yes_btn.Visible = True
            msg.yesno_no_btn.Visible = True
            msg.ShowDialog()
        End If
        msg.Dispose()
    End Sub

    ''' <summary>
    ''' Same as the two-argument overload, except that the header label is replaced by the title
    ''' argument, even when that argument is empty.
    ''' </summary>
    Public Shared Sub Show(ByVal Message As String, ByVal btn As MessageBoxButtons, ByVal title As String)

        msg = New message
        msg.lblAlertHeader.Text = title
        If Message <> "" Then
            msg.lblAlertText.Text = Message
        End If

        msg.txtError.Text = ErrorMessage
        msg.btnError.Visible = ErrorFlag
        msg.checkBox1.Visible = IsQuitPressed
        If btn = MessageBoxButtons.OK Then
            msg.yes_button.Visible = False
            msg.no_button.Visible = False
            msg.cancel_button.Visible = False
            msg.yesno_yes_btn.Visible = False
            msg.yesno_no_btn.Visible = False
            msg.ok_button.Visible = True
            msg.ShowDialog()
        ElseIf btn = MessageBoxButtons.YesNoCancel Then
            msg.yesno_yes_btn.Visible = False
            msg.yesno_no_btn.Visible = False
            msg.ok_button.Visible = False
            msg.yes_button.Visible = True
            msg.no_button.Visible = True
            msg.cancel_button.Visible = True
            msg.ShowDialog()
        ElseIf btn = MessageBoxButtons.YesNo Then
            msg.ok_button.Visible = False
            msg.yes_button.Visible = False
            msg.no_button.Visible = False
            msg.cancel_button.Visible = False
            msg.yesno_yes_btn.Visible = True
            msg.yesno_no_btn.Visible = True
            msg.ShowDialog()
        End If
        msg.Dispose()
    End Sub

    ''' <summary>
    ''' The answer is recorded before the setting is saved, so if saving throws, dialogResult is
    ''' already Yes but the form stays open.
    ''' </summary>
    Private Sub yes_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yes_button.Click
        dialogResult = Windows.Forms.DialogResult.Yes
        If IsQuitPressed Then
            SetDailogSetting()
        End If
        Me.Close()
    End Sub

    Private Sub yesno_yes_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yesno_yes_btn.Click
        dialogResult = DialogResult.Yes
        If IsQuitPressed Then
            SetDailogSetting()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel and No never persist the checkbox, even when IsQuitPressed is set.
    ''' </summary>
    Private Sub cancel_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        dialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub no_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles no_button.Click
        dialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub ok_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ok_button.Click
        dialogResult = DialogResult.OK
        If IsQuitPressed Then
            SetDailogSetting()
        End If
        Me.Close()
    End Sub

    Private Sub btnCloseFields_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseFields.Click

        dialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the buttons, the header close button and system close,
    ''' so error details never carry over to the next Show.
    ''' </summary>
    Private Sub message_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorFlag = False
        ErrorMessage = ""
    End Sub

    ''' <summary>
    ''' A missing registry key raises an exception that escapes to the click handler, which skips
    ''' Me.Close. A checked box means do not ask again, so AskOnExit becomes False. The value is
    ''' updated in memory before it is written under askonexit.
    ''' </summary>
    Private Sub SetDailogSetting()
        Dim reg As Microsoft.Win32.RegistryKey = Nothing
        Try
            reg = GlobalRegistry.OpenRegistry()
            If reg Is Nothing Then
                Throw New Exception
            End If
            GlobalVariables.AskOnExit = Not checkBox1.Checked
            reg.SetValue("askonexit", GlobalVariables.AskOnExit)
        Finally
            ' Releases the key even when SetValue throws.
            If reg IsNot Nothing Then reg.Close()
        End Try
    End Sub

    Private Sub yesno_no_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles yesno_no_btn.Click
        dialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub btnError_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnError.Click
        ' Any text other than "+" collapses the form. The button label therefore toggles between
        ' expanded (329) and collapsed (174) with each click.
        If btnError.Text = "+" Then
            panelAlert.Height = 329
            Me.Height = 329
            btnError.Text = "-"
        Else
            panelAlert.Height = 174
            Me.Height = 174
            btnError.Text = "+"
        End If
    End Sub

    Private Sub lblAlertHeader_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblAlertHeader.MouseDown
        ' Stores the press point in label coordinates, which is the grab offset used by MouseMove.
        PanelMouseDownLocation = e.Location
    End Sub

    Private Sub lblAlertHeader_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lblAlertHeader.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The form moves by how far the pointer has drifted from the grab point. For example,
            ' pressing at X=10 and moving to X=25 adds 15 to Left. The label moves with the form,
            ' so the pointer sits at X=10 again.
            Me.Left = Me.Left + (e.X - PanelMouseDownLocation.X)
            Me.Top = Me.Top + (e.Y - PanelMouseDownLocation.Y)
        End If
    End Sub

    Private Sub lblAlertHeader_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblAlertHeader.Click

    End Sub

    Private Sub panelAlert_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles panelAlert.Paint

    End Sub
End Class
