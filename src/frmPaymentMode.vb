''' <summary>
''' Edits the PaymentMode table through bound controls and writes changes to the database only when
''' Save is pressed. The Add and Delete buttons just record the pending action in oEvent. The Save
''' handler reads that field to pick the permission flag, the messages and the log text, then clears
''' it. When permission is denied, the user is offered a login and the rights are checked again; if
''' still denied, the pending change is cancelled and the table reloaded. Each save that passes both
''' checks is logged as Success or Failed.
''' </summary>
Public Class frmPaymentMode
    ''' <summary>
    ''' Pending action: text containing "Del" means delete, text containing "Add" means add, and
    ''' anything else, including the empty string left after a save, is treated as an edit.
    ''' </summary>
    Private oEvent As String = "Edit"
    Private Sub btnClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub frmPM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        GlobalClass.moveToNewRow(bnPM)
    End Sub

#Region "Authenticate User"
    ''' <summary>
    ''' Returns True at once when oAccessLevel is set. Otherwise it shows msgToshow with a login
    ''' prompt, and only a Yes answer opens the login form; No leaves the result False.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean

        chkAuthorization = False   'calling function access flag
        Dim oAlertMsgLabel As New frmAlrtLbl
        If oAccessLevel = True Then

            chkAuthorization = True

        Else
            'global message form is used to show the message
            'MsgBox is not common message form
            'In future we can change the size, icon, display of message from one form
            message.Show(msgToshow & vbCrLf & vbCrLf & oAlertMsgLabel.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            oAlertMsgLabel = Nothing

            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim frmlog As New frmLogin
                frmlog.ShowDialog()
                frmlog.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                chkAuthorization = GlobalClass.allowedFor(oEvent)
            End If

        End If

        Return chkAuthorization

    End Function

#End Region

    Private Sub btnSavePM_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        ' For example, "Payment Mode Deleted" contains "Del", so this becomes Delete and is
        ' checked against oAllowDelete.
        Dim oOperation As String = "Edit"
        Dim oAllowed As Boolean = GlobalVariables.oAllowEdit
        If oEvent.Contains("Del") Then
            oOperation = "Delete"
            oAllowed = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            oOperation = "Add New"
            oAllowed = GlobalVariables.oAllowNew
        End If

        'test if user is Authorized to Edit
        Dim oAlertMsgLabel As New frmAlrtLbl
        If chkAuthorization(oAllowed, oAlertMsgLabel.lblAlrtTxtPaymodeDtlNotAuth.Text & oOperation & oAlertMsgLabel.lblAlrtTxtPayModeDtl.Text & vbCrLf & oAlertMsgLabel.lblAlrtTxtLoginAsAdmin.Text) = False Then
            ' Cancelling and then refilling discards the unsaved change, so the grid shows what is
            ' stored.
            PaymentModeBindingSource.CancelEdit()
            Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
            Exit Sub
        End If

        'Check whether the Payment mode already in avaiable
        If oOperation = "Add New" Then
            If GlobalClass.checkAvailablity(PaymentModeBindingSource, "Type", TypeTextBox.Text) = True Then
                message.Show(oAlertMsgLabel.lblAlrtTxtShipModInList.Text, MessageBoxButtons.OK)
                TypeTextBox.Focus()
                TypeTextBox.SelectAll()
                PaymentModeBindingSource.CancelEdit()
                oEvent = ""
                Exit Sub
            End If
        End If

        Dim oLogStatus As String = "Success"
        Try

            ' Validate commits the focused control's value and EndEdit pushes the current row into
            ' the dataset, so Update sees it. Update returns the number of rows written, and zero
            ' gives no message.
            Me.Validate()
            Me.PaymentModeBindingSource.EndEdit()
            Dim changeCount As Integer = Me.PaymentModeTableAdapter.Update(Me.Excel_Billing_Software_DB1DataSet)
            If changeCount > 0 Then
                resetDataToGrid()

                If oOperation = "Add New" Then
                    message.Show(oAlertMsgLabel.lblAlrtNewPayAdd.Text, MessageBoxButtons.OK)
                ElseIf oOperation = "Delete" Then
                    message.Show(oAlertMsgLabel.lblAlrtTxtDeletePayMod.Text, MessageBoxButtons.OK)
                Else
                    message.Show(oAlertMsgLabel.lblAlrtTxtAllChabgesSave.Text, MessageBoxButtons.OK)
                End If
            End If
        Catch ex As Exception
            oLogStatus = "Failed"
            resetDataToGrid()
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(oAlertMsgLabel.lblAlertText.Text, MessageBoxButtons.OK)

        End Try
        oAlertMsgLabel = Nothing

        ' Runs after both success and failure, but not after the early exits for denied permission
        ' or a duplicate name.
        GlobalClass.logEntry(oEvent & " - Payment Mode Module", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", oLogStatus, GlobalVariables.loggedInUser)

        oEvent = ""

    End Sub

    Public Sub resetDataToGrid()

        ' Only the index is kept. If the refill adds or removes rows, the same index may point at
        ' a different record.
        Dim oPosition As Integer = Me.PaymentModeBindingSource.Position
        Me.PaymentModeBindingSource.Position = 0
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.PaymentModeBindingSource.Position = oPosition

    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' Only records the action; the new row reaches the database when Save is pressed.
        oEvent = "New Payment Mode Added"
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        oEvent = "Payment Mode Deleted"
    End Sub

    Private Sub tlbEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbEdit.Click
        TypeTextBox.Focus()
        TypeTextBox.SelectAll()
    End Sub

    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
