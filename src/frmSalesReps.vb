''' <summary>
''' Lets a user view and maintain sales representative records bound to the SalesPersonals table,
''' and gates each save on the current user's rights. The field oEvent carries the pending action
''' from the Add and Delete buttons to the save handler. The save handler maps it to an operation
''' name and a rights flag, asks chkAuthorization, writes through the table adapter and logs the
''' outcome. oEvent is cleared after each authorized save attempt, so one Add or Delete click covers
''' one save. resetDataToGrid reloads the table after a save and keeps the cursor on the same row
''' index.
''' </summary>
Public Class frmSalesReps
    ''' <summary>
    ''' Starts as Edit, so a save with no Add or Delete click first is handled as an edit;
    ''' btnSaveSM_Click matches it by substring.
    ''' </summary>
    Dim oEvent As String = "Edit"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmSR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        GlobalClass.moveToNewRow(bnSR)

    End Sub

    ''' <summary>
    ''' Returns True at once if the flag allows it. Otherwise the user may log in again, and passes
    ''' if the new user holds the right.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        Dim result As Boolean = False
        If oAccessLevel = True Then
            result = True
        Else
            Dim frmAlrtLbl As New frmAlrtLbl()
            ' The alert form is created only to read label text that holds the message wording.
            message.Show(msgToshow & vbCrLf & vbCrLf & frmAlrtLbl.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            frmAlrtLbl = Nothing
            If message.dialogResult = DialogResult.Yes Then
                Dim frm As New frmLogin
                ' Shown modally, so the rights are checked again only after the login dialog
                ' closes.
                frm.ShowDialog()
                frm.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                result = GlobalClass.allowedFor(oEvent)
            End If
        End If
        Return result
    End Function
    Private Sub btnSaveSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim oOperation As String = "Edit"
        ' Matching is by substring: "Sales Reps Deleted" contains Del and "New Sales Reps Added"
        ' contains Add. Any other value, including an empty one, falls back to Edit.
        Dim oAccessLevel = GlobalVariables.oAllowEdit
        If oEvent.Contains("Del") Then
            oOperation = "Delete"
            oAccessLevel = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            oOperation = "Add New"
            oAccessLevel = GlobalVariables.oAllowNew
        End If
        Dim frmAlrtLbl As New frmAlrtLbl()

        If Not chkAuthorization(oAccessLevel, frmAlrtLbl.lblAlrtTxtSaleRepDtlNotAuth.Text & oOperation & frmAlrtLbl.lblAlrtTxtSaleRepDtl.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAsAdmin.Text) Then
            ' On denial the pending binding edit is cancelled and the table refilled from the
            ' database.
            SalesPersonalsBindingSource.CancelEdit()
            SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        Else
            Dim checkStatus As Boolean

            If oOperation = "Add New" Then
                ' A True result is treated as the name already being in the list. The new row is
                ' cancelled and oEvent cleared, and nothing is logged.
                checkStatus = GlobalClass.checkAvailablity(SalesPersonalsBindingSource, "Name", NameTextBox.Text)
                If checkStatus Then
                    message.Show(frmAlrtLbl.lblAlrtTxtSalesRepAlreadyInList.Text, MessageBoxButtons.OK)
                    NameTextBox.Focus()
                    NameTextBox.SelectAll()
                    SalesPersonalsBindingSource.CancelEdit()
                    oEvent = ""
                    Exit Sub
                End If
            End If

            Dim outputStatus As String = "Success"
            Try
                Try
                    ' Copies the join date into the third cell of the first selected row. Errors
                    ' here, such as having no selected row, are ignored so the save goes on.
                    gridSalesReps.SelectedRows(0).Cells(2).Value = dateJoin.Text
                Catch ex As Exception

                End Try
                ' EndEdit pushes the pending edit into the dataset, so Update sees the current
                ' row's changes.
                Me.SalesPersonalsBindingSource.EndEdit()
                ' Update returns the number of rows written. At zero no refresh or message
                ' follows, but the entry is still logged as Success.
                Dim result As Integer = Me.SalesPersonalsTableAdapter.Update(Me.Excel_Billing_Software_DB1DataSet)
                If result > 0 Then
                    resetDataToGrid()
                    If oOperation = "Add New" Then
                        message.Show(frmAlrtLbl.lblAlrtTxtSaleRepAddScs.Text, MessageBoxButtons.OK)
                    ElseIf oOperation = "Delete" Then
                        message.Show(frmAlrtLbl.lblAlrtTxtSalsRepDeletScs.Text, MessageBoxButtons.OK)
                    Else
                        message.Show(frmAlrtLbl.lblAlrtTxtAllChabgesSave.Text, MessageBoxButtons.OK)
                    End If
                End If
            Catch ex As Exception
                ' The grid is reloaded on failure as it is on success, and the full exception text
                ' goes to the message object.
                resetDataToGrid()
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString
                message.Show(frmAlrtLbl.lblAlertText.Text, MessageBoxButtons.OK)
                outputStatus = "Failed"
            End Try
            frmAlrtLbl = Nothing
            ' Records the action text, short date, full timestamp, status and logged-in user.
            GlobalClass.logEntry(oEvent & " - Sales Representative Module", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", outputStatus, GlobalVariables.loggedInUser)
            oEvent = ""
        End If
    End Sub

    Public Sub resetDataToGrid()
        ' Position is restored by index after the refill, so it returns to the same row number,
        ' not necessarily the same record. For example, at position 3 the cursor goes to 0, the
        ' table refills, then the cursor returns to 3.
        Dim curPos As Integer = SalesPersonalsBindingSource.Position
        SalesPersonalsBindingSource.Position = 0
        SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        SalesPersonalsBindingSource.Position = curPos
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Only records the intent; authorization and the write happen on the next save.
        oEvent = "New Sales Reps Added"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The Del substring selects the delete rights flag on the next save.
        oEvent = "Sales Reps Deleted"
    End Sub

    Private Sub btnClose_Click_1(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub tlbEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbEdit.Click
        ' Selecting the name text lets typing replace it. oEvent is left unchanged, so the next
        ' save uses whichever action was set last.
        NameTextBox.Focus()
        NameTextBox.SelectAll()
    End Sub
End Class
