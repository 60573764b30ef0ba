''' <summary>
''' A login form that checks a typed user name and password against the user master rows shown in
''' gridUser. On success it copies that row's access level and permission flags into shared globals,
''' saves the remember-password and auto-login choices to the default-user table, and writes a log
''' entry. On load it fills both tables, can prefill the saved credentials, and can click OK by
''' itself. A second tab changes a password, with chkAuthorization deciding from the current login's
''' permissions whether the target account may be changed. The form cancels every close until oClose
''' is set by a successful login, a successful password change or a confirmed exit.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' Read by FormClosing: while False, every close request, including the window's own close box,
    ''' is cancelled. It is set True just before the code itself calls Close.
    ''' </summary>
    Dim oClose As Boolean = False

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click

        Dim oUserID As String = txtUserID.Text
        Dim oPassword As String = txtPassword.Text

        ' Find gives the binding-source position of the first row whose Name equals the typed ID,
        ' or -1 when there is none. That position is then used as a gridUser row index, so the
        ' grid must list rows in the binding source's order.
        Dim RowIndex As Integer = UserMasterBindingSource.Find("Name", oUserID)

        If RowIndex >= 0 Then
            ' Columns are read by position: 0 is the id passed to UpdatePassword, 2 the access
            ' level, 3 the stored password, and 4 to 12 the permission flags. The password must
            ' match column 3 exactly.
            If gridUser.Rows.Item(RowIndex).Cells(3).Value = oPassword Then

                ' Only the exact level text "Admin" sets oAdmin, and that flag later lets
                ' btnChangePassword_Click skip chkAuthorization.
                If gridUser.Rows.Item(RowIndex).Cells(2).Value = "Admin" Then
                    oAdmin = True
                Else : oAdmin = False
                End If

                ' These globals stay set after the form closes; chkAuthorization reads the access
                ' level and the three edit flags.
                oAccessLevel = (gridUser.Rows.Item(RowIndex).Cells(2).Value)
                oAllowEdit = (gridUser.Rows.Item(RowIndex).Cells(4).Value)
                oAllowNew = gridUser.Rows.Item(RowIndex).Cells(5).Value
                oAllowDelete = gridUser.Rows.Item(RowIndex).Cells(6).Value
                oAllowViewLists = gridUser.Rows.Item(RowIndex).Cells(7).Value
                oAllowViewReports = gridUser.Rows.Item(RowIndex).Cells(8).Value
                oEditOwnAccount = gridUser.Rows.Item(RowIndex).Cells(9).Value
                oEditAdminAccount = gridUser.Rows.Item(RowIndex).Cells(10).Value
                oEditOtherAccount = gridUser.Rows.Item(RowIndex).Cells(11).Value
                oCreateNewUser = gridUser.Rows.Item(RowIndex).Cells(12).Value

                ' The password is stored only when chkSavePass is ticked, otherwise an empty
                ' string. Load reads back these same two flags.
                DefaultUserTableAdapter.UpdateUser(oUserID, If(chkSavePass.Checked, oPassword, ""), chkSavePass.Checked, chkAutoLogin.Checked, 1)
                loggedInUser = oUserID
                logEntry("User Logged In", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", "Success", oUserID)
                ' Clearing oCloseApp and setting oClose before Close is what lets FormClosing
                ' allow the close.
                oCloseApp = False
                oClose = True
                Me.Close()

            Else
                Dim frmAlrtLbl As New frmAlrtLbl
                ' A new frmAlrtLbl is created only to read a label's text for the message, then
                ' released.
                message.Show(frmAlrtLbl.lblAlrtTextEnterName.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
                logEntry("User Try to Log In", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", "Failed", oUserID)
            End If
        Else
            ' An unknown user name shows a message but writes no log entry, unlike the
            ' wrong-password branch.
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtEntrIdPswrd.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
        End If

    End Sub

    Private Sub frmLogin_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If oClose = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub frmLogin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' defaultUser is filled first, then userMaster. GetData then reads defaultUser again,
            ' and Rows(0) requires at least one row there; if it has none, the exception is caught
            ' below and shown as a message.
            Me.DefaultUserTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.defaultUser)
            oCloseApp = False
            Me.UserMasterTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.userMaster)
            Dim defaultUserTable As DataTable = DefaultUserTableAdapter.GetData
            chkSavePass.Checked = defaultUserTable.Rows(0)("SavePassword")
            chkAutoLogin.Checked = defaultUserTable.Rows(0)("AutoLogIn")

            If chkSavePass.Checked Then
                txtUserID.Text = defaultUserTable.Rows(0)("UserName")
                txtPassword.Text = defaultUserTable.Rows(0)("Password")
                ' With oChangeLogIn set, the saved credentials are still prefilled but the
                ' automatic click below is skipped.
                If oChangeLogIn = True Then
                    Exit Sub
                End If
                ' PerformClick runs btnOk_Click with the prefilled values, exactly as a manual
                ' click would.
                If chkAutoLogin.Checked Then btnOk.PerformClick()
            Else
                txtUserID.Text = ""
                txtPassword.Text = ""
            End If
        Catch ex As Exception
            message.Show(ex.Message, MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Validate and EndEdit come first so any pending grid edit is committed into the dataset
    ''' before UpdateAll writes every changed table.
    ''' </summary>
    Private Sub UserMasterBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.UserMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Excel_Billing_Software_DB1DataSet)

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        oCloseApp = False
        Dim frmAlrtLbl As New frmAlrtLbl
        ' message.dialogResult holds the answer to this prompt. Yes sets oCloseApp, clears
        ' firstLoad and allows the close; No leaves the form open.
        message.Show(frmAlrtLbl.lblAlrtTxtExit.Text, MessageBoxButtons.YesNo)
        frmAlrtLbl = Nothing
        If message.dialogResult = DialogResult.Yes Then
            oCloseApp = True
            firstLoad = False
            oClose = True
            Me.Close()
        Else : oCloseApp = False
            oClose = False
        End If

    End Sub

    Private Sub frmLogin_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub tabDBEditor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tabDBEditor.SelectedIndexChanged
        ' Index 1 is the password-change tab. The typed ID is copied over, and whichever button
        ' matches the tab is brought to the front and made AcceptButton, so Enter triggers it.
        If tabDBEditor.SelectedIndex = 1 Then
            txtUserChange.Text = txtUserID.Text
            btnChangePassword.BringToFront()
            btnChangePassword.Visible = True
            Me.AcceptButton = btnChangePassword
        Else
            btnOk.BringToFront()
            btnOk.Visible = True
            Me.AcceptButton = btnOk
        End If
    End Sub

    ''' <summary>
    ''' Returns whether the current login, GlobalVariables.oAccessLevel, may change an account at
    ''' the given level; the parameter hides the global of the same name. Superuser may change any
    ''' account except Admin. Custom uses oEditAdminAccount for an Admin target, oEditOwnAccount for
    ''' a Custom target and oEditOtherAccount for anything else. User may change only User accounts,
    ''' and any other current level is refused. For example, Custom with oEditOwnAccount False and
    ''' target "Custom" shows the message and returns False.
    ''' </summary>
    Function chkAuthorization(oAccessLevel As String) As Boolean
        Dim acces As Boolean = False
        Dim frmAlrtLbl As New frmAlrtLbl
        If GlobalVariables.oAccessLevel = "Superuser" Then
            If oAccessLevel = "Admin" Then
                message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
                acces = False
            Else : acces = True
            End If
        ElseIf GlobalVariables.oAccessLevel = "Custom" Then
            If oAccessLevel = "Admin" Then
                If oEditAdminAccount Then
                    acces = True
                Else
                    message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
                    acces = False
                End If

            ElseIf oAccessLevel = "Custom" Then
                If oEditOwnAccount Then
                    acces = True
                Else
                    message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
                    acces = False
                End If
            Else
                If oEditOtherAccount Then
                    acces = True
                Else
                    message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
                    acces = False
                End If
            End If
        ElseIf GlobalVariables.oAccessLevel = "User" Then
            If oAccessLevel = "User" Then
                acces = True
            Else
                message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
                acces = False
            End If
        Else
            message.Show(frmAlrtLbl.lblAlrtTxtWith.Text & GlobalVariables.oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountNotEdit.Text & oAccessLevel & frmAlrtLbl.lblAlrtTxtAcountDetail.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAdmin.Text, MessageBoxButtons.OK)
            acces = False
        End If
        Return acces

    End Function

    Private Sub btnChangePassword_Click(sender As System.Object, e As System.EventArgs) Handles btnChangePassword.Click

        ' The checks run in order and the first failure shows its message and exits. Emptiness is
        ' tested on trimmed text, but the two new passwords are compared untrimmed, so spaces must
        ' match too.
        If txtUserChange.Text.Trim = "" Then
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtEntrUserID.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
            Exit Sub
        ElseIf txtOldPass.Text.Trim = "" Then
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtEntrOldPswrd.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
            Exit Sub
        ElseIf txtNewPass1.Text.Trim = "" Or txtNewPass2.Text.Trim = "" Then
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtNewCnfrmPsw.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
            Exit Sub
        ElseIf txtNewPass1.Text <> txtNewPass2.Text Then
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtCnfrmPswNotMatch.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
            Exit Sub
        End If

        Dim oUserID As String = txtUserChange.Text
        Dim oOldPass As String = txtOldPass.Text
        Dim RowIndex As Integer = UserMasterBindingSource.Find("Name", oUserID)

        If RowIndex >= 0 Then
            ' An Admin login skips the check; anyone else needs chkAuthorization to pass for the
            ' target row's level in column 2.
            If oAdmin = False Then
                If chkAuthorization(gridUser.Rows.Item(RowIndex).Cells(2).Value) = False Then
                    Exit Sub
                End If
            End If

            If gridUser.Rows.Item(RowIndex).Cells(3).Value = oOldPass Then

                Dim oId = gridUser.Rows.Item(RowIndex).Cells(0).Value
                ' Only a positive result from UpdatePassword counts as success; zero leaves the
                ' form open with no message.
                Dim temp As Integer = UserMasterTableAdapter.UpdatePassword(txtNewPass1.Text, oId)
                If temp > 0 Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtPswUpdtSucs.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtOkToLogin.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    loggedInUser = oUserID
                    ' On success the new password, rather than the old one, is saved as the
                    ' default user when chkSavePass is ticked, and the form closes just as after a
                    ' login.
                    DefaultUserTableAdapter.UpdateUser(oUserID, If(chkSavePass.Checked, txtNewPass1.Text, ""), chkSavePass.Checked, chkAutoLogin.Checked, 1)
                    logEntry("User Password Changed", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", "Success", oUserID)
                    oClose = True
                    Close()
                End If
            Else
                logEntry("User Try to change Password", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", "Failed", oUserID)
                Dim frmAlrtLbl As New frmAlrtLbl
                message.Show(frmAlrtLbl.lblAlrtTxtEntrValidIDPsw.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
            End If
        Else
            ' An unknown ID gets the same message as a wrong old password, and no log entry is
            ' written.
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtEntrValidIDPsw.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
        End If
    End Sub

End Class
