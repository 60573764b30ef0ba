' Fills the dataset's InvoiceMain table from its table adapter when the sheet starts, but only
' when NeedsFill reports the dataset needs filling; shutdown does nothing.
Public Partial Class srReport

    Private Sub Sheet3_Startup() Handles Me.Startup

        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        End If

    End Sub

    Private Sub Sheet3_Shutdown() Handles Me.Shutdown

    End Sub

End Class
