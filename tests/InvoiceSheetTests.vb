Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters

''' <summary>
''' The invoice on the sheet as the actions pane builds it: new invoice, company and client,
''' product lines, tax/discount fields, the switchable rows, templates and label languages.
''' </summary>
Public Class InvoiceSheetTests

    Private Shared Function Cell(ByVal name As String) As Microsoft.Office.Interop.Excel.Range
        ' Application.Range resolves a defined name or a plain address such as "A15". A plain
        ' address is read on the active sheet.
        Return Globals.ThisWorkbook.Application.Range(name)
    End Function

    ''' <summary>Answers the next Yes/No question, keeping its text in asked.</summary>
    Private Shared Sub Reply(ByVal yes As Boolean, Optional ByVal asked As List(Of String) = Nothing)
        ' The handler is queued for the next message form. It records the form's alert text and
        ' then clicks the Yes or No button, found by name.
        Dialogs.Answer(Of message)(Sub(m)
                                       If asked IsNot Nothing Then asked.Add(m.lblAlertText.Text)
                                       CType(Workbook.Find(m, If(yes, "yesno_yes_btn", "yesno_no_btn")), Button).PerformClick()
                                   End Sub)
    End Sub

    ''' <summary>Pen 12.50 (10 in stock, warn at 2) and Ink 4.00 (7, warn at 1), refilled as frmProducts does.</summary>
    Private Shared Sub CreateProducts()
        ' The rows go into the database only. Filling sheetTemplate3's Products table is what lets
        ' the pane's list and grid show them.
        Dim adapter As New ProductsTableAdapter
        adapter.Insert("Pen", "12.50", "15", True, "Blue pen", "Yes", 10, 2)
        adapter.Insert("Ink", "4.00", "5", False, "Ink bottle", "Yes", 7, 1)
        With Globals.sheetTemplate3
            .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
        End With
    End Sub

    ''' <summary>Picks product (0 Pen, 1 Ink) in the list and adds quantity with the add button.</summary>
    Private Shared Sub AddLine(ByVal product As Integer, ByVal quantity As Integer)
        ' Drives the pane the way a user does: pick a product, set the quantity, then click the
        ' add button.
        StartTests.Pane().lstProducts.SelectedIndex = product
        StartTests.Pane().txtQty.Value = quantity
        StartTests.Pane().tlbAddToInvoice.PerformClick()
    End Sub

    Private Shared Function Line(ByVal row As Integer) As String()
        ' Columns A to D hold product, quantity, price and amount. They are read as shown text, so
        ' a price of 12.50 reads "12.5".
        Return {"A", "B", "C", "D"}.Select(Function(c) CStr(Cell(c & row).Text)).ToArray()
    End Function

    ''' <summary>Types a rate into a field box and leaves it.</summary>
    Private Shared Sub Rate(ByVal box As TextBox, ByVal value As String)
        box.Text = value
        ' Setting Text fires no leave handler, so OnLeave is raised directly to make the pane
        ' apply the rate.
        Workbook.Raise(box, "OnLeave")
    End Sub

    Private Shared Sub Choose(ByVal combo As ComboBox, ByVal text As String)
        ' FindStringExact returns -1 for an unknown text, which clears the selection.
        ' SelectionChangeCommitted fires only on user changes, so it is raised by hand.
        combo.SelectedIndex = combo.FindStringExact(text)
        Workbook.Raise(combo, "OnSelectionChangeCommitted")
    End Sub

    <Fact>
    Public Sub NewInvoiceWithCompanyClientAndDate()
        Workbook.Run(AddressOf NewInvoice)
    End Sub

    Private Shared Sub NewInvoice()
        Workbook.Start()
        CheckNewInvoice()
    End Sub

    Private Shared Sub CheckNewInvoice()
        Dim pane = StartTests.Pane()
        ' The company and client go straight into the database. The Fill calls that follow put
        ' them in the dataset the pane's combos list.
        Call New CompanyTableAdapter().Insert("Acme Ltd", "1 Main Street", "555-0100", "info@acme.example", "TIN-9", "Cash", "$", "")
        Call New ClientsTableAdapter().Insert("Beta Stores", "Bob Beta", "2 High Street", "Pune", "MH", "India", "411001", "555-0200", "bob@beta.example", "Active", Date.Today)
        With Globals.sheetTemplate3
            .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
            .ClientsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Clients)
        End With
        Choose(pane.cmbCompany, "Acme Ltd")
        Assert.Equal({"Acme Ltd", "1 Main Street", "555-0100", "TIN-9"}, {Cell("COMPANY_NAME3").Text, Cell("COMPANY_ADDRESS3").Text, Cell("COMPANY_PHONE3").Text, Cell("TIN_NO3").Text})
        Choose(pane.cmbClients, "Beta Stores")
        ' By default the customer id cell shows the client's contact name.
        Assert.Equal({"Beta Stores", "2 High Street", "Pune", "555-0200", "Bob Beta"}, {Cell("CLIENT_NAME3").Text, Cell("CLIENT_ADDRESS3").Text, Cell("CLIENT_CITY3").Text, Cell("CLIENT_CONTACT3").Text, Cell("CUSTOMER_ID_TEXT3").Text})
        ' Each click on chkClientID toggles the cell between a client code and the contact name.
        Workbook.Raise(pane.chkClientID, "OnClick")
        Assert.Equal("CL-0002", Cell("CUSTOMER_ID_TEXT3").Text)
        Workbook.Raise(pane.chkClientID, "OnClick")
        Assert.Equal("Bob Beta", Cell("CUSTOMER_ID_TEXT3").Text)
        ' With no due-days allowance yet, the due date shown equals the invoice date.
        pane.dateInvoice.Value = New Date(2026, 3, 1)
        Assert.Equal(New Date(2026, 3, 1), CDate(Cell("INVOICE_DATE_TEXT3").Value).Date)
        Assert.Equal("March 1, 2026", Cell("DUE_DATE_TEXT3").Text)

        CreateProducts()
        AddLine(0, 3)
        pane.txtDueDaysAllowance.Text = "30"
        ' With a line on the sheet, ToolStripMenuItem6 asks a question before anything else
        ' happens. Answering No leaves A15 as it was.
        Reply(False)
        pane.ToolStripMenuItem6.PerformClick()
        Assert.Equal("Pen", Cell("A15").Text)
        Dim asked As New List(Of String)
        Reply(True, asked)
        pane.ToolStripMenuItem6.PerformClick()
        ' The one question asked is the clear-items text held by frmAlrtLbl.
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtClearItmInvoice.Text}, asked)
        Assert.Equal({"", "", "", ""}, Line(15))
        ' After Yes, the invoice number is 1, the amount in words is empty, and the due date is
        ' recomputed 30 days on from the allowance typed.
        Assert.Equal({"1", "", "March 31, 2026"}, {Cell("INVOICE_NO_TEXT3").Text, Cell("AMOUNT_WORDS_LABEL3").Text, Cell("DUE_DATE_TEXT3").Text})
        Assert.Equal("A15", Globals.ThisWorkbook.Application.ActiveCell.Address(False, False))
        ' Dialogs.Messages gathers the messages shown outside a Yes/No question, so an empty list
        ' means the run showed none.
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ProductLinesFillConsecutiveRowsWithTheStockWarning()
        Workbook.Run(AddressOf ProductLines)
    End Sub

    Private Shared Sub ProductLines()
        Workbook.Start()
        CheckProductLines()
    End Sub

    Private Shared Sub CheckProductLines()
        Dim pane = StartTests.Pane()
        CreateProducts()
        ' The sheet's combo: the first item cell is selected, the product picked there.
        Cell("ITEM_THREE1").Select()
        pane.txtQty.Value = 3
        Choose(Globals.sheetTemplate3.cmbProducts, "Pen")
        ' The grid and the list: a double-click on the product.
        pane.txtQty.Value = 2
        ' Row 1 of the grid is Ink. The event arguments are column 1, row 1.
        pane.gridProducts.CurrentCell = pane.gridProducts.Rows(1).Cells(1)
        Workbook.Raise(pane.gridProducts, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 1))
        pane.txtQty.Value = 1
        pane.lstProducts.SelectedIndex = 0
        Workbook.Raise(pane.lstProducts, "OnDoubleClick")
        ' Each add takes the next empty row, and the amount is quantity times price: 3×12.5=37.5,
        ' 2×4=8, 1×12.5=12.5.
        Assert.Equal({"Pen", "3", "12.5", "37.5"}, Line(15))
        Assert.Equal({"Ink", "2", "4", "8"}, Line(16))
        Assert.Equal({"Pen", "1", "12.5", "12.5"}, Line(17))
        ' The amount is a formula with absolute references to its own row.
        Assert.Equal("=$B$16*$C$16", Cell("D16").Formula)
        Assert.Equal(2.0, Cell("G16").Value)
        ' The subtotal is 37.5+8+12.5=58.
        Assert.Equal(58.0, Cell("SUB_TOTAL_TEXT3").Value)

        ' 11 pens of 10 in stock: No adds nothing, Yes adds the line.
        Dim asked As New List(Of String)
        ' Eleven pens against a stored count of 10 raise a question first. The count checked is
        ' the stored 10, not what is left after the four pens already on the sheet.
        Reply(False, asked)
        AddLine(0, 11)
        Assert.Equal("", Cell("A18").Text)
        Reply(True, asked)
        AddLine(0, 11)
        ' After Yes, the line goes into row 18: 11×12.5=137.5.
        Assert.Equal({"Pen", "11", "12.5", "137.5"}, Line(18))
        ' 6 of 7 ink leave 1, the warning level.
        Reply(True, asked)
        ' Taking 6 of 7 ink leaves 1, which equals Ink's warn level of 1, so a warning is asked
        ' and answered Yes.
        AddLine(1, 6)
        Assert.Equal({"Ink", "6", "4", "24"}, Line(19))
        Dim alert As New frmAlrtLbl
        ' The expected texts are the frmAlrtLbl label texts with the numbers placed between them.
        Dim overStock As String = alert.lblAlrtTxtThereIs.Text & "10" & alert.lblAlrtTxtItemAvlblInStock.Text & "11" & alert.lblAlrtTxtItems.Text
        Assert.Equal({overStock, overStock, alert.lblAlrtTxtThereIs.Text & "7" & alert.lblAlrtTxtAvlblInStock.Text & "1" & alert.lblAlrtTxtAftrAdding.Text & "6" & alert.lblAlrtTxtOnly.Text & "1" & alert.lblAlrtTxtCncleToAdjstQuant.Text}, asked)

        ' All 14 item rows taken: the line is refused.
        Cell("A20:A28").Value = "Filled"
        Cell("A29").Select()
        AddLine(1, 1)
        ' A refused line shows a plain message instead of a Yes/No question.
        Assert.Equal({alert.lblAlrtTxtAddOnly.Text & "14" & alert.lblAlrtTxtItemInInvoic.Text}, Dialogs.Messages)

        ' Clearing the items: No keeps them, Yes empties the item rows.
        Reply(False)
        ' tlbClearItem asks first. No keeps the lines, and Yes empties columns A to D and G of all
        ' 14 rows and sets the subtotal to 0.
        pane.tlbClearItem.PerformClick()
        Assert.Equal("Pen", Cell("A15").Text)
        Reply(True)
        pane.tlbClearItem.PerformClick()
        Assert.True(Enumerable.Range(15, 14).All(Function(r) Line(r).All(Function(t) t = "") AndAlso Cell("G" & r).Text = ""))
        Assert.Equal(0.0, Cell("SUB_TOTAL_TEXT3").Value)
    End Sub

    <Fact>
    Public Sub EachLineTakesTheQuantityTypedInTheBox()
        Workbook.Run(AddressOf TypedQuantities)
    End Sub

    ''' <summary>Pen with 3 typed into the quantity box, then Ink with 2.</summary>
    Private Shared Sub TypedQuantities()
        Workbook.Start()
        CreateProducts()
        Dim pane = StartTests.Pane()
        For Each product As Integer In {0, 1}
            pane.lstProducts.SelectedIndex = product
            ' The quantity is typed as text, 3 and then 2, so each add must read the box at the
            ' moment of the click.
            pane.txtQty.Text = CStr(3 - product)
            pane.tlbAddToInvoice.PerformClick()
        Next
        Assert.Equal({"Pen", "3"}, Line(15).Take(2))
        Assert.Equal({"Ink", "2"}, Line(16).Take(2))
    End Sub

    <Fact>
    Public Sub TaxAndDiscountFieldsGiveTheGrandTotalByFormula()
        Workbook.Run(AddressOf Fields)
    End Sub

    Private Shared Sub Fields()
        Workbook.Start()
        CheckFields()
    End Sub

    Private Shared Sub CheckFields()
        Dim pane = StartTests.Pane()
        CreateProducts()
        AddLine(0, 3)
        AddLine(1, 2)
        ' Field one is VAT, "%" and "+" from the start; field three starts as a deduction.
        Rate(pane.txtField1, "5")
        Workbook.Raise(pane.chkField3, "OnClick")
        Choose(pane.cmbFieldFix3, "Fixed")
        Rate(pane.txtField3, "10")
        Assert.Equal(45.5, Cell("SUB_TOTAL_TEXT3").Value)
        Assert.Equal({"+", "=$D$29*(FIELD_ONE_RATE1/100)", "-", "=(FIELD_THREE_RATE1)"}, {Cell("C30").Text, Cell("D30").Formula, Cell("C32").Text, Cell("D32").Formula})
        Assert.Equal(2.275, CDbl(Cell("D30").Value), 9)
        Assert.Equal("=($D$29+$D$30)-($D$32)+SHIPPING_TEXT3", Cell("GRAND_TOTAL_TEXT3").Formula)
        ' The grand total is 45.5+2.275-10, plus shipping of 0, giving 37.775.
        Assert.Equal(37.775, CDbl(Cell("GRAND_TOTAL_TEXT3").Value), 9)
        ' In words the amount is rounded to two places, 37.78.
        Assert.Equal("Thirty-Seven and Seventy-Eight Paisa Only", Cell("AMOUNT_WORDS_LABEL3").Text)
        ' The labels show the rates once the invoice is built.
        pane.tlbInvoice.PerformClick()
        Assert.Equal({"वैट / VAT [5 %]", "छूट / Discount [10 Fixed]"}, {Cell("B30").Text, Cell("B32").Text})

        ' A deduction's name turns the sign to "-".
        Workbook.Raise(pane.chkField2, "OnClick")
        ' Choosing Rebate as the name makes the field a deduction: 2 % of 45.5 is 0.91, shown with
        ' "-".
        Choose(pane.cmbFieldName2, "Rebate")
        Rate(pane.txtField2, "2")
        Assert.Equal({"-", "0.91"}, {Cell("C31").Text, Format(Cell("D31").Value, "0.00")})
        ' Field one off with an empty rate: field four is still worked out.
        pane.txtField1.Text = ""
        Workbook.Raise(pane.chkField1, "OnClick")
        Workbook.Raise(pane.chkField4, "OnClick")
        Rate(pane.txtField4, "4")
        Assert.Equal({"", "1.82"}, {Cell("D30").Text, Format(Cell("D33").Value, "0.00")})
        ' With field one's row dropped, the formula changes shape: 45.5-0.91-10+1.82=36.41.
        Assert.Equal("=$D$29-$D$31-($D$32)+($D$33)+SHIPPING_TEXT3", Cell("GRAND_TOTAL_TEXT3").Formula)
        Assert.Equal(36.41, CDbl(Cell("GRAND_TOTAL_TEXT3").Value), 9)
        Assert.True(CBool(Cell("FIELD_ONE_LABEL3").EntireRow.Hidden))
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub DetailRowsOffAndOnShippingAndBuildInvoice()
        Workbook.Run(AddressOf DetailRows)
    End Sub

    Private Shared Sub DetailRows()
        Workbook.Start()
        CheckDetailRows()
    End Sub

    ''' <summary>
    ''' Names.Item(...).Value is the name's RefersTo text, which reads "=#REF!" once its cells have
    ''' been deleted.
    ''' </summary>
    Private Shared Function RefersTo(ByVal name As String) As String
        Return Globals.ThisWorkbook.Application.Names.Item(name).Value
    End Function

    Private Shared Sub CheckDetailRows()
        Dim pane = StartTests.Pane()
        CreateProducts()
        AddLine(0, 3)
        pane.dateInvoice.Value = New Date(2026, 3, 1)
        pane.cmbPO.Text = "PO-7"
        pane.cmbRef.Text = "R-9"
        pane.cmbSalesRep.Text = "Sam"
        pane.txtDueDaysAllowance.Text = "30"
        pane.txtShipCost.Text = "5"
        ' tlbUpdateInvoiceDetail writes all five values at once, with the due date 30 days on, and
        ' then disables itself.
        pane.tlbUpdateInvoiceDetail.PerformClick()
        Dim texts = Function() {"PO_NO_TEXT3", "REF_NO_TEXT3", "DUE_DATE_TEXT3", "SALES_REP_TEXT3", "SHIPPING_TEXT3"}.Select(Function(n) CStr(Cell(n).Text)).ToArray()
        Assert.Equal({"PO-7", "R-9", "March 31, 2026", "Sam", "5"}, texts())
        Assert.False(pane.tlbUpdateInvoiceDetail.Enabled)

        ' Off: the rows go, the rows under them move up, the blank row stays at row 12.
        For Each box In {pane.chkPO, pane.chkRefNo, pane.chkInvoiceDueDate, pane.chkSalesRep}
            Workbook.Raise(box, "OnClick")
        Next
        Assert.Equal({"=#REF!", "=#REF!", "=#REF!", "=#REF!", "=Sheet33!$E$12:$F$12"}, {RefersTo("PO_NO_LABEL3"), RefersTo("REF_NO_TEXT3"), RefersTo("DUE_DATE_FIELD3"), RefersTo("SALES_REP_LABEL3"), RefersTo("BLANK_FIELD3")})
        Assert.True(Enumerable.Range(8, 5).All(Function(r) Cell("E" & r).Text = "" AndAlso Cell("F" & r).Text = ""))
        ' On again: each row comes back under the customer id with its label and text.
        For Each box In {pane.chkSalesRep, pane.chkPO, pane.chkInvoiceDueDate, pane.chkRefNo}
            Workbook.Raise(box, "OnClick")
        Next
        ' The texts come back from the pane's values, not from the deleted cells.
        Assert.Equal({"PO-7", "R-9", "March 31, 2026", "Sam", "5"}, texts())
        Assert.Equal({"संदर्भ क्रमांक / Ref. No.", "देय तिथि / Due Date", "क्रय आदेश क्रमांक / P.O. No.", "विक्रय प्रतिनिधि / Sales Rep.", ""}, Enumerable.Range(8, 5).Select(Function(r) CStr(Cell("E" & r).Text)).ToArray())
        Assert.Equal({"=Sheet33!$E$10", "=Sheet33!$E$12:$F$12"}, {RefersTo("PO_NO_LABEL3"), RefersTo("BLANK_FIELD3")})

        ' Shipping off: the row hides and no longer counts; on: it shows and counts again.
        Workbook.Raise(pane.chkShipCost, "OnClick")
        Assert.True(CBool(Cell("SHIPPING_TEXT3").EntireRow.Hidden))
        Assert.Equal({"=($D$29+$D$30)", "37.5"}, {Cell("GRAND_TOTAL_TEXT3").Formula, CStr(Cell("GRAND_TOTAL_TEXT3").Value)})
        Workbook.Raise(pane.chkShipCost, "OnClick")
        Assert.False(CBool(Cell("SHIPPING_TEXT3").EntireRow.Hidden))
        Assert.Equal({"=($D$29+$D$30)+SHIPPING_TEXT3", "42.5"}, {Cell("GRAND_TOTAL_TEXT3").Formula, CStr(Cell("GRAND_TOTAL_TEXT3").Value)})

        ' Building the invoice: an empty shipping cost becomes 0 on the sheet.
        pane.txtShipCost.Text = ""
        ' On build, an empty shipping cost is written as 0, both in the box and in the total.
        pane.tlbInvoice.PerformClick()
        Assert.Equal({"0", "37.5"}, {pane.txtShipCost.Text, CStr(Cell("GRAND_TOTAL_TEXT3").Value)})
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub TemplateChangeCarriesItemsAndFields()
        Workbook.Run(AddressOf Templates)
    End Sub

    Private Shared Sub Templates()
        Workbook.Start()
        CheckTemplates()
    End Sub

    Private Shared Sub CheckTemplates()
        Dim pane = StartTests.Pane()
        CreateProducts()
        AddLine(0, 3)
        AddLine(1, 2)
        Rate(pane.txtField1, "5")
        Workbook.Raise(pane.chkField3, "OnClick")
        Choose(pane.cmbFieldFix3, "Fixed")
        Rate(pane.txtField3, "10")
        pane.cmbPO.Text = "PO-7"
        pane.tlbUpdateInvoiceDetail.PerformClick()
        ' The setup matches CheckFields: VAT 5 %, a fixed discount of 10, PO-7 kept and the ref
        ' row turned off.
        Workbook.Raise(pane.chkRefNo, "OnClick")

        ' Each template shows the items, the PO row, no ref row and the fields of the one before.
        Dim carried = Sub(sheet As String, suffix As String, total As String)
                          Assert.Equal(sheet, Globals.ThisWorkbook.ActiveSheet.Name)
                          Assert.Equal({"Pen", "3", "12.5", "37.5", "Ink", "2", "4", "8"}, Line(15).Concat(Line(16)).ToArray())
                          Assert.Equal("=$B$16*$C$16", Cell("D16").Formula)
                          Assert.Equal({"PO-7", "=#REF!", "छूट / Discount [10 Fixed]"}, {Cell("PO_NO_TEXT" & suffix).Text, RefersTo("REF_NO_LABEL" & suffix), Cell("FIELD_THREE_LABEL" & suffix).Text})
                          Assert.True(CBool(Cell("FIELD_TWO_LABEL" & suffix).EntireRow.Hidden))
                          Assert.Equal(total, Cell("GRAND_TOTAL_TEXT" & suffix).Formula)
                          Assert.Equal(37.775, CDbl(Cell("GRAND_TOTAL_TEXT" & suffix).Value), 9)
                      End Sub
        pane.tlbTemp1.PerformClick()
        ' Template 1's formula refers to D39, D40 and D42 where the others use D29, D30 and D32,
        ' and it still gives 37.775.
        carried("Sheet31", "1", "=($D$39+$D$40)-($D$42)+SHIPPING_TEXT1")
        ' Switching works the same way through tlbTemp1, cmbTemplate and tlbTemp3. Each switch
        ' carries the state of the template shown before it.
        Choose(pane.cmbTemplate, "Template 2")
        carried("Sheet32", "2", "=($D$29+$D$30)-($D$32)+SHIPPING_TEXT2")
        pane.tlbTemp3.PerformClick()
        carried("Sheet33", "3", "=($D$29+$D$30)-($D$32)+SHIPPING_TEXT3")
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub LabelLanguagesComeFromTheTerms()
        Workbook.Run(AddressOf Languages)
    End Sub

    Private Shared Sub Languages()
        Workbook.Start()
        CheckLanguages()
    End Sub

    Private Shared Sub CheckLanguages()
        Dim pane = StartTests.Pane()
        ' A13 and A14 are the primary and secondary header texts, and the other two are combined
        ' labels.
        Dim labels = Function() {"A13", "A14", "INVOICE_NO_LABEL3", "FIELD_ONE_LABEL3"}.Select(Function(n) CStr(Cell(n).Text)).ToArray()
        ' The same language twice writes it once.
        pane.tlbPriEng.PerformClick()
        Assert.Equal({"Description", "", "Invoice No.", "VAT [0 %]"}, labels())
        ' The secondary language makes labels of the form "primary / secondary" and fills A14. Its
        ' buttons are checked one at a time.
        pane.tlbSecMarathi.PerformClick()
        Assert.Equal({"Description", "तपशील", "Invoice No. / बीजक क्रमांक", "VAT / व्हॅट [0 %]"}, labels())
        Assert.Equal({True, False}, {pane.tlbSecMarathi.Checked, pane.tlbSecEng.Checked})
        ' Index 3 replaces the primary half of each label and keeps the secondary half.
        pane.lstLanguagePri.SelectedIndex = 3
        Assert.Equal({"વિગત", "तपशील", "બિલ નંબર / बीजक क्रमांक", "વેટ / व्हॅट [0 %]"}, labels())
        Assert.Empty(Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ALanguageChangeKeepsTheAmountInWords()
        Workbook.Run(AddressOf WordsKept)
    End Sub

    Private Shared Sub WordsKept()
        Workbook.Start()
        SaveTests.BuildInvoice()
        ' A change of primary language leaves the amount in words as it was.
        StartTests.Pane().lstLanguagePri.SelectedIndex = 3
        Assert.Equal("Fifty-Five and Five Paisa Only", Cell("AMOUNT_WORDS_LABEL3").Text)
    End Sub
End Class
