' On sheet startup, loads the dataset's InvoiceMain table through its table adapter when NeedsFill
' returns True; shutdown does nothing.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.Excel


Partial Public NotInheritable Class companyReport

    Private Sub Sheet6_Startup() Handles Me.Startup
        ' When this check fails, InvoiceMain is not touched here and keeps whatever rows it
        ' already holds.
        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        End If

    End Sub


    Private Sub Sheet6_Shutdown() Handles Me.Shutdown

    End Sub

End Class
