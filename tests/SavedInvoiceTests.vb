Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters

''' <summary>
''' Saved invoices: the search dialog opened from the pane, loading found invoices onto the
''' sheet and printing them, and editing a saved invoice.
''' </summary>
Public Class SavedInvoiceTests

    ''' <summary>
    ''' Three saved invoices: 1 from today (Alpha Traders, two items, a 5 % VAT field), 2 from
    ''' three days ago (one item, a 5 % VAT field, a shipment of 50, a payment of 400), 3 from
    ''' forty days ago (client Cash); and a product to add (Pen at 12.50).
    ''' </summary>
    Private Shared Sub SaveInvoices()
        Dim main As New InvoiceMainTableAdapter, body As New InvoiceBodyTableAdapter
        ' Invoice 1 has a subtotal of 200 (two body rows of 2 × 50 and 4 × 25), tax 10 and a total
        ' of 210. It has no shipment and no payment row.
        main.Insert("1", "Demo Company 1", Date.Today, Date.Today, "PO-11", Date.Today.AddDays(15), "C-7", "Alpha Traders", "Asha", "1 Main St", "Pune", "555", "Ravi", 200, "", "", "India", "R-1", 10, 0, 210, "Pending", "NA", "", "English", "", 0, 0, 210)
        ' The third argument of each body row names the invoice it belongs to.
        body.Insert("1", Date.Today, "1", "Pen", "2", "50", "100")
        body.Insert("2", Date.Today, "1", "Ink", "4", "25", "100")
        Call New InvoiceFieldsTableAdapter().Insert("1", "VAT", "%", "+", 5, 10)
        ' Invoice 2 has subtotal 1000, tax 50 and shipment 50, giving a total of 1100. With 400
        ' paid, 700 is due. Its shipment, field and payment rows follow.
        main.Insert("2", "Demo Company 1", Date.Today.AddDays(-3), Date.Today, "PO-22", Date.Today, "C-8", "Beta Stores", "Bala", "2 Side St", "Delhi", "777", "Sita", 1000, "", "", "India", "R-2", 50, 0, 1100, "Cash", "Courier", "", "English", "", 50, 400, 700)
        body.Insert("1", Date.Today.AddDays(-3), "2", "Pen", "20", "50", "1000")
        Call New InvoiceShipmentTableAdapter().Insert("2", "Courier", Date.Today, 50, "2 Side St", "2 Side St", "AWB-1", "Shipped")
        Call New InvoiceFieldsTableAdapter().Insert("2", "VAT", "%", "+", 5, 50)
        Call New InvoicePaymentTableAdapter().Insert("2", Date.Today.AddDays(-3), 1100, "Cash", Date.Today, 400, 700, "", "Beta Stores")
        ' Invoice 3 is dated forty days back and has client Cash, with one line of 2 × 27.75 =
        ' 55.5.
        main.Insert("3", "Demo Company 1", Date.Today.AddDays(-40), Date.Today, "PO-33", Date.Today, "C-1", "Cash", "Cash", "1 Main St", "Pune", "555", "Ravi", 55.5, "", "", "India", "R-3", 0, 0, 55.5, "Pending", "NA", "", "English", "", 0, 0, 55.5)
        body.Insert("2", Date.Today.AddDays(-40), "3", "Ink", "2", "27.75", "55.5")
        ' This is the only product, so the first row of the item list in the editing test is this
        ' Pen at 12.50.
        Call New ProductsTableAdapter().Insert("Pen", "12.50", "15", True, "Blue pen", "Yes", 100, 5)
    End Sub

    ''' <summary>Opens the search dialog from the pane; search runs inside it.</summary>
    Private Shared Sub OpenSearch(ByVal search As Action(Of frmInvoice))
        ' The search runs inside the dialog's answer. The dialog is closed afterwards if the
        ' search left it open, so the pane's click can return.
        Dialogs.Answer(Of frmInvoice)(Sub(f)
                                         search(f)
                                         If f.Visible Then f.Close()
                                     End Sub)
        StartTests.Pane().cmdSearchAndPrintInvoice.PerformClick()
    End Sub

    Private Shared Function Found(ByVal f As frmInvoice) As String()
        ' The first cell of each grid row holds the invoice number, so the result reads like
        ' "1,2".
        Return f.gridInvoice.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub SearchFromThePaneShowsTheFoundInvoices()
        Workbook.Run(AddressOf Search)
    End Sub

    Private Shared Sub Search()
        Workbook.Start()
        SaveInvoices()
        Dim seen As New List(Of String)
        OpenSearch(Sub(f)
                       ' As first shown, the grid lists 1 and 2 but not invoice 3, which is forty
                       ' days old.
                       seen.Add(String.Join(",", Found(f)) & "|" & f.lblStatus.Text)
                       ' Records-by index 7 with the text "a T" leaves only invoice 1.
                       f.cmbRecordsBy.SelectedIndex = 7
                       f.cmbContains.Text = "a T"
                       f.tlbSearch.PerformClick()
                       seen.Add(String.Join(",", Found(f)) & "|" & f.lblStatus.Text)
                   End Sub)
        Assert.Equal({"1,2|Status: 2 Invoice Found!", "1|Status: 1 Invoice Found!"}, seen)
    End Sub

    <Fact>
    Public Sub SearchOperatorsDatesAndFilterListsNarrowTheGrid()
        Workbook.Run(AddressOf SearchOperators)
    End Sub

    Private Shared Sub SearchOperators()
        Workbook.Start()
        SaveInvoices()
        ' This client name holds an apostrophe and has no invoice. The filter list uses it later.
        Call New ClientsTableAdapter().Insert("O'Brien", "Pat", "3 Hill Road", "Pune", "MH", "India", "411002", "555-0300", "pat@obrien.example", "Active", Date.Today)
        Dim seen As New List(Of String)
        OpenSearch(Sub(f) SearchBy(f, seen))
        Assert.Equal({"2", "2,3", "2,3", "1,2", "1,2", "1,2", "1,3", "3", "2", "1", "1,2", "1,2,3", "2|Status: 1 Invoice Found | Last Filter : Payment status=Cash", "1,3", "1|Status: 1 Invoice Found | Last Filter : Clients<>Cash", "1,2,3", "1,2"}, seen)
        ' The only alert of the whole run comes from the value "two", which is not a number.
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtEnterNumValu.Text}, Dialogs.Messages)
    End Sub

    Private Shared Sub SearchBy(ByVal f As frmInvoice, ByVal seen As List(Of String))
        ' Each search sets the field, the operator index and the value, runs the search, and
        ' records the invoice numbers found. The results are matched in order against the expected
        ' list.
        Dim search = Sub(records As Integer, op As Integer, value As String)
                         f.cmbRecordsBy.SelectedIndex = records
                         f.cmbOperator.SelectedIndex = op
                         f.cmbContains.Text = value
                         f.tlbSearch.PerformClick()
                         seen.Add(String.Join(",", Found(f)))
                     End Sub
        ' On field 0, operator 0 with "2" finds only invoice 2.
        search(0, 0, "2")
        f.cmbFrom.Text = "3"
        f.cmbTo.Text = "2"
        ' Operator 1 takes its bounds from cmbFrom and cmbTo, given here high then low, and finds
        ' 2,3. Operator 2 with "2" also finds 2,3, and operator 3 finds 1,2.
        search(0, 1, "")
        search(0, 2, "2")
        search(0, 3, "2")
        ' "two" raises the number alert and leaves the grid at 1,2, so the previous result is
        ' recorded again.
        search(0, 0, "two")
        search(3, 2, "200")
        f.cmbFrom.Text = "300"
        f.cmbTo.Text = "50"
        ' On field 3, bounds given as 300 then 50 find 1,3. Operator 0 with 55.5 then finds only
        ' 3.
        search(3, 1, "")
        search(3, 0, "55.5")
        search(5, 0, "Sita")
        ' Dates: the duration presets, then dates picked by hand.
        f.cmbRecordsBy.SelectedIndex = 1
        ' Duration index 0 shows only today's invoice 1, and index 3 shows 1 and 2. Index 7 with a
        ' from date fifty days back shows all three.
        f.cmbDuration.SelectedIndex = 0
        seen.Add(String.Join(",", Found(f)))
        f.cmbDuration.SelectedIndex = 3
        seen.Add(String.Join(",", Found(f)))
        f.cmbDuration.SelectedIndex = 7
        f.dateFrom.Value = Date.Today.AddDays(-50)
        seen.Add(String.Join(",", Found(f)))
        ' The filter list: payment status Cash over the dates, then excluded, then narrowing.
        Dim pick = Sub(list As Integer, name As String)
                       f.cmbFilter.SelectedIndex = list
                       ' The selection commit is raised by hand; setting SelectedIndex in code
                       ' alone does not raise it.
                       Workbook.Raise(f.cmbFilter, "OnSelectionChangeCommitted")
                       f.NameListBox.Text = name
                       f.btnFilterList.PerformClick()
                   End Sub
        f.chkClearFilter.Checked = True
        ' With clear checked, payment status Cash finds only invoice 2, and the status line names
        ' the filter.
        pick(3, "Cash")
        seen.Add(String.Join(",", Found(f)) & "|" & f.lblStatus.Text)
        ' Exclude stays checked from here on. It turns the same pick into 1,3, then narrows 1,3 to
        ' 1 by excluding client Cash, then gives 1,2,3 for the apostrophe name, which matches no
        ' invoice.
        f.chkExclude.Checked = True
        pick(3, "Cash")
        seen.Add(String.Join(",", Found(f)))
        f.chkClearFilter.Checked = False
        pick(0, "Cash")
        seen.Add(String.Join(",", Found(f)) & "|" & f.lblStatus.Text)
        ' A name with an apostrophe, then narrowing after the filter is cleared.
        f.chkClearFilter.Checked = True
        pick(0, "O'Brien")
        seen.Add(String.Join(",", Found(f)))
        f.ToolStripButton1.PerformClick()
        f.chkClearFilter.Checked = False
        ' Narrowing again with exclude on removes client Cash (invoice 3) and leaves 1,2.
        pick(0, "Cash")
        seen.Add(String.Join(",", Found(f)))
    End Sub

    <Fact>
    Public Sub LoadingOneFoundInvoiceWritesItOnTheSheetAndPrintsIt()
        Workbook.Run(AddressOf LoadOne)
    End Sub

    Private Shared Sub LoadOne()
        Workbook.Start()
        LoadFirstFound()
        CheckLoaded()
    End Sub

    ''' <summary>Loads invoice 1, the first found, and previews it (no printer chosen).</summary>
    Private Shared Sub LoadFirstFound()
        SaveInvoices()
        Dialogs.Answer(Of frmPrintSettings)(Sub(p)
                                               ' Index −1 leaves no printer chosen, so OK makes a
                                               ' preview in printed.txt rather than a print.
                                               p.cmbPrinterList.SelectedIndex = -1
                                               p.btnOk.PerformClick()
                                           End Sub)
        OpenSearch(Sub(f)
                       ' btnModify is clicked on the selected row before btnLoadInvoice.
                       f.gridInvoice.CurrentCell = f.gridInvoice.Rows(0).Cells(0)
                       f.btnModify.PerformClick()
                       f.btnLoadInvoice.PerformClick()
                   End Sub)
    End Sub

    Private Shared Sub CheckLoaded()
        With Globals.sheetTemplate3
            Dim cells = {"INVOICE_NO_TEXT3", "CLIENT_NAME3", "COMPANY_NAME3", "PO_NO_TEXT3", "REF_NO_TEXT3", "SALES_REP_TEXT3", "CUSTOMER_ID_TEXT3", "SUB_TOTAL_TEXT3", "FIELD_ONE_LABEL3", "FIELD_ONE_TEXT3", "SHIPPING_TEXT3", "GRAND_TOTAL_TEXT3"}
            ' ITEM_THREE2 sits on the row of the second item, Ink. Its offsets hold quantity,
            ' price and amount, where the amount is a sheet formula: 4 × 25 = 100.
            Dim item = .Range("ITEM_THREE2")
            Dim text = String.Join("|", cells.Select(Function(c) CStr(.Range(c).Text))) & "||" & item.Text & "|" & item.Offset(0, 1).Text & "|" & item.Offset(0, 2).Text & "|" & item.Offset(0, 3).Formula & "|" & item.Offset(0, 3).Text
            ' The field label shows the field's name and its rate "[5 %]". Shipping is 0 and the
            ' grand total is shown formatted.
            Assert.Equal("1|Alpha Traders|Demo Company 1|PO-11|R-1|Ravi|C-7|200|वैट / VAT [5 %]|10|0| Rs.  210.00 ||Ink|4|25|=$B$16*$C$16|100", text)
        End With
        Dim printed As String = File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt"))
        Assert.StartsWith("--- PrintPreview: Sheet33 ---", printed)
        Assert.Contains("Pen" & vbTab & "2" & vbTab & "50" & vbTab & "100", printed)
        ' Invoice 1 has no shipment, so the preview has no Shipping line.
        Assert.DoesNotContain("Shipping", printed)
    End Sub

    <Fact>
    Public Sub LoadingAllFoundExportsEachUntilStopped()
        Workbook.Run(AddressOf LoadAll)
    End Sub

    Private Shared Sub LoadAll()
        Workbook.Start()
        SaveInvoices()
        Dialogs.Answer(Of frmPrintSettings)(Sub(p)
                                               ' The export tab sends files to the workbook folder,
                                               ' and the date suffix is turned off, so the file is
                                               ' named after the invoice number, e.g. 1.pdf.
                                               p.TabControl1.SelectedIndex = 1
                                               p.lblSelectedDir.Text = Workbook.Folder
                                               p.chkSuffixDate.Checked = False
                                               p.btnExport.PerformClick()
                                           End Sub)
        ' Cancelling the second invoice's settings stops the run: the third is never loaded.
        Dialogs.Answer(Of frmPrintSettings)(Sub(p) p.Button1.PerformClick())
        OpenSearch(Sub(f)
                       f.cmbDuration.SelectedIndex = 6
                       ' Button1 loads every invoice the grid holds. The checks below show only
                       ' the first is exported before the cancel stops the run.
                       f.Button1.PerformClick()
                   End Sub)
        CheckStopped()
    End Sub

    Private Shared Sub CheckStopped()
        Assert.Contains("Alpha Traders", File.ReadAllText(Path.Combine(Workbook.Folder, "1.pdf")))
        Assert.Equal({"1.pdf"}, Directory.GetFiles(Workbook.Folder, "*.pdf").Select(Function(p) Path.GetFileName(p)))
        ' The sheet is left holding invoice 2, the one whose settings were cancelled.
        Assert.Equal({"2", "Beta Stores", "50"}, {"INVOICE_NO_TEXT3", "CLIENT_NAME3", "SHIPPING_TEXT3"}.Select(Function(c) CStr(Globals.sheetTemplate3.Range(c).Text)))
        Assert.False(StartTests.Pane().tlbPB.Visible)
        ' Exporting makes PDF files only, so no preview file is written.
        Assert.False(File.Exists(Path.Combine(Workbook.Folder, "printed.txt")))
    End Sub

    <Fact>
    Public Sub AfterALoadTheSheetIsRenumberedPastEverySavedInvoice()
        Workbook.Run(AddressOf RenumberAfterLoad)
    End Sub

    Private Shared Sub RenumberAfterLoad()
        Workbook.Start()
        LoadFirstFound()
        ' Saving the loaded invoice again: its number is taken, and Cancel renumbers the sheet.
        Dialogs.Press("cancel_button")
        StartTests.Pane().tlbFireInvoice.PerformClick()
        CheckRenumbered()
    End Sub

    Private Shared Sub CheckRenumbered()
        ' The new number is 4: past all three saved invoices, not merely one past the loaded
        ' invoice 1.
        Assert.Equal("4", Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Text)
    End Sub

    ''' <summary>Searches again and opens saved invoice rowIndex of the grid for editing.</summary>
    Private Shared Sub Modify(ByVal f As frmInvoice, ByVal rowIndex As Integer)
        ' Searching again refreshes the grid before a row is chosen. Row 0 is invoice 1 and row 1
        ' is invoice 2 in these tests.
        f.tabInvoice.SelectTab("search")
        f.tlbSearch.PerformClick()
        f.gridInvoice.CurrentCell = f.gridInvoice.Rows(rowIndex).Cells(0)
        f.btnModify.PerformClick()
    End Sub

    ''' <summary>The totals InvoiceMain holds for an invoice.</summary>
    Private Shared Function Totals(ByVal invoiceNo As String) As String
        ' The invoice number is passed as a parameter for the ? placeholder. The fixed column
        ' order lets a test compare one joined string.
        Dim r As DataRow = Workbook.Query("SELECT * FROM InvoiceMain WHERE InvoiceNo = ?", invoiceNo).Rows(0)
        Return String.Join(" ", {"SubTotal", "TaxAmount", "DiscountAmount", "ShipmentAmount", "GrandTotal", "TotalPaidAmount", "TotalBalanceDue"}.Select(Function(c) c & "=" & CStr(r(c))))
    End Function

    <Fact>
    Public Sub EditingASavedInvoiceRecalculatesItsTotals()
        Workbook.Run(AddressOf Edit)
    End Sub

    Private Shared Sub Edit()
        Workbook.Start()
        SaveInvoices()
        Dim seen As New List(Of String)
        OpenSearch(Sub(f) EditInvoice1(f, seen))
        ' Adding 2 Pens at 12.50 makes the subtotal 200 + 25 = 225, with VAT 5 % = 11.25 and a
        ' grand total of 236.25. A 10 % discount takes 22.5 (213.75), shipping 40 adds to 253.75,
        ' and 100 paid leaves 153.75.
        Assert.Equal({"PO-99",
                      "SubTotal=225 TaxAmount=11.25 DiscountAmount=0 ShipmentAmount=0 GrandTotal=236.25 TotalPaidAmount=0 TotalBalanceDue=236.25",
                      "SubTotal=225 TaxAmount=11.25 DiscountAmount=22.5 ShipmentAmount=0 GrandTotal=213.75 TotalPaidAmount=0 TotalBalanceDue=213.75",
                      "SubTotal=225 TaxAmount=11.25 DiscountAmount=22.5 ShipmentAmount=40 GrandTotal=253.75 TotalPaidAmount=0 TotalBalanceDue=253.75",
                      "SubTotal=225 TaxAmount=11.25 DiscountAmount=22.5 ShipmentAmount=40 GrandTotal=253.75 TotalPaidAmount=100 TotalBalanceDue=153.75",
                      "253.75 153.75 3 2 1 1",
                      "An Existing Invoice Saved:Success|A New Item (Pen) is added in Existing Invoice:Success|A Field (Discount) Detail is added in Existing Invoice:Success|A Shipment Mode (Courier) Detail is added in Existing Invoice:Success|Payment Mode (Cash) Detail is added in Existing Invoice:Success"}, seen)
    End Sub

    Private Shared Sub EditInvoice1(ByVal f As frmInvoice, ByVal seen As List(Of String))
        Modify(f, 0)
        f.txtPO.Text = "PO-99"
        ' WriteValue pushes the typed text into the bound row at once, as leaving the box would,
        ' so the update click stores PO-99.
        f.txtPO.DataBindings("Text").WriteValue()
        f.btnUpdateInvoice.PerformClick()
        seen.Add(CStr(Workbook.Query("SELECT PONo FROM InvoiceMain WHERE InvoiceNo = '1'").Rows(0)(0)))
        Dialogs.Answer(Of frmDBItemList)(Sub(d)
                                            ' The product list's first row is the Pen, so quantity
                                            ' 2 adds a line of 25.
                                            d.gridRecords.Rows(0).Selected = True
                                            d.txtItemQty.Text = "2"
                                            d.btnAddRecord.PerformClick()
                                        End Sub)
        f.tlbItemAdd.PerformClick()
        seen.Add(Totals("1"))
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtFieldName.Text = "Discount"
                                          d.txtFieldFix.Text = "%"
                                          d.txtFieldPlus.Text = "-"
                                          d.txtFieldRate.Text = "10"
                                          d.btnSave.PerformClick()
                                      End Sub)
        f.tlbFieldAdd.PerformClick()
        seen.Add(Totals("1"))
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtShipMode.Text = "Courier"
                                          d.txtShipStatus.Text = "Shipped"
                                          d.txtShipCharge.Text = "40"
                                          d.btnSave.PerformClick()
                                      End Sub)
        f.tlbShipAdd.PerformClick()
        seen.Add(Totals("1"))
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtPayMode.Text = "Cash"
                                          d.txtPaidAmount.Text = "100"
                                          d.btnSave.PerformClick()
                                      End Sub)
        f.tlbPayAdd.PerformClick()
        seen.Add(Totals("1"))
        ' The expected counts are 3 items, 2 fields, 1 shipment and 1 payment, after each add.
        seen.Add(f.lblPayTotal.Text & " " & f.lblBalanceDue.Text & " " & f.gridItems.Rows.Count & " " & f.gridFields.Rows.Count & " " & f.gridShipment.Rows.Count & " " & f.gridPayment.Rows.Count)
        ' || joins the description and remark into one string per log row, for all rows of invoice
        ' 1.
        seen.Add(String.Join("|", Workbook.Query("SELECT EventDescription || ':' || Remarks FROM logEnties WHERE InvoiceID = '1'").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    <Fact>
    Public Sub EachEditAndDeleteRecalculatesTheTotals()
        Workbook.Run(AddressOf EditAndDelete)
    End Sub

    Private Shared Sub EditAndDelete()
        Workbook.Start()
        SaveInvoices()
        Dim seen As New List(Of String)
        OpenSearch(Sub(f) EditInvoice2(f, seen))
        ' Invoice 2 has no discount, so the expected grand total is subtotal + tax + shipping.
        ' With paid 500: 1000 + 50 + 50 = 1100 and 1100 − 500 = 600.
        Dim totals = Function(sb As Integer, tax As Integer, ship As Integer, paid As Integer, due As Integer) _
            "SubTotal=" & sb & " TaxAmount=" & tax & " DiscountAmount=0 ShipmentAmount=" & ship & " GrandTotal=" & (sb + tax + ship) & " TotalPaidAmount=" & paid & " TotalBalanceDue=" & due
        ' The steps trace as follows: deleting the payment leaves 1100 due, and shipping 80 gives
        ' 1130. Quantity 10 × 50 = 500 with 5 % tax of 25 gives 605. A rate of 10 makes the tax 50
        ' (630), deleting the field gives 580, deleting the item gives 80, and deleting the
        ' shipment gives 0.
        Assert.Equal({totals(1000, 50, 50, 500, 600) & " 500.0/600.0", totals(1000, 50, 50, 0, 1100), totals(1000, 50, 80, 0, 1130),
                      totals(500, 25, 80, 0, 605), totals(500, 50, 80, 0, 630), totals(500, 0, 80, 0, 580), totals(0, 0, 80, 0, 80), totals(0, 0, 0, 0, 0),
                      "Success|Success|Success|Success|Success|Success|Success|Success"}, seen)
        Dim alert As New frmAlrtLbl
        ' The messages are the empty-quantity alert, then one alert for each delete clicked on an
        ' empty grid.
        Assert.Equal({alert.lblAlrtTxtEnterNumValu.Text, alert.lblAlrtTxtNoItem.Text, alert.lblAlrtTxtNoTax.Text, alert.lblAlrtTxtNoShipment.Text}, Dialogs.Messages)
    End Sub

    ''' <summary>Types into a box of the editor and leaves it, as a user does, then saves.</summary>
    Private Shared Sub EditorSaves(ByVal box As String, ByVal text As String)
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          ' The box is found by name and written back through its
                                          ' binding, as a user leaving it would do.
                                          Workbook.Find(d, box).Text = text
                                          Workbook.Find(d, box).DataBindings("Text").WriteValue()
                                          d.btnSave.PerformClick()
                                      End Sub)
    End Sub

    Private Shared Sub EditInvoice2(ByVal f As frmInvoice, ByVal seen As List(Of String))
        Modify(f, 1)
        EditorSaves("txtPaidAmount", "500")
        f.tlbPayEdit.PerformClick()
        seen.Add(Totals("2") & " " & CStr(Workbook.Query("SELECT PaidAmount || '/' || BalanceDue FROM InvoicePayment WHERE InvoiceID = '2'").Rows(0)(0)))
        ' The yes answer is queued before the delete click that asks for confirmation.
        Dialogs.Press("yesno_yes_btn")
        f.tlbPayDel.PerformClick()
        seen.Add(Totals("2"))
        EditorSaves("txtShipCharge", "80")
        f.tlbShipEdit.PerformClick()
        seen.Add(Totals("2"))
        ' An empty quantity is asked for again with the editor left open, then 10 is saved.
        Dim leftOpen As Boolean
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtItemQty.Text = ""
                                          d.btnSave.PerformClick()
                                          ' The empty quantity is refused and the editor stays
                                          ' visible. The posted call then saves quantity 10 in the
                                          ' same editor.
                                          d.BeginInvoke(New MethodInvoker(Sub()
                                                                              leftOpen = d.Visible
                                                                              d.txtItemQty.Text = "10"
                                                                              d.txtItemQty.DataBindings("Text").WriteValue()
                                                                              d.btnSave.PerformClick()
                                                                          End Sub))
                                      End Sub)
        f.tlbItemEdit.PerformClick()
        Assert.True(leftOpen)
        seen.Add(Totals("2"))
        EditorSaves("txtFieldRate", "10")
        f.tlbFieldEdit.PerformClick()
        seen.Add(Totals("2"))
        Dialogs.Press("yesno_yes_btn")
        f.tlbFieldDel.PerformClick()
        seen.Add(Totals("2"))
        Dialogs.Press("yesno_yes_btn")
        f.tlbItemDel.PerformClick()
        seen.Add(Totals("2"))
        Dialogs.Press("yesno_yes_btn")
        f.tlbShipDel.PerformClick()
        seen.Add(Totals("2"))
        ' Nothing left to delete: each grid says so.
        f.tlbItemDel.PerformClick()
        f.tlbFieldDel.PerformClick()
        f.tlbShipDel.PerformClick()
        ' Eight Success remarks follow, one for each accepted change. The refused empty quantity
        ' and the deletes on empty grids add no log rows.
        seen.Add(String.Join("|", Workbook.Query("SELECT Remarks FROM logEnties WHERE InvoiceID = '2'").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    <Fact>
    Public Sub APaidInvoiceIsLockedAndMissingAmountsAreRefused()
        Workbook.Run(AddressOf Refusals)
    End Sub

    Private Shared Sub Refusals()
        Workbook.Start()
        SaveInvoices()
        Dim seen As New List(Of String)
        OpenSearch(Sub(f) Refuse(f, seen))
        Assert.Equal({"False False False False False True", "True True True True True True", "There is some error in adding the field!"}, seen)
        Dim alert As New frmAlrtLbl
        Assert.Equal({alert.lblAlrtTxtPaidAmount.Text, alert.lblAlrtTxtPaidAmount.Text, alert.lblAlrtTxtFieldRate.Text}, Dialogs.Messages)
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM InvoicePayment").Rows(0)(0))
        Assert.Equal(2L, Workbook.Query("SELECT COUNT(*) FROM InvoiceFields").Rows(0)(0))
    End Sub

    Private Shared Sub Refuse(ByVal f As frmInvoice, ByVal seen As List(Of String))
        ' The enabled flags are read in a fixed order: client, header, items, fields, shipment and
        ' payment.
        Dim locks = Function() String.Join(" ", New Boolean() {f.panelClient.Enabled, f.panelInvoice.Enabled, f.bnItem.Enabled, f.bnFields.Enabled, f.bnShipment.Enabled, f.bnPayment.Enabled})
        ' Invoice 2 has a payment: its client, header, items, fields and shipment are locked.
        Modify(f, 1)
        seen.Add(locks())
        ' Payments stay open: a payment of 0 and a paid amount that is no number are refused.
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtPayMode.Text = "Cash"
                                          d.txtPaidAmount.Text = "0"
                                          d.btnSave.PerformClick()
                                      End Sub)
        f.tlbPayAdd.PerformClick()
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtPaidAmount.Text = "abc"
                                          d.btnSave.PerformClick()
                                          ' Refused, the editor stays open: Close leaves it.
                                          d.btnClose.PerformClick()
                                      End Sub)
        ' The edit is opened on invoice 2, which is still selected in the grid.
        f.tlbPayEdit.PerformClick()
        Modify(f, 0)
        ' Invoice 1 has no payment, so every panel and navigator is enabled.
        seen.Add(locks())
        ' A rate of 0 raises the field-rate alert and adds no field row.
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtFieldName.Text = "VAT"
                                          d.txtFieldFix.Text = "Fixed"
                                          d.txtFieldPlus.Text = "+"
                                          d.txtFieldRate.Text = "0"
                                          d.btnSave.PerformClick()
                                      End Sub)
        f.tlbFieldAdd.PerformClick()
        ' No rate at all: the insert fails and the error is shown.
        Dialogs.Answer(Of frmDBEditor)(Sub(d)
                                          d.txtFieldName.Text = "VAT"
                                          d.txtFieldFix.Text = "Fixed"
                                          d.txtFieldPlus.Text = "+"
                                          d.btnSave.PerformClick()
                                      End Sub)
        ' With no rate at all, the insert fails and frmErrorLog shows the error. InvoiceFields
        ' still holds only the two saved VAT rows.
        Dialogs.Answer(Of frmErrorLog)(Sub(e)
                                          seen.Add(e.lblError.Text)
                                          e.Close()
                                      End Sub)
        f.tlbFieldAdd.PerformClick()
    End Sub
End Class
