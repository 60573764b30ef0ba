' Builds three Excel reports (by customer, by sales date and by sales representative) from the
' invoice data and runs the date-range and name-picker controls that feed them. Each report method
' shows its template sheet, writes the date range, refills the invoice rows, applies this form's
' binding-source filter, copies the totals and sorts the table. It then hides unchecked columns
' while lowering a print zoom, copies the sheet, turns the copy's table into a plain range,
' subtotals and formats it, re-hides the template and sets the copy's print area. changeDuration
' sets a pair of date pickers from a preset and reruns searchInvoice. The select buttons clear
' oNameToAdd, open a picker dialog, then let listNames merge oNameToAdd into a list box.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the customer report from dateFromCust, dateToCust and the six entries of
    ''' lstReportFieldsCust, leaving a subtotalled copy of the template sheet for printing.
    ''' </summary>
    Public Sub customerReport()
        ' Print zoom passed to setPrintArea; each visible column takes 3 off, so all six shown
        ' gives 100 - 18 = 82 and none shown leaves 100.
        Dim zoomValue As Integer = 100

        ' The template is made visible and activated first because Range.Select and the later
        ' ActiveSheet calls only work on the active sheet.
        With Globals.customersReport
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()
            .Range("B7").Value = dateFromCust.Value
            .Range("B8").Value = dateToCust.Value

            ' Rows are reloaded and the bindings reset before the filter is assigned, so the
            ' filter is applied to fresh data.
            .InvoiceMainTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            .InvoiceMainBindingSource.ResetBindings(False)
            ' The sheet's own binding source takes the filter string currently set on this form's
            ' InvoiceMainBindingSource, so the report rows match the form's search.
            .InvoiceMainBindingSource.Filter = InvoiceMainBindingSource.Filter 'Dim filter as the applied one

            'Populate Totals
            .Range("I4").Value = .SUBTOTAL_CLR.Value
            .Range("I6").Value = .TAX_CLR.Value
            .Range("J6").Value = .DISCOUNT_CLR.Value
            .Range("I8").Value = .GRAND_CLR.Value

            'Sort all the records by customer
            .ListObjects("customerReportTable").Sort.SortFields.Clear()
            ' Sorting descending on the customer column keeps each customer's rows together, which
            ' the Subtotal step below relies on. Header xlYes keeps the header row out of the
            ' sort.
            .ListObjects("customerReportTable").Sort.SortFields.Add( _
                .Range("customerReportTable[[#All],[Customer (Bill To)]]"), _
                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                , Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("customerReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With

            'select column
            Dim secWs As String
            ' Entries map to columns by index: 0 to F, 1 to G, 2 to H, 3 to D, 4 to E and 5 to C.
            ' With only entries 0 and 3 checked, F and D stay shown, the rest are hidden and the
            ' zoom becomes 100 - 6 = 94.
            If lstReportFieldsCust.GetItemChecked(0) = True Then
                .Range("F1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("F1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsCust.GetItemChecked(1) = True Then
                .Range("G1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("G1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsCust.GetItemChecked(2) = True Then
                .Range("H1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("H1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsCust.GetItemChecked(3) = True Then
                .Range("D1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("D1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsCust.GetItemChecked(4) = True Then
                .Range("E1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("E1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsCust.GetItemChecked(5) = True Then
                .Range("C1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("C1").EntireColumn.Hidden = True
            End If

            'Select all the records from the first to last
            .Range("customerReportTable[#All]").Select()

            'Copy the report worksheet
            .Copy()
            ' Worksheet.Copy with no arguments puts the copy in a new workbook and makes it
            ' active, so from here ActiveSheet is the copy, not the template.
            secWs = .Application.ActiveSheet.ListObjects(1).Name
            ' Unlist turns the copy's table into an ordinary range, because Excel's Subtotal
            ' cannot run on a table.
            .Application.ActiveSheet.ListObjects(1).Unlist()

            'Group and sub total the amount columns
            .Application.Selection.Subtotal(GroupBy:=9, [Function]:=-4157, TotalList:={6, 7, 8, 10}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            'Select Range I10 For Formatting
            .Application.ActiveSheet.Range("I10").Select()
            ' formatTable is passed the single cell I10 of the copy as the current selection.
            formatTable(.Application.Selection)
            'Company name
            .Application.ActiveSheet.Range("A1").Value = GlobalVariables.defaultCompany
            ' xlSheetVeryHidden hides the template so it cannot be unhidden from Excel's own
            ' menus. The next run makes it visible again at the start.
            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden


            ' The zoom worked out from the visible columns goes to setPrintArea together with the
            ' copy.
            setPrintArea(.Application.ActiveSheet, zoomValue)


        End With
    End Sub

    ''' <summary>
    ''' Same flow as customerReport, but for the sales table sorted by invoice date, with its totals
    ''' one column to the right (J and K).
    ''' </summary>
    Public Sub salesReport()
        Dim zoomValue As Integer = 100

        ' Excel's Range addressing is case-insensitive, so "j4" below is the same cell as "J4".
        With Globals.salesReport
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()
            .Range("B7").Value = dateFrom.Value
            .Range("B8").Value = dateTo.Value

            .InvoiceMainTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            .InvoiceMainBindingSource.ResetBindings(False)
            .InvoiceMainBindingSource.Filter = InvoiceMainBindingSource.Filter 'Dim filter as the applied one

            'Populate Totals
            .Range("j4").Value = .SUBTOTAL_SLR.Value
            .Range("J6").Value = .TAX_SLR.Value
            .Range("K6").Value = .DISCOUNT_SLR.Value
            .Range("J8").Value = .GRAND_SLR.Value

            'Sort all the records by invoice date
            .ListObjects("salesReportTable").Sort.SortFields.Clear()
            ' Descending order on Invoice Date puts the newest invoices first.
            .ListObjects("salesReportTable").Sort.SortFields.Add( _
                .Range("salesReportTable[[#All],[Invoice Date]]"), _
                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                , Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("salesReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With


            'select column
            Dim secWs As String
            ' Seven entries map by index: 0 to F, 1 to G, 2 to I, 3 to D, 4 to E, 5 to C and 6 to
            ' H. Each shown column takes 2 off the zoom except E, which takes 3, so all seven
            ' shown gives 100 - 15 = 85.
            If lstReportFieldsSales.GetItemChecked(0) = True Then
                .Range("F1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("F1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(1) = True Then
                .Range("G1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("G1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(2) = True Then
                .Range("I1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("I1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(3) = True Then
                .Range("D1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("D1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(4) = True Then
                .Range("E1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("E1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(5) = True Then
                .Range("C1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("C1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSales.GetItemChecked(6) = True Then
                .Range("H1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("H1").EntireColumn.Hidden = True
            End If

            'Select all the records from the first to last
            .Range("salesReportTable[#All]").Select()

            'Copy the report worksheet
            .Copy()
            secWs = .Application.ActiveSheet.ListObjects(1).Name
            .Application.ActiveSheet.ListObjects(1).Unlist()

            'Group and sub total the amount columns
            .Application.Selection.Subtotal(GroupBy:=10, [Function]:=-4157, TotalList:={6, 7, 8, 9, 11}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            'Select Range I10 For Formatting
            .Application.ActiveSheet.Range("I10").Select()
            formatTable(.Application.Selection)
            'Company name
            .Application.ActiveSheet.Range("A1").Value = GlobalVariables.defaultCompany
            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden


            setPrintArea(.Application.ActiveSheet, zoomValue)


        End With
    End Sub

    ''' <summary>
    ''' Same flow as customerReport for the sales representative table, sorted descending by Sales
    ''' Representative, with the same subtotal columns.
    ''' </summary>
    Public Sub srReport()
        Dim zoomValue As Integer = 100

        With Globals.srReport
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()
            .Range("B7").Value = dateFromSR.Value
            .Range("B8").Value = dateToSR.Value

            .InvoiceMainTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoiceMain)
            .InvoiceMainBindingSource.ResetBindings(False)
            .InvoiceMainBindingSource.Filter = InvoiceMainBindingSource.Filter 'Dim filter as the applied one

            'Populate Totals
            .Range("I4").Value = .SUBTOTAL_SR.Value
            .Range("I6").Value = .TAX_SR.Value
            .Range("J6").Value = .DISCOUNT_SR.Value
            .Range("I8").Value = .GRAND_SR.Value

            'Sort all the records by sales representative
            .ListObjects("srReportTable").Sort.SortFields.Clear()
            .ListObjects("srReportTable").Sort.SortFields.Add( _
                .Range("srReportTable[[#All],[Sales Representative]]"), _
                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                , Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("srReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With

            'select column
            Dim secWs As String
            ' Five entries map by index: 0 to F, 1 to G, 2 to H, 3 to D and 4 to E. F and E take 3
            ' off the zoom and the others take 2, so all five shown gives 100 - 12 = 88.
            If lstReportFieldsSR.GetItemChecked(0) = True Then
                .Range("F1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("F1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSR.GetItemChecked(1) = True Then
                .Range("G1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("G1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSR.GetItemChecked(2) = True Then
                .Range("H1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("H1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSR.GetItemChecked(3) = True Then
                .Range("D1").EntireColumn.Hidden = False
                zoomValue -= 2
            Else
                .Range("D1").EntireColumn.Hidden = True
            End If
            If lstReportFieldsSR.GetItemChecked(4) = True Then
                .Range("E1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("E1").EntireColumn.Hidden = True
            End If

            'Select all the records from the first to last
            .Range("srReportTable[#All]").Select()

            'Copy the report worksheet
            .Copy()
            secWs = .Application.ActiveSheet.ListObjects(1).Name
            .Application.ActiveSheet.ListObjects(1).Unlist()

            'Group and sub total the amount columns
            .Application.Selection.Subtotal(GroupBy:=9, [Function]:=-4157, TotalList:={6, 7, 8, 10}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            'Select Range I10 For Formatting
            .Application.ActiveSheet.Range("I10").Select()
            formatTable(.Application.Selection)
            'Company name
            .Application.ActiveSheet.Range("A1").Value = GlobalVariables.defaultCompany
            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden

            setPrintArea(.Application.ActiveSheet, zoomValue)


        End With
    End Sub

    Private Sub cmbDurationCust_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDurationCust.SelectedIndexChanged
        changeDuration(Me.cmbDurationCust, Me.dateFromCust, Me.dateToCust)
    End Sub

    ''' <summary>
    ''' Clears anyTime and locks both pickers, then fills them for the selected preset and reruns
    ''' searchInvoice. An index with no matching case, such as -1 when nothing is selected, leaves
    ''' the dates unchanged but still searches with the pickers locked.
    ''' </summary>
    Public Sub changeDuration(comboDuration As ComboBox, dateStart As DateTimePicker, dateEnd As DateTimePicker)
        Dim ndate1 As Date, ndate2 As Date
        Dim ndate3 As Date, ndate4 As Date, ndate5 As Date
        anyTime = False
        dateStart.Enabled = False
        dateEnd.Enabled = False

        Select Case comboDuration.SelectedIndex

            Case 0  'For Today
                dateStart.Value = Today
                dateEnd.Value = Today
            Case 1  'For Yesterday
                dateStart.Value = Today.AddDays(-1)
                dateEnd.Value = Today.AddDays(-1)
            Case 2  'Last seven days
                ' Both ends are inclusive, so going back 6 days gives seven days, for example the
                ' 9th through the 15th. Thirty days likewise uses -29.
                dateStart.Value = Today.AddDays(-6)
                dateEnd.Value = Today
            Case 3  'Last Thirty Days
                dateStart.Value = Today.AddDays(-29)
                dateEnd.Value = Today
            Case 4  'for this Month
                ndate1 = New Date(Date.Now.Year, Date.Now.Month, 1)
                dateStart.Value = ndate1
                ' The end is the first of the next month minus a day, so it follows the month's
                ' real length: day 30 in a 30-day month, day 31 in a 31-day month.
                dateEnd.Value = ndate1.AddMonths(1).AddDays(-1)
            Case 5  'for last Month
                ndate3 = New Date(Date.Now.Year, Date.Now.Month, 1)
                ndate4 = ndate3
                ' Going back one month from the first of this month gives the first of last month.
                ' The end is then computed the same way as in case 4.
                ndate2 = ndate4.AddMonths(-1)
                dateStart.Value = ndate2
                dateEnd.Value = ndate2.AddMonths(1).AddDays(-1)
            Case 6  'For Last Year
                ' Spans the last 365 days, not the previous calendar year. Date.Now keeps the
                ' current time of day on the start date, while the other cases use Today at
                ' midnight.
                ndate5 = Date.Now.AddDays(-365)
                dateStart.Value = ndate5
                dateEnd.Value = Today
            Case 7  'For Anytime
                ' Anytime unlocks the pickers for manual dates and returns before searchInvoice,
                ' so no search runs until something else triggers it.
                anyTime = True
                dateStart.Enabled = True
                dateEnd.Enabled = True
                Exit Sub
        End Select

        searchInvoice()
    End Sub

    ''' <summary>
    ''' Adds whatever is in oNameToAdd to lstName. An empty string does nothing, a string without
    ''' commas is one name, and a string with commas is a list.
    ''' </summary>
    Public Sub listNames(lstName As System.Windows.Forms.ListBox)
        Dim nameAr As String()
        Dim nameWkstn As String
        'Add names
        If oNameToAdd <> "" Then
            If oNameToAdd.Contains(",") = False Then
                ' A single duplicate name stops with an alert. The alert form is created only to
                ' read its label text and is never shown.
                If lstName.Items.Contains(oNameToAdd) Then
                    Dim frmAlert As New frmAlrtLbl
                    message.Show(frmAlert.lblAlrtTxtCustomerAlrdyAdd.Text, MessageBoxButtons.OK)
                    frmAlert = Nothing
                    Exit Sub
                End If
                lstName.Items.Add(oNameToAdd)
            Else
                ' Mid drops the last character before splitting, so "A,B," becomes "A,B" and
                ' yields A and B. In this branch, names already in the list are skipped silently.
                nameWkstn = Mid(oNameToAdd, 1, oNameToAdd.Length - 1)
                nameAr = nameWkstn.Split(",")
                For Each name As String In nameAr
                    If lstName.Items.Contains(name) = False Then _
                        lstName.Items.Add(name)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' oNameToAdd is cleared first so a name left from an earlier pick is not added again after the
    ''' dialog closes.
    ''' </summary>
    Private Sub btnCustomerSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerSelect.Click
        'Add customer
        oNameToAdd = ""
        Dim addToList As New frmDBAddToList
        With addToList
            ' Removing index 1 three times drops the original tabs 1, 2 and 3, leaving only the
            ' original tab 0.
            .tabLists.TabPages.RemoveAt(1)
            .tabLists.TabPages.RemoveAt(1)
            .tabLists.TabPages.RemoveAt(1)
            ' ShowDialog blocks until the picker closes. A modal form is only hidden on close, so
            ' Dispose frees it here.
            .ShowDialog()
            .Dispose()
        End With
        listNames(Me.lstCustomer)

    End Sub

    Private Sub cmbDurationSR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDurationSR.SelectedIndexChanged
        changeDuration(Me.cmbDurationSR, Me.dateFromSR, Me.dateToSR)
    End Sub

    Private Sub btnSRSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSRSelect.Click
        'Add sales representative
        oNameToAdd = ""
        Dim addToList As New frmDBAddToList
        With addToList
            ' Removing 0, then 1, then 1 drops the original tabs 0, 2 and 3, leaving only the
            ' original tab 1.
            .tabLists.TabPages.RemoveAt(0)
            .tabLists.TabPages.RemoveAt(1)
            .tabLists.TabPages.RemoveAt(1)
            .ShowDialog()
            .Dispose()
        End With
        listNames(Me.lstSalesRep)
    End Sub

    Private Sub btnSelectItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectItem.Click
        'Add item
        oNameToAdd = ""
        Dim addToList As New frmDBAddToList
        With addToList
            ' Removing 0, 0, then 1 drops the original tabs 0, 1 and 3, leaving only the original
            ' tab 2.
            .tabLists.TabPages.RemoveAt(0)
            .tabLists.TabPages.RemoveAt(0)
            .tabLists.TabPages.RemoveAt(1)
            .ShowDialog()
            .Dispose()
        End With
        listNames(Me.lstItems)
    End Sub

    ''' <summary>
    ''' Item durations use the same preset rules as the customer and representative pickers.
    ''' </summary>
    Private Sub cmbDurationItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDurationItem.SelectedIndexChanged
        changeDuration(Me.cmbDurationItem, Me.dateFromItem, Me.dateToItem)
    End Sub
End Class
