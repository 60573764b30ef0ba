' Handles the command clicks of the acMenu pane: report and list previews, PDF export of the
' invoice sheet, dialogs that edit master data, user and login management, language and template
' choice, and invoice reset. Most handlers follow one pattern: open a modal form, then, once it
' closes, reload a table adapter into the shared dataset and reset binding sources so bound
' controls show the edits. Access to lists and the event log goes through chkAuthorization, which
' may run a login dialog and then reads the shared oAllowViewLists flag. Invoice-sheet cells are
' found through defined names built as a base name plus oDefinedNameSuffix, and resetting the
' invoice writes between Unprotect and Protect with oRandomPass.
Imports System.ComponentModel

Partial Class acMenu
    Inherits System.Windows.Forms.UserControl

    'Print Preview on Items List report
    Private Sub tlbItemsReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbItemsReport.Click
        ' Opens the reports dialog on tab index 3, the Items report; ShowDialog blocks until the
        ' user closes it, so callPrintPreview starts only after the dialog is gone.
        Dim oFrm As New frmReports()
        With oFrm
            .tabReports.SelectedIndex = 3
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub
    'Print payment report
    Private Sub tlbPaymentReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPaymentReport.Click
        ' Same pattern as the items report with tab index 4; the preview runs only after the modal
        ' dialog returns.
        Dim oFrm As New frmReports()
        With oFrm
            .tabReports.SelectedIndex = 4
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub
    'Print Company Report
    Private Sub tlbCompanyReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbCompanyReport.Click
        ' Tab index 5 selects the company report before the modal dialog opens; callPrintPreview
        ' follows once it closes.
        Dim oFrm As New frmReports()
        With oFrm
            .tabReports.SelectedIndex = 5
            .ShowDialog()
        End With
        callPrintPreview()
    End Sub
    'Help Section
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        GlobalClass.Help()
    End Sub
    'Export as Invoice in PDF Format 
    Private Sub cmdExportAsInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportAsInvoice.Click
        ' When oShowPrintDialog is set, the print-settings form is reused as an export dialog: the
        ' OK button is relabelled Export and tagged 2, the cancel button relabelled, and its first
        ' tab removed. After it closes, oExportOrPrint is used as the target folder, and an empty
        ' value means the export was cancelled. With the flag off, whatever oExportOrPrint already
        ' holds is used as the folder.
        Dim oShowSettings As Boolean = oShowPrintDialog
        If oShowSettings Then
            Dim oPrintSettings As New frmPrintSettings()
            oPrintSettings.btnOk.Text = "Export"
            oPrintSettings.btnOk.Tag = 2
            oPrintSettings.Button1.Text = "Cancel Export"
            oPrintSettings.TabControl1.TabPages.RemoveAt(0)
            oPrintSettings.ShowDialog()
            If oExportOrPrint = "" Then Exit Sub
        End If
        ' Both values are read as the displayed Text of the named cells, so the file name uses the
        ' invoice number and date exactly as formatted on the sheet.
        Dim dtInvoiceDate As Object = oXl.Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Text
        Dim oInvoiceNo As Object = oXl.Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Text
        Dim strFileName As String = oExportOrPrint & "\" & oInvoiceNo
        ' Each slash in the date text becomes a dash because a slash cannot appear in a Windows
        ' file name; for folder C:\Out, invoice 15 and a date shown as d/m/y, the file becomes
        ' C:\Out\15_d-m-y.pdf.
        If oSuffixInvoiceDate Then strFileName = strFileName & "_" & CStr(dtInvoiceDate).Replace("/", "-") & ".pdf"
        ' Exports only the active sheet as a standard-quality PDF, honouring its print areas,
        ' without document properties and without opening the file afterwards.
        oXl.ActiveSheet.ExportAsFixedFormat(Type:=Microsoft.Office.Interop.Excel.XlFixedFormatType.xlTypePDF, Filename:=strFileName, Quality:=Microsoft.Office.Interop.Excel.XlFixedFormatQuality.xlQualityStandard, IncludeDocProperties:=False, IgnorePrintAreas:=False, OpenAfterPublish:=False)
    End Sub
    'List of Clients, Clients can be put in the list by going to Company Menu of File Tab in Ribbon  
    Private Sub ClientsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsListToolStripMenuItem.Click
        ' The alert form is created only to read its label texts; the message joins the
        ' not-authorized text with the login-as-admin hint.
        Dim oAlrt As New frmAlrtLbl()
        Dim Msg As String = oAlrt.lblAlrtTxtNotAuthGenListClient.Text & vbCrLf & oAlrt.lblAlrtTxtLoginAsAdmin.Text
        ' chkAuthorization may show a login dialog; the handler stops when it returns False.
        If Not chkAuthorization(oAllowViewLists, Msg) Then
            Exit Sub
        Else
            oAlrt = Nothing
        End If
        'Print the Client List Report
        With Globals.customerList
            ' The list sheet is kept very hidden, so it is made visible, refilled from the
            ' database with its filter cleared so every client appears, then copied. Copy with no
            ' arguments places the copy in a new workbook that becomes active, so the source sheet
            ' can be hidden again at once while the copy is previewed.
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
            .ClientsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Clients)
            .ClientsBindingSource.Filter = Nothing
            .Copy()
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            ' The ribbon is shown only around the print preview and hidden again right after
            ' PrintPreview returns, which happens when the preview is closed.
            .Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
            oXl.ActiveSheet.PrintPreview()
            .Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")
        End With
    End Sub
    'List of Products, Products can be put in the list by clicking Item/Product Add in Invoice/Quote Tab in Ribbon  
    Private Sub ItemsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsListToolStripMenuItem.Click
        Dim oAlrt As New frmAlrtLbl()
        Dim Msg As String = oAlrt.lblAlrtTxtNotAuthTOGenViewItem.Text & vbCrLf & oAlrt.lblAlrtTxtLoginAsAdmin.Text
        If Not chkAuthorization(oAllowViewLists, Msg) Then
            Exit Sub
        Else
            oAlrt = Nothing
        End If
        'Print the Product List Report
        With Globals.productList
            ' Same sequence as the client list: show, refill Products with no filter, copy to a
            ' new active workbook, re-hide the source, and preview the copy with the ribbon shown.
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
            .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
            .ProductsBindingSource.Filter = Nothing
            .Copy()
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden
            .Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
            oXl.ActiveSheet.PrintPreview()
            .Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")
        End With
    End Sub
    'Event Log Report
    Private Sub EventLogEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventLogEntriesToolStripMenuItem.Click
        ' Shares logEntries with the Log Entries menu item, so both go through the same
        ' authorization check.
        logEntries()
    End Sub
    'Clear All Items Contents from the Invoice Sheet
    Private Sub tlbClearItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbClearItem.Click
        Dim oAlrt As New frmAlrtLbl()
        ' message is a shared dialog whose answer is read afterwards from message.dialogResult
        ' rather than returned by Show.
        message.Show(oAlrt.lblAlrtTxtClearItmInvoice.Text, MessageBoxButtons.YesNo)
        oAlrt = Nothing
        ' On Yes, the whole ITEM_RANGE for the current suffix is cleared; ClearContents removes
        ' values and formulas but keeps cell formatting.
        If message.dialogResult = Windows.Forms.DialogResult.Yes Then _
            Globals.sheetTemplate3.Application.Range("ITEM_RANGE" & oDefinedNameSuffix).ClearContents()
    End Sub
    'Add Company/My Business Details
    Private Sub CompanyListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyListToolStripMenuItem.Click
        Dim rCom As New frmCompany()
        rCom.ShowDialog()
    End Sub
    'Add Client Records
    Private Sub ClientListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientListToolStripMenuItem.Click
        Dim rCli As New frmClients()
        rCli.ShowDialog()
    End Sub
    'Add Items/Products
    Private Sub ProductListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductListToolStripMenuItem.Click
        Dim rPro As New frmProducts()
        rPro.ShowDialog()
        ' After products are edited, the template sheet's product filter is cleared so its bound
        ' list shows every product again.
        Globals.sheetTemplate3.ProductsBindingSource.Filter = Nothing
    End Sub
    'Add Taxes OR Fields
    Private Sub TaxFieldListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxFieldListToolStripMenuItem.Click
        Dim rFld As New frmFields()
        rFld.ShowDialog()
        ' Reloads fields and terms after the dialog so lists bound to them show the edits.
        resetFieldsData()
    End Sub
    'Reset Fields Data
    Public Sub resetFieldsData()
        ' Refills the Fields table and resets its four binding sources so each bound control
        ' re-reads the list, then does the same for Terms. Each block has its own Try, so a
        ' failure loading Fields does not stop Terms from loading; errors in either are ignored
        ' without notice.
        With Me
            Try
                .FieldsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Fields)
                ' ResetBindings(False) signals that values changed but the schema did not.
                .FieldsBindingSource.ResetBindings(False)
                .FieldsBindingSource2.ResetBindings(False)
                .FieldBindingSource3.ResetBindings(False)
                .FieldBindingSource4.ResetBindings(False)
            Catch ex As Exception
            End Try
            Try
                .TermsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Terms)
                .TermsBindingSource.ResetBindings(False)
            Catch ex As Exception
            End Try
        End With
    End Sub
    'Add Currencies
    Private Sub CurrencyListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrencyListToolStripMenuItem.Click
        Dim rCurr As New frmCurrency()
        rCurr.ShowDialog()
    End Sub
    'Add Payment Modes
    Private Sub PaymentModeListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentModeListToolStripMenuItem.Click
        Dim rPm As New frmPaymentMode()
        rPm.ShowDialog()
    End Sub
    'Shipment Mode
    Private Sub ToolStripMenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim rShp As New frmShipmentMode()
        rShp.ShowDialog()
    End Sub
    'Add SalesPerson
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim rRep As New frmSalesReps()
        rRep.ShowDialog()
        With Me
            Try
                ' Refills SalesPersonals after the dialog so controls bound to
                ' SalesPersonalsBindingSource show added or edited reps; load errors are ignored.
                .SalesPersonalsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.SalesPersonals)
                .SalesPersonalsBindingSource.ResetBindings(False)
            Catch ex As Exception
            End Try
        End With
    End Sub
    'Method to check Authorization
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        ' Returns True at once when oAccessLevel is True. Otherwise it shows msgToshow plus a
        ' login prompt; on Yes it runs the login dialog modally, disposes it, and returns True
        ' only if oAllowViewLists is True after the login. A No answer returns False. Every caller
        ' here passes oAllowViewLists as oAccessLevel.
        chkAuthorization = False
        If oAccessLevel Then
            chkAuthorization = True
        Else
            Dim oLbl As New frmAlrtLbl()
            message.Show(msgToshow & vbCrLf & vbCrLf & oLbl.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            oLbl = Nothing
            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim oFrm As New frmLogin()
                oFrm.ShowDialog()
                oFrm.Dispose()
                If oAllowViewLists Then chkAuthorization = True
            End If
        End If
    End Function
    'Change Password
    Private Sub ChangePasswordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordsToolStripMenuItem.Click
        ' oChangeLogIn is set before the login form opens; the form is switched to password-change
        ' mode by showing btnChangePassword, making it the Enter-key default, and removing the
        ' first tab.
        oChangeLogIn = True
        Dim rPwd As New frmLogin()
        rPwd.btnChangePassword.BringToFront()
        rPwd.btnChangePassword.Visible = True
        rPwd.AcceptButton = rPwd.btnChangePassword
        rPwd.tabDBEditor.TabPages.RemoveAt(0)
        rPwd.ShowDialog()
    End Sub
    'Create New User Who will be having access to Article and Lists
    Private Sub CreateNewUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNewUserToolStripMenuItem.Click
        ' A user can be created only when oCreateNewUser is set; the user form then opens without
        ' its tab at index 1.
        If Not oCreateNewUser Then
            Dim oAlr As New frmAlrtLbl()
            message.Show(oAlr.lblAlrtTxtAdmnLognForNewUsr.Text, MessageBoxButtons.OK)
            oAlr = Nothing
            Exit Sub
        End If
        Dim rNewUser As New frmNewUser()
        rNewUser.tabUsers.TabPages.RemoveAt(1)
        rNewUser.ShowDialog()
    End Sub
    'Call the Event Entries
    Private Sub LogEntriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogEntriesToolStripMenuItem.Click
        logEntries()
    End Sub
    ''' <summary>
    ''' Checks access with the event-log message, then shows the event-report form modally and
    ''' previews once it closes.
    ''' </summary>
    Public Sub logEntries()
        Dim oAlrt As New frmAlrtLbl()
        Dim Msg As String = oAlrt.lblAlrtTxtNotAuthToViewLog.Text & vbCrLf & oAlrt.lblAlrtTxtLoginAsAdmin.Text
        If Not chkAuthorization(oAllowViewLists, Msg) Then
            Exit Sub
        Else
            oAlrt = Nothing
        End If
        Dim eventReports As New eventReports()
        eventReports.ShowDialog()
        callPrintPreview()
    End Sub
    'Create User with Admin Previliges
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Admin-only path: without oAdmin a notice is shown and nothing opens; otherwise the user
        ' form opens with its tab at index 0 removed, the opposite tab from the new-user menu
        ' item.
        If Not oAdmin Then
            Dim oAlr As New frmAlrtLbl()
            message.Show(oAlr.lblAlrtTxtOnlyAdminMngUsrAcc.Text, MessageBoxButtons.OK)
            oAlr = Nothing
            Exit Sub
        End If
        Dim rNewUser As New frmNewUser()
        rNewUser.tabUsers.TabPages.RemoveAt(0)
        rNewUser.ShowDialog()
    End Sub
    'Log in with different user Name
    Private Sub LogInWithDifferentUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogInWithDifferentUserToolStripMenuItem.Click
        ' Mirror of the change-password path: oChangeLogIn is set, btnOk becomes visible and the
        ' Enter default, and the tab at index 1 is removed instead of index 0.
        oChangeLogIn = True
        Dim rPwd As New frmLogin()
        rPwd.AcceptButton = rPwd.btnOk
        rPwd.btnOk.BringToFront()
        rPwd.btnOk.Visible = True
        rPwd.tabDBEditor.TabPages.RemoveAt(1)
        rPwd.ShowDialog()
    End Sub
    'Select Index Change on Tab Control in Menu
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    'Stop Click
    Private Sub tlbStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim oAlrt As New frmAlrtLbl()
        message.Show(oAlrt.lblAlrtTxtCanclPrint.Text, MessageBoxButtons.YesNo)
        oAlrt = Nothing
        ' The shared oStopProcess flag is set only on Yes; a No leaves it untouched.
        If message.dialogResult = Windows.Forms.DialogResult.Yes Then oStopProcess = True
    End Sub

    Private Sub tlbPriEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPriEng.Click
        ' The three primary-language items act like radio buttons: index 0 of lstLanguagePri is
        ' selected, the clicked item is forced checked so clicking a checked one cannot clear it,
        ' and the other two are set to its opposite, which is unchecked. The Hindi and Marathi
        ' handlers repeat this with indexes 1 and 2.
        lstLanguagePri.SelectedIndex = 0
        If Not tlbPriEng.Checked Then tlbPriEng.Checked = True
        tlbPriHindi.Checked = Not tlbPriEng.Checked
        tlbPriMarathi.Checked = Not tlbPriEng.Checked
    End Sub

    Private Sub tlbPriHindi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPriHindi.Click
        lstLanguagePri.SelectedIndex = 1
        If Not tlbPriHindi.Checked Then tlbPriHindi.Checked = True
        tlbPriEng.Checked = Not tlbPriHindi.Checked
        tlbPriMarathi.Checked = Not tlbPriHindi.Checked
    End Sub

    Private Sub tlbPriMarathi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbPriMarathi.Click
        lstLanguagePri.SelectedIndex = 2
        If Not tlbPriMarathi.Checked Then tlbPriMarathi.Checked = True
        tlbPriHindi.Checked = Not tlbPriMarathi.Checked
        tlbPriEng.Checked = Not tlbPriMarathi.Checked
    End Sub

    Private Sub tlbSecEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSecEng.Click
        ' Same radio-style logic for the secondary language list, with English at index 0, Hindi
        ' at 1 and Marathi at 2.
        lstLanguageSec.SelectedIndex = 0
        If Not tlbSecEng.Checked Then tlbSecEng.Checked = True
        tlbSecHindi.Checked = Not tlbSecEng.Checked
        tlbSecMarathi.Checked = Not tlbSecEng.Checked
    End Sub

    Private Sub tlbSecHindi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSecHindi.Click
        lstLanguageSec.SelectedIndex = 1
        If Not tlbSecHindi.Checked Then tlbSecHindi.Checked = True
        tlbSecEng.Checked = Not tlbSecHindi.Checked
        tlbSecMarathi.Checked = Not tlbSecHindi.Checked
    End Sub

    Private Sub tlbSecMarathi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSecMarathi.Click
        lstLanguageSec.SelectedIndex = 2
        If Not tlbSecMarathi.Checked Then tlbSecMarathi.Checked = True
        tlbSecHindi.Checked = Not tlbSecMarathi.Checked
        tlbSecEng.Checked = Not tlbSecMarathi.Checked
    End Sub

    Private Sub tlbTemp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbTemp1.Click
        ' Template items follow the same radio pattern on cmbTemplate with indexes 0 to 2;
        ' changeTemplate runs only after the combo index and all three check marks are set.
        cmbTemplate.SelectedIndex = 0
        If Not tlbTemp1.Checked Then tlbTemp1.Checked = True
        tlbTemp2.Checked = Not tlbTemp1.Checked
        tlbTemp3.Checked = Not tlbTemp1.Checked
        changeTemplate()
    End Sub

    Private Sub tlbTemp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbTemp2.Click
        cmbTemplate.SelectedIndex = 1
        If Not tlbTemp2.Checked Then tlbTemp2.Checked = True
        tlbTemp1.Checked = Not tlbTemp2.Checked
        tlbTemp3.Checked = Not tlbTemp2.Checked
        changeTemplate()
    End Sub

    Private Sub tlbTemp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbTemp3.Click
        cmbTemplate.SelectedIndex = 2
        If Not tlbTemp3.Checked Then tlbTemp3.Checked = True
        tlbTemp1.Checked = Not tlbTemp3.Checked
        tlbTemp2.Checked = Not tlbTemp3.Checked
        changeTemplate()
    End Sub
    'Reset Invoice
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        resetInvoiceDetails()
    End Sub
    'Reset invoice Details
    Public Sub resetInvoiceDetails()

        InvoiceMainBindingSource.Filter = Nothing

        ' The next invoice number is the grid's row count plus one, so 12 rows give 13; the
        ' binding-source filter is cleared just before the count.
        Dim NewInvoiceNo As Integer = gridInvoice.Rows.Count + 1

        ' Sheet writes happen between Unprotect and Protect with oRandomPass; the outer Try
        ' swallows a failed write so the code still reaches the re-protect step.
        With oXl
            'Unprotect the Sheet
            .ActiveSheet.Unprotect(oRandomPass)

            Try
                ' Each optional header cell is written only when its checkbox is ticked; cells for
                ' unticked boxes keep their old values.
                .Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Value = NewInvoiceNo
                .Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value
                If chkPO.Checked Then .Range("PO_NO_TEXT" & oDefinedNameSuffix).Value = cmbPO.Text
                ' The text is converted to a number of days, so an invoice date plus "15" gives a
                ' due date 15 days later; empty or non-numeric text shows the error message and
                ' the later writes still run.
                If chkInvoiceDueDate.Checked Then
                    Try
                        .Range("DUE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value.AddDays(txtDueDaysAllowance.Text)
                    Catch ex As Exception
                        ' ErrorFlag and ErrorMessage are set on the shared dialog before it shows
                        ' the generic alert text, and the remaining writes continue afterwards.
                        message.ErrorFlag = True
                        message.ErrorMessage = ex.ToString()
                        message.Show(New frmAlrtLbl().lblAlertText.Text, MessageBoxButtons.OK)
                    End Try
                End If
                If chkRefNo.Checked Then .Range("REF_NO_TEXT" & oDefinedNameSuffix).Value = cmbRef.Text
                If chkSalesRep.Checked Then .Range("SALES_REP_TEXT" & oDefinedNameSuffix).Value = cmbSalesRep.Text
                If chkShipCost.Checked Then .Range("SHIPPING_TEXT" & oDefinedNameSuffix).Value = txtShipCost.Text

                ' The amount-in-words label is blanked so no text from the previous invoice
                ' remains.
                .Range("AMOUNT_WORDS_LABEL" & oDefinedNameSuffix).Value = ""

                ' Clearing the items goes through the toolbar button, so the user is asked to
                ' confirm, and it runs while the sheet is still unprotected.
                tlbClearItem.PerformClick()
            Catch ex As Exception
            End Try

            ' Selects the cell one row below the second row of DESCRIPTION_LABEL, before the sheet
            ' is protected again.
            oXl.Range("DESCRIPTION_LABEL" & oDefinedNameSuffix).Rows(2).Offset(1, 0).Select()

            'Re Protect the sheet
            .ActiveSheet.Protect(oRandomPass)
        End With

    End Sub
    'Company to be added in Excel Workbook
    Private Sub CompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyToolStripMenuItem.Click
        'First Create a Company record in the Database 
        Dim rCreateCompRec As New frmCreateCompany()
        ' A create-product form is built only to copy its link label text into the create-company
        ' form, then released.
        Dim rCreatePro As New frmCreateProduct()
        rCreateCompRec.LinkLabel1.Text = rCreatePro.LinkLabel1.Text
        rCreateCompRec.ShowDialog()
        rCreatePro = Nothing
        ' After the dialog, Company is refilled on the template sheet and its binding reset so
        ' bound controls list the new record; load errors are ignored.
        With Globals.sheetTemplate3
            Try
                .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                .CompanyBindingSource.ResetBindings(False)
            Catch ex As Exception
            End Try
        End With
    End Sub
    'Client to be added in Excel Workbook
    Private Sub ClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientToolStripMenuItem.Click
        'First Create a Client record in the Database 
        Dim rCreateClientRec As New frmCreateClient()
        ' As with the company form, a create-product form only supplies the link label text for
        ' the client form.
        Dim frmP As New frmCreateProduct()
        rCreateClientRec.LinkLabel1.Text = frmP.LinkLabel1.Text
        rCreateClientRec.ShowDialog()
        frmP = Nothing
        ' Refills Clients on the template sheet after the dialog so the new client is listed; load
        ' errors are ignored.
        With Globals.sheetTemplate3
            Try
                .ClientsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Clients)
                .ClientsBindingSource.ResetBindings(False)
            Catch ex As Exception
            End Try
        End With
    End Sub
    'Item/Product to be added in Excel Workbook
    Private Sub ItemProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemProductToolStripMenuItem.Click
        'First Create a Item record in the Database 
        Dim rCreateProductRec As New frmCreateProduct()
        rCreateProductRec.ShowDialog()
        ' Refills Products on the template sheet after the dialog so the new item is listed; load
        ' errors are ignored.
        With Globals.sheetTemplate3
            Try
                .ProductsTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Products)
                .ProductsBindingSource.ResetBindings(False)
            Catch ex As Exception
            End Try
        End With
    End Sub
    'Company Pop Up Wizard
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        'Show The Wizard 
        Dim rWizard As New frmWizard()
        rWizard.ShowDialog()
        ' setWizardValues runs only after the wizard closes, followed by loadWizardOnOff(False).
        setWizardValues()
        loadWizardOnOff(False)
    End Sub
    'No characters Allowed in the Field and on Fields like PCB Number.
    Private Sub txtField1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtField1.KeyPress, txtField2.KeyPress, txtField3.KeyPress, txtField4.KeyPress
        'No decimal point as the first character
        Dim txtDataBox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Asc 46 is the period, so a period typed into an empty box is rejected. The next test
        ' rejects any key that is not Enter, Backspace, a period or a digit: typing 7 passes, a
        ' letter is blocked, and a period after the 7 passes. The four field boxes share this
        ' handler.
        If Asc(e.KeyChar) = 46 And txtDataBox.Text.Length = 0 Then e.Handled = True
        'Only Numbers and Backspace are allowed
        If (Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46) AndAlso Not IsNumeric(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtShipCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShipCost.KeyPress
        Dim txtDataBox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Same key filter as the field boxes, which keeps the shipping cost text to digits and
        ' periods.
        If Asc(e.KeyChar) = 46 And txtDataBox.Text.Length = 0 Then e.Handled = True
        'Only Numbers and Backspace are allowed with decimal point
        If (Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46) AndAlso Not IsNumeric(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtDueDaysAllowance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDueDaysAllowance.KeyPress
        Dim txtDataBox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Same key filter again; this text later goes to AddDays in resetInvoiceDetails, where a
        ' value that still fails to convert is reported.
        If Asc(e.KeyChar) = 46 And txtDataBox.Text.Length = 0 Then e.Handled = True
        'Only Numbers and Backspace are allowed
        If (Not Asc(e.KeyChar) = Keys.Enter AndAlso Not Asc(e.KeyChar) = Keys.Back AndAlso Not Asc(e.KeyChar) = 46) AndAlso Not IsNumeric(e.KeyChar) Then e.Handled = True
    End Sub
    'Activation and Deactivation
    Private Sub tlbDeactivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbDeactivate.Click
        ' Deactivation needs a Yes answer and a De_RegisterME result of 1; only then is
        ' IsRegistered cleared and the Deactivate and Activate buttons swapped. Any other result
        ' leaves the state and buttons unchanged.
        Dim oLbl As New frmAlrtLbl()
        message.Show(oLbl.lblAlrtTxtUnReg.Text, MessageBoxButtons.YesNo)
        oLbl = Nothing
        'Delete The registration Entries and Deactivate the feature.

        'Delete Registry Entries
        If message.dialogResult = Windows.Forms.DialogResult.Yes Then
            If De_RegisterME() = 1 Then 'Registry Entries Deleted
                GlobalVariables.IsRegistered = False
                tlbDeactivate.Visible = GlobalVariables.IsRegistered
                tlbActivate.Visible = Not GlobalVariables.IsRegistered
            End If
        End If

    End Sub
    'Invoice Labels
    Private Sub InvoiceLabelsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceLabelsListToolStripMenuItem.Click

        Dim oFrm As New frmLabels()
        oFrm.ShowDialog()
        ' The label code reads the pane's Terms, so they are reloaded with the edited texts.
        TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then takes two characters of the combo text starting at position 1,
    ''' lower-cased, so a text like "(EN) English" gives "en". That becomes DefaultLanguage and is
    ''' written to the defLang registry value. A text shorter than three characters, or a missing
    ''' registry key turned into an exception, shows the generic error alert. DefaultLanguage is
    ''' assigned before the registry write, so it keeps the new value even if that write fails.
    ''' </summary>
    Private Sub SetDefLanguage()

        Dim oLbl As New frmAlrtLbl()
        message.Show(oLbl.lblAlrtTxtChngDfltLang.Text, MessageBoxButtons.YesNo)
        oLbl = Nothing

        If message.dialogResult = Windows.Forms.DialogResult.Yes Then
            Dim reg As Microsoft.Win32.RegistryKey = Nothing
            Try
                Dim tmpLang As String = cmbLanguages.Text.Substring(1, 2).ToLower()
                DefaultLanguage = tmpLang
                'Set the Registry Setting
                reg = GlobalRegistry.OpenRegistry()
                If reg Is Nothing Then Throw New Exception
                reg.SetValue("defLang", DefaultLanguage)
            Catch ex As Exception
                message.ErrorFlag = True
                message.ErrorMessage = ex.ToString()
                message.Show(New frmAlrtLbl().lblAlertText.Text, MessageBoxButtons.OK)
            End Try

            ' The key is closed after the Try whether or not the write succeeded.
            If reg IsNot Nothing Then reg.Close()
        End If
        oLbl = Nothing

    End Sub

    ''' <summary>
    ''' For each control directly in Me.Controls, applies the resources stored under that control's
    ''' name in AboutBox1's resource set for the given culture; only controls directly in this
    ''' collection are visited.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)
        For Each c As Control In Me.Controls
            Dim resources As New ComponentResourceManager(GetType(AboutBox1))
            resources.ApplyResources(c, c.Name, New System.Globalization.CultureInfo(lang))
        Next
    End Sub

    Private Sub cmbLanguages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLanguages.SelectedIndexChanged
        ' chkLoad suppresses the language prompt while it is True, so index changes made before
        ' the user clicks the combo do nothing; the combo's Click handler clears the flag.
        If chkLoad Then Exit Sub
        SetDefLanguage()
    End Sub

    Private Sub cmbLanguages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLanguages.Click
        chkLoad = False
    End Sub

End Class
