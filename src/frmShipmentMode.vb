' Lets a user edit the shipment mode table through a bound form and writes edits, additions and
' deletions back through the table adapter. The Add and Delete buttons only record the pending
' action in oEvent. The save handler reads oEvent to pick the right it needs, asks
' chkAuthorization to confirm it or offer a login, rejects a duplicate Type on add, then writes
' and reloads the grid. After a write attempt the save is logged and oEvent is cleared, so a later
' save with no button press counts as an edit.
Imports System.Data.OleDb
Public Class frmShipmentMode
    ''' <summary>
    ''' Holds the pending action text. An empty string, as left after a save, is treated as an edit.
    ''' </summary>
    Dim oEvent As String = "Edit"
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub



    Private Sub frmPM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)
        GlobalClass.moveToNewRow(bnSM)
    End Sub

    ''' <summary>
    ''' Returns True at once when the right is held. Otherwise it offers a login, and only a Yes
    ''' answer returns the right read again for oEvent, so No gives False.
    ''' </summary>
    Function chkAuthorization(oAccessLevel As Boolean, msgToshow As String) As Boolean
        Dim oReturnValue As Boolean = False
        If oAccessLevel = True Then
            oReturnValue = True
        Else
            Dim oNAMsg As New frmAlrtLbl
            message.Show(msgToshow & vbCrLf & vbCrLf & oNAMsg.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            oNAMsg = Nothing
            If message.dialogResult = DialogResult.Yes Then
                Dim oLogin As New frmLogin
                oLogin.ShowDialog()
                oLogin.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                oReturnValue = GlobalClass.allowedFor(oEvent)
            End If
        End If
        Return oReturnValue
    End Function

    Private Sub btnSaveSM_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'Check user access level
        Dim oEventName As String = "Edit"
        ' Edit is the default. Del is tested before Add, so "New Shipment Mode Added" from btnAdd
        ' maps to "Add New" and oAllowNew.
        Dim oAccessLevelWiseAccess As Boolean = GlobalVariables.oAllowEdit
        If oEvent.Contains("Del") Then
            oEventName = "Delete"
            oAccessLevelWiseAccess = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            oEventName = "Add New"
            oAccessLevelWiseAccess = GlobalVariables.oAllowNew
        End If
        Dim oNotAuthorize As New frmAlrtLbl
        If chkAuthorization(oAccessLevelWiseAccess, oNotAuthorize.lblAlrtTxtNotAuthorize.Text & oEventName & oNotAuthorize.lblAlrtTxtShimModDtl.Text & vbCrLf & oNotAuthorize.lblAlrtTxtLoginAsAdmin.Text) = False Then
            ' Discards the pending change and reloads the table. Returning here skips the log
            ' entry and leaves oEvent unchanged.
            Me.ShipmentModeBindingSource.CancelEdit()
            Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)


            Exit Sub
        End If

        If oEventName = "Add New" Then
            ' A matching Type value stops the add before anything is written.
            If GlobalClass.checkAvailablity(ShipmentModeBindingSource, "Type", TypeTextBox.Text) = True Then
                message.Show(oNotAuthorize.lblAlrtTxtSalesRepAlreadyInList.Text, MessageBoxButtons.OK)
                TypeTextBox.Focus()
                TypeTextBox.SelectAll()
                ShipmentModeBindingSource.CancelEdit()
                oEvent = ""
                Exit Sub
            End If
        End If

        'check access level end

        Dim logSts As String = "Success"
        Try

            ' Pushes the controls' pending values into the data set so Update sees them.
            Me.Validate()
            Me.ShipmentModeBindingSource.EndEdit()


            Dim rowEffected As Integer


            rowEffected = Me.ShipmentModeTableAdapter.Update(Me.Excel_Billing_Software_DB1DataSet)
            ' Only a write that changed rows reloads the grid and shows a success message.
            If rowEffected > 0 Then
                resetDataToGrid()
                If oEventName = "Add New" Then
                    message.Show(oNotAuthorize.lblAlrtTxtNewShipModeAddScs.Text, MessageBoxButtons.OK)
                ElseIf oEventName = "Delete" Then
                    message.Show(oNotAuthorize.lblAlrtShipModeDeleteScs.Text, MessageBoxButtons.OK)
                Else
                    message.Show(oNotAuthorize.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                End If
            End If

        Catch ex As Exception
            logSts = "Failed"
            ' Reloads even on failure, so unsaved changes drop out of the grid.
            resetDataToGrid()
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(oNotAuthorize.lblAlertText.Text, MessageBoxButtons.OK)

        End Try
        oNotAuthorize = Nothing
        ' The first date is the current date with its time set to midnight. The second keeps the
        ' time.
        GlobalClass.logEntry(oEvent & " - Shipment Mode Module", CDate(FormatDateTime(Now, DateFormat.ShortDate)), CDate(FormatDateTime(Now, DateFormat.GeneralDate)), "NA", logSts, GlobalVariables.loggedInUser)
        oEvent = ""
    End Sub

    Sub resetDataToGrid()
        ' Keeps the position so the same row is selected again after the refill.
        Dim oCurrentPosition As Integer = ShipmentModeBindingSource.Position
        ShipmentModeBindingSource.Position = 0 ' moving the bds to position one to avoid check password error in datagridview.
        ShipmentModeTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.ShipmentMode)
        ShipmentModeBindingSource.Position = oCurrentPosition
    End Sub


    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        oEvent = "New Shipment Mode Added"
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        oEvent = "Shipment Mode Deleted"
    End Sub

    Private Sub tlbEdit_Click(sender As Object, e As EventArgs) Handles tlbEdit.Click
        TypeTextBox.Focus()
        TypeTextBox.SelectAll()
    End Sub

    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
