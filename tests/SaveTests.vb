Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters

''' <summary>Saving the invoice on the sheet: the payment dialog, the rows it leaves, the preview.</summary>
Public Class SaveTests

    ''' <summary>Products Pen (12.50, stock 10) and Ink (4.00, stock 7); 3 pens and 2 inks added
    ''' through the pane.</summary>
    Friend Shared Sub AddLines()
        ' Rows inserted through the table adapter go straight to the database, so the sheet's own
        ' Products table is refilled from it here; the pane's product list is then picked from by
        ' index.
        Dim products As New ProductsTableAdapter
        products.Insert("Pen", "12.50", "15", True, "Blue pen", "Yes", 10, 2)
        products.Insert("Ink", "4.00", "5", False, "Ink bottle", "Yes", 7, 1)
        With Globals.sheetTemplate3
            .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
        End With
        Dim pane = StartTests.Pane()
        ' Each tuple is (list index, quantity): index 0 is Pen and index 1 is Ink, as the saved
        ' body rows confirm. The lines come to 3 × 12.50 = 37.5 and 2 × 4.00 = 8, so the subtotal
        ' is 45.5.
        For Each line In {Tuple.Create(0, 3), Tuple.Create(1, 2)}
            pane.lstProducts.SelectedIndex = line.Item1
            pane.txtQty.Value = line.Item2
            pane.tlbAddToInvoice.PerformClick()
        Next
    End Sub

    ''' <summary>The lines, VAT 10 % and shipping (5 unless told), then the invoice built.</summary>
    Friend Shared Sub BuildInvoice(Optional ByVal shipping As String = "5")
        AddLines()
        Dim pane = StartTests.Pane()
        ' txtField1 takes the VAT rate. At 10 % on the 45.5 subtotal the tax is 4.55, the
        ' TaxAmount and field Value the save test reads back.
        pane.txtField1.Text = "10"
        ' The shipping cost is passed as text so a caller can give decimals, as the template test
        ' does with "6.5".
        pane.txtShipCost.Text = shipping
        pane.tlbInvoice.PerformClick()
    End Sub

    ''' <summary>Answers the payment dialog: paid amount, Cheque, paid three days from today.</summary>
    Friend Shared Sub Pay(ByVal paid As String)
        ' Pay only queues this answer. The payment dialog opens on a later toolbar click that
        ' saves, so Pay is always called before that click.
        Dialogs.Answer(Of frmPayment)(Sub(f)
                                         f.txtPaidAmount.Text = paid
                                         ' Mode index 1 is stored as "Cheque", both in
                                         ' InvoiceMain.PaymentStatus and in
                                         ' InvoicePayment.PaymentMode.
                                         f.txtPaymentMode.SelectedIndex = 1
                                         ' The date is set three days ahead so the stored
                                         ' PaymentDate cannot be mistaken for a default of today.
                                         f.txtPaymentDate.Value = Date.Today.AddDays(3)
                                         f.btnSave.PerformClick()
                                     End Sub)
    End Sub

    ''' <summary>
    ''' Print previews are written to printed.txt in the workbook folder. The file is read again on
    ''' each call, so a caller sees every preview made so far.
    ''' </summary>
    Private Shared Function Printed() As String
        Return File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt"))
    End Function

    <Fact>
    Public Sub SavingStoresTheInvoicePaymentShipmentStockAndLogThenPreviews()
        Workbook.Run(AddressOf SaveBody)
    End Sub

    Private Shared Sub SaveBody()
        Workbook.Start()
        Save()
    End Sub

    Private Shared Sub Save()
        BuildInvoice()
        ' The expected grand total is subtotal + VAT + shipping = 45.5 + 4.55 + 5 = 55.05. The
        ' cell holds a Double, so it is compared to 6 decimal places.
        Dim grandTotal As Double = Globals.sheetTemplate3.Range("GRAND_TOTAL_TEXT3").Value
        Assert.Equal(45.5 + 4.55 + 5, grandTotal, 6)
        ' Paying 30 of 55.05 leaves 25.05, the balance expected in both InvoiceMain and
        ' InvoicePayment.
        Pay("30")
        StartTests.Pane().tlbFireInvoice.PerformClick()
        ' Exactly one message may appear. Its expected text is read from a fresh frmAlrtLbl, so
        ' the check follows the form's wording.
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtInvoiceSavToPrint.Text}, Dialogs.Messages)
        Dim main As DataRow = Workbook.Query("SELECT * FROM InvoiceMain").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1", "Cheque", "By Hand"}, {main("InvoiceNo"), main("PaymentStatus"), main("ShipmentStatus")})
        Assert.Equal({45.5, 4.55, 55.05, 5.0, 30.0, 25.05}, {main("SubTotal"), main("TaxAmount"), main("GrandTotal"), main("ShipmentAmount"), main("TotalPaidAmount"), main("TotalBalanceDue")})
        Assert.Equal(Date.Today.AddDays(3), CDate(main("PaymentDate")))
        ' Each body row's three values are joined with spaces, e.g. "Pen 3 37.5". ORDER BY ID
        ' keeps the rows in the order they were added in the pane.
        Dim body = Workbook.Query("SELECT Items, Quantities, Amount FROM InvoiceBody WHERE InvoiceID = '1' ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))
        Assert.Equal({"Pen 3 37.5", "Ink 2 8"}, body)
        Dim field As DataRow = Workbook.Query("SELECT * FROM InvoiceFields").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1", "VAT", "%", "+", 10.0, 4.55}, {field("InvoiceID"), field("Name"), field("Fix"), field("Plus"), field("Rate"), field("Value")})
        Dim payment As DataRow = Workbook.Query("SELECT * FROM InvoicePayment").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1", "Cheque", 55.05, 30.0, 25.05}, {payment("InvoiceID"), payment("PaymentMode"), payment("TotalPayment"), payment("PaidAmount"), payment("BalanceDue")})
        Dim shipment As DataRow = Workbook.Query("SELECT * FROM InvoiceShipment").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1", "By Hand", 5.0, "AWB No. Generated"}, {shipment("InvoiceID"), shipment("ShipmentType"), shipment("ShippingCharge"), shipment("ShipmentStatus")})
        ' A successful save takes the sold quantities off stock: Pen 10 − 3 = 7 and Ink 7 − 2 = 5.
        Assert.Equal({7L, 5L}, Workbook.Query("SELECT StockCount FROM Products ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM logEnties WHERE EventDescription = 'A New Invoice Saved' AND InvoiceID = '1' AND Remarks = 'Success'").Rows(0)(0))
        Assert.StartsWith("--- PrintPreview: Sheet33 ---", Printed())
        ' Preview lines are tab separated: item, quantity, unit price and amount. The unit price
        ' prints as 12.5 and the amount as 37.5.
        Assert.Contains("Pen" & vbTab & "3" & vbTab & "12.5" & vbTab & "37.5", Printed())
    End Sub

    <Fact>
    Public Sub RepeatedNumberIsAskedAboutOrRefusedByTheDatabase()
        Workbook.Run(AddressOf RepeatedNumberBody)
    End Sub

    Private Shared Sub RepeatedNumberBody()
        Workbook.Start()
        RepeatedNumber()
    End Sub

    Private Shared Sub RepeatedNumber()
        BuildInvoice()
        Dim pane = StartTests.Pane()
        Pay("30")
        ' The first print saves invoice 1 with the queued payment and previews it. No question is
        ' asked yet, because the number is still free.
        pane.tlbPrint.PerformClick()
        ' No: the stored invoice is only previewed again.
        Dialogs.Press("no_button")
        pane.tlbPrint.PerformClick()
        ' Splitting on the marker gives one more part than there are previews, so two previews
        ' were made. The second print, answered No, saved nothing.
        Assert.Equal(2, Printed().Split({"--- PrintPreview"}, StringSplitOptions.None).Length - 1)
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM InvoiceMain").Rows(0)(0))
        ' Yes: the sheet takes the next number and is saved under it.
        Dialogs.Press("yes_button")
        Pay("55.05")
        ' This print meets the stored number 1 again. The queued Yes renumbers the sheet and saves
        ' it with the full payment of 55.05.
        pane.tlbPrint.PerformClick()
        Assert.Equal("2", Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Text)
        Assert.Equal({"1", "2"}, Workbook.Query("SELECT InvoiceNo FROM InvoiceMain ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' Number 3 is stored meanwhile by another copy, which the pane's list does not know.
        Call New InvoiceMainTableAdapter().Insert("3", "Demo Company 1", Date.Today, Date.Today, "", Date.Today, "", "", "", "", "", "", "", 1, "", "", "", "", 0, 0, 1, "Cash", "", "", "", "", 0, 1, 0)
        ' Writing 3 into the cell directly avoids the pane's question, so the clash with the row
        ' just inserted reaches the database. The database refuses it, and the refusal is shown in
        ' frmErrorLog.
        Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Value = 3
        Dim refusal As String = Nothing
        Pay("30")
        Dialogs.Answer(Of frmErrorLog)(Sub(f)
                                          refusal = f.lblError.Text
                                          f.btnClose.PerformClick()
                                      End Sub)
        pane.tlbPrint.PerformClick()
        Assert.Equal("An Invoice has been already saved with this Invoice No.", refusal)
        Assert.Equal(0L, Workbook.Query("SELECT COUNT(*) FROM InvoiceBody WHERE InvoiceID = '3'").Rows(0)(0))
        ' Only the two accepted saves took stock: Pen 10 − 3 − 3 = 4 and Ink 7 − 2 − 2 = 3. The
        ' refused save left stock as it was.
        Assert.Equal({4L, 3L}, Workbook.Query("SELECT StockCount FROM Products ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM logEnties WHERE EventDescription = 'User Try Save an Invoice' AND InvoiceID = '3' AND Remarks = 'Failed'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SavingNeedsANumberAndItemsThenWorksWithoutBuilding()
        Workbook.Run(AddressOf NumberAndItemsBody)
    End Sub

    Private Shared Sub NumberAndItemsBody()
        Workbook.Start()
        NumberAndItems()
    End Sub

    Private Shared Sub NumberAndItems()
        Dim pane = StartTests.Pane()
        ' The first click is made with no lines on the sheet, which gives the empty item list
        ' alert.
        pane.tlbFireInvoice.PerformClick()
        AddLines()
        ' Clearing the number after the lines are added gives the second alert. The order of the
        ' two messages is checked below.
        Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Value = ""
        pane.tlbFireInvoice.PerformClick()
        Dim alerts As New frmAlrtLbl
        Assert.Equal({alerts.lblAlrtTxtItemLsitEmpty.Text, alerts.lblAlrtTxtEmptyinvoiceNo.Text}, Dialogs.Messages)
        Assert.Equal(0L, Workbook.Query("SELECT COUNT(*) FROM InvoiceMain").Rows(0)(0))
        ' Saved straight from the lines, without building: no shipping cost was entered.
        Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Value = 1
        Dialogs.Answer(Of frmPayment)(Sub(f)
                                         f.txtPaidAmount.Text = "20"
                                         ' The shipping cost is asked for: none, so the part paid stays.
                                         Dialogs.Answer(Of Form)(Sub(box) box.AcceptButton.PerformClick())
                                         f.btnSave.PerformClick()
                                     End Sub)
        pane.tlbFireInvoice.PerformClick()
        Dim main As DataRow = Workbook.Query("SELECT * FROM InvoiceMain").Rows.Cast(Of DataRow).Single()
        ' Without building there is no VAT and no shipping, so the grand total is the subtotal of
        ' 45.5, and 45.5 − 20 paid leaves 25.5.
        Assert.Equal({45.5, 0.0, 20.0, 25.5}, {main("GrandTotal"), main("ShipmentAmount"), main("TotalPaidAmount"), main("TotalBalanceDue")})
    End Sub

    <Fact>
    Public Sub PaymentDialogWarnsOfAWrongAmountAndShowsAShipmentError()
        Workbook.Run(AddressOf WrongAmountsBody)
    End Sub

    Private Shared Sub WrongAmountsBody()
        Workbook.Start()
        WrongAmounts()
    End Sub

    Private Shared Sub WrongAmounts()
        BuildInvoice()
        Dim shipmentError As String = Nothing
        Dim awbWarnings As Integer = -1
        Dialogs.Answer(Of frmPayment)(Sub(f)
                                         f.txtPaidAmount.Text = "abc"
                                         ' An AWB number has nothing to do with the paid amount.
                                         awbWarnings = Dialogs.Messages.Count
                                         f.txtAWB.Text = "AWB 1"
                                         awbWarnings = Dialogs.Messages.Count - awbWarnings
                                         ' This answer is queued before Save, because the shipment
                                         ' charge "five" makes the save raise frmErrorLog.
                                         Dialogs.Answer(Of frmErrorLog)(Sub(e)
                                                                           shipmentError = e.lblError.Text
                                                                           e.btnClose.PerformClick()
                                                                       End Sub)
                                         f.txtShipmentCharge.Text = "five"
                                         f.btnSave.PerformClick()
                                         ' Close is clicked after Save, so the dialog is closed
                                         ' even though its input was refused.
                                         f.btnClose.PerformClick()
                                     End Sub)
        StartTests.Pane().tlbFireInvoice.PerformClick()
        Dim alerts As New frmAlrtLbl
        ' The first message is the paid-amount alert raised by "abc". The amount-correctly alert
        ' must not appear at all.
        Assert.Equal(alerts.lblAlrtTxtPaidAmount.Text, Dialogs.Messages.First())
        Assert.DoesNotContain(alerts.lblAlrtTxtAmountCrctly.Text, Dialogs.Messages)
        Assert.Equal(0, awbWarnings)
        Assert.Equal("There is some error in marking shipment!", shipmentError)
        ' Neither payment nor shipment is recorded; the invoice is saved as pending.
        Dim main As DataRow = Workbook.Query("SELECT * FROM InvoiceMain").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Pending", "NA", 55.05, 0.0}, {main("PaymentStatus"), main("ShipmentStatus"), main("TotalPaidAmount"), main("TotalBalanceDue")})
        ' Both counts are added in one query; a total of 0 means neither table got a row.
        Assert.Equal(0L, Workbook.Query("SELECT (SELECT COUNT(*) FROM InvoicePayment) + (SELECT COUNT(*) FROM InvoiceShipment)").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub EachSaveStoresOnlyItsOwnShipmentAndPayment()
        Workbook.Run(AddressOf TwoSavesBody)
    End Sub

    Private Shared Sub TwoSavesBody()
        Workbook.Start()
        BuildInvoice()
        Pay("30")
        Dim pane = StartTests.Pane()
        ' The first invoice saves one InvoicePayment row and one InvoiceShipment row.
        pane.tlbFireInvoice.PerformClick()
        ' The second invoice: no shipping, a paid amount of 0 refused with the dialog left open
        ' for it, then the dialog closed; Yes numbers it 2.
        Workbook.Raise(pane.chkShipCost, "OnClick")
        Dialogs.Press("yes_button")
        Dim leftOpen As Boolean
        Dialogs.Answer(Of frmPayment)(Sub(f)
                                         f.txtPaidAmount.Text = "0"
                                         f.btnSave.PerformClick()
                                         ' BeginInvoke posts this check to the dialog's message
                                         ' loop, so it runs after btnSave's handler has returned.
                                         ' A refused payment of 0 must leave the dialog visible.
                                         f.BeginInvoke(New MethodInvoker(Sub()
                                                                             leftOpen = f.Visible
                                                                             f.btnClose.PerformClick()
                                                                         End Sub))
                                     End Sub)
        pane.tlbFireInvoice.PerformClick()
        Assert.True(leftOpen)
        Dim main As DataRow = Workbook.Query("SELECT * FROM InvoiceMain WHERE InvoiceNo = '2'").Rows(0)
        Assert.Equal({"Pending", "No Shipment"}, {main("PaymentStatus"), main("ShipmentStatus")})
        ' The total stays at 2 (the first invoice's payment and shipment rows), so the second save
        ' added neither.
        Assert.Equal(2L, Workbook.Query("SELECT (SELECT COUNT(*) FROM InvoicePayment) + (SELECT COUNT(*) FROM InvoiceShipment)").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SavingAfterATemplateChangeStoresTheDateAndTheShippingWithDecimals()
        Workbook.Run(AddressOf TemplateChangeBody)
    End Sub

    Private Shared Sub TemplateChangeBody()
        Workbook.Start()
        BuildInvoice("6.5")
        ' The template is switched after the invoice is built on template 3 and before it is
        ' saved.
        StartTests.Pane().tlbTemp1.PerformClick()
        Pay("30")
        StartTests.Pane().tlbFireInvoice.PerformClick()
        Dim main As DataRow = Workbook.Query("SELECT * FROM InvoiceMain").Rows(0)
        ' The grand total is 45.5 + 4.55 + 6.5 = 56.55. The shipping, with its decimals, is also
        ' found on template 1's SHIPPING_TEXT1.
        Assert.Equal({Date.Today, 6.5, 56.55, 6.5}, {CDate(main("InvoiceDate")), main("ShipmentAmount"), main("GrandTotal"), CDbl(Globals.sheetTemplate1.Range("SHIPPING_TEXT1").Value)})
    End Sub
End Class
