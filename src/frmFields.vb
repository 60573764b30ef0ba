''' <summary>
''' Edits the Fields table through bound controls and a navigator, and checks the user's rights
''' before each save. The Add and Delete buttons store a phrase in the form-level oEvent. The save
''' handler reads that phrase to choose which right to test and which message to show, then clears
''' it after logging. When a field is added, a Terms row is also inserted holding the field's name,
''' with the Hindi and Marathi text falling back to that name when left blank. A failed check
''' cancels the pending edit and reloads Fields from the database.
''' </summary>
Public Class frmFields
    ''' <summary>
    ''' The empty string it is reset to after each save, like "Edit", ends up treated as an edit by
    ''' the save handler.
    ''' </summary>
    Dim oEvent As String = "Edit"
    Private Sub btnClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    Private Sub frmFields_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Terms is loaded because a new field's Terms_ID is derived from its row count.
        Me.TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)
        Me.FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)
        GlobalClass.moveToNewRow(bnFields)

    End Sub
    ''' <summary>
    ''' Returns True at once when the right is held. Otherwise it offers a login, and after one it
    ''' reads the right again for the form-level event; declining leaves False.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        Dim oResult As Boolean = False
        If oAccessLevel = True Then
            oResult = True
        Else
            Dim oAlrtTextLogin As New frmAlrtLbl
            message.Show(msgToshow + vbNewLine + vbNewLine + oAlrtTextLogin.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)

            oAlrtTextLogin = Nothing

            If message.dialogResult = Windows.Forms.DialogResult.Yes Then

                Dim oFrmLogin As New frmLogin()
                oFrmLogin.ShowDialog()
                oFrmLogin.Dispose()

                ' The login has just set the rights, so the one this save needs is read again.
                oResult = GlobalClass.allowedFor(Me.oEvent)
            End If
        End If

        Return oResult

    End Function

    Private Sub btnSaveField_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim oEvent As String = "Edit"
        Dim allow As Boolean = GlobalVariables.oAllowEdit

        ' Only substrings are matched, so "Field Deleted" maps to Delete, "New Field Added" to Add
        ' New, and anything else to an edit.
        If Me.oEvent.Contains("Del") Then
            oEvent = "Delete"
            allow = GlobalVariables.oAllowDelete
        ElseIf Me.oEvent.Contains("Add") Then
            oEvent = "Add New"
            allow = GlobalVariables.oAllowNew
        End If
        Dim oAlrtLbls As New frmAlrtLbl

        If chkAuthorization(allow, oAlrtLbls.lblAlrtTxtFieldsDtlNotAuth.Text & " " & oEvent & " " &
                            oAlrtLbls.lblAlrtTxtFieldsDetail.Text & vbNewLine & oAlrtLbls.lblAlrtTxtLoginAsAdmin.Text) = False Then
            ' Cancelling and then refilling discards the unsaved changes, so the grid shows only
            ' what is stored.
            FieldsBindingSource.CancelEdit()
            FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)
            Exit Sub
        End If
        If oEvent = "Add New" Then

            ' A duplicate Type blocks the add, and the event is cleared so the next save counts as
            ' an edit unless Add is clicked again.
            If checkAvailablity(FieldsBindingSource, "Type", TypeTextBox.Text) = True Then
                message.Show(oAlrtLbls.lblAlrtTxtFieldNameExist.Text, MessageBoxButtons.OK)
                TypeTextBox.Focus()
                TypeTextBox.SelectAll()
                FieldsBindingSource.CancelEdit()
                Me.oEvent = ""
                Exit Sub
            Else
                ' Numbered one past the Terms row count, so with 12 Terms rows the new field gets
                ' 13.
                Terms_IDTextBox.Text = TermsBindingSource.Count + 1
                ' Mono's EndEdit does not read the bound boxes as .NET's does, so the number is
                ' written to the row here.
                Terms_IDTextBox.DataBindings("Text").WriteValue()
            End If

        End If

        Dim iresult As Integer
        Dim oLogStatus As String = "Success"
        Dim oFieldName As String = ""
        Try
            ' Validate commits the focused box before EndEdit closes the row; Update then returns
            ' the number of rows written, and zero skips the messages and the Terms insert.
            Me.Validate()
            FieldsBindingSource.EndEdit()
            iresult = FieldsTableAdapter.Update(Me.Excel_Billing_Software_DB1DataSet)

            If iresult > 0 Then
                oFieldName = TypeTextBox.Text
                resetDataToGrid()
                If oEvent = "Add New" Then

                    Dim oHindi As String = txtHindi.Text
                    Dim oMarathi As String = txtMarathi.Text

                    If oHindi = "" Then
                        oHindi = oFieldName
                    End If
                    If oMarathi = "" Then
                        oMarathi = oFieldName
                    End If

                    ' The first two columns get "NA", and every other text column gets the field
                    ' name except the two filled from the language boxes.
                    TermsTableAdapter.Insert("NA", "NA", oFieldName, oHindi, oMarathi, oFieldName, oFieldName, oFieldName, oFieldName, oFieldName)
                    ' Refilled so that the next new field is numbered after this Terms row.
                    TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)
                    message.Show(oAlrtLbls.lblAlrtTxtTaxDisAddSucs.Text, MessageBoxButtons.OK)
                Else
                    If oEvent = "Delete" Then
                        message.Show(oAlrtLbls.lblAlrtTxtDeletField.Text, MessageBoxButtons.OK)
                    Else
                        message.Show(oAlrtLbls.lblAlrtTxtAllChabgesSave.Text, MessageBoxButtons.OK)
                    End If

                End If
            End If
        Catch ex As Exception
            ' The grid is reloaded and the full exception text is shown; the log entry below still
            ' runs, marked Failed.
            oLogStatus = "Failed"
            resetDataToGrid()
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(oAlrtLbls.lblAlertText.Text, MessageBoxButtons.OK)
        End Try
        oAlrtLbls = Nothing
        ' The form-level phrase is logged on success and on failure, but a refused authorization
        ' exits earlier without a log entry.
        logEntry(Me.oEvent & " - Field Module", FormatDateTime(Now, DateFormat.ShortDate),
                      FormatDateTime(Now, DateFormat.GeneralDate), "NA", oLogStatus, loggedInUser)
        Me.oEvent = ""
    End Sub
    Public Sub resetDataToGrid()
        ' The current index is kept across the refill so the navigator returns to the same
        ' position after reloading.
        Dim oFieldsPosition As Integer = FieldsBindingSource.Position

        FieldsBindingSource.Position = 0
        FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)
        FieldsBindingSource.Position = oFieldsPosition
    End Sub
    Private Sub btnSaveFields_Click(sender As Object, e As EventArgs)
        btnSave.PerformClick()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        oEvent = "New Field Added"
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        oEvent = "Field Deleted"
    End Sub

    Private Sub tlbEdit_Click(sender As Object, e As EventArgs) Handles tlbEdit.Click

        ' No event is set here, so a save after Edit is handled as an edit.
        TypeTextBox.Focus()
        TypeTextBox.SelectAll()

    End Sub

    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
End Class
