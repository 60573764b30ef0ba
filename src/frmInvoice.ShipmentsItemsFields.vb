' Handles the invoice form's toolbar actions for one invoice's shipment, its line items and its
' tax/discount fields, and keeps the stored totals in step with them. Each handler checks
' chkAuthorization and the grid's row count. It then opens an editor dialog (frmDBEditor or
' frmDBItemList) that is wired to this form's binding sources and adapters. After the dialog
' closes, the shared oSaveDBEditor flag is read as the sign that the user saved. After a save or a
' delete, the dataset is written and the affected table is refilled. Shipment changes are then
' recomputed through updateShipment, and item and field changes through calculateInvoiceFinally or
' calculateFieldsFinally. Every edit and delete handler records its outcome through
' GlobalClass.logEntry and reports failures through the shared message object's ErrorFlag and
' ErrorMessage.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic

Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the amount paid and the balance due from the payment grid and stores both on
    ''' InvoiceMain for the invoice in txtInvoiceID. Any exception ends the method with no message,
    ''' so a failure after the write leaves the stored totals changed but the table not refilled.
    ''' </summary>
    Public Sub updatePayment()
        Dim invoiceNo As String = txtInvoiceID.Text
        Try

            Dim payTotal As Double = 0
            ' Column 3 of each payment row holds an amount paid, so payments of 300 and 200 give
            ' payTotal 500. An empty or non-numeric cell makes CDbl throw, which skips the write
            ' entirely.
            For i = 0 To gridPayment.Rows.Count - 1
                payTotal += CDbl(gridPayment.Rows(i).Cells(3).Value)
            Next

            ' lblPayTotal is used as the invoice total: with a total of 1000 and payTotal 500, the
            ' due is 500. FormatNumber returns a string rounded to two places, which is converted
            ' back to Double on assignment.
            Dim dueTotal As Double = CDbl(lblPayTotal.Text) - payTotal
            dueTotal = FormatNumber(dueTotal, 2)

            Me.InvoiceMainTableAdapter.UpdatePaymentAndDues(payTotal, dueTotal, invoiceNo)
            ' The filters are set again after the refill so the bound views show only this
            ' invoice. InvoiceMain is filtered on InvoiceNo and InvoicePayment on InvoiceID.
            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            Me.InvoiceMainBindingSource.Filter = "InvoiceNo = '" & invoiceNo & "'"
            Me.InvoicePaymentBindingSource.Filter = "InvoiceID = '" & invoiceNo & "'"
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes total and balance after a shipment is added, edited or deleted, writes them to
    ''' InvoiceMain and InvoicePayment, then reloads both tables. Any exception is passed on to the
    ''' caller, even if one of the writes has already run.
    ''' </summary>
    Public Sub updateShipment(ByVal requestDelete As Boolean)
        Try

            ' The invoice number is read once, and all four queries and both filters use this one
            ' value.
            Dim invoiceNo As String = txtInvoiceID.Text
            Dim payTotal As Double = 0
            Dim dueTotal As Double = 0
            Dim ShipCost As Double = 0
            Dim existShipCost As Double = 0
            ' An empty shipping-charge label counts as no previous charge. Any other non-numeric
            ' text makes CDbl throw to the caller.
            If Not lblShippingCharge.Text = "" Then
                existShipCost = CDbl(lblShippingCharge.Text)
            End If
            ' On delete the new charge stays 0. Otherwise it comes from column 2 of the first
            ' shipment row, which the grid must already show, so callers refill InvoiceShipment
            ' before calling.
            If requestDelete = False Then
                ShipCost = gridShipment.Rows(0).Cells(2).Value
            End If
            ' The old charge is swapped for the new one in both the total and the balance. With a
            ' total of 1100, a balance of 600, an old charge of 100 and a new charge of 150, the
            ' results are 1150 and 650. A delete gives 1000 and 500.
            payTotal = CDbl(lblPayTotal.Text) - existShipCost + ShipCost
            dueTotal = CDbl(lblBalanceDue.Text) - existShipCost + ShipCost

            ' Both tables are written before either is refilled. If the second write throws, the
            ' first is already stored and the exception reaches the caller's handler.
            Me.InvoiceMainTableAdapter.UpdateShipCost(ShipCost, payTotal, dueTotal, invoiceNo)
            Me.InvoicePaymentTableAdapter.UpdateTotalPayment(payTotal, dueTotal, invoiceNo)
            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)

            Me.InvoiceMainBindingSource.Filter = "InvoiceNo = '" & invoiceNo & "'"
            Me.InvoicePaymentBindingSource.Filter = "InvoiceID = '" & invoiceNo & "'"
        Catch ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Adds the single shipment an invoice may have: any existing row in gridShipment refuses the
    ''' add, and the permission check comes only after that test.
    ''' </summary>
    Private Sub tlbShipAdd_Click(sender As System.Object, e As System.EventArgs) Handles tlbShipAdd.Click

        Dim alrt As New frmAlrtLbl

        If gridShipment.Rows.Count > 0 Then
            message.Show(alrt.lblAlrtTxtShipMarkAlready.Text, MessageBoxButtons.OK)
            Exit Sub
        Else

            If chkAuthorization(oAllowNew, alrt.lblAlrtTxtNotAuthAddInvoiceShip.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub


            ' oSaveDBEditor is reset here so that a True after ShowDialog reflects this dialog
            ' only. editRequest names the action before the editor opens.
            editRequest = "Add"
            oSaveDBEditor = False
            Dim frm As New frmDBEditor
            With frm
                ' Indexes shift after each removal, so 0, 1, 1 removes the original pages at
                ' positions 0, 2 and 3, leaving the original second page at the front.
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(1)
                .tabDBEditor.TabPages.RemoveAt(1)
                .Text = "Add Shipment"
                .txtShipInvoiceID.Text = Me.txtInvoiceID.Text
                ' The shipping address is prefilled from the client fields as "address ,city
                ' ,state-zip", and the billing address starts as a copy of it.
                .txtShipAddress.Text = Me.txtClientAddress.Text & " ," & Me.txtClientCity.Text & " ," & Me.txtClientState.Text & "-" & Me.txtClientZipCode.Text
                .txtBillingAddress.Text = .txtShipAddress.Text
                ' The editor receives this form's binding source and adapter, so its save targets
                ' the same dataset table that gridShipment shows.
                .bs.DataSource = Me.InvoiceShipmentBindingSource
                .TableAdapterManager.InvoiceShipmentTableAdapter = Me.InvoiceShipmentTableAdapter
                .ShowDialog()
            End With
            ' The refill and reset must come before updateShipment, which reads the charge from
            ' gridShipment row 0; in the other order it would find an empty grid. A failure there
            ' is shown with the full exception text.
            If oSaveDBEditor = True Then
                Me.InvoiceShipmentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceShipment)
                Me.InvoiceShipmentBindingSource.ResetBindings(False)
                Try
                    updateShipment(False)
                Catch ex As Exception
                    message.ErrorFlag = True
                    message.ErrorMessage = ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
            End If

            alrt = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Edits the invoice's shipment: permission is checked first, then at least one shipment row is
    ''' required.
    ''' </summary>
    Private Sub tlbShipEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbShipEdit.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowEdit, alrt.lblAlrtTxtAuthEditInvoiceShip.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridShipment.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoShipment.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else
            oSaveDBEditor = False
            editRequest = "Edit Shipment"

            Dim frm As New frmDBEditor
            With frm

                .ShipmentModeTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.ShipmentMode)
                .txtShipInvoiceID.Text = Me.txtInvoiceID.Text

                ' The editor's controls are bound straight to this form's
                ' InvoiceShipmentBindingSource, so typing in the dialog changes the current
                ' shipment row here. Nothing reaches the database until the EndEdit and UpdateAll
                ' below.
                .txtShipID.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "ID")
                ' The date picker is bound by its Value: Mono's picker reads a Text only in its own
                ' display format.
                .txtShipDate.DataBindings.Add("Value", Me.InvoiceShipmentBindingSource, "ShipmentDate")
                .txtShipMode.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "ShipmentType")
                .txtShipCharge.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "ShippingCharge")
                .txtShipAddress.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "ShippingAddress")
                .txtShipStatus.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "ShipmentStatus")
                .txtShipAWB.DataBindings.Add("Text", Me.InvoiceShipmentBindingSource, "AWBNo")

                .bs.DataSource = Me.InvoiceShipmentBindingSource
                .TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
                ' This is the same removal pattern as the add handler: the original pages 0, 2 and
                ' 3 are dropped.
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(1)
                .tabDBEditor.TabPages.RemoveAt(1)
                .ShowDialog()
            End With

            If oSaveDBEditor = True Then
                With Me
                    ' EndEdit commits the pending row edit into the DataTable; without it,
                    ' UpdateAll would find no changed row to write.
                    .InvoiceShipmentBindingSource.EndEdit()
                    .TableAdapterManager.UpdateAll(.Excel_Billing_Software_DB1DataSet)
                    Me.InvoiceShipmentBindingSource.ResetBindings(False)
                End With
                ' inserted records Success or Failed for the log entry, which is written whether
                ' or not updateShipment threw.
                Dim inserted As String = "Success"
                Try
                    updateShipment(False)
                Catch ex As Exception
                    inserted = "Failed"
                    message.ErrorFlag = True
                    message.ErrorMessage = ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
                ' The log receives the short date, the full date and time, the invoice number, the
                ' outcome and the logged-in user.
                GlobalClass.logEntry("Shipment Detail edited in Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, inserted, loggedInUser)
            End If


            alrt = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the shipment after a Yes/No confirmation shown through message, whose dialogResult
    ''' is read afterwards.
    ''' </summary>
    Private Sub tlbShipDel_Click(sender As System.Object, e As System.EventArgs) Handles tlbShipDel.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowDelete, alrt.lblAlrtTxtNotAuthDeleteInvoiceShip.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridShipment.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoShipment.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else

            Dim inserted As String = "Success"

            message.Show(alrt.lblAlrtTxtDeletShip.Text & vbNewLine & alrt.lblAlrtTxtDeleteInvoiceAmtCalc.Text, MessageBoxButtons.YesNo)

            ' Any answer other than Yes leaves the data untouched and writes no log entry.
            If message.dialogResult = DialogResult.Yes Then

                Try
                    Dim existShipCost As Double = 0
                    If Not lblShippingCharge.Text = "" Then existShipCost = CDbl(lblShippingCharge.Text)

                    With Me
                        ' A failure in RemoveCurrent is ignored, so the write and the totals
                        ' update still run.
                        Try
                            .InvoiceShipmentBindingSource.RemoveCurrent()
                        Catch ex As Exception

                        End Try
                        .InvoiceShipmentBindingSource.EndEdit()
                        ' UpdateAll sends the row deletion to the database before the totals are
                        ' changed.
                        .TableAdapterManager.UpdateAll(.Excel_Billing_Software_DB1DataSet)
                    End With
                    ' With True, updateShipment subtracts whatever lblShippingCharge shows and
                    ' adds nothing, so the result is right only while that label still shows the
                    ' removed shipment's charge.
                    updateShipment(True)

                Catch ex As Exception
                    inserted = "Failed"
                    message.ErrorFlag = True
                    message.ErrorMessage = ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
                ' The log entry is written after both success and failure, with inserted telling
                ' which.
                GlobalClass.logEntry("Shipment details deleted from an Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, inserted, loggedInUser)

            End If

            alrt = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Adds an item through frmDBItemList, which receives the invoice number and date plus this
    ''' form's InvoiceBody binding source and adapter. No row limit applies here.
    ''' </summary>
    Private Sub tlbItemAdd_Click(sender As System.Object, e As System.EventArgs) Handles tlbItemAdd.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowNew, alrt.lblAlrtTxtNotAuthAddInvoiceItem.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        Dim frm As New frmDBItemList
        With frm
            .txtInvoiceID.Text = Me.txtInvoiceID.Text
            .txtInvoiceDate.Value = Me.dateInvoice.Value
            .bs.DataSource = Me.InvoiceBodyBindingSource
            .TableAdapterManager.InvoiceBodyTableAdapter = Me.InvoiceBodyTableAdapter
            .Text = "Add Item"
            .ShowDialog()
        End With


        ' The refill and recalculation run only when oSaveDBEditor is True after the dialog
        ' closes. The refreshed grid is what calculateInvoiceFinally sums.
        If oSaveDBEditor = True Then
            Me.InvoiceBodyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceBody)
            Me.InvoiceBodyBindingSource.ResetBindings(False)
            calculateInvoiceFinally()
        End If
        alrt = Nothing
    End Sub

    ''' <summary>
    ''' Edits the selected invoice item: permission is checked first, then at least one item row is
    ''' required.
    ''' </summary>
    Private Sub tlbItemEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbItemEdit.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowEdit, alrt.lblAlrtTxtNotAuthEditInvoiceItem.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridItems.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoItem.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else
            editRequest = "Edit Item"
            oSaveDBEditor = False
            Dim frm As New frmDBEditor
            With frm
                .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
                ' The editor's controls are bound to InvoiceBodyBindingSource, so dialog edits
                ' change the current item row here until UpdateAll writes them.
                .txtItemID.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "ID")
                .txtItemPID.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "ProductID")
                .txtItemName.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "Items")
                .txtItemQty.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "Quantities")
                .txtItemUnitPrice.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "UnitPrice")
                .txtItemAmount.DataBindings.Add("Text", Me.InvoiceBodyBindingSource, "Amount")
                .bs.DataSource = Me.InvoiceBodyBindingSource
                .TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
                ' The removals 0, 0, 1 drop the original pages 0, 1 and 3.
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(1)
                .Text = "Edit Item"
                .ShowDialog()
            End With

            If oSaveDBEditor = True Then
                With Me
                    ' EndEdit comes before UpdateAll, as for shipments. Recalculation follows so
                    ' that the new amount reaches the subtotal.
                    .InvoiceBodyBindingSource.EndEdit()
                    .TableAdapterManager.UpdateAll(.Excel_Billing_Software_DB1DataSet)
                    Me.InvoiceBodyBindingSource.ResetBindings(False)
                    calculateInvoiceFinally()
                End With
                ' The outcome is always logged as Success, because no handler surrounds the write.
                GlobalClass.logEntry("Product/Item edited in Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, "Success", loggedInUser)
            End If

            alrt = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the current invoice item after confirmation and rebuilds the totals from the
    ''' remaining rows.
    ''' </summary>
    Private Sub tlbItemDel_Click(sender As System.Object, e As System.EventArgs) Handles tlbItemDel.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowDelete, alrt.lblAlrtTxtNotAuthDeletInvoiceItm.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridItems.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoItem.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else

            Dim inserted As String = "Success"
            Dim delItemList As String = ""
            message.Show(alrt.lblAlrtTxtDeleteSlctItem.Text & vbNewLine & alrt.lblAlrtTxtDeleteInvoiceAmtCalc.Text, MessageBoxButtons.YesNo)

            If message.dialogResult = DialogResult.Yes Then

                Try
                    With Me
                        Try
                            ' The name for the log is taken from the first cell of the first
                            ' selected row. With no selection the error is ignored and the log
                            ' shows empty parentheses.
                            delItemList = gridItems.SelectedRows(0).Cells(0).Value
                        Catch ex As Exception

                        End Try
                        Try
                            .InvoiceBodyBindingSource.RemoveCurrent()

                        Catch ex As Exception

                        End Try
                        .InvoiceBodyBindingSource.EndEdit()
                        ' Only the InvoiceBody adapter writes here, so only the item table is sent
                        ' to the database before the recalculation.
                        .TableAdapterManager.InvoiceBodyTableAdapter.Update(.Excel_Billing_Software_DB1DataSet.InvoiceBody)
                    End With
                    calculateInvoiceFinally()
                Catch ex As Exception
                    inserted = "Failed"
                    message.ErrorFlag = True
                    ' The error text is prefixed with the item-delete alert so the message names
                    ' the failed step.
                    message.ErrorMessage = alrt.lblAlrtTxtItemDelet.Text & vbNewLine & ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
                GlobalClass.logEntry("An Item (" & delItemList & ") is deleted from an Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, inserted, loggedInUser)

            End If

            alrt = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Edits the selected tax/discount field; the editor receives the current subtotal and has
    ''' txtFieldValue disabled, so Value is shown but not typed.
    ''' </summary>
    Private Sub tlbFieldEdit_Click(sender As System.Object, e As System.EventArgs) Handles tlbFieldEdit.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowEdit, alrt.lblAlrtTxtNotAuthEditInvoiceTax.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridFields.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoTax.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else
            oSaveDBEditor = False
            editRequest = "Edit Field"
            Dim frm As New frmDBEditor
            With frm
                .FieldsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Fields)
                .txtFieldInvoiceID.Text = Me.txtInvoiceID.Text
                .txtFieldSubTotal.Text = Me.lblSubTotal.Text
                .txtFieldValue.Enabled = False
                .txtFieldID.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "ID")
                .txtFieldName.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "Name")
                .txtFieldFix.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "Fix")
                .txtFieldPlus.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "Plus")
                .txtFieldRate.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "Rate")
                .txtFieldValue.DataBindings.Add("Text", Me.InvoiceFieldsBindingSource, "Value")
                .bs.DataSource = Me.InvoiceFieldsBindingSource
                .TableAdapterManager.InvoicePaymentTableAdapter = Me.InvoicePaymentTableAdapter
                ' Three removals at index 0 take away the first three original pages.
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(0)
                .Text = "Edit Fields"
                .ShowDialog()
            End With

            If oSaveDBEditor = True Then
                Dim inserted As String = "Success"
                Try

                    With Me
                        .InvoiceFieldsBindingSource.EndEdit()
                        ' The write goes through InvoiceFieldsTableAdapter directly rather than
                        ' TableAdapterManager.
                        .InvoiceFieldsTableAdapter.Update(.Excel_Billing_Software_DB1DataSet)
                        Me.InvoiceFieldsBindingSource.ResetBindings(False)
                    End With
                    ' CDbl throws if lblSubTotal is empty or non-numeric. The catch then calls
                    ' calculateInvoiceFinally, which rebuilds the subtotal from gridItems and
                    ' calls calculateFieldsFinally itself. An exception inside
                    ' calculateFieldsFinally also lands here, so it runs a second time by that
                    ' path.
                    Try
                        Dim sBTotal As Double = CDbl(lblSubTotal.Text)
                        calculateFieldsFinally(sBTotal)
                    Catch ex As Exception
                        calculateInvoiceFinally()
                    End Try

                Catch ex As Exception
                    inserted = "Failed"
                    message.ErrorFlag = True
                    message.ErrorMessage = ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
                GlobalClass.logEntry("TAX/Discount Field edited in Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, inserted, loggedInUser)
            End If
            alrt = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Adds a tax/discount field. At most four are allowed, and this limit is checked before the
    ''' permission.
    ''' </summary>
    Private Sub tlbFieldAdd_Click(sender As System.Object, e As System.EventArgs) Handles tlbFieldAdd.Click

        Dim alrt As New frmAlrtLbl
        If gridFields.Rows.Count >= 4 Then
            message.Show(alrt.lblAlrtTxtAddFourFile.Text, MessageBoxButtons.OK)
            Exit Sub
        Else
            If chkAuthorization(oAllowNew, alrt.lblAlrtTxtNotAuthAddInvoiceTax.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

            editRequest = "Add"
            oSaveDBEditor = False
            Dim frm As New frmDBEditor
            With frm
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(0)
                .tabDBEditor.TabPages.RemoveAt(0)
                .Text = "Add Field"
                .txtFieldInvoiceID.Text = Me.txtInvoiceID.Text
                .txtFieldSubTotal.Text = Me.lblSubTotal.Text
                .txtFieldValue.Enabled = False
                .bs.DataSource = Me.InvoiceFieldsBindingSource
                .TableAdapterManager.InvoiceFieldsTableAdapter = Me.InvoiceFieldsTableAdapter
                .ShowDialog()
            End With
            ' The fields table is refilled and rebound before the recalculation reads it.
            If oSaveDBEditor = True Then
                Me.InvoiceFieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceFields)
                Me.InvoiceFieldsBindingSource.ResetBindings(False)
                Try
                    Dim sBTotal As Double = CDbl(lblSubTotal.Text)
                    calculateFieldsFinally(sBTotal)
                Catch ex As Exception
                    calculateInvoiceFinally()
                End Try
            End If
            alrt = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected tax/discount field after confirmation, then recalculates, falling back
    ''' to a full recalculation as in the edit handler.
    ''' </summary>
    Private Sub tlbFieldDel_Click(sender As System.Object, e As System.EventArgs) Handles tlbFieldDel.Click

        Dim alrt As New frmAlrtLbl
        If chkAuthorization(oAllowDelete, alrt.lblAlrtTxtNotAuthDeletInvoiceTax.Text & vbNewLine & alrt.lblAlrtTxtLoginAsAdmin.Text) = False Then Exit Sub

        If gridFields.Rows.Count = 0 Then
            message.Show(alrt.lblAlrtTxtNoTax.Text, MessageBoxButtons.OK)
            alrt = Nothing
            Exit Sub
        Else

            Dim inserted As String = "Success"
            Dim delFieldName As String = ""
            message.Show(alrt.lblAlrtTxtDeleteSlctField.Text & vbNewLine & alrt.lblAlrtTxtDeleteInvoiceAmtCalc.Text, MessageBoxButtons.YesNo)

            If message.dialogResult = DialogResult.Yes Then

                Try
                    With Me
                        Try
                            ' The field name for the log comes from the first selected row's first
                            ' cell. With no selection it stays empty, and the log text starts with
                            ' " Field is deleted".
                            delFieldName = gridFields.SelectedRows(0).Cells(0).Value
                        Catch ex As Exception

                        End Try
                        Try
                            .InvoiceFieldsBindingSource.RemoveCurrent()
                        Catch ex As Exception

                        End Try
                        .InvoiceFieldsBindingSource.EndEdit()
                        ' Unlike the item delete, this write goes through UpdateAll on the whole
                        ' dataset.
                        .TableAdapterManager.UpdateAll(.Excel_Billing_Software_DB1DataSet)
                    End With
                    Try
                        Dim sBTotal As Double = CDbl(lblSubTotal.Text)
                        calculateFieldsFinally(sBTotal)
                    Catch ex As Exception
                        calculateInvoiceFinally()
                    End Try

                Catch ex As Exception
                    inserted = "Failed"
                    message.ErrorFlag = True
                    message.ErrorMessage = ex.ToString
                    message.Show(alrt.lblAlertText.Text, MessageBoxButtons.OK)
                End Try
                GlobalClass.logEntry(delFieldName & " Field is deleted from an Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), Me.txtInvoiceID.Text, inserted, loggedInUser)

            End If

            alrt = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Sums column 3 of every item row, shows the result, and hands it to calculateFieldsFinally.
    ''' Amounts of 250 and 125.5 give 375.5, and an empty grid gives 0. A non-numeric cell makes
    ''' CDbl throw to the caller.
    ''' </summary>
    Sub calculateInvoiceFinally()
        Dim subTotal As Double
        For i = 0 To gridItems.Rows.Count - 1
            subTotal += CDbl(gridItems.Rows(i).Cells(3).Value)
        Next
        ' The Double is turned into text here, and the field handlers later read this text back
        ' with CDbl to get the subtotal.
        lblSubTotal.Text = subTotal
        calculateFieldsFinally(subTotal)
    End Sub


End Class
