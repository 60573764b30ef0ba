''' <summary>
''' Lists the products from the database so the user can pick one and add it as a line to an
''' existing invoice, with optional filtering by name. Adding, by button or by double-clicking a
''' row, inserts the selected product with the entered quantity, unit price and line total into the
''' invoice body table. It shows an alert on failure, writes a log entry with the outcome and then
''' closes. GlobalVariables.oSaveDBEditor ends up True after a successful insert and False after a
''' failed one.
''' </summary>
Public Class frmDBItemList
    Private oXl As Microsoft.Office.Interop.Excel.Application
    Private oDefinedNameSuffix As Object = GlobalVariables.oDefinedNameSuffix

    ''' <summary>
    ''' bs is left in its initialisation: callers chain it to one of frmInvoice's sources, and
    ''' Mono's BindingSource would pass its own empty filter on to that source, dropping the
    ''' invoice filter. bs itself is not used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        CType(bs, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    Private Sub frmDBItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the Products table on load so the grid shows every product before any filter is
        ' applied.
        Me.ProductsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Products)
    End Sub

    Private Sub gridRecords_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridRecords.CellDoubleClick
        ' A double-click on any cell runs the same add path as the button.
        btnAddRecord.PerformClick()
    End Sub

    Private Sub btnAddRecord_Click(sender As Object, e As EventArgs) Handles btnAddRecord.Click
        'Perform Add Record Operation
        GlobalVariables.oSaveDBEditor = True
        Dim currentInvoiceBodyRecordID As Integer = 0
        Dim errorDetail As String = ""
        Dim itemName As String = ""
        Dim loginStat As String = "Success"

        Try
            ' Throws if no row is selected; the exception is caught below, the ID stays 0 and the
            ' failure path runs. Columns are read by position: 0 ID, 1 name, 2 unit price.
            Dim itemID As Object = gridRecords.SelectedRows(0).Cells(0).Value
            itemName = gridRecords.SelectedRows(0).Cells(1).Value
            ' Text that is not a whole number throws here and takes the same failure path.
            Dim quantity As Integer = txtItemQty.Text
            Dim costPerItem As Double = gridRecords.SelectedRows(0).Cells(2).Value
            ' Line total is quantity times unit price, e.g. 3 × 12.5 = 37.5.
            Dim priceOfQuantity As Double = quantity * costPerItem
            ' Any value above zero returned by Insert counts as success.
            currentInvoiceBodyRecordID = Me.TableAdapterManager.InvoiceBodyTableAdapter.Insert(itemID,
                                FormatDateTime(txtInvoiceDate.Value, DateFormat.ShortDate),
                              txtInvoiceID.Text, itemName, quantity.ToString, costPerItem.ToString, priceOfQuantity.ToString)
        Catch ex As Exception
            errorDetail = ex.ToString
        End Try

        If currentInvoiceBodyRecordID > 0 Then
            GlobalVariables.oSaveDBEditor = True
        Else
            Dim r As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = r.lblAlrtTxtErorAdingItem.Text + vbNewLine + errorDetail
            message.Show(r.lblAlertText.Text, MessageBoxButtons.OK)
            r = Nothing
            GlobalVariables.oSaveDBEditor = False
            loginStat = "Failed"
        End If
        ' Logs both outcomes, with the status "Success" or "Failed".
        GlobalClass.logEntry("A New Item (" + itemName + ") is added in Existing Invoice",
                             FormatDateTime(Now, DateFormat.ShortDate),
                             FormatDateTime(Now, DateFormat.GeneralDate),
                             txtInvoiceID.Text,
                             loginStat,
                             GlobalVariables.loggedInUser)
        ' Closes whether or not the insert worked.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Doubling single quotes keeps names with apostrophes valid in the expression, e.g. O'Neil
        ' becomes LIKE '*O''Neil*', matching the text anywhere in Name.
        Me.ProductsBindingSource.Filter = "Name LIKE '*" & cmbRecordsBy.Text.Replace("'", "''") & "*'"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.ProductsBindingSource.Filter = Nothing
    End Sub

    Private Sub btnCloseItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseItems.Click
        Me.Close()
    End Sub

End Class
