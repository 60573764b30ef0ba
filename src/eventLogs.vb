Partial Public NotInheritable Class eventLogs

    Private Sub Sheet7_Startup() Handles Me.Startup
        ' Data cached in the document skips this query; ClearBeforeFill replaces the rows.
        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.LogEntiesTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.logEnties)
        End If

    End Sub

    Private Sub Sheet7_Shutdown() Handles Me.Shutdown

    End Sub

End Class
