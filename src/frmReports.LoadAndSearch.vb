' Opens the reports form only for a user allowed to view reports, offering a login and closing the
' form if access is still missing. Load then fills the invoice, invoice body, payment and company
' tables and seeds each final-company list with the default company. searchInvoice builds a
' row-filter string for the binding source of the selected report tab. Each filter is a date range
' from oQueryBetween, which puts the two dates in order with isMaxDate, plus optional IN lists
' built from that tab's list boxes.
Imports SpellNumber

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Private Sub frmReports_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        reportCreated = False

        ' When the user lacks permission, they are asked whether to log in. After the login dialog
        ' the flag is checked again, so a successful login keeps the form open. Declining or
        ' failing closes it.
        If Not oAllowViewReports Then
            Dim alrt As New frmAlrtLbl

            ' frmAlrtLbl is created only to read its label texts for the prompt, then released.
            message.Show(alrt.lblAlrtTxtNotAuthorized.Text & vbCrLf & vbCrLf & alrt.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)

            alrt = Nothing

            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim frm As New frmLogin
                frm.ShowDialog()
                frm.Dispose()
                If Not oAllowViewReports Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        End If

        ' These fill the shared dataset tables that the binding sources filter in searchInvoice.
        Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)
        Me.InvoiceBodyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceBody)
        Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        Me.CompanyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Company)

        ' Each final-company list starts with only the default company, so searches on tabs 0, 1,
        ' 2 and 5 are limited to that company until the user changes the list.
        lstFinalCompanySales.Items.Clear()
        lstFinalCompanySales.Items.Add(defaultCompany)

        lstFinalCompany.Items.Clear()
        lstFinalCompany.Items.Add(defaultCompany)

        lstFinalCompanySR.Items.Clear()
        lstFinalCompanySR.Items.Add(defaultCompany)

        lstFinalCompanyCust.Items.Clear()
        lstFinalCompanyCust.Items.Add(defaultCompany)

        ' The first three report fields are pre-checked.
        lstReportFieldsSales.SetItemChecked(0, True)
        lstReportFieldsSales.SetItemChecked(1, True)
        lstReportFieldsSales.SetItemChecked(2, True)

    End Sub

    Private Sub cmbDuration_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDuration.SelectedIndexChanged
        ' Only the sales tab's dateFrom/dateTo pickers follow the duration combo. Other tabs keep
        ' their own pickers.
        changeDuration(cmbDuration, dateFrom, dateTo)
    End Sub

    Public Sub searchInvoice()
        Dim strSearch As String = Nothing
        Dim strTemp As String = Nothing

        ' The main and body filters are cleared first, so a filter left by one tab does not carry
        ' into a search on another tab that uses the same source.
        InvoiceMainBindingSource.Filter = Nothing
        InvoiceBodyBindingSource.Filter = Nothing

        Select Case tabReports.SelectedIndex
            Case 0
                'searching sales invoices
                strSearch = oQueryBetween(dateFrom.Value, dateTo.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")

                ' With no companies listed, only the date range applies.
                If lstFinalCompanySales.Items.Count = 0 Then
                    InvoiceMainBindingSource.Filter = strSearch
                Else
                    Dim i As String
                    strTemp = ""

                    ' Each entry is wrapped in single quotes with inner quotes doubled, so O'Brien
                    ' becomes 'O''Brien', and a comma is appended.
                    For Each i In lstFinalCompanySales.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    ' Drops the trailing comma: "'A','B'," becomes "'A','B'". The list is
                    ' non-empty here, so the string is never shorter than one quoted item plus
                    ' comma.
                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceMainBindingSource.Filter = strSearch & " AND CompanyName IN (" & strTemp & ")"
                End If

            ' The customer tab can combine two IN lists. The customer condition is set first and
            ' the final-company condition is appended to it.
            Case 1
                'searching by customer
                strSearch = oQueryBetween(dateFromCust.Value, dateToCust.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                If lstCustomer.Items.Count = 0 Then
                    InvoiceMainBindingSource.Filter = strSearch
                Else
                    Dim i As String
                    strTemp = ""

                    For Each i In lstCustomer.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceMainBindingSource.Filter = strSearch & " AND CustomerCompany IN (" & strTemp & ")"
                End If
                ' Appending with AND means a row must match both the customer list and the
                ' final-company list.
                If lstFinalCompanyCust.Items.Count > 0 Then
                    'adding final company to query
                    Dim i As String
                    strTemp = ""

                    For Each i In lstFinalCompanyCust.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    ' This extends the filter already set above rather than replacing it.
                    InvoiceMainBindingSource.Filter = InvoiceMainBindingSource.Filter & " AND CompanyName IN (" & strTemp & ")"
                End If

            ' Same pattern as the customer tab, keyed on SalesRep, with the final-company list
            ' appended.
            Case 2
                'searching by sales rep
                strSearch = oQueryBetween(dateFromSR.Value, dateToSR.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                If lstSalesRep.Items.Count = 0 Then
                    InvoiceMainBindingSource.Filter = strSearch
                Else
                    Dim i As String
                    strTemp = ""

                    For Each i In lstSalesRep.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceMainBindingSource.Filter = strSearch & " AND SalesRep IN (" & strTemp & ")"
                End If
                If lstFinalCompanySR.Items.Count > 0 Then
                    'adding final company to query
                    Dim i As String
                    strTemp = ""

                    For Each i In lstFinalCompanySR.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceMainBindingSource.Filter = InvoiceMainBindingSource.Filter & " AND CompanyName IN (" & strTemp & ")"
                End If

            ' The items tab filters the InvoiceBody source instead, using its InvoiceDate and
            ' Items columns.
            Case 3
                'searching by items
                strSearch = oQueryBetween(dateFromItem.Value, dateToItem.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                If lstItems.Items.Count = 0 Then
                    InvoiceBodyBindingSource.Filter = strSearch
                Else
                    Dim i As String
                    strTemp = ""

                    For Each i In lstItems.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceBodyBindingSource.Filter = strSearch & " AND Items IN (" & strTemp & ")"
                End If

            ' The payment tab filters the InvoicePayment source on PaymentMode.
            Case 4
                'searching by payment mode
                strSearch = oQueryBetween(dateFromPay.Value, dateToPay.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                If lstPayment.Items.Count = 0 Then
                    InvoicePaymentBindingSource.Filter = strSearch
                Else
                    Dim i As String
                    strTemp = ""

                    For Each i In lstPayment.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoicePaymentBindingSource.Filter = strSearch & " AND PaymentMode IN (" & strTemp & ")"
                End If

            Case 5
                'searching by company
                Dim i As String
                strTemp = ""

                strSearch = oQueryBetween(dateFromCompany.Value, dateToCompany.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")

                If lstFinalCompany.Items.Count = 0 Then
                    InvoiceMainBindingSource.Filter = strSearch
                Else
                    For Each i In lstFinalCompany.Items
                        strTemp = strTemp & "'" & i.Replace("'", "''") & "',"
                    Next

                    strTemp = Mid(strTemp, 1, strTemp.Length - 1)

                    InvoiceMainBindingSource.Filter = strSearch & " AND CompanyName IN (" & strTemp & ")"
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Fills stringToFormat with {0} as the earlier value, {1} as the later and {2} as the column
    ''' name. If val1 is later than val2, the two are swapped, so the range runs low to high
    ''' whichever picker holds the later date.
    ''' </summary>
    Public Function oQueryBetween(val1 As Object, val2 As Object, dateOrID As Object, stringToFormat As Object) As String
        Dim fromValue As Object
        Dim toValue As Object

        ' Equal dates give False, which keeps the original order.
        If isMaxDate(val1, val2) Then
            toValue = val1
            fromValue = val2
        Else
            toValue = val2
            fromValue = val1
        End If

        Return String.Format(stringToFormat, fromValue, toValue, dateOrID)
    End Function

    ''' <summary>
    ''' Both values arrive as strings and are parsed back into dates. A value that fails to parse
    ''' stays DateTime.MinValue and so compares as the earliest.
    ''' </summary>
    Private Function isMaxDate(TargetDate As String, SecondaryDate As String) As Boolean
        Dim firstDate As DateTime
        DateTime.TryParse(TargetDate, firstDate)
        Dim secondDate As DateTime
        DateTime.TryParse(SecondaryDate, secondDate)

        ' True only when the first date is strictly later than the second.
        Return DateTime.Compare(firstDate, secondDate) > 0
    End Function

End Class
