Imports System.Drawing.Printing

Public Class frmPrintSettings


    ''' <summary>
    ''' Saves the print choices to GlobalVariables for the caller to read after the form closes;
    ''' only this handler sets oExportOrPrint to "Print".
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The stored flag is the inverse of the checkbox, so a ticked box means the print dialog
        ' is not shown.
        GlobalVariables.oShowPrintDialog = Not chkShowPrintDialog.Checked
        GlobalVariables.oExportOrPrint = "Print"
        GlobalVariables.oPrinter = cmbPrinterList.Text
        GlobalVariables.oPrintCopies = Convert.ToInt32(txtPrintCopies.Value)
        GlobalVariables.oCollate = chkCollate.Checked
        Me.Close()

    End Sub

    ''' <summary>
    ''' Clears the title rows, title columns and print area of the given sheet so no range or
    ''' repeated heading carries over; the parameter is late-bound, so any object with these
    ''' PageSetup properties is accepted.
    ''' </summary>
    Sub setPrintArea(ByVal reportSheet As Object)
        With reportSheet.PageSetup
            .PrintTitleRows = ""
            .PrintTitleColumns = ""
        End With

        reportSheet.PageSetup.PrintArea = ""

    End Sub

    Sub ListPrinters()

        ' Items are appended, not replaced, so each call adds every installed printer name again.
        For Each sPtr As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbPrinterList.Items.Add(sPtr)
        Next sPtr
        ' The first printer is preselected so cmbPrinterList.Text holds a name whenever at least
        ' one printer is installed.
        If cmbPrinterList.Items.Count > 0 Then
            cmbPrinterList.SelectedIndex = 0
        End If

    End Sub


    Private Sub frmPrintSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starting empty means that closing the form without a confirming button leaves the caller
        ' with no choice.
        GlobalVariables.oExportOrPrint = ""
        ListPrinters()
        lblSelectedDir.Text = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    End Sub

    Private Sub btnChangeFolder_Click(sender As Object, e As EventArgs) Handles btnChangeFolder.Click
        FolderBrowserDialog1.Description = "Please select a folder to add files."
        FolderBrowserDialog1.SelectedPath = ""
        Try
            Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
            ' Only Cancel is ignored; any other result copies the chosen folder into the label.
            If result <> Windows.Forms.DialogResult.Cancel Then
                lblSelectedDir.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            Dim oMessage As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(oMessage.lblAlertText.Text, MessageBoxButtons.OK)
            oMessage = Nothing
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim oMessage As New frmAlrtLbl
        ' Index 1 selects export: Tag 2 marks export and 1 marks print, with captions taken from
        ' label texts on a frmAlrtLbl instance.
        If TabControl1.SelectedIndex = 1 Then
            btnOk.Tag = 2
            btnOk.Text = oMessage.lblAlrtTxtExport.Text
            Button1.Text = oMessage.lblAlrtTxtExportCncl.Text
        Else
            btnOk.Tag = 1
            btnOk.Text = oMessage.lblAlrtTxtPrint.Text
            Button1.Text = oMessage.lblAlrtTxtCnclPrnt.Text
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GlobalVariables.oExportOrPrint = ""
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        GlobalVariables.oExportOrPrint = "Export"
        GlobalVariables.oExportOrPrint = lblSelectedDir.Text
        GlobalVariables.oSuffixInvoiceDate = chkSuffixDate.Checked
        Me.Close()
    End Sub

    Private Sub btnCancelExport_Click(sender As Object, e As EventArgs) Handles btnCancelExport.Click
        GlobalVariables.oExportOrPrint = ""
        Me.Close()
    End Sub
End Class
