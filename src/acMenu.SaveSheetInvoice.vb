' Reads a freshly filled invoice worksheet and stores it in the database as one header row plus
' item, extra-field, payment and shipment rows. saveSheetInvoice moves the active cell down from
' oCellItemStart to collect item rows, and gathers the ticked extra fields into in-memory tables.
' It then checks the invoice number, grand total and client, and shows the payment form, which
' hands payment and shipment values back through GlobalVariables. Only when the header insert
' returns a positive count does it insert the body rows, reduce product stock, insert the field,
' payment and shipment rows, log success and open print preview. Otherwise it shows the collected
' error text and logs a failure. Most named ranges carry oSheetIndex as a suffix, while the four
' field rate ranges are read without it.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO.StringReader
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Management

Partial Public Class acMenu
    Inherits UserControl

    'Sub function saveSheetInvoice() basicaly used to Get *****DATA*****from the freshly created invoice [ExcelSheet] and insert it into Database itseld

    'Function is divided into two part *****INVOICE HEADER***** and *****INVOICE BODY*****
    Public Sub saveSheetInvoice(ByVal oCellItemStart As Excel.Range, ByVal oSheet As Excel.Worksheet, ByVal oSheetIndex As Integer, ByVal oItemRows As Integer)

        'Alert Reference
        Dim lblAlrt As New ExcelWorkbook6.frmAlrtLbl

        'Local Variables
        Dim invoiceInfo As DataTable = GetInvoiceBodyTable()
        ' invoiceFieldInfo gets one row per ticked extra field, and invoiceInfo gets the item
        ' rows. Both are filled before any database write, so an early exit during validation
        ' inserts nothing.
        Dim invoiceFieldInfo As DataTable = GetInvoiceFieldTable()
        ' All named ranges are looked up through this shared application with the sheet index
        ' appended, e.g. index 2 reads "INVOICE_NO_TEXT2".
        Dim oApp As Excel.Application = oXl

        ' Kept as Object because it receives either the sheet's due date cell value or Today.
        Dim oDueDate As Object
        ' Text returns the displayed string, so an empty cell gives "" and triggers the early exit
        ' below.
        Dim oInvID As String = oApp.Range("INVOICE_NO_TEXT" & oSheetIndex).Cells(1).Text
        Dim oInvDate As Date = oApp.Range("INVOICE_DATE_TEXT" & oSheetIndex).Cells(1).Value
        Dim oCustomerID As Object

        'Paid amount and balance due taken back from the payment form
        Dim oBalDue, oPaidAmt As Object

        'Checking Invoice_ID Title
        If oInvID = "" Then

            '_______________________________Invoice ID is empty_____________________________________
            message.Show(lblAlrt.lblAlrtTxtEmptyinvoiceNo.Text, MessageBoxButtons.OK)
            ' Leaves before events and screen updating are switched off, so there is nothing to
            ' restore.
            Exit Sub

        End If

        ' The loop moves the selection row by row. Switching events and redraw off keeps
        ' selection-driven handlers and repaints from running on every step, and both are switched
        ' back on right after the loop.
        oApp.EnableEvents = False
        oApp.ScreenUpdating = False
        ' The loop reads everything relative to the active cell, so selecting the first item cell
        ' fixes the starting row.
        oCellItemStart.Select()

        ' oItemRows sets how many rows are scanned. Blank item cells are skipped but the cursor
        ' still moves down, so gaps in the list are allowed. With oItemRows = 0 the body never
        ' runs and the empty-list alert follows.
        For i = 1 To oItemRows
            If oApp.ActiveCell.Text <> "" Then

                ' The product ID is six columns right of the item name. An empty cell yields
                ' Nothing, which is stored as 0.
                Dim oProductID As Object = oApp.ActiveCell.Offset(0, 6).Value
                If oProductID Is Nothing Then
                    oProductID = 0
                Else

                End If


                ' Values are positional and match the names read back at insert time: PID, short
                ' date, invoice number, item text, then offsets +1, +2 and +3 as quantity, unit
                ' price and amount. The amount text goes through the worksheet Trim, which also
                ' collapses inner runs of spaces.
                With invoiceInfo.Rows
                    .Add(oProductID.ToString, FormatDateTime(oInvDate, DateFormat.ShortDate), oInvID, oApp.ActiveCell.Text, oApp.ActiveCell.Offset(0, 1).Text, oApp.ActiveCell.Offset(0, 2).Text, oXl.WorksheetFunction.Trim(oApp.ActiveCell.Offset(0, 3).Text))
                End With
            End If
            'Selecting the item list next cell for starting next iteration
            oApp.ActiveCell.Offset(1, 0).Select()

        Next

        ' Returns the selection to where the item list starts before events and redraw are
        ' restored.
        oCellItemStart.Select()
        oApp.EnableEvents = True
        oApp.ScreenUpdating = True

        'Checking for if Item list is empty or not
        If invoiceInfo.Rows.Count = 0 Then
            'Alert user that item list is empty
            message.Show(lblAlrt.lblAlrtTxtItemLsitEmpty.Text, MessageBoxButtons.OK)
        Else

            'Invoice Fields infor Filling
            Try
                ' The four field blocks work the same way. Each reads its amount and rate, turns
                ' an empty or non-numeric value into 0, and adds a row with the name, fix and plus
                ' combo texts. For example, an amount cell holding "abc" is stored as 0.0.
                If chkField1.Checked = True Then
                    Dim fieldAmount1 As Object = oApp.Range("FIELD_ONE_TEXT" & oSheetIndex).Cells(1).Value
                    Dim fieldRate1 As Object = oApp.Range("FIELD_ONE_RATE1").Cells(1).Value

                    ' Or evaluates both operands. IsNumeric(Nothing) simply returns False, so an
                    ' empty cell falls into the zero branch without an error.
                    If fieldAmount1 Is Nothing Or Not IsNumeric(fieldAmount1) Then
                        fieldAmount1 = 0
                    End If
                    If fieldRate1 Is Nothing Or Not IsNumeric(fieldRate1) Then
                        fieldRate1 = 0
                    End If
                    With invoiceFieldInfo.Rows
                        .Add(oInvID, cmbFieldName1.Text, cmbFieldFix1.Text, cmbFieldPlus1.Text, CDbl(fieldRate1), CDbl(fieldAmount1))
                    End With

                Else
                    'Nothing
                End If


                If chkField2.Checked = True Then
                    Dim fieldAmount2 As Object = oApp.Range("FIELD_TWO_TEXT" & oSheetIndex).Cells(1).Value
                    Dim fieldRate2 As Object = oApp.Range("FIELD_TWO_RATE1").Cells(1).Value
                    If fieldAmount2 Is Nothing Or Not IsNumeric(fieldAmount2) Then
                        fieldAmount2 = 0
                    End If
                    If fieldRate2 Is Nothing Or Not IsNumeric(fieldRate2) Then
                        fieldRate2 = 0
                    End If

                    With invoiceFieldInfo.Rows
                        .Add(oInvID, cmbFieldName2.Text, cmbFieldFix2.Text, cmbFieldPlus2.Text, CDbl(fieldRate2), CDbl(fieldAmount2))
                    End With

                Else
                    'Nothing
                End If

                If chkField3.Checked = True Then
                    Dim fieldAmount3 As Object = oApp.Range("FIELD_THREE_TEXT" & oSheetIndex).Cells(1).Value
                    Dim fieldRate3 As Object = oApp.Range("FIELD_THREE_RATE1").Cells(1).Value
                    If fieldAmount3 Is Nothing Or Not IsNumeric(fieldAmount3) Then
                        fieldAmount3 = 0
                    End If
                    If fieldRate3 Is Nothing Or Not IsNumeric(fieldRate3) Then
                        fieldRate3 = 0
                    End If
                    With invoiceFieldInfo.Rows
                        .Add(oInvID, cmbFieldName3.Text, cmbFieldFix3.Text, cmbFieldPlus3.Text, CDbl(fieldRate3), CDbl(fieldAmount3))
                    End With

                Else
                    'Nothing
                End If

                If chkField4.Checked = True Then
                    Dim fieldAmount4 As Object = oApp.Range("FIELD_FOUR_TEXT" & oSheetIndex).Cells(1).Value
                    Dim fieldRate4 As Object = oApp.Range("FIELD_FOUR_RATE1").Cells(1).Value
                    If fieldAmount4 Is Nothing Or Not IsNumeric(fieldAmount4) Then
                        fieldAmount4 = 0
                    End If
                    If fieldRate4 Is Nothing Or Not IsNumeric(fieldRate4) Then
                        fieldRate4 = 0
                    End If
                    With invoiceFieldInfo.Rows
                        .Add(oInvID, cmbFieldName4.Text, cmbFieldFix4.Text, cmbFieldPlus4.Text, CDbl(fieldRate4), CDbl(fieldAmount4))
                    End With

                Else
                    'Nothing
                End If

                ' When no field is ticked the user is asked to confirm, and answering No leaves
                ' with nothing written. Any exception in this block lands in the empty Catch,
                ' which skips the remaining fields while the save carries on.
                If invoiceFieldInfo.Rows.Count = 0 Then
                    'Ask user whether to save the invoice without any field
                    message.Show(lblAlrt.lblAlrtTxtNoFieldTxDisAddInvoice.Text & vbNewLine & lblAlrt.lblAlrtTxtSveInvoiceWithoutField.Text, MessageBoxButtons.YesNo)
                    'GET message box result and set to NO to stop saving invoice
                    If message.dialogResult = DialogResult.No Then
                        Exit Sub
                    End If
                End If

            Catch ex As Exception

            End Try

            ' oROutput stays 0 unless the header insert succeeds, and that value alone chooses the
            ' success or failure branch later. oMessKey collects exception text for the failure
            ' message.
            Dim oROutput As Integer = 0
            Dim oMessKey As String = lblAlrt.lblAlrtTxtErrInSavInv.Text & vbNewLine

            Try ' Go to 2nd Try Block

                ' An empty or non-numeric grand total becomes 0, and a total of 0 stops the save
                ' below.
                Dim oGrandTotal As Object = oApp.Range("GRAND_TOTAL_TEXT" & oSheetIndex).Cells(1).Value

                If oGrandTotal Is Nothing Or Not IsNumeric(oGrandTotal) Then
                    oGrandTotal = 0
                End If

                ' This Exit Sub sits inside the Try and happens before any insert, so nothing
                ' reaches the database.
                If oGrandTotal = 0 Then
                    ' '_______________________Grand Total is not set by soft______________________________________
                    message.Show(lblAlrt.lblAlrtTxtGrndTotlNotNul.Text, MessageBoxButtons.OK)
                    Exit Sub
                End If

                ' The client name comes from the sheet, falls back to the client combo, and stops
                ' the save when both are empty.
                Dim oClient As Object = oApp.Range("CLIENT_NAME" & oSheetIndex).Cells(1).Text

                If oClient = "" Then
                    oClient = cmbClients.Text
                End If

                If oClient = "" Then
                    message.Show(lblAlrt.lblAlrtTxtSlctBillBfrPrint.Text, MessageBoxButtons.OK)
                    Exit Sub

                End If

                ' The subtotal gets the same zero fallback. The shipping cost is taken as is and
                ' passed on to the payment form.
                Dim oSubTot As Object = oApp.Range("SUB_TOTAL_TEXT" & oSheetIndex).Cells(1).Value
                If oSubTot Is Nothing Or Not IsNumeric(oSubTot) Then
                    oSubTot = 0
                End If
                Dim oShipCost As Object = oApp.Range("SHIPPING_TEXT" & oSheetIndex).Cells(1).Value
                Dim oNotes As Object = oApp.Range("NOTES_TEXT" & oSheetIndex).Cells(1).Text
                Dim oClientContact As Object = cmbClientContact.Text
                Dim oClientAddress As Object = oApp.Range("CLIENT_ADDRESS" & oSheetIndex).Cells(1).Text
                Dim oClientCity As Object = oApp.Range("CLIENT_CITY" & oSheetIndex).Cells(1).Text
                Dim oClientState As Object = oApp.Range("CLIENT_STATE" & oSheetIndex).Cells(1).Text
                Dim oClientZip As Object = oApp.Range("CLIENT_ZIP" & oSheetIndex).Cells(1).Text
                Dim oClientPhoneNo As Object = oApp.Range("CLIENT_CONTACT" & oSheetIndex).Cells(1).Text
                ' The email comes from the contact combo's SelectedValue, which may be Nothing.
                ' Comparing Nothing with "" is True in Visual Basic, so Nothing becomes "NA".
                Dim oClientEmail As Object = cmbClientContact.SelectedValue
                Dim oSalesRep, oRefNo, oPONo, oClientCode As Object

                'THIS Try Catch Block is used to pass the value of commonly used boxes if the textLenth is equal to zero
                'all commonly used textboxes should be in this block as they are mendatory before creating an Invoice
                Try

                    ' Empty texts become "NA" so every header text column receives a value. If any
                    ' comparison throws, the Catch sets only the email to "NA" and the later
                    ' fields are left unchecked.
                    If oClientContact = "" Then
                        oClientContact = "NA"
                    End If

                    If oClientAddress = "" Then
                        oClientAddress = "NA"
                    End If
                    If oClientCity = "" Then
                        oClientCity = "NA"
                    End If
                    If oClientState = "" Then
                        oClientState = "NA"
                    End If
                    If oClientZip = "" Then
                        oClientZip = "NA"
                    End If
                    If oClientPhoneNo = "" Then
                        oClientPhoneNo = "NA"
                    End If
                    If oClientEmail = "" Then
                        oClientEmail = "NA"
                    End If


                Catch ex As Exception
                    oClientEmail = "NA"
                End Try

                ' The due date comes from the sheet only when that option is ticked. It also seeds
                ' the payment date on the payment form.
                If chkInvoiceDueDate.Checked = True Then
                    oDueDate = oApp.Range("DUE_DATE_TEXT" & oSheetIndex).Cells(1).Value
                Else
                    oDueDate = Today
                End If

                ' The two branches swap sources. When ticked, the customer ID is the sheet cell
                ' and the code is the template combo's value. When not ticked, the ID is "CL-"
                ' plus the selected client value (15 gives "CL-15") and the code is the sheet
                ' cell.
                If chkClientID.Checked = True Then
                    oCustomerID = oApp.Range("CUSTOMER_ID_TEXT" & oSheetIndex).Cells(1).Text
                    oClientCode = Globals.sheetTemplate3.cmbClient.SelectedValue
                Else
                    oCustomerID = "CL-" & cmbClients.SelectedValue
                    oClientCode = oApp.Range("CUSTOMER_ID_TEXT" & oSheetIndex).Cells(1).Text
                End If

                Try
                    ' A missing client code falls back to the customer ID.
                    If oClientCode Is Nothing Then
                        oClientCode = oCustomerID
                    End If
                Catch ex As Exception

                    oClientCode = "NA"
                End Try
                ' The sales rep, reference and PO numbers are optional and default to "NA" when
                ' their boxes are unticked.
                If chkSalesRep.Checked = True Then
                    oSalesRep = oApp.Range("SALES_REP_TEXT" & oSheetIndex).Cells(1).Text
                Else
                    oSalesRep = "NA"
                End If
                If chkRefNo.Checked = True Then
                    oRefNo = oApp.Range("REF_NO_TEXT" & oSheetIndex).Cells(1).Text
                Else
                    oRefNo = "NA"
                End If
                If chkPO.Checked = True Then
                    oPONo = oApp.Range("PO_NO_TEXT" & oSheetIndex).Cells(1).Text
                Else
                    oPONo = "NA"
                End If
                Try
                    ' FormatNumber rounds to two decimals and returns grouped text, which CDbl
                    ' parses back, e.g. 1234.567 becomes "1,234.57" and then 1234.57. A failure
                    ' leaves the earlier values in place.
                    oSubTot = CDbl(FormatNumber(oSubTot, 2))
                    TaxAmount = FormatNumber(TaxAmount, 2)
                    DiscountAmount = FormatNumber(DiscountAmount, 2)
                    oGrandTotal = CDbl(FormatNumber(oGrandTotal, 2))
                Catch ex As Exception

                End Try

                'Creating Payment and Shipment form and there dataTable for Invoice entry into DB
                Dim oPayForm As New frmPayment
                ' The globals are reset before the dialog so values from an earlier save do not
                ' carry over. The defaults mean payment pending, no shipment, the whole total paid
                ' and a balance of zero.
                GlobalVariables.oPaymentMark = "Pending"
                GlobalVariables.oShipmentMark = "No Shipment"
                GlobalVariables.oPaymentDT = Nothing
                GlobalVariables.oShipmentDT = Nothing
                Dim oPayMode As String = GlobalVariables.oPaymentMark
                Dim oShipMode As String = GlobalVariables.oShipmentMark
                Dim oPaymentDD As Date = Today
                'Setting global variables
                GlobalVariables.oShipCharge = oShipCost
                GlobalVariables.paidAmount = oGrandTotal
                GlobalVariables.balanceDue = 0
                GlobalVariables.oPaymentDate = oPaymentDD
                oPaidAmt = GlobalVariables.paidAmount
                oBalDue = GlobalVariables.balanceDue

                ' Prefills the payment form. ShowDialog blocks until it closes, and only then are
                ' the globals read back.
                With oPayForm
                    .txtInvoiceID.Text = oInvID
                    .txtCompany.Text = cmbCompany.Text
                    .txtClientCompany.Text = oClient
                    .txtClientID.Text = oCustomerID
                    .txtInvoiceDate.Text = FormatDateTime(oInvDate, DateFormat.ShortDate)
                    .txtTotalPayment.Text = oGrandTotal
                    .txtPaymentMode.Text = "Cash"
                    .txtPaymentDate.Value = oDueDate
                    .txtPaidAmount.Text = oGrandTotal
                    .txtBalanceDue.Text = 0
                    .txtNotes.Text = "Payment is Collected by [ " & oSalesRep & " ]"

                    ' Either branch builds the same address string. Only the shipment date, charge
                    ' and status differ depending on whether shipping applies.
                    If chkShipCost.Checked = True Then

                        ' Ship Charge is Applied by User

                        .txtShipmentDate.Value = FormatDateTime(Now(), DateFormat.ShortDate)
                        .txtShipmentCharge.Text = oShipCost
                        .txtShipmentAddress.Text = oClientAddress & " ," & oClientCity & " ," & oClientState & " ," & oClientPhoneNo & "-" & oClientZip
                        .txtBillingAddress.Text = .txtShipmentAddress.Text
                        .txtShipStatus.Text = "AWB No. Generated"

                    Else

                        .txtShipStatus.Text = "Shipment Not Applicable"
                        .txtShipmentDate.Value = Today
                        .txtShipmentCharge.Text = 0
                        .txtShipmentAddress.Text = oClientAddress & " ," & oClientCity & " ," & oClientState & " ," & oClientPhoneNo & "-" & oClientZip
                        .txtBillingAddress.Text = .txtShipmentAddress.Text


                    End If
                    .ShowDialog()
                    .Dispose()
                End With

                'Get Shipment, Payentment and balance Amt for later entry pup
                oPaymentDD = GlobalVariables.oPaymentDate
                ' The payment form may have changed these values, so they replace the defaults
                ' passed to the header insert.
                oPayMode = GlobalVariables.oPaymentMark
                oShipMode = GlobalVariables.oShipmentMark
                oShipCost = GlobalVariables.oShipCharge
                oPaidAmt = GlobalVariables.paidAmount
                oBalDue = GlobalVariables.balanceDue

                Try
                    ' The sheet is unprotected with the stored password so the shipping cell can
                    ' be written, then protected again. Exceptions are ignored and the save
                    ' continues.
                    oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
                    If GlobalVariables.oShipCharge <> 0 Then
                        txtShipCost.Text = GlobalVariables.oShipCharge
                        oApp.Range("SHIPPING_TEXT" & oSheetIndex).Cells(1).Value = GlobalVariables.oShipCharge
                        shipChargeOnOff(True)
                    ElseIf GlobalVariables.oShipCharge = 0 Then
                        ' AndAlso stops an empty text from reaching the numeric comparison with 0.
                        If txtShipCost.Text <> "" AndAlso txtShipCost.Text <> 0 Then
                            oApp.Range("SHIPPING_TEXT" & oSheetIndex).Cells(1).Value = 0
                        Else

                        End If
                        shipChargeOnOff(False)
                    End If

                    oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)

                Catch ex As Exception
                End Try

                ' The grand total is read again after the shipping cell may have been rewritten,
                ' so the stored total matches the sheet's current value. Unlike the first read, it
                ' has no zero fallback.
                oGrandTotal = oApp.Range("GRAND_TOTAL_TEXT" & oSheetIndex).Cells(1).Value
                Try
                    oSubTot = CDbl(FormatNumber(oSubTot, 2))
                    TaxAmount = FormatNumber(TaxAmount, 2)
                    DiscountAmount = FormatNumber(DiscountAmount, 2)
                    oGrandTotal = CDbl(FormatNumber(oGrandTotal, 2))
                Catch ex As Exception

                End Try

                Try

                    ' An empty code, or a comparison that throws, becomes "NA".
                    If oClientCode = "" Then
                        oClientCode = "NA"
                    End If
                Catch ex As Exception
                    oClientCode = "NA"
                End Try


                ' The return value is treated as the number of inserted rows. FormatDateTime
                ' followed by CDate drops the time part of each date. Any exception is appended to
                ' oMessKey and leaves oROutput at 0.
                oROutput = InvoiceMainTableAdapter.Insert(oInvID, cmbCompany.Text, CDate(FormatDateTime(oInvDate, DateFormat.ShortDate)), CDate(FormatDateTime(oPaymentDD, DateFormat.ShortDate)), oPONo, CDate(FormatDateTime(oDueDate, DateFormat.ShortDate)), oCustomerID, oClient, oClientCode, oClientAddress, oClientCity, oClientContact, oSalesRep, CDbl(oSubTot), oClientEmail, oClientZip, oClientPhoneNo, oRefNo, TaxAmount, DiscountAmount, CDbl(oGrandTotal), oPayMode, oShipMode, oNotes, lstLanguagePri.Text, lstLanguageSec.Text, CDbl(oShipCost), oPaidAmt, oBalDue)

            Catch ex As Exception
                '_______________________________GENERALS_____________________________________

                oMessKey &= ex.ToString
            End Try

            If oROutput > 0 Then
                'Insert Invoice Body Data
                '*****************************************LOAD INVOICE BODY******************************************************

                Dim oItemList As DataRow
                ' Each item is inserted and its stock reduced, e.g. a stock of 10 with quantity
                ' "3" leaves 7. CInt rounds halves to even, so "2.5" deducts 2. If the product is
                ' not found, Rows(0) throws, the inner Catch skips it, and the stock stays
                ' unchanged.
                For Each oItemList In invoiceInfo.Rows
                    InvoiceBodyTableAdapter.Insert(oItemList.Item("PID"), oItemList.Item("InvoiceDate"), oItemList.Item("InvoiceID"), oItemList.Item("Items"), oItemList.Item("Quantities"), oItemList.Item("UnitPrice"), oItemList.Item("Amount"))

                    'DEDUCT Products AS PER THE STOCK

                    'Get the Product stock Details
                    '=======================================================================
                    Try
                        Dim productID As Integer = oItemList.Item("PID")
                        Dim productStockTable As DataTable
                        Dim productQtyInStock As Object
                        Dim productLeftInStock As Object

                        productStockTable = ProductsTableAdapter.GetDataByStock(productID)
                        productQtyInStock = productStockTable.Rows(0).Item("StockCount")
                        '=======================================================================

                        productLeftInStock = productQtyInStock - CInt(oItemList.Item("Quantities"))
                        'Update the stock product for other use
                        Globals.sheetTemplate3.ProductsTableAdapter.UpdateStock(productLeftInStock, productID)
                    Catch ex As Exception

                    End Try

                Next

                ' Refilling the products table and resetting the binding makes the product list
                ' show the new stock counts.
                With Globals.sheetTemplate3
                    'Load the Latest Product Database information as in Product List form
                    .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
                    .ProductsBindingSource.ResetBindings(False)
                End With
                '-------------------------------------------------------------------------

                'Insert Invoice Field Data
                '*****************************************LOAD INVOICE FIELD INFO******************************************************

                Dim oFieldList As DataRow
                ' Field rows are written only now, after the header exists, with the same invoice
                ' number they were collected with.
                For Each oFieldList In invoiceFieldInfo.Rows
                    'InvoiceFields(InvoiceID, Name, Fix, Plus, Rate, Value)
                    InvoiceFieldsTableAdapter.Insert(oFieldList.Item("InvoiceID"), oFieldList.Item("Name"), oFieldList.Item("Fix"), oFieldList.Item("Plus"), oFieldList.Item("Rate"), oFieldList.Item("Value"))
                Next

                'Insert Invoice Payments Data into DB
                '*****************************************LOAD INVOICE PAYMENTS INFO******************************************************
                '_Paymant Technical DATA TABLES
                If GlobalVariables.oPaymentDT IsNot Nothing Then
                    ' The payment rows come from the table the payment form leaves in
                    ' GlobalVariables. Nothing means the form produced none.
                    Dim oPayList As DataRow
                    For Each oPayList In GlobalVariables.oPaymentDT.Rows
                        With oPayList
                            'InvoicePayment (InvoiceID, InvoiceDate, TotalPayment, PaymentMode, PaymentDate, PaidAmount, BalanceDue, Notes, ClientName)
                            InvoicePaymentTableAdapter.Insert(.Item("InvoiceID"), .Item("InvoiceDate"), .Item("TotalPayment"), .Item("PaymentMode"), .Item("PaymentDate"), .Item("PaidAmount"), .Item("BalanceDue"), .Item("Notes"), .Item("ClientName"))
                        End With
                    Next
                End If

                'Insert Invoice Shipments Data into DB
                '*****************************************LOAD INVOICE SHIPMENTS INFO******************************************************
                '_Shipment Technical DATA TABLES
                If GlobalVariables.oShipmentDT IsNot Nothing Then
                    'InvoiceShipment(InvoiceID, ShipmentType, ShipmentDate, ShippingCharge, ShippingAddress, BillingAddress, AWBNo, ShipmentStatus)
                    Dim oShipList As DataRow
                    ' Shipment rows follow the same pattern and are skipped when the form left no
                    ' table.
                    For Each oShipList In GlobalVariables.oShipmentDT.Rows
                        With oShipList
                            InvoiceShipmentTableAdapter.Insert(.Item("InvoiceID"), .Item("ShipmentType"), .Item("ShipmentDate"), .Item("ShippingCharge"), .Item("ShippingAddress"), .Item("BillingAddress"), .Item("AWBNo"), .Item("ShipmentStatus"))
                        End With
                    Next
                End If


                ' The log entry gets the date alone and the full timestamp as two separate values.
                GlobalClass.logEntry("A New Invoice Saved", CDate(FormatDateTime(Now(), DateFormat.ShortDate)), CDate(FormatDateTime(Now(), DateFormat.GeneralDate)), oInvID, "Success", GlobalVariables.loggedInUser)

                'Alert user that Invoice is saved Successfully.
                message.Show(lblAlrt.lblAlrtTxtInvoiceSavToPrint.Text, MessageBoxButtons.OK)

                ' Refreshes the invoice list, then shows the ribbon only while print preview is
                ' open and hides it again afterwards.
                Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
                Globals.ThisWorkbook.Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
                Globals.ThisWorkbook.ActiveSheet.PrintPreview()
                Globals.ThisWorkbook.Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")

            Else

                ' A message containing "duplicate values" gets a dedicated error form that shows
                ' the full exception text. Any other failure shows the collected text in the
                ' general message box.
                Dim oMessDetail As New frmErrorLog

                If oMessKey.Contains("duplicate values") Then
                    oMessDetail.lblError.Text = "An Invoice has been already saved with this Invoice No."
                    oMessDetail.txtError.Text = oMessKey
                    oMessDetail.ShowDialog()
                Else

                    '_______________________________Generals Message_____________________________________
                    message.Show(oMessKey, MessageBoxButtons.OK)
                End If

                'Log an Entry for User Log book
                GlobalClass.logEntry("User Try Save an Invoice", CDate(FormatDateTime(Now(), DateFormat.ShortDate)), CDate(FormatDateTime(Now(), DateFormat.GeneralDate)), oInvID, "Failed", GlobalVariables.loggedInUser)
            End If

            ' Clears the local references to the alert form and the Excel application when the
            ' save is finished.
            lblAlrt = Nothing
            oApp = Nothing

        End If

    End Sub


End Class
