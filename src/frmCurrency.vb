' Lets the user add, edit and delete currency rows through a bound form and saves them to the
' Currency table. The Add and Delete buttons only record the pending action in oEvent. The Save
' button reads that action to choose which right to check and offers a login when the right is
' missing. It then blocks a duplicate name on add, pushes the changes and reloads the grid. Every
' save that reaches the update writes a log entry and clears oEvent, so a later save without a new
' Add or Delete click is treated as an edit.
Imports System.Linq
Public Class frmCurrency
    ''' <summary>
    ''' Pending action for the next save. The save matches it only by the substrings "Del" and
    ''' "Add", and anything else, including the empty string left after a save, counts as an edit.
    ''' </summary>
    Dim oEvent As String = "Edit"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmCurrency_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CurrencyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Currency)
        GlobalClass.moveToNewRow(bnCurrency)
    End Sub
    ''' <summary>
    ''' Returns True at once if the flag is granted. Otherwise it offers a login and returns True
    ''' when the new user holds the right.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        chkAuthorization = False
        If oAccessLevel = True Then
            chkAuthorization = True
            Exit Function
        End If

        Dim frmAlrtTxt As New frmAlrtLbl
        ' After Show returns, the user's choice is read back from message.dialogResult.
        message.Show(msgToshow & vbCrLf & vbCrLf & frmAlrtTxt.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
        frmAlrtTxt = Nothing
        If message.dialogResult = DialogResult.Yes Then
            Dim oLogin As New frmLogin
            oLogin.ShowDialog()
            oLogin.Dispose()
            ' The login has just set the rights, so the one this save needs is read again.
            chkAuthorization = GlobalClass.allowedFor(oEvent)
        End If
    End Function
    Private Sub btnSaveCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim oAction As String = "Edit"
        Dim oGrantAccessLevel As Boolean = GlobalVariables.oAllowEdit
        ' Delete is tested first, so "Currency Deleted" maps to Delete and "New Currency Added"
        ' maps to Add New.
        If oEvent.Contains("Del") Then
            oAction = "Delete"
            oGrantAccessLevel = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            oAction = "Add New"
            oGrantAccessLevel = GlobalVariables.oAllowNew
        End If
        Dim frmAlrtTxt As New frmAlrtLbl
        ' When the right is refused, pending edits are dropped and the table is refilled from the
        ' database. This path exits before the log entry, so nothing is logged.
        If chkAuthorization(oGrantAccessLevel, frmAlrtTxt.lblAlrtTxtCurncyDtlNotAuth.Text & oAction & frmAlrtTxt.lblAlrtTxtCurencyDetail.Text & vbCrLf & frmAlrtTxt.lblAlrtTxtLoginAsAdmin.Text) = False Then
            CurrencyBindingSource.CancelEdit()
            CurrencyTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Currency)
            Exit Sub
        End If

        If oAction = "Add New" Then
            ' Only new rows are checked for a duplicate Name. On a clash the row is cancelled and
            ' oEvent is cleared, again without a log entry.
            If GlobalClass.checkAvailablity(CurrencyBindingSource, "Name", NameTextBox.Text) Then
                message.Show(frmAlrtTxt.lblAlrtTxtCurrencyNameAllready.Text, MessageBoxButtons.OK)
                With NameTextBox
                    .Focus()
                    .SelectAll()
                End With
                CurrencyBindingSource.CancelEdit()
                oEvent = ""
                Exit Sub
            End If
        End If

        Dim oLogStatus As String = "Success"
        Try
            ' EndEdit commits the bound controls into the dataset before Update sends the changed
            ' rows. If Update returns zero, no message is shown but the save is still logged as
            ' Success.
            CurrencyBindingSource.EndEdit()
            Dim rowsAffected As Integer = CurrencyTableAdapter.Update(Excel_Billing_Software_DB1DataSet)
            If rowsAffected > 0 Then
                resetDataToGrid()
                If oAction = "Add New" Then
                    message.Show(frmAlrtTxt.lblAlrtTextCurrencyAdd.Text, MessageBoxButtons.OK)
                ElseIf oAction = "Delete" Then
                    message.Show(frmAlrtTxt.lblAlrtTxtDeleteCurrency.Text, MessageBoxButtons.OK)
                Else
                    message.Show(frmAlrtTxt.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                End If
            End If
        Catch ex As Exception
            oLogStatus = "Failed"
            ' The grid is reloaded from the database even on failure, before the error details are
            ' shown.
            resetDataToGrid()
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString()
            message.Show(frmAlrtTxt.lblAlertText.Text, MessageBoxButtons.OK)
        End Try

        ' The event name is oEvent as it stood at save time, followed by " - Currency Module". The
        ' date argument is today cut to the short date, and the time argument is the full current
        ' date and time.
        GlobalClass.logEntry(oEvent & " - Currency Module", CDate(FormatDateTime(Now, DateFormat.ShortDate)), CDate(FormatDateTime(Now, DateFormat.GeneralDate)), "NA", oLogStatus, GlobalVariables.loggedInUser)
        oEvent = ""
        frmAlrtTxt = Nothing
    End Sub
    Public Sub resetDataToGrid()
        ' Position is saved and set to 0 before the refill, then restored, so the user returns to
        ' the same row index after the reload.
        Dim prevPos As Integer = CurrencyBindingSource.Position
        CurrencyBindingSource.Position = 0
        CurrencyTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.Currency)
        CurrencyBindingSource.Position = prevPos
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Only records the action. Rights and duplicate names are checked when Save is clicked.
        oEvent = "New Currency Added"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        oEvent = "Currency Deleted"
    End Sub

    Private Sub btnSaveFields_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnSave.PerformClick()
    End Sub

    Private Sub tlbEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbEdit.Click
        ' Focuses the name field without changing oEvent, so the next save is checked as whatever
        ' action is already pending.
        NameTextBox.Focus()
        NameTextBox.SelectAll()
    End Sub
End Class
