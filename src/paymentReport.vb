' At sheet startup, the invoice payment table adapter fills the dataset's InvoicePayment table,
' but only when NeedsFill returns true for that dataset.
Imports System.data.Sql
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports Excel = Microsoft.Office.Interop.Excel 
Public Class paymentReport

    Private Sub Sheet5_Startup() Handles Me.Startup
        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)
        End If

    End Sub

    ''' <summary>
    ''' Shutdown does nothing, so the filled dataset is neither saved nor cleared here.
    ''' </summary>
    Private Sub Sheet5_Shutdown() Handles Me.Shutdown

    End Sub

End Class
