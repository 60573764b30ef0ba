' Drives batch printing or PDF export of stored invoices through the Excel template sheet, plus
' the control's menu and toolbar handlers. A search dialog runs first; when oPrindAndLoadMultiple
' comes back true, the batch handler reloads the invoice tables, applies the returned filter and
' walks gridInvoice row by row. For each row, printAndLoadMultipleInvoices fills the template's
' named ranges and then calls printAndLoadSingleInvoice, which loads the extra fields and prints,
' previews or exports the sheet. The routines share class-level state: oStopProcess ends the loop
' after the current invoice, oShowPrintDialog decides whether the print settings dialog appears,
' and oExportOrPrint selects the output. The remaining handlers enable the update button on edits,
' toggle the shipping row, reload defaults and open report, about and registration forms.
Option Infer On

Imports Microsoft.Office.Tools.Excel
Imports System.Management
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

#Region "Main Section"

    ''' <summary>
    ''' The three flags are reset before the dialog opens, so a previous run's choice cannot start a
    ''' batch. Only the dialog runs between the reset and the check below.
    ''' </summary>
    Private Sub cmdSearchAndPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchAndPrintInvoice.Click
        oPrindAndLoad = False
        oPrindAndLoadMultiple = False
        oStopProcess = False
        Dim oFormNew As New frmInvoice
        oFormNew.ShowDialog()

        If oPrindAndLoadMultiple Then
            ' All four tables are refilled so the rows reflect the database at this moment. The
            ' filter is applied to InvoiceMain last, and the grid rows counted below are read
            ' after it is set.
            InvoiceMainTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.InvoiceMain)
            InvoiceBodyTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.InvoiceBody)
            InvoiceFieldsTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.InvoiceFields)
            InvoiceShipmentTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.InvoiceShipment)
            InvoiceMainBindingSource.Filter = oPrindAndLoadMultipleFilter

            Dim rowIndex As Integer = 0
            Dim invoiceIDFromRow As String
            ' The bar's maximum is the invoice count, and each pass adds one. With 5 rows, the bar
            ' and the text step through 1 of 5 up to 5 of 5.
            oInvoiceCount = gridInvoice.Rows.Count
            tlbPB.Maximum = oInvoiceCount
            tlbPB.Value = 0
            tlbPB.Visible = True
            tlbStatusText.Visible = True
            For rowIndex = 0 To gridInvoice.Rows.Count - 1
                ' Cell 0 must hold the invoice ID. The per-invoice routine also reads other cells
                ' of this same row through rowIndex.
                invoiceIDFromRow = gridInvoice.Rows(rowIndex).Cells(0).Value
                printAndLoadMultipleInvoices(sender, invoiceIDFromRow, rowIndex)
                tlbPB.Value = (tlbPB.Value + 1)
                ' The status wording comes from label captions on a fresh frmAlrtLbl, joined with
                ' the current and total counts.
                Dim oAlert As New frmAlrtLbl
                tlbStatusText.Text = oAlert.lblAlrtTxtPrintingProces.Text & tlbPB.Value & oAlert.lblAlrtTxtOf.Text & oInvoiceCount
                oAlert = Nothing
                ' The per-invoice routines set oStopProcess on an error or when the output choice
                ' is empty. The batch then ends after the invoice just handled, and the progress
                ' UI is hidden before returning.
                If oStopProcess Then
                    tlbStatusText.Text = ""
                    tlbStatusText.Visible = False
                    tlbPB.Visible = False
                    oShowPrintDialog = True
                    Exit Sub
                End If
            Next
            ' Normal completion does the same cleanup as the stop path, including setting
            ' oShowPrintDialog back to true.
            tlbStatusText.Text = ""
            tlbStatusText.Visible = False
            tlbPB.Visible = False
            oShowPrintDialog = True
        Else
        End If


    End Sub

    ''' <summary>
    ''' Fills template sheet 3 for one invoice row: line items, header cells and the shipping row.
    ''' It then calls printAndLoadSingleInvoice for the extra fields and output, and reprotects the
    ''' sheet. The filters must be set first, because the item and shipment reads below depend on
    ''' them.
    ''' </summary>
    Public Sub printAndLoadMultipleInvoices(ByVal sender As System.Object, ByVal invoiceID As String, ByVal rowIndex As Integer)
        ' Limits the body, field and shipment sources to this single invoice ID.
        InvoiceBodyBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
        InvoiceFieldsBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
        InvoiceShipmentBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"

        ' With Resume Next, a failing statement is skipped and Err keeps the error. Only the check
        ' after the item loop acts on it here; later failures in this method are skipped without
        ' being reported.
        On Error Resume Next
        Dim rowIndexChild As Integer = 0
        With Globals.sheetTemplate3
            ' The sheet is unprotected for writing. Both exits below, the error exit and the
            ' normal end, protect it again with the same password.
            .Unprotect(oRandomPass)

            ' Clearing first means an invoice with fewer items than the previous one leaves no old
            ' item rows behind.
            .ITEM_RANGE3.ClearContents()
            ' Grid row 0 goes to the named range ITEM_THREE1, row 1 to ITEM_THREE2, and so on.
            ' Rows beyond the defined names fail, and the invoice is then not printed.
            For rowIndexChild = 0 To gridItems.Rows.Count - 1
                .Range("ITEM_THREE" & (rowIndexChild + 1)).Value = gridItems.Rows(rowIndexChild).Cells(0).Value
                .Range("ITEM_THREE" & (rowIndexChild + 1)).Offset(0, 1).Value = gridItems.Rows(rowIndexChild).Cells(1).Value
                .Range("ITEM_THREE" & (rowIndexChild + 1)).Offset(0, 2).Value = gridItems.Rows(rowIndexChild).Cells(2).Value
                ' The fourth column gets a formula that multiplies the cells one and two columns
                ' to the right of the named cell. For example, with ITEM_THREE2 at B12 the formula
                ' becomes =$C$12*$D$12.
                .Range("ITEM_THREE" & (rowIndexChild + 1)).Offset(0, 3).Formula = "=" & .Range("ITEM_THREE" & (rowIndexChild + 1)).Offset(0, 1).Address & "*" & .Range("ITEM_THREE" & (rowIndexChild + 1)).Offset(0, 2).AddressLocal
            Next
            ' Err here holds any error from the unprotect, the clear or the item loop. Setting the
            ' stop flag makes the batch loop end after this invoice.
            If Err.Number <> 0 Then
                message.Show(Err.Description, MessageBoxButtons.OK)
                oStopProcess = True
                .Protect(oRandomPass)
                Exit Sub
            End If

            .INVOICE_NO_TEXT3.Value = invoiceID
            ' The header values depend on gridInvoice's column order: 1 date, 2 due date, 3 PO, 4
            ' client, 5 sales rep, 8 company, 9 customer ID and 11 reference.
            .INVOICE_DATE_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(1).Value
            OnOffAllInvoiceFields(True, True, True, False, True, False)

            .DUE_DATE_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(2).Value
            .CUSTOMER_ID_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(9).Value
            .SALES_REP_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(5).Value
            .REF_NO_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(11).Value
            .PO_NO_TEXT3.Value = gridInvoice.Rows(rowIndex).Cells(3).Value

            ' An invoice without a shipment hides the shipping row and writes 0, so the total
            ' carries no shipping. The count is read, as a label bound to an empty list may keep
            ' the last invoice's charge.
            If InvoiceShipmentBindingSource.Count = 0 Then
                ' The shipping cell is found by SHIPPING_TEXT plus oDefinedNameSuffix.
                ' printAndLoadSingleInvoice later reads SHIPPING_TEXT3 back into txtShipCost.
                Dim oShipTextRange As Microsoft.Office.Interop.Excel.Range = oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix)
                ' chkShipCost's handler is wired to Click, and setting Checked in code does not
                ' raise Click. So shipChargeOnOff does not run here; the row is handled directly
                ' below.
                chkShipCost.Checked = False
                With oShipTextRange
                    .EntireRow.Hidden = True
                    .Select()
                    .Value = 0
                End With
            Else
                Dim oShipTextRange As Microsoft.Office.Interop.Excel.Range = oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix)
                chkShipCost.Checked = True
                With oShipTextRange
                    ' The row is unhidden because an earlier invoice without shipment may have
                    ' hidden it.
                    .EntireRow.Hidden = False
                    .Select()
                    .Value = lblShipCharge.Text
                End With
            End If

            .CLIENT_NAME3.Value = gridInvoice.Rows(rowIndex).Cells(4).Value
            .COMPANY_NAME3.Value = gridInvoice.Rows(rowIndex).Cells(8).Value
            ' The sheet is still unprotected while the single-invoice routine fills fields and
            ' prints or exports.
            printAndLoadSingleInvoice(sender, invoiceID)

            .Protect(oRandomPass)
        End With

    End Sub

    ''' <summary>
    ''' Copies the header cells back into the menu's controls and rebuilds the four extra-field
    ''' slots from gridFields. It then regenerates and recalculates the invoice and performs the
    ''' chosen output. Any error is reported and sets oStopProcess so a running batch ends.
    ''' </summary>
    Public Sub printAndLoadSingleInvoice(ByVal sender As System.Object, ByVal invoiceID As String)
        On Error Resume Next
        Dim invDate As String
        With Globals.sheetTemplate3
            ' Writing these texts raises the TextChanged handlers below, which enable the update
            ' button.
            cmbSalesRep.Text = .SALES_REP_TEXT3.Text
            cmbRef.Text = .REF_NO_TEXT3.Text
            cmbPO.Text = .PO_NO_TEXT3.Text
            txtShipCost.Text = .SHIPPING_TEXT3.Text
            cmbClients.Text = .CLIENT_NAME3.Text
            cmbCompany.Text = .COMPANY_NAME3.Text
            invDate = .INVOICE_DATE_TEXT3.Text
        End With

        ' This reapplies the caller's filter, so the count of gridFields rows is the number of
        ' extra fields stored for this invoice.
        InvoiceFieldsBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
        Dim fieldCount As Integer = gridFields.Rows.Count
        ' All four slots are switched off first, so slots this invoice does not use lose the
        ' previous invoice's values.
        chkField1.Checked = False
        onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
        chkField2.Checked = False
        onOffTaxDiscountField(chkField2.Checked, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
        chkField3.Checked = False
        onOffTaxDiscountField(chkField3.Checked, "FIELD_THREE_LABEL", cmbFieldPlus3, cmbFieldFix3, cmbFieldName3, txtField3)
        chkField4.Checked = False
        onOffTaxDiscountField(chkField4.Checked, "FIELD_FOUR_LABEL", cmbFieldPlus4, cmbFieldFix4, cmbFieldName4, txtField4)
        ' Each case fills slots 1 to n from grid rows 0 to n−1. Cells 4, 1, 0 and 2 go to the
        ' plus, fix, name and value controls. For example, a count of 2 fills slots 1 and 2 only.
        ' A count of 0 or above 4 matches no case, so generateInvoiceFormat and calculateFields
        ' are not called from here.
        Select Case fieldCount
            Case 4
                chkField1.Checked = True
                cmbFieldPlus1.Text = gridFields.Rows(0).Cells(4).Value
                cmbFieldFix1.Text = gridFields.Rows(0).Cells(1).Value
                cmbFieldName1.Text = gridFields.Rows(0).Cells(0).Value
                txtField1.Text = gridFields.Rows(0).Cells(2).Value
                onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
                chkField2.Checked = True
                cmbFieldPlus2.Text = gridFields.Rows(1).Cells(4).Value
                cmbFieldFix2.Text = gridFields.Rows(1).Cells(1).Value
                cmbFieldName2.Text = gridFields.Rows(1).Cells(0).Value
                txtField2.Text = gridFields.Rows(1).Cells(2).Value
                onOffTaxDiscountField(chkField2.Checked, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
                chkField3.Checked = True
                cmbFieldPlus3.Text = gridFields.Rows(2).Cells(4).Value
                cmbFieldFix3.Text = gridFields.Rows(2).Cells(1).Value
                cmbFieldName3.Text = gridFields.Rows(2).Cells(0).Value
                txtField3.Text = gridFields.Rows(2).Cells(2).Value
                onOffTaxDiscountField(chkField3.Checked, "FIELD_THREE_LABEL", cmbFieldPlus3, cmbFieldFix3, cmbFieldName3, txtField3)
                chkField4.Checked = True
                cmbFieldPlus4.Text = gridFields.Rows(3).Cells(4).Value
                cmbFieldFix4.Text = gridFields.Rows(3).Cells(1).Value
                cmbFieldName4.Text = gridFields.Rows(3).Cells(0).Value
                txtField4.Text = gridFields.Rows(3).Cells(2).Value
                onOffTaxDiscountField(chkField4.Checked, "FIELD_FOUR_LABEL", cmbFieldPlus4, cmbFieldFix4, cmbFieldName4, txtField4)
                generateInvoiceFormat(False, sender)
                calculateFields(sender)
            Case 3
                chkField1.Checked = True
                cmbFieldPlus1.Text = gridFields.Rows(0).Cells(4).Value
                cmbFieldFix1.Text = gridFields.Rows(0).Cells(1).Value
                cmbFieldName1.Text = gridFields.Rows(0).Cells(0).Value
                txtField1.Text = gridFields.Rows(0).Cells(2).Value
                onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
                chkField2.Checked = True
                cmbFieldPlus2.Text = gridFields.Rows(1).Cells(4).Value
                cmbFieldFix2.Text = gridFields.Rows(1).Cells(1).Value
                cmbFieldName2.Text = gridFields.Rows(1).Cells(0).Value
                txtField2.Text = gridFields.Rows(1).Cells(2).Value
                onOffTaxDiscountField(chkField2.Checked, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
                chkField3.Checked = True
                cmbFieldPlus3.Text = gridFields.Rows(2).Cells(4).Value
                cmbFieldFix3.Text = gridFields.Rows(2).Cells(1).Value
                cmbFieldName3.Text = gridFields.Rows(2).Cells(0).Value
                txtField3.Text = gridFields.Rows(2).Cells(2).Value
                onOffTaxDiscountField(chkField3.Checked, "FIELD_THREE_LABEL", cmbFieldPlus3, cmbFieldFix3, cmbFieldName3, txtField3)
                generateInvoiceFormat(False, sender)
                calculateFields(sender)
            Case 2
                chkField1.Checked = True
                cmbFieldPlus1.Text = gridFields.Rows(0).Cells(4).Value
                cmbFieldFix1.Text = gridFields.Rows(0).Cells(1).Value
                cmbFieldName1.Text = gridFields.Rows(0).Cells(0).Value
                txtField1.Text = gridFields.Rows(0).Cells(2).Value
                onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
                chkField2.Checked = True
                cmbFieldPlus2.Text = gridFields.Rows(1).Cells(4).Value
                cmbFieldFix2.Text = gridFields.Rows(1).Cells(1).Value
                cmbFieldName2.Text = gridFields.Rows(1).Cells(0).Value
                txtField2.Text = gridFields.Rows(1).Cells(2).Value
                onOffTaxDiscountField(chkField2.Checked, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
                generateInvoiceFormat(False, sender)
                calculateFields(sender)
            Case 1
                chkField1.Checked = True
                cmbFieldPlus1.Text = gridFields.Rows(0).Cells(4).Value
                cmbFieldFix1.Text = gridFields.Rows(0).Cells(1).Value
                cmbFieldName1.Text = gridFields.Rows(0).Cells(0).Value
                txtField1.Text = gridFields.Rows(0).Cells(2).Value
                onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
                generateInvoiceFormat(False, sender)
                calculateFields(sender)
        End Select

        ' The settings dialog appears for an invoice only while oShowPrintDialog is true. The
        ' output below then reads oExportOrPrint, oPrinter, oPrintCopies, oCollate and
        ' oSuffixInvoiceDate.
        If oShowPrintDialog Then
            Dim oPrintDialog As New frmPrintSettings
            oPrintDialog.ShowDialog()
        End If

        ' Clearing Err leaves only print or export failures for the check at the end.
        Err.Clear()
        ' "Print" sends the sheet to oPrinter, or opens a preview when no printer is named. An
        ' empty value stops the batch. Any other value is used as the export folder.
        If oExportOrPrint = "Print" Then

            If oPrinter <> "" Then
                oXl.ActiveSheet.PrintOut(Copies:=oPrintCopies, ActivePrinter:=oPrinter, Collate:=oCollate)
            Else
                oXl.ActiveSheet.PrintPreview()
            End If

        ElseIf oExportOrPrint = "" Then
            oStopProcess = True
        Else
            ' Slashes are replaced because file names cannot contain them. With folder D, ID 1001,
            ' suffix on and date text "x/y\z", the path is D\1001_x-y-z.pdf. With the suffix off
            ' it is D\1001, and no .pdf is appended here.
            Dim exportPath As String = oExportOrPrint & "\" & invoiceID
            If oSuffixInvoiceDate = True Then
                exportPath = exportPath & "_" & invDate.Replace("/", "-").Replace("\", "-") & ".pdf"
            End If
            oXl.ActiveSheet.ExportAsFixedFormat(Type:=Microsoft.Office.Interop.Excel.XlFixedFormatType.xlTypePDF, Filename:=exportPath, Quality:=Microsoft.Office.Interop.Excel.XlFixedFormatQuality.xlQualityStandard, IncludeDocProperties:=False, IgnorePrintAreas:=False, OpenAfterPublish:=False)
        End If
        ' A failed print or export is shown to the user and stops the remaining invoices.
        If Err.Number <> 0 Then
            message.Show(Err.Description, MessageBoxButtons.OK)
            oStopProcess = True
        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the shipping row on the active sheet. When shown, the cell takes
    ''' txtShipCost's text; when hidden, the cell keeps its value, unlike the batch path, which
    ''' writes 0. calculateFields then runs with the checkbox as sender.
    ''' </summary>
    Public Sub shipChargeOnOff(ByVal oBool As Boolean)
        oXl.ActiveSheet.Unprotect(oRandomPass)
        Dim oShipTextRange As Microsoft.Office.Interop.Excel.Range = oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix)
        With oShipTextRange
            .EntireRow.Hidden = Not oBool
            If oBool = True Then
                .Select()
                .Value = txtShipCost.Text
            End If
        End With
        oXl.ActiveSheet.Protect(oRandomPass)
        calculateFields(chkShipCost)
    End Sub

    ''' <summary>
    ''' Although named CheckedChanged, this runs on Click. By then a user click has already toggled
    ''' Checked, so the new state is passed on.
    ''' </summary>
    Private Sub chkShipCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShipCost.Click
        Dim oChkBox As System.Windows.Forms.CheckBox = CType(sender, System.Windows.Forms.CheckBox)
        Dim oBool As Boolean = oChkBox.Checked
        shipChargeOnOff(oBool)
    End Sub

    Private Sub tlbFireInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbFireInvoice.Click
        fireInvoiceSaveAndPrint()
    End Sub

    Private Sub tlbUpdateInvoiceDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbUpdateInvoiceDetail.Click
        updateInvoiceDetails()
    End Sub

    Private Sub cmbSalesRep_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSalesRep.SelectionChangeCommitted, cmbProd.SelectionChangeCommitted
        ' Any committed selection or text edit in these controls, including text set from code,
        ' enables the update toolbar button.
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    Private Sub cmbSalesRep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSalesRep.TextChanged, cmbProd.TextChanged
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    Private Sub cmbPO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPO.TextChanged
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    Private Sub cmbRef_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRef.TextChanged
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    Private Sub txtShipCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShipCost.TextChanged
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    Private Sub txtDueDaysAllowance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDueDaysAllowance.TextChanged
        tlbUpdateInvoiceDetail.Enabled = True
    End Sub

    ''' <summary>
    ''' tlbPrint and tlbFireInvoice run the same save-and-print routine.
    ''' </summary>
    Private Sub tlbPrint_Click(sender As System.Object, e As System.EventArgs) Handles tlbPrint.Click
        fireInvoiceSaveAndPrint()
    End Sub

    Private Sub cmdSetDefaultSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetDefaultSettings.Click
        Dim oFormNew As New frmDefault
        oFormNew.ShowDialog()
        ' The profile is reloaded after the defaults dialog closes. ResetBindings(False) then
        ' refreshes the bound controls' values without a schema change.
        ProfileTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Profile)
        ProfileBindingSource.ResetBindings(False)

        ' Errors while loading defaults are reported in a message.
        Try
            DefaultsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Defaults)
            ' The filter is cleared so the count covers every defaults row. getAndSetDefaultValues
            ' then runs with useWizardValuesOverDefault set to false.
            DefaultsBindingSource.Filter = Nothing
            useWizardValuesOverDefault = False
            If DefaultsBindingSource.Count > 0 Then
                getAndSetDefaultValues()
            Else
                Dim oAlert As New frmAlrtLbl
                message.Show(oAlert.lblAlrtTxtNoDefltValue.Text, MessageBoxButtons.OK)
                oAlert = Nothing
            End If

        Catch ex As Exception
            message.Show(ex.Message, MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Handles CellDoubleClick, so a double-click anywhere in a cell adds the product, not only on
    ''' its content.
    ''' </summary>
    Private Sub gridProducts_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridProducts.CellDoubleClick
        addProducts(True)
    End Sub

#End Region

#Region "Menu Section"

    ''' <summary>
    ''' After the registration form closes, the activate and deactivate items are swapped only when
    ''' registration succeeded; otherwise the menu is unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles tlbActivate.Click
        Dim objRegistrationForm As New frmBuy
        Call ShowRegistrationForm(objRegistrationForm)
        If GlobalVariables.IsRegistered = True Then
            tlbActivate.Visible = False
            tlbDeactivate.Visible = True
        End If
    End Sub

    Private Sub tlbAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbAbout.Click
        Dim oAbout As New AboutBox1
        oAbout.ShowDialog()
    End Sub

    Private Sub tlbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbExit.Click
        ' Quits the whole host Excel application, not just this workbook.
        Globals.ThisWorkbook.Application.Quit()
    End Sub

    Private Sub tlbSalesReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSalesReport.Click
        ' Each report button opens frmReports on its own tab (0 sales, 1 customer, 2 the SR
        ' report) and then tries a preview.
        With New frmReports
            .tabReports.SelectedIndex = 0
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub

    Public Sub callPrintPreview()
        ' The preview opens only when reportCreated is true, so closing the report form without
        ' making a report shows nothing.
        If reportCreated Then
            oXl.ActiveSheet.PrintPreview()
        End If
    End Sub

    Private Sub tlbCustomerReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbCustomerReport.Click
        With New frmReports
            .tabReports.SelectedIndex = 1
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub

    Private Sub tlbSRReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSRReport.Click
        With New frmReports
            .tabReports.SelectedIndex = 2
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub

#End Region

End Class
