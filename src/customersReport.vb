' On startup the sheet loads the InvoiceMain rows into its dataset; shutdown does nothing.
Imports Microsoft.Office.Tools.Excel
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop

Partial Public Class customersReport

    Private Sub Sheet2_Startup() Handles Me.Startup


        ' The table adapter fills the table only when NeedsFill returns true for this dataset
        ' name.
        If NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        End If
    End Sub

    Private Sub Sheet2_Shutdown() Handles Me.Shutdown

    End Sub

End Class
