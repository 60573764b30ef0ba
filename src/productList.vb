Partial Public NotInheritable Class productList

    Private Sub Sheet8_Startup() Handles Me.Startup
        ' Data cached in the document skips this query; ClearBeforeFill replaces the rows.
        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.ProductsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Products)
        End If

    End Sub

    Private Sub Sheet8_Shutdown() Handles Me.Shutdown

    End Sub

End Class
