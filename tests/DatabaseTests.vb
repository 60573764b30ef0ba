Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters

''' <summary>
''' The adapters as the program calls them, on the database the start creates beside the
''' workbook document.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Inserts one InvoiceMain row in which only the invoice number varies, so two calls with the
    ''' same number collide. The untouched invoice 502 later reads back subtotal 100, grand total
    ''' 95, paid 40, balance due 55 and shipment 0 from these fixed arguments.
    ''' </summary>
    Private Shared Sub InsertInvoice(ByVal adapter As InvoiceMainTableAdapter, ByVal invoiceNo As String)
        adapter.Insert(invoiceNo, "Demo Company 1", Date.Today, Date.Today, "PO-1", Date.Today, "1", "Cash", "", "", "", "", "", 100, "", "", "", "", 5, 10, 95, "Cash", "No Shipment", "", "English", "", 0, 40, 55)
    End Sub

    <Fact>
    Public Sub InvoiceUpdateQueriesChangeOnlyTheirInvoice()
        ' The body runs through Workbook.Run, as in each test here, and calls Workbook.Start
        ' before it uses an adapter.
        Workbook.Run(AddressOf InvoiceUpdateQueries)
    End Sub

    Private Shared Sub InvoiceUpdateQueries()
        Workbook.Start()
        Dim adapter As New InvoiceMainTableAdapter
        InsertInvoice(adapter, "501")
        InsertInvoice(adapter, "502")
        ' Each update query must report exactly one changed row, the row of invoice 501, while
        ' invoice 502 stays as inserted.
        Assert.Equal(1, adapter.UpdatePaymentAndDues(95, 0, "501"))
        Assert.Equal(1, adapter.UpdateShipCost(12.5, 107.5, 12.5, "501"))
        Assert.Equal(1, adapter.UpdateFieldsValue(200, 10, 20, 190, 77.5, "501"))
        Dim first As DataRow = Workbook.Query("SELECT * FROM InvoiceMain WHERE InvoiceNo = '501'").Rows(0)
        ' The read-back holds 95 paid from the first query, 12.5 shipment from the second, and
        ' 200, 10, 20, 190 and 77.5 from the third. The values are compared as Objects, so these
        ' columns must come back as Double for the arrays to match.
        Assert.Equal({200.0, 10.0, 20.0, 190.0, 95.0, 77.5, 12.5}, {first("SubTotal"), first("TaxAmount"), first("DiscountAmount"), first("GrandTotal"), first("TotalPaidAmount"), first("TotalBalanceDue"), first("ShipmentAmount")})
        Dim second As DataRow = Workbook.Query("SELECT * FROM InvoiceMain WHERE InvoiceNo = '502'").Rows(0)
        ' Invoice 502 keeps every inserted value, which shows that each query's filter matches
        ' only the invoice number it is given.
        Assert.Equal({100.0, 95.0, 40.0, 55.0, 0.0}, {second("SubTotal"), second("GrandTotal"), second("TotalPaidAmount"), second("TotalBalanceDue"), second("ShipmentAmount")})
    End Sub

    <Fact>
    Public Sub RepeatedInvoiceNumberIsRefusedInTheWordsTheSaveLooksFor()
        Workbook.Run(AddressOf RepeatedInvoiceNumber)
    End Sub

    Private Shared Sub RepeatedInvoiceNumber()
        Workbook.Start()
        Dim adapter As New InvoiceMainTableAdapter
        InsertInvoice(adapter, "601")
        ' Only the text of the failure is checked. ToString includes any inner exceptions, so the
        ' words may come from the provider's own exception.
        Dim refused As Exception = Assert.ThrowsAny(Of Exception)(Sub() InsertInvoice(adapter, "601"))
        Assert.Contains("duplicate values", refused.ToString())
        ' COUNT(*) comes back as a Long, hence 1L. The refused insert left the first row as the
        ' only one.
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM InvoiceMain WHERE InvoiceNo = '601'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub StockIsReadAndWrittenByProduct()
        Workbook.Run(AddressOf Stock)
    End Sub

    Private Shared Sub Stock()
        Workbook.Start()
        Dim adapter As New ProductsTableAdapter
        ' The last two arguments are the stock count and the level to warn at: Pen 10 and 2, Ink 7
        ' and 1.
        adapter.Insert("Pen", "12.50", "15", True, "Blue pen", "Yes", 10, 2)
        adapter.Insert("Ink", "4.00", "5", False, "Ink bottle", "Yes", 7, 1)
        ' The IDs are assigned by the database, so they are read back in ID order. Pen, inserted
        ' first, is row 0.
        Dim ids As DataTable = Workbook.Query("SELECT ID FROM Products ORDER BY ID")
        Dim pen As Integer = CInt(ids.Rows(0)(0)), ink As Integer = CInt(ids.Rows(1)(0))
        ' UpdateStock takes the new count first and the product ID second, and changes one row.
        Assert.Equal(1, adapter.UpdateStock(7, pen))
        Assert.Equal(7, adapter.GetDataByStock(pen).Rows(0).Item("StockCount"))
        Assert.Equal(7, adapter.GetDataByStock(ink).Rows(0).Item("StockCount"))
        ' The warn level of 2 survives the stock update untouched.
        Assert.Equal(2, adapter.GetDataByStock(pen).Rows(0).Item("StockWarnAt"))
    End Sub

    <Fact>
    Public Sub ProfileUpdateMatchesOnlyTheOriginalValue()
        Workbook.Run(AddressOf ProfileUpdate)
    End Sub

    Private Shared Sub ProfileUpdate()
        Workbook.Start()
        Dim adapter As New ProfileTableAdapter
        Dim current As Integer = adapter.GetProfileID(2).Rows(0).Item("defaultProfile")
        ' Update matches on the original defaultProfile value. A wrong original matches nothing,
        ' returns 0 and leaves the row unchanged.
        Assert.Equal(0, adapter.Update(5, 2, current + 1))
        Assert.Equal(current, adapter.GetProfileID(2).Rows(0).Item("defaultProfile"))
        Assert.Equal(1, adapter.Update(5, 2, current))
        Assert.Equal(5, adapter.GetProfileID(2).Rows(0).Item("defaultProfile"))
        ' Profile 1 keeps its value of 1, so the update touched only the ID it was given.
        Assert.Equal(1, adapter.GetProfileID(1).Rows(0).Item("defaultProfile"))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesTheTablesWhoseAdapterIsSet()
        Workbook.Run(AddressOf UpdateAll)
    End Sub

    Private Shared Sub UpdateAll()
        Workbook.Start()
        Dim data As New Excel_Billing_Software_DB1DataSet
        Dim currencies As New CurrencyTableAdapter
        Dim modes As New PaymentModeTableAdapter
        currencies.Fill(data.Currency)
        modes.Fill(data.PaymentMode)
        Dim before As Integer = data.Currency.Rows.Count
        ' One Currency row is changed, one deleted and one added, and a PaymentMode row is deleted
        ' as well.
        data.Currency.Rows(0).Item("Name") = "Changed"
        data.Currency.Rows(1).Delete()
        Dim added As DataRow = data.Currency.NewRow()
        added("Name") = "Yen"
        data.Currency.Rows.Add(added)
        data.PaymentMode.Rows(0).Delete()

        ' Only the Currency adapter is set on the manager, so the PaymentMode deletion is not sent
        ' to the database.
        Dim manager As New TableAdapterManager With {.CurrencyTableAdapter = currencies, .UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete}
        ' The count is 3: one update, one insert and one delete, all in Currency.
        Assert.Equal(3, manager.UpdateAll(data))

        Dim saved As DataTable = Workbook.Query("SELECT Name FROM Currency ORDER BY ID")
        ' The count is the same as before: one row deleted and one row added.
        Assert.Equal(before, saved.Rows.Count)
        Assert.Equal("Changed", saved.Rows(0)(0))
        ' The new row gets the highest ID, so it sorts last.
        Assert.Equal("Yen", saved.Rows(saved.Rows.Count - 1)(0))
        ' PaymentMode was not saved and still holds its Cash entry.
        Assert.Contains(Of Object)("Cash", Workbook.Query("SELECT Type FROM PaymentMode").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub
End Class
