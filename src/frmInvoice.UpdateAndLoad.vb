' Recalculates an invoice's totals and balance, checks edit rights before saving, and passes load
' or print requests on through shared global flags. calculateFieldsFinally reads the extra-fields
' grid and writes computed percentage values through InvoiceFieldsTableAdapter. It then stores
' totals on the main and payment tables, refills three tables and reapplies filters for the
' current invoice number. btnUpdateInvoice_Click calls chkAuthorization before pushing bound
' InvoiceMain edits. The load and print buttons set a filter and a flag in GlobalVariables, then
' close the form.
Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

#Region "User Defined Functions Invoice"
    ''' <summary>
    ''' subTotal is the item sum from the caller. In the grid, column 1 holds "%" for percentage
    ''' rows, column 2 the value, column 4 "+" to add (anything else subtracts), and column 5 the
    ''' field ID.
    ''' </summary>
    Public Sub calculateFieldsFinally(ByVal subTotal As Double)
        Dim nonAddFields As Double = 0
        Dim addFields As Double
        Dim shipping As Double = 0
        Dim totalsum As Double = 0
        Dim fieldValue As Double
        Dim fieldID As Integer
        Dim balanceDue As Double = 0
        Dim NoOfRecordsAffected As Integer = 0
        Dim percentValue As Double = 0
        Dim payment As Double = 0
        For i = 0 To (gridFields.Rows.Count - 1)

            If (gridFields.Rows(i).Cells(1).Value = "%") Then
                ' Example: a subtotal of 200 and a value of 5 give 10, rounded to two places
                ' before it is stored.
                percentValue = (subTotal * (gridFields.Rows(i).Cells(2).Value / 100))
                percentValue = FormatNumber(percentValue, 2)
                fieldID = gridFields.Rows(i).Cells(5).Value
                'updating temp fields value in table
                NoOfRecordsAffected = InvoiceFieldsTableAdapter.UpdateFieldValue(percentValue, fieldID)
                ' A percentage amount counts toward the totals only if the database row was
                ' updated. Fixed-amount rows are taken from the grid as they are and are not
                ' written back.
                If (NoOfRecordsAffected > 0) Then

                    If (gridFields.Rows(i).Cells(4).Value = "+") Then
                        addFields = addFields + percentValue
                    Else
                        nonAddFields = nonAddFields + percentValue
                    End If
                End If
            Else
                percentValue = gridFields.Rows(i).Cells(2).Value
                If (gridFields.Rows(i).Cells(4).Value = "+") Then
                    addFields = addFields + percentValue
                Else
                    nonAddFields = nonAddFields + percentValue
                End If
            End If

        Next
        ' CHECKING FOR SHIPPING OR DISCOUNT
        If (Not lblShippingCharge.Text = "") Then
            ' CDbl throws if the label holds text that is not a number.
            shipping = CDbl(lblShippingCharge.Text)
        End If
        subTotal = FormatNumber(subTotal, 2)
        addFields = FormatNumber(addFields, 2)
        nonAddFields = FormatNumber(nonAddFields, 2)
        ' Example: subtotal 200, add fields 10, shipping 15 and non-add fields 5 give a total of
        ' 220.
        totalsum = subTotal + addFields + shipping - nonAddFields
        totalsum = FormatNumber(totalsum, 2)

        If Not (lblBalanceDue.Text = "") Then
            balanceDue = CDbl(FormatNumber(lblBalanceDue.Text, 2))
        End If

        If Not (lblPayTotal.Text = "") Then
            payment = CDbl(FormatNumber(lblPayTotal.Text, 2))
        End If
        ' Example: a pay total of 150, an old balance of 30 and a new total of 210 give a payment
        ' of 120 and a new balance of 90.
        payment = payment - balanceDue
        balanceDue = totalsum - payment
        InvoiceMainTableAdapter.UpdateFieldsValue(subTotal, addFields, nonAddFields, totalsum, balanceDue, txtInvoiceID.Text)
        InvoicePaymentTableAdapter.UpdateTotalPayment(totalsum, balanceDue, txtInvoiceID.Text)


        ' Kept before the refills, because the filters are rebuilt from it once the data is
        ' reloaded.
        Dim oInvoiceOld As String = txtInvoiceID.Text
        ' retrieving data after saving record before updating Related form area
        Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)
        Me.InvoiceFieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceFields)

        ' setting filters again on each table
        InvoiceMainBindingSource.Filter = "InvoiceNo = '" & Replace(oInvoiceOld, "'", "''") & "'"
        ' Single quotes are doubled so the invoice number stays a valid literal in each filter
        ' expression.
        InvoicePaymentBindingSource.Filter = "InvoiceID = '" & Replace(oInvoiceOld, "'", "''") & "'"
        InvoiceFieldsBindingSource.Filter = "InvoiceID = '" & Replace(oInvoiceOld, "'", "''") & "'"

    End Sub

    ''' <summary>
    ''' Returns True when the access flag is set. Otherwise it offers a login and returns True only
    ''' if the user then holds the right.
    ''' </summary>
    Public Function chkAuthorization(ByRef oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        ' Starting at False means a declined prompt returns False.
        chkAuthorization = False
        If (oAccessLevel = True) Then
            chkAuthorization = True
        Else 'show message

            Dim alerts As New frmAlrtLbl
            ' The prompt joins the caller's text with the login alert text, and the answer is read
            ' afterward from message.dialogResult.
            message.Show(msgToshow & vbCrLf & vbCrLf & alerts.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            alerts = Nothing
            If (message.dialogResult = DialogResult.Yes) Then


                Dim f As New frmLogin
                f.ShowDialog()
                ' The login form is disposed once its dialog closes, before the flag is read.
                f.Dispose()
                ' The flag is passed by reference, so it now holds the right that the login has just
                ' set.
                chkAuthorization = oAccessLevel

            End If

        End If
    End Function
#End Region

    Private Sub btnSaveInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calculateInvoiceFinally()
    End Sub

#Region "Update/Load Orders and Prints"
    Private Sub btnUpdateInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateInvoice.Click

        Dim NoOfRecordsAffected As Integer = 0
        Dim alerts As New frmAlrtLbl
        ' Editing needs the edit right. Without it, the handler stops here and writes no log
        ' entry.
        If Not (chkAuthorization(GlobalVariables.oAllowEdit, (alerts.lblAlrtTxtNotAuthEditInvoiceDetl.Text & vbCrLf & alerts.lblAlrtTxtLoginAsAdmin.Text))) Then
            Exit Sub
        End If


        Dim op As String = "Success"
        Try
            With Me
                ' EndEdit commits pending control edits into the dataset row so that Update sees
                ' them.
                .InvoiceMainBindingSource.EndEdit()
                NoOfRecordsAffected = .TableAdapterManager.InvoiceMainTableAdapter.Update(.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            End With
            ' The success message appears only if rows were written. Zero rows shows nothing but
            ' still logs "Success".
            If (NoOfRecordsAffected > 0) Then
                message.Show(alerts.lblAlrtTxtUdatInvoiceSucs.Text, MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            ' op goes into the log entry, which is written whether the save succeeded or failed.
            op = "Failed"
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(alerts.lblAlertText.Text, MessageBoxButtons.OK)
        End Try

        ' The date and timestamp come from formatting Now and converting the text back to dates.
        GlobalClass.logEntry("An Existing Invoice Saved", CDate(FormatDateTime(Now(), DateFormat.ShortDate)), CDate(FormatDateTime(Now(), DateFormat.GeneralDate)), txtInvoiceID.Text, op, GlobalVariables.loggedInUser)
        alerts = Nothing
    End Sub
#End Region

    Private Sub btnLoadInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadInvoice.Click
        ' Any error in these lines is ignored and execution continues.
        On Error Resume Next
        GlobalVariables.oPrindAndLoadMultipleFilter = "InvoiceNo = '" & Replace(txtInvoiceID.Text, "'", "''") & "'"
        GlobalVariables.oPrindAndLoadMultiple = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reuses the current main filter, so the whole filtered set is passed on rather than only
        ' the open invoice.
        GlobalVariables.oPrindAndLoadMultipleFilter = InvoiceMainBindingSource.Filter
        GlobalVariables.oPrindAndLoadMultiple = True
        Me.Close()
    End Sub

    Private Sub dateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateFrom.ValueChanged
        ' Date changes run the search again only while anyTime is set.
        If (anyTime) Then
            searchInvoice()
        End If
    End Sub

    Private Sub dateTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateTo.ValueChanged
        If (anyTime) Then
            searchInvoice()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without setting the load or print flags.
        Me.Close()
    End Sub

    Private Sub ToolStrip2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip2.ItemClicked

    End Sub

End Class
