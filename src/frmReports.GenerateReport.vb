' Narrows the invoice binding sources to the names the user picked on the selected report tab,
' then checks that the tab's grid has rows and runs that tab's report routine. Tab index picks
' both the list boxes read and the report method called, so indexes 0 to 5 must match between
' searchInvoiceAllTime and btnGenReport_Click. Selections become DataView-style "Column IN
' ('a','b')" filter strings. The Excel page layout for a report sheet is set by setPrintArea
' through late-bound calls.
Imports Microsoft.Office.Interop

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the filters from scratch on each call, so an earlier tab's criteria never carry
    ''' over. If the selected tab's list is empty, its binding source is left with no filter and
    ''' shows every row.
    ''' </summary>
    Public Sub searchInvoiceAllTime()
        ' All three sources are cleared, even though each tab filters only one of them. This stops
        ' a filter left from another tab from hiding rows in the current report.
        InvoiceMainBindingSource.Filter = Nothing
        InvoiceBodyBindingSource.Filter = Nothing
        InvoicePaymentBindingSource.Filter = Nothing

        ' Tabs 0, 1, 2 and 5 filter the invoice header, tab 3 filters the invoice lines, and tab 4
        ' filters the payments.
        Select Case tabReports.SelectedIndex
            Case 0
                If lstFinalCompanySales.Items.Count > 0 Then
                    Dim finalCommSalesValue As String = ""

                    For Each complbItem As String In lstFinalCompanySales.Items
                        ' Each entry is wrapped in single quotes, and any quote inside it is
                        ' doubled to escape it in the filter expression. For example, the items A
                        ' and O'Neil build "'A','O''Neil',".
                        finalCommSalesValue += "'" & complbItem.Replace("'", "''") & "',"
                    Next

                    ' Mid is 1-based, so this keeps every character but the last and drops the
                    ' trailing comma. "'A','B'," becomes "'A','B'". This is only reached when the
                    ' list has at least one item, so the length is never zero here.
                    finalCommSalesValue = Mid(finalCommSalesValue, 1, finalCommSalesValue.Length - 1)

                    InvoiceMainBindingSource.Filter = "CompanyName IN (" + finalCommSalesValue + ")"
                End If
            Case 1
                If lstCustomer.Items.Count > 0 Then
                    Dim CustomerSalesValueComp As String = ""

                    For Each custlbItem As String In lstCustomer.Items
                        CustomerSalesValueComp += "'" & custlbItem.Replace("'", "''") & "',"
                    Next

                    CustomerSalesValueComp = Mid(CustomerSalesValueComp, 1, CustomerSalesValueComp.Length - 1)

                    InvoiceMainBindingSource.Filter = "CustomerCompany IN (" + CustomerSalesValueComp + ")"
                End If
                ' The company list can add to the customer filter from the step above. Both lists
                ' in use give "CustomerCompany IN (...) AND CompanyName IN (...)".
                If lstFinalCompanyCust.Items.Count > 0 Then
                    Dim finalCommCustValue As String = ""

                    For Each complItem As String In lstFinalCompanyCust.Items
                        finalCommCustValue += "'" & complItem.Replace("'", "''") & "',"
                    Next

                    finalCommCustValue = Mid(finalCommCustValue, 1, finalCommCustValue.Length - 1)

                    ' The filter is still Nothing here only when the customer list was empty,
                    ' because it was cleared at the top of the method. In that case the company
                    ' clause stands alone.
                    If InvoiceMainBindingSource.Filter Is Nothing Then
                        InvoiceMainBindingSource.Filter = "CompanyName IN (" + finalCommCustValue + ")"
                    Else
                        InvoiceMainBindingSource.Filter += " AND CompanyName IN (" + finalCommCustValue + ")"
                    End If
                End If
            ' Tab 2 follows the same pattern as tab 1. It puts the sales-rep clause first and adds
            ' the company clause with AND.
            Case 2
                If lstSalesRep.Items.Count > 0 Then
                    Dim SalesRepValue As String = ""

                    For Each slsRepItem As String In lstSalesRep.Items
                        SalesRepValue += "'" & slsRepItem.Replace("'", "''") & "',"
                    Next

                    SalesRepValue = Mid(SalesRepValue, 1, SalesRepValue.Length - 1)

                    InvoiceMainBindingSource.Filter = "SalesRep IN (" + SalesRepValue + ")"
                End If
                If lstFinalCompanySR.Items.Count > 0 Then
                    Dim finalCommSRValue As String = ""

                    For Each complItem As String In lstFinalCompanySR.Items
                        finalCommSRValue += "'" & complItem.Replace("'", "''") & "',"
                    Next

                    finalCommSRValue = Mid(finalCommSRValue, 1, finalCommSRValue.Length - 1)

                    If InvoiceMainBindingSource.Filter Is Nothing Then
                        InvoiceMainBindingSource.Filter = "CompanyName IN (" + finalCommSRValue + ")"
                    Else
                        InvoiceMainBindingSource.Filter += " AND CompanyName IN (" + finalCommSRValue + ")"
                    End If

                End If
            Case 3
                If lstItems.Items.Count > 0 Then
                    Dim itemsSlctdValue As String = ""

                    For Each itemlbItem As String In lstItems.Items
                        itemsSlctdValue += "'" & itemlbItem.Replace("'", "''") & "',"
                    Next

                    itemsSlctdValue = Mid(itemsSlctdValue, 1, itemsSlctdValue.Length - 1)

                    ' Item names are matched against the invoice-line source, not the invoice
                    ' header.
                    InvoiceBodyBindingSource.Filter = "Items IN (" + itemsSlctdValue + ")"
                End If
            Case 4
                If lstPayment.Items.Count > 0 Then
                    Dim paymntSlctdValue As String = ""

                    For Each pymntlbItem As String In lstPayment.Items
                        paymntSlctdValue += "'" & pymntlbItem.Replace("'", "''") & "',"
                    Next

                    paymntSlctdValue = Mid(paymntSlctdValue, 1, paymntSlctdValue.Length - 1)

                    ' Payment modes filter the payment source, which tab 4 checks through
                    ' gridPayment.
                    InvoicePaymentBindingSource.Filter = "PaymentMode IN (" + paymntSlctdValue + ")"
                End If
            Case 5
                Dim finalCommValue As String = ""
                If lstFinalCompany.Items.Count > 0 Then
                    For Each complItem As String In lstFinalCompany.Items
                        finalCommValue += "'" & complItem.Replace("'", "''") & "',"
                    Next

                    finalCommValue = Mid(finalCommValue, 1, finalCommValue.Length - 1)

                    InvoiceMainBindingSource.Filter = "CompanyName IN (" + finalCommValue + ")"
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Each tab runs the same steps: filter, check for rows, then build the report. An empty grid
    ''' shows that tab's alert and exits, so reportCreated stays unchanged and the form stays open.
    ''' </summary>
    Private Sub btnGenReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenReport.Click
        Select Case tabReports.SelectedIndex
            Case 0
                ' The list-box filters are applied only when no duration is chosen. When a
                ' duration is set, this handler leaves the binding sources as they are.
                If cmbDuration.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                If gridReport.Rows.Count = 0 Then
                    ' The alert form is created only to read the localized text of one of its
                    ' labels. It is never shown.
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoSaleRecord.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                salesReport()
            Case 1
                If cmbDurationCust.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                If gridReport.Rows.Count = 0 Then
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoCustomerSale.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                customerReport()
            Case 2
                If cmbDurationSR.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                If gridReport.Rows.Count = 0 Then
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoSaleRep.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                srReport()
            Case 3
                If cmbDurationItem.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                ' Tabs 3 and 4 check their own grids, gridItems and gridPayment. The other tabs
                ' all check gridReport.
                If gridItems.Rows.Count = 0 Then
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoProdItem.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                productsReport()
            Case 4
                If cmbDurationPay.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                If gridPayment.Rows.Count = 0 Then
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoPayRec.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                paymentReport()
            Case 5
                If cmbDurationCompany.Text.Trim = "" Then
                    Call searchInvoiceAllTime()
                End If
                If gridReport.Rows.Count = 0 Then
                    Dim frmShowAlrtlbl As New frmAlrtLbl
                    message.Show(frmShowAlrtlbl.lblAlrtTxtNoCmpnySaleRec.Text, Windows.Forms.MessageBoxButtons.OK)
                    frmShowAlrtlbl = Nothing
                    Exit Sub
                End If
                companyReport()
        End Select
        ' reportCreated is True while Close runs. When the form stays open, it is set back to
        ' False right away, so a later click starts from False.
        reportCreated = True
        If chkCloseReport.Checked Then
            Me.Close()
        Else
            reportCreated = False
        End If
    End Sub
    ''' <summary>
    ''' reportSheet is typed as Object, so every member below is resolved by late binding at run
    ''' time. zoomValue is assigned directly to PageSetup.Zoom.
    ''' </summary>
    Public Sub setPrintArea(ByVal reportSheet As Object, ByVal zoomValue As Integer)
        ' Any property that fails is skipped without notice, and the rest still run. For example,
        ' an out-of-range zoomValue leaves the old zoom in place with no error raised.
        On Error Resume Next
        ' Clearing the title rows and columns first means no repeated heading rows carry over from
        ' an earlier layout.
        With reportSheet.PageSetup
            .PrintTitleRows = ""
            .PrintTitleColumns = ""
        End With
        With reportSheet.PageSetup
            .PrintArea = ""
            .LeftHeader = ""
            .CenterHeader = ""
            .RightHeader = ""
            .LeftFooter = ""
            .CenterFooter = ""
            .RightFooter = ""
            ' InchesToPoints converts inches at 72 points per inch. The 0.25-inch side margins are
            ' 18 points, the 0.5-inch top and bottom margins are 36 points, and the 0.3-inch
            ' header and footer margins are 21.6 points.
            .LeftMargin = reportSheet.Application.InchesToPoints(0.25)
            .RightMargin = reportSheet.Application.InchesToPoints(0.25)
            .TopMargin = reportSheet.Application.InchesToPoints(0.5)
            .BottomMargin = reportSheet.Application.InchesToPoints(0.5)
            .HeaderMargin = reportSheet.Application.InchesToPoints(0.3)
            .FooterMargin = reportSheet.Application.InchesToPoints(0.3)
            .PrintHeadings = False
            .PrintGridlines = False
            ' The print quality is set to 600 dpi. Orientation and paper size below use the Excel
            ' interop enums from the import.
            .PrintQuality = 600
            .CenterHorizontally = True
            .CenterVertically = False
            .Orientation = Excel.XlPageOrientation.xlLandscape
            .Draft = False
            .PaperSize = Excel.XlPaperSize.xlPaperA4
            .BlackAndWhite = False
            ' Setting a numeric Zoom makes Excel scale by percent, so the caller controls how much
            ' of a landscape A4 page the report fills.
            .Zoom = zoomValue
            .OddAndEvenPagesHeaderFooter = False
            .DifferentFirstPageHeaderFooter = False
            .ScaleWithDocHeaderFooter = True
            .AlignMarginsHeaderFooter = False

            ' Even-page and first-page headers are blanked as well. A leftover value there could
            ' still print if those header options were later turned on.
            .EvenPage.LeftHeader.Text = ""
            .EvenPage.CenterHeader.Text = ""
            .EvenPage.RightHeader.Text = ""
            .EvenPage.LeftFooter.Text = ""
            .EvenPage.CenterFooter.Text = ""
            .EvenPage.RightFooter.Text = ""
            .FirstPage.LeftHeader.Text = ""
            .FirstPage.CenterHeader.Text = ""
            .FirstPage.RightHeader.Text = ""
            .FirstPage.LeftFooter.Text = ""
            .FirstPage.CenterFooter.Text = ""
            .FirstPage.RightFooter.Text = ""
        End With
        ' Runs an Excel 4 macro command that turns on display of the ribbon in the Excel window.
        reportSheet.Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
    End Sub
End Class
