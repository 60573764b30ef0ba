' Narrows the invoice list with filter expressions built from the search controls and the name
' filter panel, opens the selected invoice for editing, and adds, edits and deletes that invoice's
' payments. The search and filter handlers only write strings into
' InvoiceMainBindingSource.Filter, and the status label then reports the grid's row count. Opening
' an invoice filters the four detail binding sources by its ID, then locks the editing panels if
' any payment rows show. The payment buttons open frmDBEditor on this form's payment binding
' source and table adapter, resetting GlobalVariables.oSaveDBEditor first and reading it
' afterwards to decide whether to refresh and call updatePayment.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form


    '------------------------------------------------------------------------------------------------------
    '                                   Query Manager
    '------------------------------------------------------------------------------------------------------
    Function oQueryGreaterOrLess(ByVal val1, ByVal dateOrID, ByVal stringToFormat) As String
        ' {0} takes val1 and {1} takes dateOrID, so ("100", "GrandTotal", "{1} >= {0}") gives
        ' "GrandTotal >= 100".
        Return String.Format(stringToFormat, val1, dateOrID)
    End Function

    ''' <summary>
    ''' True when TargetNumber parses to a larger Double than SecondaryNumber; text that fails to
    ''' parse counts as 0, so ("abc", "5") compares 0 &gt; 5 and gives False.
    ''' </summary>
    Private Function isMaxNumber(ByVal TargetNumber As String, ByVal SecondaryNumber As String) As Boolean
        Dim firstNumber As Double
        Double.TryParse(TargetNumber, firstNumber)

        Dim secondNumber As Double
        Double.TryParse(SecondaryNumber, secondNumber)

        Return firstNumber > secondNumber
    End Function

    ''' <summary>
    ''' Same comparison for dates; text that fails to parse is left as Date's default value before
    ''' comparing.
    ''' </summary>
    Private Function isMaxDate(ByVal TargetDate As String, ByVal SecondaryDate As String) As Boolean
        Dim firstDate As Date
        Date.TryParse(TargetDate, firstDate)

        Dim secondDate As Date
        Date.TryParse(SecondaryDate, secondDate)

        Return firstDate > secondDate
    End Function
    '----------------------------------------------------------------------------------------------------------------------------\\
    '                                           End Of Query Maker method ............                                           \\
    '----------------------------------------------------------------------------------------------------------------------------\\

    '******************************************************************************************************************************************************************************************************************************************************************************************
    '                      2.0   Search Tab
    '******************************************************************************************************************************************************************************************************************************************************************************************
    Sub searchInvoice()
        Try
            Dim oQuery As String = Nothing
            ' DueDate is hidden on every search and shown again only by the Due Date branch below.
            gridInvoice.Columns("DueDate").Visible = False

            ' cmbRecordsBy picks the column and cmbOperator the comparison; the indexes must match
            ' the order of the items in those combo boxes.
            Select Case cmbRecordsBy.SelectedIndex
                Case 0 'ID
                    ' Operator 0 is equals, 1 is between cmbFrom and cmbTo, 2 is at least and 3 is
                    ' at most; with any other index oQuery stays Nothing and the filter below is
                    ' cleared.
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            ' Each ID branch checks for a number first and returns with the box
                            ' selected, leaving the current filter untouched.
                            If Not IsNumeric(cmbContains.Text) Then
                                Dim alert As New frmAlrtLbl
                                Dim Msg As String = alert.lblAlrtTxtEnterNumValu.Text
                                message.Show(Msg, MessageBoxButtons.OK)
                                alert = Nothing
                                cmbContains.Focus()
                                cmbContains.SelectAll()
                                Return
                            End If
                            ' The ID is written as a quoted string literal and compared with the
                            ' ID column.
                            oQuery = "ID = '" & cmbContains.Text & "'"
                        Case 1
                            If Not IsNumeric(cmbFrom.Text) Or Not IsNumeric(cmbTo.Text) Then
                                Dim alert3 As New frmAlrtLbl
                                Dim Msg As String = alert3.lblAlrtTxtEnterNumValu.Text
                                message.Show(Msg, MessageBoxButtons.OK)
                                alert3 = Nothing
                                cmbFrom.Focus()
                                cmbFrom.SelectAll()
                                Return
                            End If
                            ' The pattern puts the column at {2} and the bounds at {0} and {1}, so
                            ' for 5, 20 and ID it reads ID >= 5 AND ID <= 20.
                            oQuery = oQueryBetween(cmbFrom.Text, cmbTo.Text, "ID", "{2} >= {0} AND {2} <= {1}")
                        Case 2
                            If Not IsNumeric(cmbContains.Text) Then
                                Dim alert4 As New frmAlrtLbl
                                Dim Msg As String = alert4.lblAlrtTxtEnterNumValu.Text
                                message.Show(Msg, MessageBoxButtons.OK)
                                alert4 = Nothing
                                cmbContains.Focus()
                                cmbContains.SelectAll()
                                Return
                            End If
                            ' With 10 in the box this yields "ID >= 10".
                            oQuery = oQueryGreaterOrLess(cmbContains.Text, "ID", "{1} >= {0}")
                        Case 3
                            If Not IsNumeric(cmbContains.Text) Then
                                Dim alert5 As New frmAlrtLbl
                                Dim Msg As String = alert5.lblAlrtTxtEnterNumValu.Text
                                message.Show(Msg, MessageBoxButtons.OK)
                                alert5 = Nothing
                                cmbContains.Focus()
                                cmbContains.SelectAll()
                                Return
                            End If
                            oQuery = oQueryGreaterOrLess(cmbContains.Text, "ID", "{1} <= {0}")
                    End Select
                    ' Setting Filter re-filters the grid's rows; an expression the parser rejects
                    ' throws and is reported by the catch below.
                    InvoiceMainBindingSource.Filter = oQuery
                Case 1 'Invoice Date
                    ' Dates are enclosed in # as the filter syntax needs for date literals, and
                    ' both ends of the range are inclusive.
                    oQuery = oQueryBetween(dateFrom.Value, dateTo.Value, "InvoiceDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                    InvoiceMainBindingSource.Filter = oQuery
                Case 2 'Due Date
                    oQuery = oQueryBetween(dateFrom.Value, dateTo.Value, "DueDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                    InvoiceMainBindingSource.Filter = oQuery
                    ' Only this branch shows DueDate, since that is the column being searched.
                    gridInvoice.Columns("DueDate").Visible = True
                Case 3 'Gross Total
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            ' GrandTotal gets no numeric check, so input the expression parser
                            ' rejects ends in the catch block.
                            oQuery = "GrandTotal = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = oQueryBetween(cmbFrom.Text, cmbTo.Text, "GrandTotal", "{2} >= {0} AND {2} <= {1}")
                        Case 2
                            oQuery = oQueryGreaterOrLess(cmbContains.Text, "GrandTotal", "{1} >= {0}")
                        Case 3
                            oQuery = oQueryGreaterOrLess(cmbContains.Text, "GrandTotal", "{1} <= {0}")
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 4 'PO #
                    ' The text columns offer only equals (0) and contains (1); any other operator
                    ' index leaves oQuery Nothing and clears the filter.
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "PONo = '" & cmbContains.Text & "'"
                        Case 1
                            ' The * on each side makes LIKE match the text anywhere in the value.
                            oQuery = "PONo LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 5 'Sales Rep
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "SalesRep = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "SalesRep LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 6 'Client ID
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "CustomerID = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "CustomerID LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 7 'Customer Company
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "CustomerCompany = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "CustomerCompany LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 8 'Phone
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "Phone = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "Phone LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 9 'City
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "City = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "City LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 10 'Country
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "Country = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "Country LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 11 'Contact Person
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "ContactPerson = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "ContactPerson LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 12 'Name Of Company
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "CompanyName = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "CompanyName LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 13 'Payment Date
                    oQuery = oQueryBetween(dateFrom.Value, dateTo.Value, "PaymentDate", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy}#")
                    InvoiceMainBindingSource.Filter = oQuery
                Case 14 'Payment Status
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "PaymentStatus = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "PaymentStatus LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 15 'Shipment Status
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "ShipmentStatus = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "ShipmentStatus LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
                Case 16 'Reference No
                    Select Case cmbOperator.SelectedIndex
                        Case 0
                            oQuery = "RefNo = '" & cmbContains.Text & "'"
                        Case 1
                            oQuery = "RefNo LIKE '*" & cmbContains.Text & "*'"
                    End Select
                    InvoiceMainBindingSource.Filter = oQuery
            End Select

            'Count The number of invoices
            lblStatus.Text = "Status: " & gridInvoice.Rows.Count & " Invoice Found!"
            Exit Sub
        Catch ex As Exception
            ' Reached when building or applying a filter throws, for example on a malformed
            ' expression.
            Dim alert As New frmAlrtLbl
            Dim Msg As String = alert.lblAlrtTxtValueInSearchField.Text
            message.Show(Msg, MessageBoxButtons.OK)
            alert = Nothing
        End Try
    End Sub
    '******************************************************************************************************************************************************************************************************************************************************************************************
    '********************************************************************End of Search Method *************************************************************
    '******************************************************************************************************************************************************************************************************************************************************************************************
    Private Sub tlbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSearch.Click
        ' Focus and selection return to the search box so the next typed query replaces the old
        ' one.
        searchInvoice()
        cmbContains.Focus()
        cmbContains.SelectAll()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Clearing the filter shows every invoice row again.
        InvoiceMainBindingSource.Filter = Nothing
        cmbContains.Focus()
        cmbContains.SelectAll()
    End Sub

    Private Sub cmbContains_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbContains.KeyDown, cmbTo.KeyDown, cmbFrom.KeyDown
        ' Enter in any of the three search boxes runs the search and reselects that box's text.
        If e.KeyCode = Keys.Enter Then
            Dim TempControl = CType(sender, System.Windows.Forms.ComboBox)
            searchInvoice()
            TempControl.SelectAll()
        End If
    End Sub

    Private Sub cmbContains_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbContains.KeyUp, cmbTo.KeyUp, cmbFrom.KeyUp
        ' Handles the release of Enter in the same three boxes as the KeyDown handler, with the
        ' same steps.
        If e.KeyCode = Keys.Enter Then
            Dim TempControl = CType(sender, System.Windows.Forms.ComboBox)
            searchInvoice()
            TempControl.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Hooked to SelectionChangeCommitted, so it runs when the user commits a choice and not when
    ''' code sets the index.
    ''' </summary>
    Private Sub cmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFilter.SelectionChangeCommitted
        '   SET Data Source And Display Member 
        Select Case cmbFilter.SelectedIndex
            ' Indexes 0 to 2 list names from clients, companies and sales staff; 3 and 4 list
            ' payment and shipment mode types, hence DisplayMember "Type".
            Case 0
                NameListBox.DataSource = ClientsBindingSource
                NameListBox.DisplayMember = "Name"
            Case 1
                NameListBox.DataSource = CompanyBindingSource
                NameListBox.DisplayMember = "Name"
            Case 2
                NameListBox.DataSource = SalesPersonalsBindingSource
                NameListBox.DisplayMember = "Name"
            Case 3
                NameListBox.DataSource = PaymentModeBindingSource
                NameListBox.DisplayMember = "Type"
            Case 4
                NameListBox.DataSource = ShipmentModeBindingSource
                NameListBox.DisplayMember = "Type"
        End Select

        ' The panel is shown on top so a value can be picked from NameListBox before btnFilterList
        ' applies it.
        panelFilter.Visible = True
        panelFilter.BringToFront()
    End Sub

    '-------------------------------------------------------------- Helper Function
    Function oQueryMultiple(ByVal val1, ByVal val2, ByVal val3, ByVal dateOrID, ByVal otherColumn, ByVal stringToFormat) As String


        ' Untyped locals, so whichever of val1 or val2 is chosen passes through unchanged to
        ' String.Format.
        Dim smallVal, bigVal

        ' Orders the two bounds with isMaxNumber; when neither text parses as a number both count
        ' as 0, the test is False, and val2 is taken as the larger.
        If isMaxNumber(val1, val2) Then
            bigVal = val1
            smallVal = val2
        Else
            bigVal = val2
            smallVal = val1
        End If

        ' Slots are {0} smaller bound, {1} larger bound, {2} val3, {3} dateOrID and {4}
        ' otherColumn, matching the patterns in btnFilterList_Click.
        Return String.Format(stringToFormat, smallVal, bigVal, val3, dateOrID, otherColumn)
    End Function

    ''' <summary>
    ''' Applies the value picked in NameListBox as a filter on the invoice list, either replacing
    ''' the current filter or adding to it.
    ''' </summary>
    Private Sub btnFilterList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterList.Click
        panelFilter.Visible = False

        ' Default pattern keeps invoices dated within dateFrom..dateTo whose chosen column equals
        ' the picked name.
        Dim _filter = "{3} >= #{0:M/dd/yyyy}# AND {3} <= #{1:M/dd/yyyy}# AND {4} = '{2}'"
        Dim _operator = "="
        ' Quotes in the picked name are doubled, as the filter's string literal needs.
        Dim _name As String = NameListBox.Text.Replace("'", "''")


        ' Exclude turns equality into <> in both the full pattern and the appended clause.
        If chkExclude.Checked Then
            _filter = "{3} >= #{0:M/dd/yyyy}# AND {3} <= #{1:M/dd/yyyy}# AND {4} <> '{2}'"
            _operator = "<>"
        End If


        ' With chkClearFilter set, the whole filter is replaced by the date range plus the name
        ' test; otherwise only a name clause is appended and no date range is added.
        If chkClearFilter.Checked Then
            Select Case cmbFilter.SelectedIndex
                Case 0
                    ' The list index maps to a column: 0 CustomerCompany, 1 CompanyName, 2
                    ' SalesRep, 3 PaymentStatus, 4 ShipmentStatus, each paired with the
                    ' InvoiceDate range.
                    Dim cbfilter = oQueryMultiple(dateFrom.Value, dateTo.Value, _name, "InvoiceDate", "CustomerCompany", _filter)
                    InvoiceMainBindingSource.Filter = cbfilter
                Case 1
                    Dim cbfilter = oQueryMultiple(dateFrom.Value, dateTo.Value, _name, "InvoiceDate", "CompanyName", _filter)
                    InvoiceMainBindingSource.Filter = cbfilter
                Case 2
                    Dim cbfilter = oQueryMultiple(dateFrom.Value, dateTo.Value, _name, "InvoiceDate", "SalesRep", _filter)
                    InvoiceMainBindingSource.Filter = cbfilter
                Case 3
                    Dim cbfilter = oQueryMultiple(dateFrom.Value, dateTo.Value, _name, "InvoiceDate", "PaymentStatus", _filter)
                    InvoiceMainBindingSource.Filter = cbfilter
                Case 4
                    Dim cbfilter = oQueryMultiple(dateFrom.Value, dateTo.Value, _name, "InvoiceDate", "ShipmentStatus", _filter)
                    InvoiceMainBindingSource.Filter = cbfilter
            End Select

        Else
            ' An empty or Nothing filter gets no leading AND; with "City LIKE '*a*'" in place and
            ' X picked under index 2 the result is "City LIKE '*a*' AND SalesRep='X'".
            Dim _and As String = If(String.IsNullOrEmpty(InvoiceMainBindingSource.Filter), "", " AND ")
            Select Case cmbFilter.SelectedIndex
                Case 0
                    ' The appended clause begins with AND only when a filter is already in place
                    ' to extend.
                    InvoiceMainBindingSource.Filter &= _and & "CustomerCompany" & _operator & "'" & _name & "'"
                Case 1
                    InvoiceMainBindingSource.Filter &= _and & "CompanyName" & _operator & "'" & _name & "'"
                Case 2
                    InvoiceMainBindingSource.Filter &= _and & "SalesRep" & _operator & "'" & _name & "'"
                Case 3
                    InvoiceMainBindingSource.Filter &= _and & "PaymentStatus" & _operator & "'" & _name & "'"
                Case 4
                    InvoiceMainBindingSource.Filter &= _and & "ShipmentStatus" & _operator & "'" & _name & "'"
            End Select
        End If

        ' The reset button appears after any filter is applied and hides again once the search is
        ' rerun.
        btnResetFilter.Visible = True

        'Count The number of invoices
        lblStatus.Text = "Status: " & gridInvoice.Rows.Count & " Invoice Found | Last Filter : " & cmbFilter.Text & _operator & NameListBox.Text
    End Sub

    ''' <summary>
    ''' Reruns searchInvoice, which assigns the filter from the search controls and so drops clauses
    ''' appended by the filter panel.
    ''' </summary>
    Private Sub btnResetFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetFilter.Click
        searchInvoice()
        btnResetFilter.Visible = False
    End Sub

    '******************************************************************************************************************************************************************************************************************************************************************************************\\
    '                      2.3   Main Binding Source && Data Grid.                                                                                                            \\
    '******************************************************************************************************************************************************************************************************************************************************************************************\\
    Private Sub gridInvoice_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridInvoice.CellDoubleClick, gridInvoice.CellContentDoubleClick
        ' Both cell double-click events open the current row in the edit tab.
        editInvoice()
    End Sub

    '----------- Edit Record
    Sub editInvoice()
        ' Cell 0 of the current row is read as the invoice ID; with no current row the access
        ' throws and the catch asks the user to select a row.
        Try
            '******************************************************************** Filter Details Tables 
            Dim invoiceID As String = CStr(gridInvoice.CurrentRow.Cells(0).Value)

            ' The four detail tables must be filtered before chkPayment runs, because it counts
            ' the payment grid rows that this filter leaves visible.
            InvoiceBodyBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
            InvoicePaymentBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
            InvoiceShipmentBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
            InvoiceFieldsBindingSource.Filter = "InvoiceID = '" & invoiceID & "'"
            '******************************************************************** End Of Filter Details Tables 
            '---------------------------------------------- If there is no payment enable editing invoice

            If Not chkPayment() Then
                panelClient.Enabled = True
                panelInvoice.Enabled = True
                bnFields.Enabled = True
                bnItem.Enabled = True
                bnShipment.Enabled = True
            Else
                panelClient.Enabled = False
                panelInvoice.Enabled = False
                bnFields.Enabled = False
                bnItem.Enabled = False
                bnShipment.Enabled = False
            End If
            ' The edit tab is selected whether or not editing was locked.
            tabInvoice.SelectTab("edit")
        Catch ex As Exception
            Dim alert4 As New frmAlrtLbl
            Dim Msg As String = alert4.lblAlrtTxtSlctInvoiceRow.Text
            message.Show(Msg, MessageBoxButtons.OK)
            alert4 = Nothing
        End Try

    End Sub
    Private Sub tlbInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbInvoice.Click
        tabInvoice.SelectTab("search")
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        editInvoice()
    End Sub
    ''' <summary>
    ''' True when the payment grid shows at least one row, which after editInvoice means the opened
    ''' invoice has payments.
    ''' </summary>
    Function chkPayment() As Boolean
        Dim boolan As Boolean = False

        If gridPayment.Rows.Count > 0 Then
            boolan = True
        End If

        Return boolan
    End Function
    Private Sub btnCloseIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseIt.Click
        ' The global flag is cleared before the form closes.
        GlobalVariables.oPrindAndLoad = False
        Close()
    End Sub


    '******************************************************************** ADD Payment
    Private Sub tlbPayAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPayAdd.Click
        ' Starts from the invoice total; once payments exist, the balance due is offered instead.
        Dim generalTotal = lblPayTotal.Text

        Dim alert As New frmAlrtLbl


        If gridPayment.Rows.Count > 0 Then

            ' The check compares the label's exact text with "0".
            If lblBalanceDue.Text = "0" Then
                Dim Msg As String = alert.lblAlrtTxtFullPayDon.Text
                message.Show(Msg, MessageBoxButtons.OK)
                Return
            End If
            generalTotal = lblBalanceDue.Text
        End If

        ' chkAuthorization receives the add permission flag and the message text to show when it
        ' is refused; a False result stops here.
        If Not chkAuthorization(GlobalVariables.oAllowNew, alert.lblAlrtTxtNotAuthAddInvoicePayDtl.Text + vbNewLine + alert.lblAlrtTxtLoginAsAdmin.Text) Then Return

        GlobalVariables.editRequest = "Add"
        ' Reset before the dialog so that only a save made inside the editor sets it True for the
        ' check below.
        GlobalVariables.oSaveDBEditor = False
        Dim editor = New frmDBEditor()

        With editor
            ' Removing index 1 three times drops the three pages that followed the first page.
            .tabDBEditor.TabPages.RemoveAt(1)
            .tabDBEditor.TabPages.RemoveAt(1)
            .tabDBEditor.TabPages.RemoveAt(1)

            .Text = "Add Payment"
            .txtPayInvoiceID.Text = txtInvoiceID.Text
            .txtClientName.Text = txtClientName.Text
            .dateInvoice.Value = dateInvoice.Value
            .txtPayTotal.Text = generalTotal

            ' The editor works on this form's payment binding source and table adapter, so its
            ' changes land in the same data set.
            .bs.DataSource = InvoicePaymentBindingSource
            .TableAdapterManager.InvoicePaymentTableAdapter = InvoicePaymentTableAdapter
            .ShowDialog()
        End With
        editor.Dispose()

        ' The editor is already disposed here; the outcome is read from the global flag rather
        ' than from the form.
        If GlobalVariables.oSaveDBEditor Then
            ' Refilling reloads the payment rows from the database, and ResetBindings makes bound
            ' controls reread them.
            InvoicePaymentTableAdapter.Fill(Excel_Billing_Software_DB1DataSet.InvoicePayment)
            InvoicePaymentBindingSource.ResetBindings(False)
            ' calculate blance due
            updatePayment()
        End If
        alert = Nothing
    End Sub
    '******************************************************************** Edit Payment
    Private Sub tlbPayEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPayEdit.Click
        ' Editing needs an existing payment row; the current row of the payment binding source is
        ' the one edited.
        Dim alert As New frmAlrtLbl

        If gridPayment.Rows.Count = 0 Then
            Dim Msg As String = alert.lblAlrtTxtNoPayMark.Text
            message.Show(Msg, MessageBoxButtons.OK)
            Return
        End If

        ' This check runs after the empty check here, while the delete handler checks permission
        ' first.
        If Not chkAuthorization(GlobalVariables.oAllowEdit, alert.lblAlrtTxtBNotAuthEditInvoicePay.Text + vbNewLine + alert.lblAlrtTxtLoginAsAdmin.Text) Then Return

        GlobalVariables.editRequest = "Edit Payment"
        ' Reset so that only a save inside the editor sets the flag True.
        GlobalVariables.oSaveDBEditor = False
        Dim editor = New frmDBEditor
        Dim frmI As frmInvoice = Me
        '   BIND Pay Mode
        editor.PaymentModeTableAdapter.Fill(editor.Excel_Billing_Software_DB1DataSet.PaymentMode)

        ' The editor receives the invoice total from this form's label, not from the bound row.
        editor.txtPayTotal.Text = lblPayTotal.Text

        '   Bind Data 
        editor.txtPayID.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "ID")
        ' Each editor field binds to the current row of this form's payment binding source, so
        ' edits in the dialog write straight into that row.
        editor.txtPayInvoiceID.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "InvoiceID")
        ' The date picker is bound by its Value: Mono's picker reads a Text only in its own
        ' display format.
        editor.txtPayDate.DataBindings.Add("Value", frmI.InvoicePaymentBindingSource, "PaymentDate")
        editor.txtPayMode.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "PaymentMode")
        editor.txtPaidAmount.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "PaidAmount")
        editor.txtPayBalanceDue.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "BalanceDue")
        editor.txtPayNotes.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "Notes")
        editor.txtClientName.DataBindings.Add("Text", frmI.InvoicePaymentBindingSource, "ClientName")

        '   Bind Data To the Binding source and Table Adapter
        editor.bs.DataSource = frmI.InvoicePaymentBindingSource
        ' The editor is handed this form's table adapter so a save inside it goes through the same
        ' adapter.
        editor.TableAdapterManager.InvoicePaymentTableAdapter = frmI.InvoicePaymentTableAdapter

        editor.Text = "Edit Payment"
        frmI = Nothing
        '   Remove Unwanted Pages 
        editor.tabDBEditor.TabPages.RemoveAt(1)
        ' Three removals at index 1 drop the pages after the first, as in the add handler.
        editor.tabDBEditor.TabPages.RemoveAt(1)
        editor.tabDBEditor.TabPages.RemoveAt(1)
        ' Runs modally; the code below waits until the editor closes.
        editor.ShowDialog()

        ' On save, pending edits are committed and written out here, then the balance is
        ' recalculated and a log entry is made.
        If GlobalVariables.oSaveDBEditor Then

            With Me
                ' EndEdit commits the row edit still open through the bound editor fields before
                ' the update reads the data set.
                .InvoicePaymentBindingSource.EndEdit()
                ' UpdateAll writes the form's whole data set through the table adapter manager.
                .TableAdapterManager.UpdateAll(.Excel_Billing_Software_DB1DataSet)
                .InvoicePaymentBindingSource.ResetBindings(False)
            End With
            updatePayment()
            ' The log entry records the short date, the full date and time, the invoice ID,
            ' "Success" and the logged-in user.
            GlobalClass.logEntry("Payment detail edited in Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), txtInvoiceID.Text, "Success", GlobalVariables.loggedInUser)
        End If
        editor.Dispose()
        alert = Nothing
    End Sub
    Private Sub tlbPayDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPayDel.Click
        Dim alert As New frmAlrtLbl

        ' Delete permission is checked before the empty check.
        If Not chkAuthorization(GlobalVariables.oAllowDelete, alert.lblAlrtTxtNotAuthDeletInvoicePay.Text + vbNewLine + alert.lblAlrtTxtLoginAsAdmin.Text) Then Return

        If gridPayment.Rows.Count = 0 Then
            Dim Msg As String = alert.lblAlrtTxtNoPayMark.Text
            message.Show(Msg, MessageBoxButtons.OK)
            Return
        End If

        Dim oState As String = "Success"

        Dim Msgg As String = alert.lblAlrtTxtDeletSlctPay.Text + vbNewLine + alert.lblAlrtTxtDeletPayEditInvoice.Text
        ' The answer is read afterwards from message.dialogResult, not from a return value.
        message.Show(Msgg, MessageBoxButtons.YesNo)

        If message.dialogResult = DialogResult.Yes Then
            ' The editing panels are enabled before the delete is tried.
            panelClient.Enabled = True
            panelInvoice.Enabled = True
            bnFields.Enabled = True
            bnItem.Enabled = True
            bnShipment.Enabled = True

            Try
                With Me
                    ' A failure in RemoveCurrent is ignored, and EndEdit and Update still run.
                    Try
                        .InvoicePaymentBindingSource.RemoveCurrent()
                    Catch ex As Exception
                    End Try
                    .InvoicePaymentBindingSource.EndEdit()
                    ' Only the InvoicePayment table is written back to the database.
                    .InvoicePaymentTableAdapter.Update(.Excel_Billing_Software_DB1DataSet.InvoicePayment)
                End With

            Catch ex As Exception
                ' The state becomes "Failed" and the exception text goes to the message box
                ' through ErrorFlag and ErrorMessage.
                oState = "Failed"
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString
                message.Show(alert.lblAlertText.Text, MessageBoxButtons.OK)
            End Try
            ' The delete is logged whether it succeeded or failed, with oState recording which.
            GlobalClass.logEntry("Payment details deleted from an Existing Invoice", FormatDateTime(Now, DateFormat.ShortDate), FormatDateTime(Now, DateFormat.GeneralDate), txtInvoiceID.Text, oState, GlobalVariables.loggedInUser)

        Else
            ' Declining returns without touching the panels, the data or the balance.
            Return
        End If
        ' The balance is recalculated after a delete attempt, whether it succeeded or failed.
        updatePayment()
        alert = Nothing
    End Sub

End Class
