Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' The reports of frmReports, the event log and the lists, on invoices saved with the adapters:
''' three in the last seven days and one of another company (day -1), one twenty days back.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Five invoices are saved, each with a payment row and item lines, together with three
    ''' clients, two products, a second company and two sales reps. Each grand total is Subt + Tax -
    ''' Disc + Ship. For 102 that is 200 + 20 - 0 + 15 = 235, and paying 200 leaves 35 due.
    ''' </summary>
    Private Shared Sub SaveInvoices()
        Dim main As New InvoiceMainTableAdapter, body As New InvoiceBodyTableAdapter, pay As New InvoicePaymentTableAdapter
        Dim t As Date = Date.Today
        For Each i In {New With {.No = "101", .Co = "Demo Company 1", .D = t, .Cust = "Alpha Ltd", .Rep = "Ravi", .Subt = 100.0, .Tax = 10.0, .Disc = 5.0, .Ship = 0.0, .Mode = "Cash", .Paid = 105.0},
                       New With {.No = "102", .Co = "Demo Company 1", .D = t.AddDays(-2), .Cust = "Beta Corp", .Rep = "Sita", .Subt = 200.0, .Tax = 20.0, .Disc = 0.0, .Ship = 15.0, .Mode = "Cheque", .Paid = 200.0},
                       New With {.No = "103", .Co = "Demo Company 1", .D = t.AddDays(-2), .Cust = "Alpha Ltd", .Rep = "Ravi", .Subt = 50.0, .Tax = 5.0, .Disc = 2.0, .Ship = 0.0, .Mode = "Cash", .Paid = 53.0},
                       New With {.No = "104", .Co = "Other Co", .D = t.AddDays(-1), .Cust = "Gamma", .Rep = "Sita", .Subt = 400.0, .Tax = 40.0, .Disc = 0.0, .Ship = 0.0, .Mode = "Cheque", .Paid = 440.0},
                       New With {.No = "105", .Co = "Demo Company 1", .D = t.AddDays(-20), .Cust = "Alpha Ltd", .Rep = "Ravi", .Subt = 1000.0, .Tax = 100.0, .Disc = 0.0, .Ship = 0.0, .Mode = "Cash", .Paid = 1100.0}}
            Dim grand As Double = i.Subt + i.Tax - i.Disc + i.Ship
            ' The invoice date fills both date columns and the due date is 30 days later. The PO
            ' number is "PO-" plus the invoice number, and the last argument is the balance, grand
            ' minus paid.
            main.Insert(i.No, i.Co, i.D, i.D, "PO-" & i.No, i.D.AddDays(30), "1", i.Cust, "", "", "", "", i.Rep, i.Subt, "", "", "", "", i.Tax, i.Disc, grand, i.Mode, "No Shipment", "", "English", "", i.Ship, i.Paid, grand - i.Paid)
            ' The payment row repeats the grand total, the amount paid and the balance, and the
            ' customer goes in the last column.
            pay.Insert(i.No, i.D, grand, i.Mode, i.D, i.Paid, grand - i.Paid, "", i.Cust)
            ' Pen at 25, Ink at 10: 101 has both, 103 ink only, the others pen only.
            If i.No <> "103" Then body.Insert("1", i.D, i.No, "Pen", CStr((i.Subt - If(i.No = "101", 50, 0)) / 25), "25", CStr(i.Subt - If(i.No = "101", 50, 0)))
            ' Ink is 5 at 10, giving 50. For 103 that is the whole subtotal, which is why 103 gets
            ' no pen line.
            If i.No = "101" OrElse i.No = "103" Then body.Insert("2", i.D, i.No, "Ink", "5", "10", "50")
        Next
        Dim clients As New ClientsTableAdapter
        For Each c In {"Alpha Ltd", "Beta Corp", "Gamma"}
            clients.Insert(c, c, "", "", "", "", "", "", "", "Active", Date.Today)
        Next
        Dim products As New ProductsTableAdapter
        products.Insert("Pen", "25", "30", True, "Blue pen", "Yes", 100, 5)
        products.Insert("Ink", "10", "12", True, "Ink bottle", "Yes", 100, 5)
        ' Call is needed to invoke a method on a New expression as a statement.
        Call New CompanyTableAdapter().Insert("Other Co", "", "", "", "", "Cash", "Indian Rupee", "")
        ' The reps are added with a plain INSERT, so the rep names in the invoices have matching
        ' rows for the name list dialog.
        Workbook.Query("INSERT INTO SalesPersonals (Name) VALUES ('Ravi'), ('Sita')")
    End Sub

    ''' <summary>The report workbook's sheet (the active one) from row r down to the first empty row, a line per row, cells joined by "|".</summary>
    Private Shared Function Report(ByVal columns As Integer, Optional ByVal r As Integer = 10) As List(Of String)
        ' The report workbook is read through the active sheet, so this only works right after a
        ' report has been generated and activated.
        Dim sheet As Excel.Worksheet = Globals.ThisWorkbook.Application.ActiveSheet
        Dim lines As New List(Of String)
        Do
            ' Column letters come from ChrW(64 + c): 1 gives "A" and 11 gives "K". Only single
            ' letters are formed, so columns must stay at 26 or fewer. Text is the cell's
            ' displayed, formatted value.
            Dim line As String = String.Join("|", Enumerable.Range(1, columns).Select(Function(c) sheet.Range(ChrW(64 + c) & r).Text))
            ' The loop stops at the first row whose cells are all empty. If row r itself is empty,
            ' the list comes back empty.
            If line.Replace("|", "") = "" Then Return lines
            lines.Add(line)
            r += 1
        Loop
    End Function

    Private Shared Function Cell(ByVal address As String) As String
        Return CType(Globals.ThisWorkbook.Application.ActiveSheet, Excel.Worksheet).Range(address).Text
    End Function

    Private Shared Function Printed() As String
        Return File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt"))
    End Function

    ''' <summary>
    ''' Dates are formatted with the invariant culture, so report text compares the same on any
    ''' machine locale. Day(2) is the date two days back.
    ''' </summary>
    Private Shared Function Day(ByVal n As Integer, Optional ByVal format As String = "M/d/yyyy") As String
        Return Date.Today.AddDays(-n).ToString(format, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Opens the report from its menu item; the dialog runs setUp (name lists), then picks the last
    ''' seven days, which builds the filter that Generate uses, and generates.
    ''' </summary>
    Private Shared Sub Generate(ByVal menu As ToolStripItem, ByVal duration As Func(Of frmReports, ComboBox), ByVal setUp As Action(Of frmReports))
        ' The answer is registered before the menu click opens the dialog. setUp runs before the
        ' duration is chosen, and index 2 of the duration list picks the last seven days, per this
        ' method's summary.
        Dialogs.Answer(Of frmReports)(Sub(f)
                                          setUp(f)
                                          duration(f).SelectedIndex = 2
                                          f.btnGenReport.PerformClick()
                                      End Sub)
        menu.PerformClick()
    End Sub

    ''' <summary>Clicks the tab's select button; the name list dialog adds the names selected in its grid.</summary>
    Private Shared Sub Pick(ByVal f As frmReports, ByVal selectButton As String, ByVal grid As Func(Of frmDBAddToList, DataGridView), ByVal add As Func(Of frmDBAddToList, Button), ByVal ParamArray names() As String)
        Dialogs.Answer(Of frmDBAddToList)(Sub(a)
                                              For Each row As DataGridViewRow In grid(a).Rows
                                                  ' Every row's Selected is set, including false for
                                                  ' non-matches, so rows selected by default are
                                                  ' dropped. Column 1 holds the name.
                                                  row.Selected = names.Contains(CStr(row.Cells(1).Value))
                                              Next
                                              add(a).PerformClick()
                                          End Sub)
        ' The select button opens frmDBAddToList, which the answer above handles before control
        ' returns here.
        CType(Workbook.Find(f, selectButton), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' The report workbook: company name, date range, the totals ("J4=350"), and the rows from
    ''' the header down ({0}, {1}, {2}: today, yesterday, two days back), the total rows in this
    ''' order; and the preview printed it.
    ''' </summary>
    Private Shared Sub CheckReport(ByVal title As String, ByVal columns As Integer, ByVal totals As String(), ByVal ParamArray expected() As String)
        ' B7 and B8 hold the range from six days back to today, seven days counted inclusively.
        Assert.Equal({"Demo Company 1", Day(6, "dd-MMM-yyyy"), Day(0, "dd-MMM-yyyy")}, {Cell("A1"), Cell("B7"), Cell("B8")})
        ' Each "address=value" entry is rebuilt with the cell's actual text. A mismatch then shows
        ' which address differs.
        Assert.Equal(totals, totals.Select(Function(t) t.Split("="c)(0) & "=" & Cell(t.Split("="c)(0))))
        expected = expected.Select(Function(l) String.Format(l, Day(0), Day(1), Day(2))).ToArray()
        Dim lines As List(Of String) = Report(columns)
        ' Rows are compared sorted, so group order inside the report does not matter here.
        Assert.Equal(expected.OrderBy(Function(l) l), lines.OrderBy(Function(l) l))
        ' Skip(1) drops the header row, whose "Sub Total" or "Total Payment" would otherwise match
        ' "Total". This keeps the subtotal and grand total rows in the order given.
        Assert.Equal(expected.Skip(1).Where(Function(l) l.Contains("Total")), lines.Skip(1).Where(Function(l) l.Contains("Total")))
        Assert.Contains("--- PrintPreview: " & title & " ---", Printed())
    End Sub

    <Fact>
    Public Sub SalesReportGroupsByDateWithAndWithoutADuration()
        Workbook.Run(AddressOf Sales)
    End Sub

    Private Shared Sub Sales()
        Workbook.Start()
        SaveInvoices()
        Generate(StartTests.Pane().tlbSalesReport, Function(f) f.cmbDuration, Sub(f)
                                                                              ' No duration: all the company's invoices; the form stays open.
                                                                              f.chkCloseReport.Checked = False
                                                                              f.btnGenReport.PerformClick()
                                                                              ' With no duration, J4 sums every subtotal of the
                                                                              ' company: 100 + 200 + 50 + 1000 = 1350. 104 belongs
                                                                              ' to the other company and is left out.
                                                                              Assert.Equal("1350", Cell("J4"))
                                                                              f.chkCloseReport.Checked = True
                                                                          End Sub)
        ' Within seven days, 105 (20 days back) drops out and 104 is another company's. That
        ' leaves subtotal 100 + 200 + 50 = 350, tax 35, discount 5 + 2 = 7 and grand 105 + 235 +
        ' 53 = 393.
        CheckReport("Sales Report", 11, {"J4=350", "J6=35", "K6=7", "J8=393"},
                    "Customer (Bill To)|Invoice No|Sales Representative|PO No|Company|Sub Total|Tax|Shipping|Discount|Invoice Date|Grand Total",
                    "Alpha Ltd|101|Ravi|PO-101|Demo Company 1|100|10|0|5|{0}|105",
                    "|||||100|10|0|5|{0} Total|105",
                    "Beta Corp|102|Sita|PO-102|Demo Company 1|200|20|15|0|{2}|235",
                    "Alpha Ltd|103|Ravi|PO-103|Demo Company 1|50|5|0|2|{2}|53",
                    "|||||250|25|15|2|{2} Total|288",
                    "|||||350|35|15|7|Grand Total|393")
    End Sub

    <Fact>
    Public Sub CustomerReportOfTheCustomerPicked()
        Workbook.Run(AddressOf Customer)
    End Sub

    Private Shared Sub Customer()
        Workbook.Start()
        SaveInvoices()
        ' Picking the first customer leaves 101 and 103: subtotal 150, tax 15, discount 7 and
        ' grand 158.
        Generate(StartTests.Pane().tlbCustomerReport, Function(f) f.cmbDurationCust, Sub(f) Pick(f, "btnCustomerSelect", Function(a) a.gridRecordsCustomer, Function(a) a.btnAddRecordCust, "Alpha Ltd"))
        CheckReport("Customer Report", 10, {"I4=150", "I6=15", "J6=7", "I8=158"},
                    "Invoice No|Invoice Date|Company|PO No|Sales Representative|Sub Total|Tax|Discount|Customer (Bill To)|Grand Total",
                    "101|{0}|Demo Company 1|PO-101|Ravi|100|10|5|Alpha Ltd|105",
                    "103|{2}|Demo Company 1|PO-103|Ravi|50|5|2|Alpha Ltd|53",
                    "|||||150|15|7|Alpha Ltd Total|158",
                    "|||||150|15|7|Grand Total|158")
        ' The named totals leave out the subtotal rows; the totals' labels print with Discount unticked.
        Assert.Equal({"150", "15", "7", "158"}, {"M4", "M5", "M6", "M7"}.Select(AddressOf Cell))
        ' The "Tax / Discount" label must appear in the printed preview.
        Assert.Contains("Tax / Discount", Printed())
    End Sub

    <Fact>
    Public Sub SalesRepReportOfTheRepsPicked()
        Workbook.Run(AddressOf SalesRep)
    End Sub

    Private Shared Sub SalesRep()
        Workbook.Start()
        SaveInvoices()
        ' Both reps are picked. The second rep's group holds only 102, because that rep's 104 is
        ' under the other company.
        Generate(StartTests.Pane().tlbSRReport, Function(f) f.cmbDurationSR, Sub(f) Pick(f, "btnSRSelect", Function(a) a.gridRecordSR, Function(a) a.btnAddSR, "Ravi", "Sita"))
        CheckReport("Sales Rep Report", 10, {"I4=350", "I6=35", "J6=7", "I8=393"},
                    "Company|Invoice No|Invoice Date|PO No|Customer (Bill To)|Sub Total|Tax|Discount|Sales Representative|Grand Total",
                    "Demo Company 1|102|{2}|PO-102|Beta Corp|200|20|0|Sita|235",
                    "|||||200|20|0|Sita Total|235",
                    "Demo Company 1|101|{0}|PO-101|Alpha Ltd|100|10|5|Ravi|105",
                    "Demo Company 1|103|{2}|PO-103|Alpha Ltd|50|5|2|Ravi|53",
                    "|||||150|15|7|Ravi Total|158",
                    "|||||350|35|7|Grand Total|393")
    End Sub

    <Fact>
    Public Sub ItemsReportOfTheItemPicked()
        Workbook.Run(AddressOf Items)
    End Sub

    Private Shared Sub Items()
        Workbook.Start()
        SaveInvoices()
        ' The item report spans companies, so 104 counts with 101 and 102. Quantity is 2 + 8 + 16
        ' = 26 and amount 50 + 200 + 400 = 650, with 105 outside the seven days.
        Generate(StartTests.Pane().tlbItemsReport, Function(f) f.cmbDurationItem, Sub(f) Pick(f, "btnSelectItem", Function(a) a.gridRecordItems, Function(a) a.btnAddItems, "Pen"))
        CheckReport("Items Report", 7, {"G7=650"},
                    "Items|Invoice Date|Invoice No|Product ID|Quantity|Unit Price|Amount",
                    "Pen|{0}|101|1|2|25|50",
                    "Pen|{2}|102|1|8|25|200",
                    "Pen|{1}|104|1|16|25|400",
                    "Pen Total||||26||650",
                    "Grand Total||||26||650")
    End Sub

    <Fact>
    Public Sub PaymentReportOfThePaymentModePicked()
        Workbook.Run(AddressOf Payment)
    End Sub

    Private Shared Sub Payment()
        Workbook.Start()
        SaveInvoices()
        ' Cheque picks 102 and 104, across companies. Totals are 235 + 440 = 675, paid 200 + 440 =
        ' 640 and due 35 + 0 = 35.
        Generate(StartTests.Pane().tlbPaymentReport, Function(f) f.cmbDurationPay, Sub(f) Pick(f, "btnAddPay", Function(a) a.gridRecordPayment, Function(a) a.btnAddPay, "Cheque"))
        CheckReport("Payment Report", 8, {"H4=675", "H6=640", "H8=35"},
                    "Invoice No|Invoice Date|Total Payment|Payment Mode|Payment Date|Paid Amount|Balance Due|Client",
                    "102|{2}|235|Cheque|{2}|200|35|Beta Corp",
                    "104|{1}|440|Cheque|{1}|440|0|Gamma",
                    "||675|Cheque Total||640|35|",
                    "||675|Grand Total||640|35|")
    End Sub

    <Fact>
    Public Sub CompanyReportOfAllCompaniesKeepsItsHeader()
        Workbook.Run(AddressOf Company)
    End Sub

    Private Shared Sub Company()
        Workbook.Start()
        SaveInvoices()
        ' With every company added, each company gets its own group. The grand total is 440 + 393
        ' = 833, and the header row still leads the sheet.
        Generate(StartTests.Pane().tlbCompanyReport, Function(f) f.cmbDurationCompany, Sub(f) f.btnAddAllCompany.PerformClick())
        CheckReport("Company Report", 10, {"I4=750", "I6=75", "J6=7", "I8=833"},
                    "Customer (Bill To)|Invoice No|Invoice Date|PO No|Sales Representative|Sub Total|Tax|Discount|Company|Grand Total",
                    "Gamma|104|{1}|PO-104|Sita|400|40|0|Other Co|440",
                    "|||||400|40|0|Other Co Total|440",
                    "Alpha Ltd|101|{0}|PO-101|Ravi|100|10|5|Demo Company 1|105",
                    "Beta Corp|102|{2}|PO-102|Sita|200|20|0|Demo Company 1|235",
                    "Alpha Ltd|103|{2}|PO-103|Ravi|50|5|2|Demo Company 1|53",
                    "|||||350|35|7|Demo Company 1 Total|393",
                    "|||||750|75|7|Grand Total|833")
    End Sub

    <Fact>
    Public Sub EventLogReportAndClearingTheEntriesShown()
        Workbook.Run(AddressOf EventLog)
    End Sub

    ''' <summary>
    ''' Workbook.Start already logged the login as entry 1, so the three inserts get IDs 2, 3 and 4.
    ''' </summary>
    Private Shared Sub EventLog()
        Workbook.Start()
        Dim log As New logEntiesTableAdapter
        log.Insert("Invoice Saved", Date.Today, Date.Now, "Administrator", "101", "Success")
        log.Insert("Invoice Edited", Date.Today.AddDays(-2), Date.Now, "Administrator", "101", "Success")
        log.Insert("Invoice Saved", Date.Today.AddDays(-20), Date.Now, "Administrator", "90", "Success")
        Dialogs.Answer(Of eventReports)(Sub(f)
                                            f.cmbDurationSR.SelectedIndex = 2
                                            f.btnGenReport.PerformClick()
                                        End Sub)
        StartTests.Pane().LogEntriesToolStripMenuItem.PerformClick()
        ' This report starts at row 11. Entry 4, twenty days back, falls outside the seven days.
        Assert.Equal({"1|User Logged In|" & Day(0), "2|Invoice Saved|" & Day(0), "3|Invoice Edited|" & Day(2)}, Report(3, 11).OrderBy(Function(l) l))
        Assert.Contains("--- PrintPreview: Event Log ---", Printed())
        Dialogs.Answer(Of eventReports)(Sub(f)
                                            f.cmbDurationSR.SelectedIndex = 2
                                            ' The Yes answer is registered before the clear button
                                            ' raises its confirmation.
                                            Dialogs.Press("yesno_yes_btn")
                                            f.btnClearLog.PerformClick()
                                            f.btnClose.PerformClick()
                                        End Sub)
        StartTests.Pane().LogEntriesToolStripMenuItem.PerformClick()
        ' Only entry 4 survives, which shows that clearing removed just the entries the seven-day
        ' filter showed.
        Assert.Equal({4L}, Workbook.Query("SELECT ID FROM logEnties").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub ClientAndProductListsHoldTheRowsAddedInTheSession()
        Workbook.Run(AddressOf Lists)
    End Sub

    Private Shared Sub Lists()
        Workbook.Start()
        Call New ClientsTableAdapter().Insert("Delta", "Dee", "1 Road", "Pune", "MH", "India", "411001", "555", "d@example.com", "Active", Date.Today)
        Call New ProductsTableAdapter().Insert("Pen", "25", "30", True, "Blue pen", "Yes", 100, 5)
        StartTests.Pane().ClientsListToolStripMenuItem.PerformClick()
        ' The client list starts at row 6. Row 1 was present before the insert, and the added
        ' client is row 2.
        Assert.Equal({"1|Cash", "2|Delta"}, Report(2, 6))
        Assert.Equal("2", Cell("B3"))
        StartTests.Pane().ItemsListToolStripMenuItem.PerformClick()
        Assert.Equal({"1|Pen|25|30"}, Report(4, 6))
        Assert.Contains("--- PrintPreview: Client List ---", Printed())
        ' The items list is printed too, its cells tab-separated like the other preview text.
        Assert.Contains("1" & vbTab & "Pen" & vbTab & "25", Printed())
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductAndHelpFailsPlainlyWithoutABrowser()
        Workbook.Run(AddressOf AboutAndHelp)
    End Sub

    Private Shared Sub AboutAndHelp()
        Workbook.Start()
        Dim shown As String = Nothing
        ' The label is read inside the answer, while the about box is still open.
        Dialogs.Answer(Of AboutBox1)(Sub(f)
                                         shown = f.LabelProductName.Text
                                         f.OKButton.PerformClick()
                                     End Sub)
        StartTests.Pane().tlbAbout.PerformClick()
        Assert.Equal("Marathi Billing Software v2.5", shown)
        ' With no browser, help shows the general alert, and the single logged error names
        ' GlobalClass.Help.
        StartTests.Pane().ToolStripMenuItem7.PerformClick()
        Assert.Equal({New frmAlrtLbl().lblAlertText.Text}, Dialogs.Messages)
        Assert.Contains("GlobalClass.Help", Dialogs.Errors.Single())
    End Sub

    <Fact>
    Public Sub UserWithoutTheRightsIsRefusedReportsAndLists()
        Workbook.Run(AddressOf Refused)
    End Sub

    Private Shared Sub Refused()
        Workbook.Start()
        ' The new user is inserted with its own set of rights flags and is then logged in through
        ' the login dialog.
        Call New userMasterTableAdapter().Insert("Clerk", "User", "clerk", True, True, False, False, False, True, False, False, False)
        Dialogs.Answer(Of frmLogin)(Sub(f) Workbook.LogInAs(f, "Clerk", "clerk"))
        StartTests.Pane().LogInWithDifferentUserToolStripMenuItem.PerformClick()
        Dim asked As New List(Of String)
        For Each item As ToolStripItem In {StartTests.Pane().tlbSalesReport, StartTests.Pane().ClientsListToolStripMenuItem}
            ' Each refusal is answered No and its text collected, so the two messages can be told
            ' apart below.
            Dialogs.Answer(Of message)(Sub(m)
                                           asked.Add(m.lblAlertText.Text)
                                           CType(Workbook.Find(m, "yesno_no_btn"), Button).PerformClick()
                                       End Sub)
            item.PerformClick()
        Next
        Dim alert As New frmAlrtLbl
        Assert.Equal(2, asked.Count)
        Assert.StartsWith(alert.lblAlrtTxtNotAuthorized.Text, asked(0))
        Assert.StartsWith(alert.lblAlrtTxtNotAuthGenListClient.Text, asked(1))
        ' The sheet stays Sheet33 and nothing was printed, so neither the report nor the list was
        ' built.
        Assert.Equal("Sheet33", Globals.ThisWorkbook.Application.ActiveSheet.Name)
        Assert.False(File.Exists(Path.Combine(Workbook.Folder, "printed.txt")))
    End Sub
End Class
