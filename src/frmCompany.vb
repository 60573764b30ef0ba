''' <summary>
''' Lets the user browse, search, add, edit and delete company records through a binding source that
''' sheetTemplate3 owns and that the workbook also uses. On load the form turns off Excel events and
''' screen updating, then binds the navigator, grid, lookup combo and text boxes to that one binding
''' source. On close it turns Excel back on and cancels any pending edit. The oEvent field holds the
''' last toolbar action, and the save handler reads it to choose the right to check, the alert text
''' and the log text. The save handler then commits through the table adapter, refills the table and
''' logs the attempt, and the search buttons set or clear a LIKE filter on the same binding source.
''' </summary>
Public Class frmCompany
    ''' <summary>
    ''' Only "Add" or "Del" inside this text changes how a save is treated. Any other value,
    ''' including the "" set after each save, is handled as an edit.
    ''' </summary>
    Dim oEvent As String = "Edit"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmCompany_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' These undo what Load switched off, and they run however the form is closed.
        Globals.sheetTemplate3.Application.EnableEvents = True
        Globals.sheetTemplate3.Application.ScreenUpdating = True
        Try
            ' Throws away uncommitted changes to the current row. An exception here is swallowed
            ' so the close still finishes.
            Globals.sheetTemplate3.CompanyBindingSource.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CurrencyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Currency)
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.cmbSearchFields.SelectedIndex = 0
        With Globals.sheetTemplate3
            ' Both settings stay off for as long as the form is open, so changes made through the
            ' shared binding source don't fire sheet events or redraw the sheet.
            .Application.EnableEvents = False
            .Application.ScreenUpdating = False
            Me.bnCompany.BindingSource = .CompanyBindingSource
            GlobalClass.moveToNewRow(bnCompany)
            Me.gridCompany.DataSource = .CompanyBindingSource
            Me.cmbRecordsBy.DataSource = .CompanyBindingSource
            Me.cmbRecordsBy.DisplayMember = "Name"
            Try
                ' Widths are set by column position. The Try stops a grid with fewer columns from
                ' failing the whole load.
                gridCompany.Columns(0).Width = 50
                gridCompany.Columns(1).Width = 150
                gridCompany.Columns(2).Width = 200
            Catch ex As Exception

            End Try
            ' Every text box is bound to a column of the same binding source. Moving in the grid,
            ' navigator or combo shows that row, and typing edits the current row until EndEdit or
            ' CancelEdit.
            txtCompanyID.DataBindings.Add("Text", .CompanyBindingSource, "ID")
            txtCompanyName.DataBindings.Add("Text", .CompanyBindingSource, "Name")
            txtCompanyAddress.DataBindings.Add("Text", .CompanyBindingSource, "Address")
            txtCompanyContact.DataBindings.Add("Text", .CompanyBindingSource, "Contact")
            txtCompanyEmail.DataBindings.Add("Text", .CompanyBindingSource, "Email")
            txtCompanyTIN.DataBindings.Add("Text", .CompanyBindingSource, "TIN")
            txtCompanyPayMode.DataBindings.Add("Text", .CompanyBindingSource, "PayMode")
            txtCompanyCurrency.DataBindings.Add("Text", .CompanyBindingSource, "Currency")
            txtLogoPath.DataBindings.Add("Text", .CompanyBindingSource, "LogoPath")
        End With
        cmbRecordsBy.Focus()
        cmbRecordsBy.SelectAll()
    End Sub

    Private Sub gridCompany_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridCompany.CellContentDoubleClick
        ' The column index picks which text box gets focus. Columns not listed, such as 0 for the
        ' ID, leave focus where it is.
        Select Case e.ColumnIndex
            Case 1
                txtCompanyName.Focus()
                txtCompanyName.SelectAll()
                Exit Select
            Case 2
                txtCompanyAddress.Focus()
                txtCompanyAddress.SelectAll()
                Exit Select
            Case 3
                txtCompanyContact.Focus()
                txtCompanyContact.SelectAll()

                Exit Select
            Case 4
                txtCompanyEmail.Focus()
                txtCompanyEmail.SelectAll()

                Exit Select
            Case 5
                txtCompanyTIN.Focus()
                txtCompanyTIN.SelectAll()

                Exit Select
            Case 6
                txtCompanyTIN.Focus()
                txtCompanyTIN.SelectAll()

                Exit Select
        End Select
    End Sub


    ''' <summary>
    ''' Returns True at once if the flag is set. Otherwise the user may log in again, and the result
    ''' is True only if the new user holds the right. Declining returns False.
    ''' </summary>
    Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        Dim canEdit = False
        If oAccessLevel = True Then
            canEdit = True
        Else
            Dim ostr As New frmAlrtLbl
            ' The answer is read back from message.dialogResult, not from the return value of
            ' Show.
            message.Show(msgToshow & vbNewLine & vbNewLine & ostr.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            ostr = Nothing
            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim frmLogin As New frmLogin
                ' ShowDialog blocks, so rights are read only after the login form has closed.
                frmLogin.ShowDialog()
                frmLogin.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                canEdit = GlobalClass.allowedFor(oEvent)
            End If
        End If
        Return canEdit
    End Function
    Private Sub btnSaveCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim action As String = "Edit"
        Dim oAuthority = GlobalVariables.oAllowEdit
        ' For example, "Company Deleted" contains "Del" and needs the delete right, and "New
        ' Company Added" contains "Add" and needs the new-record right. Anything else needs the
        ' edit right.
        If oEvent.Contains("Del") Then
            action = "Delete"
            oAuthority = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            action = "Add New"
            oAuthority = GlobalVariables.oAllowNew
        End If
        Dim oString As New frmAlrtLbl
        ' The alert wording comes from the label texts of a frmAlrtLbl instance, with the action
        ' name placed between two of them.
        If Not chkAuthorization(oAuthority, oString.lblAlrtTxtCmpnyDtlNotAuth.Text & action & oString.lblAlrtTxtCmpnyDetal.Text & vbNewLine & oString.lblAlrtTxtLoginAsAdmin.Text) Then
            'NO rights
            Globals.sheetTemplate3.CompanyBindingSource.CancelEdit()
            ' Refilling from the database also drops any local change the user had not saved, such
            ' as a removed row.
            Globals.sheetTemplate3.CompanyTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Company)
        Else
            If action = "Add New" Then
                ' A duplicate name cancels the add and clears oEvent. It then leaves without
                ' writing a log entry.
                If GlobalClass.checkAvailablity(Globals.sheetTemplate3.CompanyBindingSource, "Name", txtCompanyName.Text) Then
                    message.Show(oString.lblAlrtTxtCmpnyNamALrdy.Text, MessageBoxButtons.OK)
                    txtCompanyName.Focus()
                    txtCompanyName.SelectAll()
                    Globals.sheetTemplate3.CompanyBindingSource.CancelEdit()
                    oEvent = ""
                    Exit Sub
                End If
            End If
            Dim oSuccess As String = "Success"
            Try
                With Globals.sheetTemplate3
                    ' EndEdit pushes the bound controls' values into the row first. Without it,
                    ' Update would not send the current row's edits.
                    .CompanyBindingSource.EndEdit()
                    ' Update returns the number of rows written. When it returns zero, no success
                    ' message is shown.
                    Dim updationsRecord As Integer = .CompanyTableAdapter.Update(.Excel_Billing_Software_DB1DataSet)
                    Me.resetDataToGrid()
                    If updationsRecord > 0 Then
                        If action = "Add New" Then
                            message.Show(oString.lblAlrtTxtCmplyAdd.Text, MessageBoxButtons.OK)
                        ElseIf action = "Delete" Then
                            message.Show(oString.lblALrtTxtDeletCmpny.Text, MessageBoxButtons.OK)
                        Else
                            message.Show(oString.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                        End If
                    End If
                End With
            Catch ex As Exception
                ' A failed save is still refilled, reported with the full exception text and
                ' logged as "Failed".
                oSuccess = "Failed"
                Me.resetDataToGrid()
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString
                message.Show(oString.lblAlertText.Text, MessageBoxButtons.OK)
            End Try
            ' The log records the action text, the short date, the full timestamp, "NA", the
            ' outcome and the logged-in user.
            GlobalClass.logEntry(oEvent & " - Company Module", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), "NA", oSuccess, GlobalVariables.loggedInUser)
            ' Clearing oEvent means the next save needs only the edit right unless New or Delete
            ' is clicked again.
            oEvent = ""
            oString = Nothing
        End If

    End Sub
    Sub resetDataToGrid()
        ' The row position is saved so the user stays on the same row after the refill replaces
        ' the table's rows.
        Dim position As Integer = Globals.sheetTemplate3.CompanyBindingSource.Position
        Globals.sheetTemplate3.CompanyBindingSource.Position = 0
        Globals.sheetTemplate3.CompanyTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Company)
        Globals.sheetTemplate3.CompanyBindingSource.Position = position
    End Sub
    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        Try
            With Globals.sheetTemplate3.CompanyBindingSource
                ' For example, field "Name" with the text O'Neil gives Name LIKE '*O''Neil*'.
                ' Doubling the quote keeps it from ending the literal. A bad expression is
                ' ignored, and the previous filter stays.
                .Filter = cmbSearchFields.Text & " LIKE '*" & cmbRecordsBy.Text.Replace("'", "''") & "*'"
            End With
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' The combo is bound to the filtered list, so clearing the filter can replace its text.
        ' The search text is therefore saved and put back.
        Dim oString As String = Me.cmbRecordsBy.Text
        Globals.sheetTemplate3.CompanyBindingSource.Filter = Nothing
        Me.cmbRecordsBy.Text = oString
    End Sub

    Private Sub btnBackToMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToMenu.Click
        Me.Close()
    End Sub

    Private Sub cmbSearchFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearchFields.SelectedIndexChanged
        ' The combo then lists values of the chosen field, which is the field that btnFilter
        ' searches.
        Me.cmbRecordsBy.DisplayMember = Me.cmbSearchFields.Text
        cmbRecordsBy.Focus()
        cmbRecordsBy.SelectAll()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' This only records the action. It is read when Save is clicked.
        oEvent = "New Company Added"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The text contains "Del", so the next save checks the delete right.
        oEvent = "Company Deleted"
    End Sub

    Private Sub tlbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbEdit.Click
        txtCompanyName.Focus()
        txtCompanyName.SelectAll()
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim report As New frmReports

        With report
            .tabReports.SelectedIndex = 5
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub
    Sub callPrintPreview()
        Dim wb As Microsoft.Office.Interop.Excel.Application = Globals.ThisWorkbook.Application
        ' A preview is shown only when the reportCreated flag is set, and it is of whichever sheet
        ' is active at that moment.
        If GlobalVariables.reportCreated = True Then
            wb.ActiveSheet.PrintPreview()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        openFD.Title = "Select Logo Image"
        ' Only BMP, JPG, GIF and PNG files are offered.
        openFD.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.bmp;*.jpg;*.gif;*.png"
        openFD.Multiselect = False
        ' Cancelling keeps the logo path already there.
        If openFD.ShowDialog() <> DialogResult.OK Then Return
        Dim oImagePath As String = openFD.FileName
        ' The chosen path goes into the bound text box, so it is saved with the row on the next
        ' save.
        If oImagePath <> "" Then
            txtLogoPath.Text = oImagePath
        End If
    End Sub
End Class
