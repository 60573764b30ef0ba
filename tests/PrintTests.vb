''' <summary>The invoice on the sheet previewed and exported through the host's printer and PDF writer.</summary>
Public Class PrintTests

    ''' <summary>Answers the print settings dialog on its export tab: the folder picked, the date suffix on or off.</summary>
    Private Shared Sub ExportTo(ByVal folder As String, ByVal withDate As Boolean)
        ' The outer answer handles the print settings form. The inner answer is registered before
        ' btnChangeFolder is clicked, so the folder picker it opens is answered with the chosen
        ' path. If that registration came after the click, the picker would have no answer.
        Dialogs.Answer(Of frmPrintSettings)(Sub(f)
                                               Dialogs.Answer(Of Form)(Sub(picker)
                                                                          ' The path is written into the form's own
                                                                          ' FolderBrowserDialog1 before the picker is
                                                                          ' accepted, so the form reads this folder once the
                                                                          ' picker returns.
                                                                          f.FolderBrowserDialog1.SelectedPath = folder
                                                                          picker.AcceptButton.PerformClick()
                                                                      End Sub)
                                               f.btnChangeFolder.PerformClick()
                                               ' Ticked, the export name gets "_" and the invoice
                                               ' date text after the invoice number. Unticked, the
                                               ' name is the number alone.
                                               f.chkSuffixDate.Checked = withDate
                                               f.btnExport.PerformClick()
                                           End Sub)
    End Sub

    <Fact>
    Public Sub PreviewAndExportWriteTheSheet()
        Workbook.Run(AddressOf PreviewAndExportBody)
    End Sub

    Private Shared Sub PreviewAndExportBody()
        Workbook.Start()
        PreviewAndExport()
    End Sub

    Private Shared Sub PreviewAndExport()
        ' SaveTests.BuildInvoice leaves a saved invoice on the sheet, and the preview and exports
        ' below work on it.
        SaveTests.BuildInvoice()
        Dim pane = StartTests.Pane()
        pane.PrintPreviewToolStripMenuItem.PerformClick()
        ' The host writes what it previews and prints into printed.txt in the workbook folder, one
        ' cell per tab.
        Dim printed As String = File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt"))
        Assert.StartsWith("--- PrintPreview: Sheet33 ---", printed)
        ' The invoice row reads Ink, quantity 2, price 4 and amount 8, because 2 × 4 = 8.
        Assert.Contains("Ink" & vbTab & "2" & vbTab & "4" & vbTab & "8", printed)
        Dim exported As String = Path.Combine(Workbook.Folder, "out")
        Directory.CreateDirectory(exported)
        ' There are three exports: the first with the date suffix, the second without, and the
        ' third cancelled in the dialog. So exactly two files are expected.
        ExportTo(exported, True)
        pane.cmdExportAsInvoice.PerformClick()
        ExportTo(exported, False)
        pane.cmdExportAsInvoice.PerformClick()
        Dialogs.Answer(Of frmPrintSettings)(Sub(f) f.btnCancelExport.PerformClick())
        pane.cmdExportAsInvoice.PerformClick()
        Dim dated As String = "1_" & Globals.sheetTemplate3.Range("INVOICE_DATE_TEXT3").Text & ".pdf"
        ' The names are ordered by length, so "1.pdf" sorts before "1_<date>.pdf" whatever the
        ' date text is.
        Assert.Equal({"1.pdf", dated}, Directory.GetFiles(exported).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f.Length))
        Assert.Contains("Ink" & vbTab & "2" & vbTab & "4" & vbTab & "8", File.ReadAllText(Path.Combine(exported, dated)))
    End Sub

    <Fact>
    Public Sub PrintGoesToThePrinterChosen()
        Workbook.Run(AddressOf PrintBody)
    End Sub

    Private Shared Sub PrintBody()
        Workbook.Start()
        Print()
    End Sub

    Private Shared Sub Print()
        SaveTests.BuildInvoice()
        ' The invoice must be saved and paid first, because the search dialog lists saved invoices
        ' only.
        SaveTests.Pay("30")
        Dim pane = StartTests.Pane()
        pane.tlbFireInvoice.PerformClick()
        ' The search dialog prints the invoices it lists, here the one saved.
        Dialogs.Answer(Of frmInvoice)(Sub(f) f.Button1.PerformClick())
        ' No printer is installed here: the list is given one, as the system lists one.
        Dialogs.Answer(Of frmPrintSettings)(Sub(f)
                                               ' The printer list has no entries without an
                                               ' installed printer. Adding one entry gives
                                               ' SelectedIndex 0 a target.
                                               f.cmbPrinterList.Items.Add("Office")
                                               f.cmbPrinterList.SelectedIndex = 0
                                               f.txtPrintCopies.Value = 2
                                               f.btnOk.PerformClick()
                                           End Sub)
        pane.cmdSearchAndPrintInvoice.PerformClick()
        Dim printed As String = File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt"))
        ' The text is cut from the PrintOut marker, so the earlier preview block in the same file
        ' cannot satisfy the asserts. If the marker is absent, IndexOf gives -1 and Substring
        ' throws.
        Dim printOut As String = printed.Substring(printed.IndexOf("--- PrintOut"))
        ' The header carries the copies (2) and the printer name set in the dialog above.
        Assert.StartsWith("--- PrintOut: Sheet33 (copies 2, printer Office) ---", printOut)
        ' 3 pens at 12.5 give 37.5, so the decimal price and amount come through unrounded.
        Assert.Contains("Pen" & vbTab & "3" & vbTab & "12.5" & vbTab & "37.5", printOut)
    End Sub
End Class
