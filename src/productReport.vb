Partial Public NotInheritable Class productReport

    Private Sub Sheet10_Startup() Handles Me.Startup
        ' Data cached in the document skips this query; ClearBeforeFill replaces the rows.
        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.InvoiceBodyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceBody)
        End If

    End Sub

    Private Sub Sheet10_Shutdown() Handles Me.Shutdown

    End Sub

End Class
