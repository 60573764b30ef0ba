''' <summary>The screens of the pane's menus open, each without an error or a message.</summary>
Public Class ScreensTests

    <Fact>
    Public Sub EveryScreenOfThePaneMenusOpens()
        Workbook.Run(AddressOf OpenAll)
    End Sub

    Private Shared Sub OpenAll()
        Workbook.Start()
        OpenScreens()
    End Sub

    ''' <summary>
    ''' Any form that shows is taken and closed, so an error dialog or a message in place of the
    ''' screen shows up in the list of what opened.
    ''' </summary>
    Private Shared Sub OpenScreens()
        Dim p = StartTests.Pane()
        Dim opened As New List(Of String)
        Dim items As ToolStripItem() = {p.tlbAbout, p.tlbActivate, p.CreateNewUserToolStripMenuItem, p.ToolStripMenuItem5,
            p.ToolStripMenuItem8, p.cmdSetDefaultSettings, p.InvoiceLabelsListToolStripMenuItem, p.PaymentModeListToolStripMenuItem,
            p.ToolStripMenuItem3, p.tlbSalesReport, p.LogEntriesToolStripMenuItem, p.ClientListToolStripMenuItem,
            p.CompanyListToolStripMenuItem, p.ClientToolStripMenuItem, p.CompanyToolStripMenuItem, p.ItemProductToolStripMenuItem,
            p.ProductListToolStripMenuItem, p.CurrencyListToolStripMenuItem, p.ToolStripMenuItem4, p.TaxFieldListToolStripMenuItem,
            p.cmdExportAsInvoice, p.cmdSearchAndPrintInvoice}
        For Each item In items
            Dialogs.Answer(Of Form)(Sub(f)
                                        opened.Add(f.GetType().Name)
                                        f.Close()
                                    End Sub)
            item.PerformClick()
            Dialogs.Forget()
        Next
        Assert.Equal({"AboutBox1", "frmBuy", "frmNewUser", "frmNewUser", "frmWizard", "frmDefault", "frmLabels", "frmPaymentMode",
                      "frmShipmentMode", "frmReports", "eventReports", "frmClients", "frmCompany", "frmCreateClient", "frmCreateCompany",
                      "frmCreateProduct", "frmProducts", "frmCurrency", "frmSalesReps", "frmFields", "frmPrintSettings", "frmInvoice"}, opened)
        Assert.Empty(Dialogs.Messages)
    End Sub
End Class
