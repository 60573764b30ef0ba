''' <summary>
''' A picker form that fills four dataset tables (payment modes, products, sales personals and
''' clients) on load, shows each in its own grid with a text filter, and hands the user's choice
''' back through the oNameToAdd variable. Each Add button and each grid's cell-content double-click
''' call storeNames on the matching grid and then close the form, so the caller reads oNameToAdd
''' after the form closes. Filter buttons narrow a binding source by a substring match, and reset
''' buttons clear it.
''' </summary>
Public Class frmDBAddToList
#Region "Declaring variables"
    'We are declaring globally because we will need this variable in different functions
    Dim oXl As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Set from GlobalVariables.oDefinedNameSuffix when the form instance is created, not when it
    ''' loads.
    ''' </summary>
    Dim oDefinedNameSuffix As Object = GlobalVariables.oDefinedNameSuffix
#End Region

    Private Sub frmDBAddToList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables must be filled before the grids can show rows and before any filter on their
        ' binding sources has data to narrow.
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.ProductsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Products)
        Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
    End Sub

    ''' <summary>
    ''' Double-clicking a cell's content picks the selected customer rows, just as the Add button
    ''' does.
    ''' </summary>
    Private Sub gridRecords_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridRecordsCustomer.CellContentDoubleClick
        Call storeNames(gridRecordsCustomer)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the second cell (index 1) of each selected row into oNameToAdd, so that column must
    ''' hold the value the caller wants.
    ''' </summary>
    Sub storeNames(ByVal gridName As DataGridView)

        Dim rowNumber As Integer

        ' Reset first so a value from an earlier pick never carries over, and zero selected rows
        ' leave an empty string.
        oNameToAdd = ""

        ' One row gives the bare value with no comma, while several rows give each value followed
        ' by a comma, so rows "A" and "B" give "A,B,". With no rows selected the loop runs from 0
        ' to -1 and does nothing.
        If gridName.SelectedRows.Count = 1 Then
            oNameToAdd = gridName.SelectedRows(0).Cells(1).Value
        Else
            'Could be multiple records selected
            For rowNumber = 0 To gridName.SelectedRows.Count - 1
                oNameToAdd = oNameToAdd & gridName.SelectedRows(rowNumber).Cells(1).Value & ","
            Next
        End If

    End Sub

    Private Sub btnAddRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRecordCust.Click
        Call storeNames(gridRecordsCustomer)
        Me.Close()
    End Sub

    Private Sub btnFilterCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterCust.Click
        ' The asterisks on both sides make this a contains match, so typing "ab" builds Name LIKE
        ' '*ab*'. Each single quote is doubled so that text with an apostrophe stays inside the
        ' quoted literal.
        ClientsBindingSource.Filter = "Name LIKE '*" & cmbRecordsByCust.Text.Replace("'", "''") & "*'"
    End Sub

    Private Sub btnResetCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetCust.Click
        ' Setting the filter to Nothing shows every row of the table again.
        ClientsBindingSource.Filter = Nothing
    End Sub

    Private Sub btnFilterSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterSR.Click
        SalesPersonalsBindingSource.Filter = "Name LIKE '*" & cmbRecordsBySR.Text.Replace("'", "''") & "*'"
    End Sub

    Private Sub btnResetSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetSR.Click
        SalesPersonalsBindingSource.Filter = Nothing

    End Sub

    Private Sub btnAddSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSR.Click
        Call storeNames(gridRecordSR)
        Me.Close()
    End Sub

    Private Sub gridRecordSR_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridRecordSR.CellContentDoubleClick
        Call storeNames(gridRecordSR)
        Me.Close()
    End Sub

    Private Sub btnAddItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItems.Click
        Call storeNames(gridRecordItems)
        Me.Close()
    End Sub

    Private Sub gridRecordItems_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridRecordItems.CellContentDoubleClick
        Call storeNames(gridRecordItems)
        Me.Close()
    End Sub

    Private Sub btnFilterItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterItems.Click
        ProductsBindingSource.Filter = "Name LIKE '*" & cmbRecordsByItems.Text.Replace("'", "''") & "*'"
    End Sub

    Private Sub btnResetItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetItems.Click
        ProductsBindingSource.Filter = Nothing
    End Sub

    Private Sub btnFilterPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterPay.Click
        ' Payment modes are matched on their Type column rather than Name.
        PaymentModeBindingSource.Filter = "Type LIKE '*" & cmbRecordsByPay.Text.Replace("'", "''") & "*'"
    End Sub

    Private Sub btnResetPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetPay.Click
        PaymentModeBindingSource.Filter = Nothing
    End Sub

    Private Sub btnAddPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPay.Click
        Call storeNames(gridRecordPayment)
        Me.Close()
    End Sub

    Private Sub gridRecordPayment_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridRecordPayment.CellContentDoubleClick
        Call storeNames(gridRecordPayment)
        Me.Close()
    End Sub

    Private Sub btnFormClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormClose.Click
        Me.Close()
    End Sub

    Private Sub btnCloseCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseCust.Click
        ' The per-tab close buttons click btnClose in code, so closing runs through that one
        ' handler.
        btnClose.PerformClick()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCloseSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSR.Click
        btnClose.PerformClick()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        btnClose.PerformClick()
    End Sub

    Private Sub btnClosePay_Click(sender As Object, e As EventArgs) Handles btnClosePay.Click
        btnClose.PerformClick()
    End Sub
End Class
