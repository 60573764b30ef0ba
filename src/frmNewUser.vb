Imports System.Windows.Forms.Control
''' <summary>
''' Form that lists the userMaster rows through UserMasterBindingSource and gridUsers, inserts a new
''' user after validating name and password, and deletes the selected user, logging creations and
''' deletions with GlobalVariables.loggedInUser.
''' </summary>
Public Class frmNewUser

    ''' <summary>
    ''' Validate commits the focused control's pending value, EndEdit pushes it into the current
    ''' data row, and only then does UpdateAll write the dataset's changes; without EndEdit the row
    ''' still being edited would not be saved.
    ''' </summary>
    Private Sub UserMasterBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.UserMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Excel_Billing_Software_DB1DataSet)

    End Sub

    ''' <summary>
    ''' The table must be filled before userExists can search it. Setting SelectedIndex in code does
    ''' not raise SelectionChangeCommitted, so the checkbox presets are not applied here and the
    ''' boxes keep their designer states until the user picks a level.
    ''' </summary>
    Private Sub frmNewUser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.UserMasterTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.userMaster)
        txtAccessLevel.SelectedIndex = 0
    End Sub

    Private Sub btnChangePassword_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure shows its alert and stops: empty name, existing
    ''' name, blank password, mismatched passwords. The blank check trims, but the match check
    ''' compares raw text, so "abc " and "abc" are rejected as not matching.
    ''' </summary>
    Private Sub btnCreateUser_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateUser.Click
        Dim rowsAffected As Integer
        If txtNewUser.Text = "" Then
            ' The alert form is created only to read a label's text, which the shared message
            ' dialog then shows.
            Dim obj As New frmAlrtLbl
            message.Show(obj.lblAlrtTxtEntrUserID.Text, MessageBoxButtons.OK)
            obj = Nothing
            txtNewUser.Focus()
            txtNewUser.SelectAll()
        ElseIf userExists() Then
            Dim obj As New frmAlrtLbl
            message.Show(obj.lblAlrtTxtEntrDiffID.Text, MessageBoxButtons.OK)
            obj = Nothing
            txtNewUser.Focus()
            txtNewUser.SelectAll()
        ElseIf txtNewPass1.Text.Trim = "" Or txtNewPass2.Text.Trim = "" Then
            Dim obj As New frmAlrtLbl
            message.Show(obj.lblAlrtTxtNewCnfrmPsw.Text, MessageBoxButtons.OK)
            obj = Nothing
        ElseIf txtNewPass1.Text <> txtNewPass2.Text Then
            Dim obj As New frmAlrtLbl
            message.Show(obj.lblAlrtTxtCnfrmPswNotMatch.Text, MessageBoxButtons.OK)
            obj = Nothing
        Else
            rowsAffected = 0
            ' Insert writes straight to the database and returns the affected row count. It stores
            ' the combo's text rather than its index, the password as typed, and then the nine
            ' permission flags in the order the adapter's Insert takes them.
            rowsAffected = UserMasterTableAdapter.Insert(txtNewUser.Text, txtAccessLevel.Text, txtNewPass1.Text, Me.chkAllowEdit.Checked, Me.chkAllowNew.Checked, Me.chkAllowDelete.Checked, Me.chkAllowViewLists.Checked, Me.chkAllowViewReports.Checked, Me.chkAllowEditOwnAc.Checked, Me.chkAllowAdminAc.Checked, Me.chkAllowEditOtherAc.Checked, Me.chkCreateUser.Checked)
            If rowsAffected > 0 Then
                Dim obj As New frmAlrtLbl
                message.Show(obj.lblAlrtTxtNewUsrCreat.Text, MessageBoxButtons.OK)
                obj = Nothing
                ' The refill makes the grid show the new row and lets the next userExists call
                ' find it. A result of zero rows shows no alert and writes no log entry.
                Me.UserMasterTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.userMaster)
                'Log
                logEntry("An User " & txtNewUser.Text & " Created", FormatDateTime(Now(), DateFormat.ShortDate), FormatDateTime(Now(), DateFormat.GeneralDate), "NA", "Success", GlobalVariables.loggedInUser)
                'Log End
            End If
        End If
    End Sub

    ''' <summary>
    ''' Find returns the index of the first row whose Name equals the typed text, or -1. The result
    ''' starts as True and is cleared only on -1, so with "admin" already loaded, typing "admin"
    ''' gives idx 0 and True.
    ''' </summary>
    Public Function userExists() As Boolean
        Dim idx As Integer
        Dim Name As String = txtNewUser.Text

        userExists = True
        idx = UserMasterBindingSource.Find("Name", Name)

        If idx < 0 Then userExists = False

    End Function

    ''' <summary>
    ''' This runs only when the user commits a choice. Every box is locked first, and then the
    ''' chosen level applies its preset.
    ''' </summary>
    Private Sub txtAccessLevel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtAccessLevel.SelectionChangeCommitted

        chkAllowAdminAc.Enabled = False
        chkAllowDelete.Enabled = False
        chkAllowEdit.Enabled = False
        chkAllowEditOtherAc.Enabled = False
        chkAllowEditOwnAc.Enabled = False
        chkAllowNew.Enabled = False
        chkAllowViewLists.Enabled = False
        chkAllowViewReports.Enabled = False
        chkCreateUser.Enabled = False

        ' Levels 0-3 keep their fixed preset locked; level 2, for example, grants everything
        ' except admin, editing other accounts and creating users. Levels 3 and 4 share one preset
        ' that allows only new entries. An index outside 0-4, such as -1, leaves every box
        ' disabled with its previous check state.
        Select Case txtAccessLevel.SelectedIndex
            Case 0
                chkAllowAdminAc.Checked = True
                chkAllowDelete.Checked = True
                chkAllowEdit.Checked = True
                chkAllowEditOtherAc.Checked = True
                chkAllowEditOwnAc.Checked = True
                chkAllowNew.Checked = True
                chkAllowViewLists.Checked = True
                chkAllowViewReports.Checked = True
                chkCreateUser.Checked = True
            Case 1
                chkAllowAdminAc.Checked = False
                chkAllowDelete.Checked = True
                chkAllowEdit.Checked = True
                chkAllowEditOtherAc.Checked = True
                chkAllowEditOwnAc.Checked = True
                chkAllowNew.Checked = True
                chkAllowViewLists.Checked = True
                chkAllowViewReports.Checked = True
                chkCreateUser.Checked = False
            Case 2
                chkAllowAdminAc.Checked = False
                chkAllowDelete.Checked = True
                chkAllowEdit.Checked = True
                chkAllowEditOtherAc.Checked = False
                chkAllowEditOwnAc.Checked = True
                chkAllowNew.Checked = True
                chkAllowViewLists.Checked = True
                chkAllowViewReports.Checked = True
                chkCreateUser.Checked = False
            Case 3
                chkAllowAdminAc.Checked = False
                chkAllowDelete.Checked = False
                chkAllowEdit.Checked = False
                chkAllowEditOtherAc.Checked = False
                chkAllowEditOwnAc.Checked = False
                chkAllowNew.Checked = True
                chkAllowViewLists.Checked = False
                chkAllowViewReports.Checked = False
                chkCreateUser.Checked = False
            Case 4
                chkAllowAdminAc.Checked = False
                chkAllowDelete.Checked = False
                chkAllowEdit.Checked = False
                chkAllowEditOtherAc.Checked = False
                chkAllowEditOwnAc.Checked = False
                chkAllowNew.Checked = True
                chkAllowViewLists.Checked = False
                chkAllowViewReports.Checked = False
                chkCreateUser.Checked = False

                ' Only level 4 unlocks the boxes, so the user can then set the permissions by
                ' hand.
                chkAllowAdminAc.Enabled = True
                chkAllowDelete.Enabled = True
                chkAllowEdit.Enabled = True
                chkAllowEditOtherAc.Enabled = True
                chkAllowEditOwnAc.Enabled = True
                chkAllowNew.Enabled = True
                chkAllowViewLists.Enabled = True
                chkAllowViewReports.Enabled = True
                chkCreateUser.Enabled = True
        End Select

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub tlbItemEdit_Click(sender As System.Object, e As System.EventArgs)
        gridUsers.Height = 175
    End Sub

    ''' <summary>
    ''' Column 1 of the first selected row supplies the name used in the log. With no selection the
    ''' Try leaves itemName as "".
    ''' </summary>
    Private Sub tlbItemDel_Click(sender As System.Object, e As System.EventArgs) Handles tlbItemDel.Click
        Dim activityStatus As String = "Success"
        Dim itemName As String = ""
        Try
            itemName = gridUsers.SelectedRows.Item(0).Cells(1).Value
        Catch ex As Exception

        End Try
        Dim msgObject As New frmAlrtLbl
        message.Show(msgObject.lblAlrtTxtDeleteSlctUser.Text, MessageBoxButtons.YesNo)
        If message.dialogResult = Windows.Forms.DialogResult.Yes Then
            Try
                With Me
                    ' RemoveCurrent deletes the binding source's current row. Update then sends
                    ' that deletion to the database.
                    .UserMasterBindingSource.RemoveCurrent()
                    .UserMasterBindingSource.EndEdit()
                    .UserMasterTableAdapter.Update(.Excel_Billing_Software_DB1DataSet.userMaster)
                End With
            Catch ex As Exception

                activityStatus = "Failed"

                ' ErrorMessage joins the delete-failure label with the exception text and is set
                ' together with ErrorFlag before Show is called.
                message.ErrorFlag = True
                message.ErrorMessage = msgObject.lblAlrtTxtItemDelet.Text & vbNewLine & ex.ToString
                message.Show(msgObject.lblAlertText.Text, MessageBoxButtons.OK)
            End Try

            'Log
            logEntry("An User " & itemName & " Deleted", FormatDateTime(Now(), DateFormat.ShortDate), FormatDateTime(Now(), DateFormat.GeneralDate), "NA", activityStatus, GlobalVariables.loggedInUser)
            'Log End
            tlbItemDel.Enabled = False
        End If
        ' The log entry is written after both success and failure, and the button stays disabled
        ' until the grid selection changes again.
        msgObject = Nothing

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Delete is allowed only when a row is selected whose name column is neither "Administrator"
    ''' nor the logged-in user, so neither of those rows can be removed with this button.
    ''' </summary>
    Private Sub gridUsers_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles gridUsers.SelectionChanged
        If gridUsers.SelectedRows.Count = 0 Then
            tlbItemDel.Enabled = False
            Exit Sub
        End If
        If gridUsers.SelectedRows.Item(0).Cells(1).Value = "Administrator" Or gridUsers.SelectedRows.Item(0).Cells(1).Value = GlobalVariables.loggedInUser Then
            tlbItemDel.Enabled = False
        Else
            tlbItemDel.Enabled = True
        End If
    End Sub
End Class
