' Edits the Products table of an Excel workbook sheet through a Windows form. On load the
' navigator, grid, search combo and text boxes are all bound to the sheet's ProductsBindingSource,
' so they all follow one current row. Excel events and screen updating stay off until the form
' closes. The New and Delete buttons only record the pending action in oEvent; the save button
' reads it to choose the permission to check, writes the data set back through the table adapter,
' refills the table and logs the result. The Filter button narrows the same binding source with a
' LIKE expression.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmProducts
    Dim oXl As Excel.Application = Globals.ThisWorkbook.Application
    ''' <summary>
    ''' Appended to "PRODUCT_RANGE" to form the workbook name that chkProductRange searches.
    ''' </summary>
    Dim oDefinedNameSuffix = GlobalVariables.oDefinedNameSuffix
    ''' <summary>
    ''' Action label for the next save. "Edit" is the default; the New and Delete buttons overwrite
    ''' it, and a save clears it to "", which contains neither "Add" nor "Del" and so is treated as
    ''' an edit.
    ''' </summary>
    Dim oEvent As String = "Edit"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmProducts_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' These undo the suspension set in frmProducts_Load, so Excel reacts and redraws again
        ' once the form is gone.
        Globals.sheetTemplate3.Application.EnableEvents = True
        Globals.sheetTemplate3.Application.ScreenUpdating = True
        Try
            ' Discards any row edit left unsaved, such as the new row begun on load. A failure
            ' here is ignored so the form still closes.
            Globals.sheetTemplate3.ProductsBindingSource.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmProducts_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Picking the first search field raises cmbSearchFields_SelectedIndexChanged, which points
        ' the record combo's DisplayMember at that field.
        Me.cmbSearchFields.SelectedIndex = 0

        Dim oSheet = Globals.sheetTemplate3
        oSheet.Application.EnableEvents = False
        oSheet.Application.ScreenUpdating = False
        Me.bnProducts.BindingSource() = oSheet.ProductsBindingSource
        GlobalClass.moveToNewRow(bnProducts)
        gridProducts.DataSource = oSheet.ProductsBindingSource
        Me.cmbRecordsBy.DataSource = oSheet.ProductsBindingSource
        Me.cmbRecordsBy.DisplayMember = "Name"

        Try
            ' Columns(n) throws when the grid has fewer columns, and the Try lets the form open
            ' anyway.
            Me.gridProducts.Columns(0).Width = 50
            Me.gridProducts.Columns(1).Width = 150
            Me.gridProducts.Columns(2).Width = 75
            Me.gridProducts.Columns(3).Width = 75
            Me.gridProducts.Columns(4).Visible = False
            Me.gridProducts.Columns(3).Width = 100

        Catch ex As Exception

        End Try
        Me.txtProductID.DataBindings.Add("Text", oSheet.ProductsBindingSource, "ID")
        Me.txtProductName.DataBindings.Add("Text", oSheet.ProductsBindingSource, "Name")
        Me.txtProductUnitprice.DataBindings.Add("Text", oSheet.ProductsBindingSource, "UnitPrice")
        Me.txtProductMRP.DataBindings.Add("Text", oSheet.ProductsBindingSource, "MRP")
        Me.txtProductStock.DataBindings.Add("Text", oSheet.ProductsBindingSource, "Stock")
        Me.txtProductDesc.DataBindings.Add("Text", oSheet.ProductsBindingSource, "Description")
        Me.txtWarn.DataBindings.Add("Text", oSheet.ProductsBindingSource, "StockWarnAt")
        Me.txtCount.DataBindings.Add("Text", oSheet.ProductsBindingSource, "StockCount")
        ' Mono writes every bound box back when it is left, changed or not, and an empty text is
        ' no Integer: the empty stock boxes are taken as no value, so that the focus can leave them.
        For Each stockBox As TextBox In {Me.txtWarn, Me.txtCount}
            AddHandler stockBox.DataBindings(0).Parse, Sub(s As Object, ev As ConvertEventArgs) If ev.Value.ToString() = "" Then ev.Value = DBNull.Value
        Next
        oSheet = Nothing
        Me.cmbRecordsBy.Focus()
        Me.cmbRecordsBy.SelectAll()

        ' A name passed in through oAddProduct and oProductName opens the form already on a new
        ' product with that name filled in. Clearing the flag afterwards makes the next open
        ' behave normally.
        If oAddProduct And oProductName <> "" Then
            btnNewProduct.PerformClick()
            txtProductName.Text = oProductName
            txtProductName.Focus()
            txtProductName.SelectAll()
        End If
        oAddProduct = False
    End Sub

    ''' <summary>
    ''' Returns True when the flag is set. Otherwise it offers a login and returns True only if the
    ''' new user holds the right.
    ''' </summary>
    Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        chkAuthorization = False
        If oAccessLevel = True Then
            chkAuthorization = True
        Else
            Dim frmAlrtLbl As New frmAlrtLbl
            ' The user's answer is read back from message.dialogResult, not from a return value.
            Call message.Show(msgToshow & vbCrLf & vbCrLf & frmAlrtLbl.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            frmAlrtLbl = Nothing
            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim frmLogin As New frmLogin()
                frmLogin.ShowDialog()
                frmLogin.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                chkAuthorization = GlobalClass.allowedFor(oEvent)
            End If
        End If
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveProduct.Click
        Dim oMsg = "Edit"
        Dim oAllow = oAllowEdit
        ' The label is matched by substring. "Product Deleted" contains "Del" and selects the
        ' delete right; "New Product Added" contains "Add" and selects the add right.
        If oEvent.Contains("Del") = True Then
            oMsg = "Delete"
            oAllow = oAllowDelete
        ElseIf oEvent.Contains("Add") = True Then
            oMsg = "Add New"
            oAllow = oAllowNew
        End If

        Dim frmAlrtLbl As New frmAlrtLbl
        If Me.chkAuthorization(oAllow, frmAlrtLbl.lblAlrtTxtAuthEditInvoiceShip.Text & oMsg & frmAlrtLbl.lblAlrtTxtProdDtls.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAsAdmin.Text) = False Then
            ' When the user is refused, pending changes are dropped and the table is reloaded from
            ' the database, so the grid shows only saved data.
            Globals.sheetTemplate3.ProductsBindingSource.CancelEdit()
            Globals.sheetTemplate3.ProductsTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Products)
        Else
            If oMsg = "Add New" Then
                ' A new product whose name already exists is cancelled. oEvent is cleared and the
                ' method returns before any update or log entry.
                If GlobalClass.checkAvailablity(Globals.sheetTemplate3.ProductsBindingSource, "Name", Me.txtProductName.Text) = True Then
                    Call message.Show(frmAlrtLbl.lblAlrtTxtItmProdAlready.Text, MessageBoxButtons.OK)
                    Me.txtProductName.Focus()
                    txtProductName.SelectAll()
                    Globals.sheetTemplate3.ProductsBindingSource.CancelEdit()
                    oEvent = ""
                    Exit Sub
                End If
            End If
            Dim eStatus = "Success"
            Dim recAdded As Integer
            Try
                With Globals.sheetTemplate3
                    ' EndEdit commits the bound text boxes into the data row; without it, Update
                    ' would not see the current row's changes.
                    .ProductsBindingSource.EndEdit()
                    ' Update returns the number of rows written. When it is zero, no refresh or
                    ' message follows, yet the log still records "Success".
                    recAdded = .ProductsTableAdapter.Update(.Excel_Billing_Software_DB1DataSet)

                    If recAdded > 0 Then
                        resetDataToGrid()
                        If oMsg = "Add New" Then
                            Call message.Show(frmAlrtLbl.lblAlrtTxtItmProdAddSucs.Text, MessageBoxButtons.OK)
                        ElseIf oMsg = "Delete" Then
                            Call message.Show(frmAlrtLbl.lblAlrtTxtItmProdDelete.Text, MessageBoxButtons.OK)
                        Else
                            Call message.Show(frmAlrtLbl.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                        End If
                    End If
                End With

            Catch ex As Exception
                eStatus = "Failed"
                ' The table is reloaded even when the update fails, so the grid shows the database
                ' state rather than the rejected edit.
                resetDataToGrid()
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString
                Call message.Show(frmAlrtLbl.lblAlertText.Text, MessageBoxButtons.OK)
            End Try
            frmAlrtLbl = Nothing
            ' The date argument goes through a short-date string, so it keeps the day and drops
            ' the time; the second argument keeps both. oEvent is logged before it is cleared.
            GlobalClass.logEntry(oEvent & " - Product Module", CDate(FormatDateTime(Now, DateFormat.ShortDate)), CDate(FormatDateTime(Now, DateFormat.GeneralDate)), "NA", eStatus, loggedInUser)
            oEvent = ""
        End If
    End Sub

    Public Sub resetDataToGrid()
        ' The current position is saved and restored around the refill, so the user stays on the
        ' same row index after the reload.
        Dim oPosition = Globals.sheetTemplate3.ProductsBindingSource.Position
        Globals.sheetTemplate3.ProductsBindingSource.Position = 0
        Globals.sheetTemplate3.ProductsTableAdapter.Fill(Globals.sheetTemplate3.Excel_Billing_Software_DB1DataSet.Products)
        Globals.sheetTemplate3.ProductsBindingSource.Position = oPosition
    End Sub

    ''' <summary>
    ''' Returns True when the top-left cell of oCell is one of the cells in the workbook name
    ''' "PRODUCT_RANGE" plus the suffix. For example, "$B$5" matches when the named range covers B5.
    ''' </summary>
    Public Function chkProductRange(ByVal oCell As Excel.Range) As Boolean
        chkProductRange = False

        For Each oRange As Excel.Range In oXl.Range("PRODUCT_RANGE" & oDefinedNameSuffix)
            If oRange.Address() = oCell.Cells(1).Address Then
                Return True
            End If
        Next
    End Function

    Private Sub btnAddToInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oAddProduct = True
        Me.Close()
    End Sub

    Private Sub btnSaveIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnSaveProduct.PerformClick()
        ' After the save, a product started from the invoice puts its unit price two columns to
        ' the right of Excel's active cell.
        If oAddProduct And oProductName <> "" Then
            oAddProduct = False
            With Globals.sheetTemplate3.Application
                .ActiveCell.Offset(0, 2).Value = txtProductUnitprice.Text
            End With
        End If
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        Try
            With Globals.sheetTemplate3.ProductsBindingSource
                ' The search text has each ' doubled so it stays inside the quoted pattern.
                ' Choosing Name and typing O'Brien gives Name LIKE '*O''Brien*'. An invalid
                ' expression is ignored and the previous filter stays.
                .Filter() = Me.cmbSearchFields.Text & " LIKE '*" & Replace(Me.cmbRecordsBy.Text, "'", "''") & "*'"
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Clearing the filter changes the list behind the bound combo, which can replace its text,
        ' so the search term is saved and put back.
        Dim oLastFilter = Me.cmbRecordsBy.Text
        With Globals.sheetTemplate3.ProductsBindingSource
            .Filter() = Nothing
        End With
        Me.cmbRecordsBy.Text = oLastFilter
    End Sub

    Private Sub cmbSearchFields_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearchFields.SelectedIndexChanged
        ' The chosen search field names a data column. It serves as what the record combo shows
        ' and as the column in btnFilter's filter.
        Me.cmbRecordsBy.DisplayMember() = Me.cmbSearchFields.Text
        Me.cmbRecordsBy.Focus()
        Me.cmbRecordsBy.SelectAll()
    End Sub

    Private Sub btnBackToMenuProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToMenuProduct.Click
        Me.Close()
    End Sub

    Private Sub btnNewProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProduct.Click
        oEvent = "New Product Added"
    End Sub

    Private Sub btnDeleteProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteProduct.Click
        oEvent = "Product Deleted"
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton23.Click

    End Sub

    Private Sub tlbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbEdit.Click
        Me.txtProductName.Focus()
        Me.txtProductName.SelectAll()
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub txtCount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCount.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        ' Code 46 is '.', and it is refused as the first character. The next check lets through
        ' Enter, Backspace, '.' and digits, and blocks every other key.
        If Asc(e.KeyChar) = 46 And tb.Text.Length = 0 Then e.Handled = True
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtWarn_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarn.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        ' Same key rule as txtCount_KeyPress: digits, Enter, Backspace, and '.' except as the
        ' first character.
        If Asc(e.KeyChar) = 46 And tb.Text.Length = 0 Then e.Handled = True
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtProductMRP_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProductMRP.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        ' Same key rule as txtCount_KeyPress, applied to the MRP box.
        If Asc(e.KeyChar) = 46 And tb.Text.Length = 0 Then e.Handled = True
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtProductUnitprice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProductUnitprice.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        ' Same key rule as txtCount_KeyPress, applied to the unit price box.
        If Asc(e.KeyChar) = 46 And tb.Text.Length = 0 Then e.Handled = True
        If Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

End Class
