''' <summary>
''' Edits client records through a single binding source owned by a workbook sheet object that the
''' grid, navigator, search combo and detail text boxes all share, so moving in any of them changes
''' the current row for all. Loading turns off the host application's events and screen updates, and
''' closing turns them back on and drops any pending edit. The toolbar buttons only record the
''' intended action in oEvent, and Save reads that label to choose the permission to check, the
''' message to show and the log text, then clears it. Save commits the row, writes the dataset
''' through the table adapter and refills the table, keeping the current position.
''' </summary>
Public Class frmClients
    ''' <summary>
    ''' Starts as "Edit" so a Save with no toolbar button pressed is treated as an edit; Save looks
    ''' only for "Del" or "Add" inside this label.
    ''' </summary>
    Dim oEvent As String = "Edit"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmClients_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Undoes the suspension set in Load; CancelEdit sits in a Try so any failure while closing
        ' is ignored, and uncommitted changes to the current row are dropped.
        Globals.sheetTemplate3.Application.EnableEvents = True
        Globals.sheetTemplate3.Application.ScreenUpdating = True
        Try
            Globals.sheetTemplate3.ClientsBindingSource.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmClients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbSearchFields.SelectedIndex = 0
        With Globals.sheetTemplate3
            ' Events and screen redraws stay off for as long as the form is open.
            .Application.EnableEvents = False
            .Application.ScreenUpdating = False

            Me.bnClients.BindingSource = .ClientsBindingSource
            GlobalClass.moveToNewRow(bnClients)
            Me.gridClients.DataSource = .ClientsBindingSource
            cmbRecordsBy.DataSource = .ClientsBindingSource
            cmbRecordsBy.DisplayMember = "Name"

            Try
                ' If the grid has fewer columns than indexed, the exception skips the remaining
                ' widths without any message.
                gridClients.Columns(0).Width = 50
                gridClients.Columns(1).Width = 150
                gridClients.Columns(2).Width = 200
            Catch ex As Exception

            End Try

            ' Simple bindings on the shared source; each Add throws if the named column is not in
            ' the source.
            txtClientID.DataBindings.Add("Text", .ClientsBindingSource, "ID")
            txtClientName.DataBindings.Add("Text", .ClientsBindingSource, "Name")
            txtContactPerson.DataBindings.Add("Text", .ClientsBindingSource, "ContactPerson")
            txtClientAddress.DataBindings.Add("Text", .ClientsBindingSource, "Address")
            txtClientCity.DataBindings.Add("Text", .ClientsBindingSource, "City")
            txtClientState.DataBindings.Add("Text", .ClientsBindingSource, "State")
            txtClientCountry.DataBindings.Add("Text", .ClientsBindingSource, "Country")
            txtClientZipCode.DataBindings.Add("Text", .ClientsBindingSource, "Zip_Code")
            txtClientContact.DataBindings.Add("Text", .ClientsBindingSource, "Contact")
            txtClientEmail.DataBindings.Add("Text", .ClientsBindingSource, "Email")
            txtClientStatus.DataBindings.Add("Text", .ClientsBindingSource, "Status")
            ' Mono's DateTimePicker takes Text only in its own display format, so the date is bound
            ' by Value; a row without a date shows today, as .NET's picker does for empty text.
            dateJoin.DataBindings.Add("Value", .ClientsBindingSource, "DateCreated", True, DataSourceUpdateMode.OnValidation, Now)

        End With

        ' Leaves the cursor in the search box, ready for typing a search value.
        cmbRecordsBy.Focus()
        cmbRecordsBy.SelectAll()
    End Sub

    Private Sub gridClients_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridClients.CellContentDoubleClick

        ' Case values follow the grid's bound column order; column 0, the country and zip code
        ' columns, and columns past 10 do nothing.
        Select Case e.ColumnIndex
            Case 1 'name
                txtClientName.Focus()
                txtClientName.SelectAll()
            Case 2 'contact person
                txtContactPerson.Focus()
                txtContactPerson.SelectAll()
            Case 3 'address
                txtClientAddress.Focus()
                txtClientAddress.SelectAll()
            Case 4 'city
                txtClientCity.Focus()
                txtClientCity.SelectAll()
            Case 5 'state
                txtClientState.Focus()
                txtClientState.SelectAll()
            Case 8 'contact
                txtClientContact.Focus()
                txtClientContact.SelectAll()
            Case 9 'email
                txtClientEmail.Focus()
                txtClientEmail.SelectAll()
            Case 10 'status
                txtClientStatus.Focus()
                txtClientStatus.SelectAll()
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Returns True at once when the passed right is set; otherwise it offers a login, and after a
    ''' Yes it returns what allowedFor reports for oEvent, so a No or a failed login returns False.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        Dim rtnValue As Boolean = False
        If oAccessLevel Then
            rtnValue = True
        Else
            ' This form is not shown; it only supplies the text of its labels.
            Dim fAlrt As New frmAlrtLbl
            message.Show(msgToshow & vbNewLine & vbNewLine & _
                                fAlrt.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            fAlrt = Nothing
            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim fLogin As New frmLogin
                fLogin.ShowDialog()
                fLogin.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                rtnValue = GlobalClass.allowedFor(oEvent)
            End If
        End If
        Return rtnValue
    End Function

    Private Sub btnSaveClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim fAlrt As New frmAlrtLbl
        Dim wrkEvent As String = "Edit"
        Dim oAccessLevel As Boolean = GlobalVariables.oAllowEdit
        ' The label from the last toolbar button picks the right: "Customer Deleted" contains
        ' "Del" and checks oAllowDelete, "New Customer Added" contains "Add" and checks oAllowNew,
        ' and anything else, including "", counts as an edit.
        If oEvent.Contains("Del") Then
            wrkEvent = "Delete"
            oAccessLevel = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            wrkEvent = "Add New"
            oAccessLevel = GlobalVariables.oAllowNew
        End If
        If Not chkAuthorization(oAccessLevel, fAlrt.lblAlrtTxtNotAuthorize.Text & wrkEvent & fAlrt.lblAlrtTxtClientDetail.Text & vbNewLine & fAlrt.lblAlrtTxtLoginAsAdmin.Text) Then
            ' On refusal the pending edit is cancelled and the Clients table is refilled from the
            ' database, so all unsaved changes in it are lost.
            Globals.sheetTemplate3.ClientsBindingSource.CancelEdit()
            Globals.sheetTemplate3.ClientsTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Clients)
        Else
            If wrkEvent = "Add New" Then
                ' Only new rows are checked, and a True result is treated as the name already
                ' being in use.
                If GlobalClass.checkAvailablity(Globals.sheetTemplate3.ClientsBindingSource, "Name", txtClientName.Text) Then
                    message.Show(fAlrt.lblAlrtTxtNameAlready.Text, MessageBoxButtons.OK)
                    txtClientName.Focus()
                    txtClientName.SelectAll()
                    Globals.sheetTemplate3.ClientsBindingSource.CancelEdit()
                    ' The new row is gone, so the next Save is an edit again.
                    oEvent = ""
                    Exit Sub
                End If
            End If
            Dim cntrowsaffect As Integer
            Dim oResult As String = "Success"
            Try
                With Globals.sheetTemplate3
                    Try
                        ' Writes the picker's text into column 11 of the first selected row; with
                        ' no selected row or too few columns the exception is ignored.
                        gridClients.SelectedRows(0).Cells(11).Value = dateJoin.Text
                    Catch ex As Exception

                    End Try
                    ' Commits the bound controls' pending values into the current row, since
                    ' Update only sends changes already in the DataTable.
                    .ClientsBindingSource.EndEdit()
                    ' Update sends every changed row in the dataset and returns their count; at
                    ' zero the table is not refilled and no message appears.
                    cntrowsaffect = .ClientsTableAdapter.Update(.Excel_Billing_Software_DB1DataSet)
                    If cntrowsaffect > 0 Then
                        Call resetDataToGrid()
                        If wrkEvent = "Add New" Then
                            message.Show(fAlrt.lblAlrtTxtNewClientSucs.Text, MessageBoxButtons.OK)
                        ElseIf wrkEvent = "Delete" Then
                            message.Show(fAlrt.lblAlrtTxtClientDeletSucs.Text, MessageBoxButtons.OK)
                        Else
                            message.Show(fAlrt.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                        End If
                    End If
                End With
            Catch ex As Exception
                ' On failure the table is still refilled, dropping unsaved changes, and the full
                ' exception text is passed to message for display.
                oResult = "Failed"
                Call resetDataToGrid()
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString
                message.Show(fAlrt.lblAlertText.Text, MessageBoxButtons.OK)
            End Try
            Try
                ' The log entry uses oEvent before it is cleared, with today's date and the
                ' current timestamp; a logging failure is ignored so it cannot undo a finished
                ' save.
                GlobalClass.logEntry(oEvent & " - " & "Client Module", CDate(FormatDateTime(Now, DateFormat.ShortDate)), CDate(FormatDateTime(Now, DateFormat.GeneralDate)), "NA", oResult, GlobalVariables.loggedInUser)
            Catch ex As Exception

            End Try
            ' Cleared so the next Save without a toolbar click is treated as an edit.
            oEvent = ""
            fAlrt = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Saves the position, refills the table and moves back; for example position 7 returns to row
    ''' 7, and if fewer rows remain the binding source's currency manager clamps it to the last row.
    ''' </summary>
    Public Sub resetDataToGrid()
        Dim currPos As Integer = Globals.sheetTemplate3.ClientsBindingSource.Position
        Globals.sheetTemplate3.ClientsBindingSource.Position = 0
        Globals.sheetTemplate3.ClientsTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Clients)
        Globals.sheetTemplate3.ClientsBindingSource.Position = currPos
    End Sub

    Private Sub btnBackToMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToMenu.Click
        ' Raises btnClose's Click event rather than closing the form here.
        btnClose.PerformClick()
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        Try
            With Globals.sheetTemplate3.ClientsBindingSource
                ' Builds a substring match on the chosen column with single quotes doubled, so
                ' field Name and text ab'c give Name LIKE '*ab''c*'; an invalid expression throws
                ' and the old filter stays.
                .Filter = cmbSearchFields.Text & " LIKE '*" & cmbRecordsBy.Text.Replace("'", "''") & "*'"
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Clearing the filter can move the current row and so change the bound combo's text, which
        ' is why the typed text is put back.
        Dim wrk As String = cmbRecordsBy.Text
        With Globals.sheetTemplate3.ClientsBindingSource
            .Filter = Nothing
        End With
        cmbRecordsBy.Text = wrk
    End Sub

    Private Sub cmbSearchFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearchFields.SelectedIndexChanged
        ' The chosen field's text becomes the column the search combo lists, so it must match a
        ' column name in the source.
        cmbRecordsBy.DisplayMember = cmbSearchFields.Text
        cmbRecordsBy.Focus()
        cmbRecordsBy.SelectAll()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Only records the action; the wording must keep "Add" for Save to check the add-new right
        ' and the name.
        oEvent = "New Customer Added"
        txtClientName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' No row is removed here; the label only makes the next Save check the delete right.
        oEvent = "Customer Deleted"
    End Sub

    Private Sub tlbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbEdit.Click
        oEvent = "Customer Edit"
        ' Opens the detail fields for editing; the label has neither "Add" nor "Del", so Save
        ' checks the edit right.
        grpDetail.Enabled = True
        txtClientName.Focus()
        txtClientName.SelectAll()
    End Sub

End Class
