' On sheet startup, fills the dataset's InvoiceMain table from its table adapter only when the
' dataset still needs filling, and shows any load failure in a warning message box instead of
' letting it escape.
Imports Microsoft.Office.Tools.Excel
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class salesReport

    Private Sub Sheet1_Startup() Handles Me.Startup
        Try
            If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
                Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)

            End If
        Catch ex As Exception
            ' The failed fill is caught here rather than passed on, and the underlying exception
            ' message is shown to the user.
            MsgBox("The sales report data could not be loaded: " & ex.Message, MsgBoxStyle.Exclamation)

        End Try
    End Sub

    Private Sub Sheet1_Shutdown() Handles Me.Shutdown

    End Sub

    Private Sub InvoiceMainListObject_Change(ByVal targetRange As Excel.Range, ByVal changedRanges As Microsoft.Office.Tools.Excel.ListRanges)

    End Sub


End Class
