' Sets up the invoice form's search tab and its filter choices. On load the form fills the dataset
' tables, selects a search category and, through chained SelectedIndexChanged handlers, runs
' searchInvoice over a default date range. The category combo decides which input panels show:
' date categories go through cmbDuration, whose handler sets dateFrom and dateTo and then
' searches, while other categories offer operators, with Between showing a second input.
' oQueryBetween orders two bounds before placing them in a query format string.
Partial Class frmInvoice
    Inherits System.Windows.Forms.Form

    Private Sub frmInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oPrindAndLoadMultiple = False
        Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        Me.CompanyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Company)
        Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
        Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)
        Me.InvoiceShipmentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceShipment)
        Me.InvoiceFieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceFields)
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)
        Me.InvoiceBodyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceBody)
        Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        ' When this changes the index, cmbRecordsBy_SelectedIndexChanged runs and leads to a This
        ' Week search, so the status count below is read after that search.
        cmbRecordsBy.SelectedIndex = 1
        tabInvoice.SelectTab("search")
        lblStatus.Text = "Status: " & gridInvoice.Rows.Count & " Invoice Found!"
        cmbContains.Focus()
        cmbContains.SelectAll()
        ' When chkPayment returns True, the client and invoice panels and the fields, item and
        ' shipment navigators are disabled; otherwise they are re-enabled.
        If chkPayment() Then
            panelClient.Enabled = False
            panelInvoice.Enabled = False
            bnFields.Enabled = False
            bnItem.Enabled = False
            bnShipment.Enabled = False
        Else
            panelClient.Enabled = True
            panelInvoice.Enabled = True
            bnFields.Enabled = True
            bnItem.Enabled = True
            bnShipment.Enabled = True
        End If

    End Sub


    Private Sub cmbRecordsBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRecordsBy.SelectedIndexChanged
        btnResetFilter.Visible = False
        ' Clearing the previous filter first means each category change starts from the unfiltered
        ' invoice list.
        InvoiceMainBindingSource.Filter = Nothing

        ' Categories 1, 2 and 13 are searched by date range; all others take a typed value with an
        ' operator.
        If cmbRecordsBy.SelectedIndex = 1 Or cmbRecordsBy.SelectedIndex = 2 Or cmbRecordsBy.SelectedIndex = 13 Then
            panelDate.Visible = True
            panelDate.BringToFront()
            ' Index 2 is "This Week". Changing it raises cmbDuration_SelectedIndexChanged, which
            ' runs the search. If it is already 2, the search is run directly.
            If cmbDuration.SelectedIndex = 2 Then
                searchInvoice()
            Else
                cmbDuration.SelectedIndex = 2
            End If

        Else
            panelOperator.Visible = True
            panelOperator.BringToFront()
            panelContains.Visible = True
            panelContains.BringToFront()
            cmbOperator.Items.Clear()
            cmbOperator.Items.Add("Equals")
            cmbOperator.Items.Add("Contains")
            cmbOperator.SelectedIndex = 1
            cmbContains.Focus()
            ' Categories 0 and 3 swap the text operators for comparison operators, defaulting to
            ' Equals; setting SelectedIndex raises cmbOperator_SelectedIndexChanged, which hides
            ' the Between panel.
            If (cmbRecordsBy.SelectedIndex = 3) Or (cmbRecordsBy.SelectedIndex = 0) Then
                cmbOperator.Items.Clear()
                cmbOperator.Items.Add("Equals")
                cmbOperator.Items.Add("Between")
                cmbOperator.Items.Add("Is Greater Than [>=]")
                cmbOperator.Items.Add("Is Less Than [<=]")
                cmbOperator.SelectedIndex = 0
                panelOperator.Visible = True
                panelOperator.BringToFront()
            End If

        End If


    End Sub


    Private Sub cmbOperator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOperator.SelectedIndexChanged
        Try
            panelBetween.Visible = False
            panelContains.Visible = True
            panelContains.BringToFront()
            ' Between needs a second value, so its panel is shown on top of the contains input.
            If cmbOperator.Text = "Between" Then
                panelBetween.Visible = True
                panelBetween.BringToFront()
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub cmbDuration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDuration.SelectedIndexChanged
        anyTime = False
        dateFrom.Enabled = False
        dateTo.Enabled = False
        Select Case cmbDuration.SelectedIndex
            Case 0  'today
                dateFrom.Value = Today
                dateTo.Value = Today
            Case 1  'Yesterday
                dateFrom.Value = Today.AddDays(-1)
                dateTo.Value = Today.AddDays(-1)
            Case 2  'This Week
                ' Both ends are inclusive: Today minus 6 days through Today covers seven days, and
                ' minus 29 below covers thirty.
                dateFrom.Value = Today.AddDays(-6)
                dateTo.Value = Today
            Case 3  'Last 30 days
                dateFrom.Value = Today.AddDays(-29)
                dateTo.Value = Today
            Case 4  'This month
                Dim firstOfMonth As DateTime = New DateTime(Date.Now.Year, Date.Now.Month, 1)
                dateFrom.Value = firstOfMonth
                ' Adding a month to the first and stepping back one day gives the month's last
                ' day, e.g. 1 April becomes 30 April.
                dateTo.Value = firstOfMonth.AddMonths(1).AddDays(-1)
            Case 5  'Last Month
                Dim firstOfMonth As DateTime = New DateTime(Date.Now.Year, Date.Now.Month, 1)
                Dim lastMonth As DateTime = firstOfMonth.AddMonths(-1)
                dateFrom.Value = lastMonth
                ' Example: run in March, lastMonth is 1 February and dateTo is the last day of
                ' February.
                dateTo.Value = lastMonth.AddMonths(1).AddDays(-1)
            Case 6  'This year
                ' This is a rolling 365 days back, taken from Date.Now so it keeps the current
                ' time of day, rather than starting at 1 January.
                Dim lastYear As DateTime = Date.Now.AddDays(-365)
                dateFrom.Value = lastYear
                dateTo.Value = Today
            Case 7  'Any Time
                anyTime = True
                dateFrom.Enabled = True
                dateTo.Enabled = True
        End Select
        ' The search runs for every choice, Any Time included, after the range is set.
        searchInvoice()
    End Sub

    ''' <summary>
    ''' Returns stringToFormat with {0} as the smaller bound, {1} as the larger and {2} as dateOrID;
    ''' val1 is taken as the larger when isMaxNumber(val1, val2) is True. Example: with that True
    ''' for 50 and 10, the format receives 10, 50.
    ''' </summary>
    Function oQueryBetween(ByVal val1, ByVal val2, ByVal dateOrID, ByVal stringToFormat) As String
        Dim bigVal, smallVal
        If isMaxNumber(val1, val2) Then
            bigVal = val1
            smallVal = val2
        Else
            bigVal = val2
            smallVal = val1
        End If
        Return String.Format(stringToFormat, smallVal, bigVal, dateOrID)
    End Function


End Class
