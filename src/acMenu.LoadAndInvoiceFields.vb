' Runs the invoice task pane's startup and keeps the worksheet's named invoice cells in step with
' the pane's controls. On first load the pane selects template suffix 3, makes sure a company
' record exists, fills the data tables, binds controls, applies wizard and default values, and
' then writes the header fields to the sheet through setInvoiceFields. Later edits go through
' OnOffAllInvoiceFields and dateInvoice_ValueChanged, which write to ranges named by a field name
' joined with oDefinedNameSuffix. The shared firstLoad flag decides whether Excel events and
' screen updating are suspended, and oXl must be assigned before any sheet write can take effect.
Imports System.ComponentModel
Imports Microsoft.Office.Interop

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

#Region "Global variables"

#End Region
#Region "OnOff All Invoice Fields"
    ''' <summary>
    ''' Brings each optional header field to the requested on/off state, but only touches fields
    ''' whose checkbox differs, so repeated calls with the same flags do no sheet work; for example,
    ''' calling with refNo True while chkRefNo is already checked skips the reference field
    ''' entirely.
    ''' </summary>
    Public Sub OnOffAllInvoiceFields(ByVal refNo As Boolean, ByVal salesRep As Boolean, ByVal poNo As Boolean, ByVal shipmentCost As Boolean, ByVal dueDate As Boolean, ByVal clientID As Boolean)
        Try
            ' While firstLoad is still True, events and screen updating are left as they are; the
            ' Finally block uses the same test, so the two stay paired.
            If firstLoad = False Then
                oXl.EnableEvents = False
                oXl.ScreenUpdating = False
            End If

            If chkRefNo.Checked <> refNo Then
                chkRefNo.Checked = refNo
                onOffFieldMid("REF_NO_FIELD", "REF_NO_LABEL", "REF_NO_TEXT", chkRefNo, cmbRef.Text)
            End If
            If chkSalesRep.Checked <> salesRep Then
                chkSalesRep.Checked = salesRep
                onOffFieldMid("SALES_REP_FIELD", "SALES_REP_LABEL", "SALES_REP_TEXT", chkSalesRep, cmbSalesRep.Text)
            End If
            If chkPO.Checked <> poNo Then
                chkPO.Checked = poNo
                onOffFieldMid("PO_NO_FIELD", "PO_NO_LABEL", "PO_NO_TEXT", chkPO, cmbPO.Text)
            End If
            If chkInvoiceDueDate.Checked <> dueDate Then
                chkInvoiceDueDate.Checked = dueDate
                ' The due date is the invoice date plus the allowance text; "30" on the 1st gives
                ' the 31st, while non-numeric text throws here and ends in the Catch block,
                ' leaving later fields unchanged.
                onOffFieldMid("DUE_DATE_FIELD", "DUE_DATE_LABEL", "DUE_DATE_TEXT", chkInvoiceDueDate, dateInvoice.Value.AddDays(txtDueDaysAllowance.Text))
            End If

            ' shipmentCost gates both the shipping row and the client ID field, and the shipping
            ' checkbox follows defaultShipCost rather than any parameter.
            If shipmentCost Then
                If chkShipCost.Checked <> defaultShipCost Then
                    chkShipCost.Checked = defaultShipCost
                    Dim rshipping As Excel.Range = oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix)
                    With rshipping
                        ' Hiding the whole row removes the shipping line from the printed invoice,
                        ' and the value is written only when the row is shown.
                        .EntireRow.Hidden = Not defaultShipCost
                        If defaultShipCost Then
                            .Select()
                            .Value = txtShipCost.Text
                        End If
                    End With
                End If
                If chkClientID.Checked <> clientID Then
                    chkClientID.Checked = clientID
                    setClientIDorContact()
                End If

            End If

        Catch ex As Exception
            Dim lbl As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(lbl.lblAlertText.Text, MessageBoxButtons.OK)
            lbl = Nothing
        Finally
            ' Runs even after an exception, so Excel is never left with events or screen updating
            ' switched off.
            If firstLoad = False Then
                oXl.EnableEvents = True
                oXl.ScreenUpdating = True
            End If
        End Try
    End Sub

#End Region
#Region "getAndLoad Company Record"
    ''' <summary>
    ''' Makes sure the company table holds a real record. With only the demo row, the user is asked
    ''' to create a company; if that brings the count to 2, the demo row is deleted. With no rows,
    ''' the user is asked to create one, and the demo row is inserted if the table is still empty.
    ''' It always finishes by calling loadWizardOnOff(True).
    ''' </summary>
    Public Sub getAndLoadCompanyRecord()

        With Globals.sheetTemplate3
            If .CompanyBindingSource.Count = 1 Then
                If .cmbCompany.Text = "Demo Company 1" Then
                    Dim createComp As New frmCreateCompany
                    createComp.ShowDialog()

                    Try
                        ' Each refill is wrapped separately and its errors are swallowed, so a
                        ' failed fill still lets the following steps and the wizard check run.
                        .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                        .CompanyBindingSource.ResetBindings(False)

                    Catch ex As Exception

                    End Try
                    Try
                        If .CompanyBindingSource.Count = 2 Then
                            ' Delete matches every column of the demo row, so the key comes from
                            ' the sheet combo's current selection, which is assumed to still point
                            ' at the demo company.
                            Dim CompID As Object = .cmbCompany.SelectedValue
                            .CompanyTableAdapter.Delete(CompID, "Demo Company 1", "Demo Address 1", "123-456-789", "demo@democompany1.com", "REG-DEMO", "Cash", "$", "")
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                        .CompanyBindingSource.ResetBindings(False)

                    Catch ex As Exception

                    End Try
                End If

            ElseIf .CompanyBindingSource.Count = 0 Then

                Dim createComp As New frmCreateCompany
                createComp.ShowDialog()

                Try
                    .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                    .CompanyBindingSource.ResetBindings(False)

                Catch ex As Exception

                End Try
                If .CompanyBindingSource.Count = 0 Then
                    .CompanyTableAdapter.Insert("Demo Company 1", "Demo Address 1", "123-456-789", "demo@democompany1.com", "REG-DEMO", "Cash", "$", "")
                End If
                Try
                    .CompanyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.Company)
                    .CompanyBindingSource.ResetBindings(False)

                Catch ex As Exception

                End Try
            End If
        End With

        loadWizardOnOff(True)
    End Sub

#End Region
#Region "Load Wizard OnOff"

    ''' <summary>
    ''' Reads profile 2 and writes showWizardAtStartup back to it. With showDialog True, the wizard
    ''' is shown and the flag saved only when defaultProfile is 1; with False, the flag is saved
    ''' without showing anything. Any error, such as an empty profile table, is silently ignored.
    ''' </summary>
    Public Sub loadWizardOnOff(ByVal showDialog As Boolean)
        Try
            dtProfile = ProfileTableAdapter.GetProfileID(2)
            Dim defaultProfile As Object = dtProfile.Rows(0).Item("defaultProfile")
            If showDialog Then
                If defaultProfile = 1 Then
                    Dim loadWizard As New frmWizard
                    loadWizard.ShowDialog()
                    ProfileTableAdapter.Update(showWizardAtStartup, 2, defaultProfile)
                End If
            Else
                ProfileTableAdapter.Update(showWizardAtStartup, 2, defaultProfile)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "Load Event for Template 3"
    ''' <summary>
    ''' All setup runs only on the first load; later Load events can only hide the ribbon.
    ''' </summary>
    Private Sub acMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkLoad = True

        If reportCreated = True And firstLoad = False Then
            oXl.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")
        End If
        If firstLoad = True Then
            cmbTemplate.SelectedIndex = 2

            ' The suffix is the template's one-based number, so index 2 gives suffix 3, and every
            ' named range used in this class ends with it.
            GlobalVariables.oDefinedNameSuffix = cmbTemplate.SelectedIndex + 1
            oDefinedNameSuffix = GlobalVariables.oDefinedNameSuffix

            If GlobalVariables.IsRegistered = True Then
                tlbActivate.Visible = False
                tlbDeactivate.Visible = True

            Else
                tlbActivate.Visible = True
                tlbDeactivate.Visible = False
            End If
            If Globals.sheetTemplate3.Visible <> Excel.XlSheetVisibility.xlSheetVisible Then
                Globals.sheetTemplate3.Visible = Excel.XlSheetVisibility.xlSheetVisible
            End If
            tlbPB.Visible = True

            tlbPB.Value = 5

            ' Runs before the other tables are filled and before oXl is assigned, so the company
            ' and wizard dialogs come first.
            getAndLoadCompanyRecord()
            Me.LanguagesTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Languages)

            Me.FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)

            Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)

            Me.TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)

            Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)

            Me.DefaultsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Defaults)

            Me.ProfileTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Profile)

            tlbPB.Value = 20
            Try

                With Globals.sheetTemplate3
                    cmbClients.DataSource = .ClientsBindingSource
                    cmbClients.DisplayMember = "Name"
                    cmbClients.ValueMember = "ID"

                    cmbClientContact.DataSource = .ClientsBindingSource
                    cmbClientContact.DisplayMember = "Contact"
                    cmbClientContact.ValueMember = "Email"

                    cmbCompany.DataSource = .CompanyBindingSource
                    cmbCompany.DisplayMember = "Name"
                    cmbCompany.ValueMember = "ID"

                    gridProducts.DataSource = .ProductsBindingSource

                    lstProducts.DataSource = .ProductsBindingSource
                    lstProducts.DisplayMember = "Name"
                    lstProducts.ValueMember = "Description"

                    cmbProd.DataSource = .ProductsBindingSource
                    cmbProd.DisplayMember = "Name"
                    cmbProd.ValueMember = "Description"

                    .cmbCompany.DataSource = Globals.sheetTemplate3.CompanyBindingSource
                    .cmbCompany.DisplayMember = "Name"
                    .cmbCompany.ValueMember = "ID"
                End With

                tlbPB.Value = 30
                cmbFieldPlus1.SelectedIndex = 0
                cmbFieldFix1.SelectedIndex = 1
                cmbFieldName1.SelectedIndex = 1
                ' The next invoice number is the count of existing invoice rows plus one, so 41
                ' stored invoices give 42.
                totalInvoice = Me.Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count + 1
                tlbPB.Value = 35
                ' Assigned here rather than earlier, so handlers that fire during the steps above
                ' find oXl Nothing and skip their sheet writes.
                oXl = Globals.ThisWorkbook.Application
                If loadWizardValues Then
                    setWizardValues()
                End If
                getAndSetDefaultValues()
                tlbPB.Value = 60
                chkField1.Checked = True
                addFirstField(True)

            Catch ex As Exception
                ' Makes sure oXl is set so that setInvoiceFields in the Finally block can still
                ' reach the workbook after a failure.
                If oXl Is Nothing Then
                    oXl = Globals.ThisWorkbook.Application
                End If
                Dim lbl As New frmAlrtLbl
                message.ErrorFlag = True
                message.ErrorMessage = lbl.lblAlrtTxtLoadAcsn.Text & vbNewLine & vbNewLine & ex.ToString
                message.Show(lbl.lblAlertText.Text, MessageBoxButtons.OK)

                lbl = Nothing
            Finally

                ' Cleared before setInvoiceFields, so all later calls toggle Excel events and
                ' screen updating.
                firstLoad = False
                setInvoiceFields()
                chkAddProducts.Checked = True


                tlbUpdateInvoiceDetail.Enabled = False
                tlbPB.Value = 70

            End Try
        End If

    End Sub

#End Region
#Region "setWizardValues"
    Public Sub setWizardValues()
        ' Each assignment is independent; a wizard value the control rejects is skipped, and the
        ' rest are still applied.
        On Error Resume Next

        cmbSalesRep.Text = GlobalVariables.wizardSalesReps
        txtShipCost.Text = GlobalVariables.wizardShipCharge
        cmbRef.Text = GlobalVariables.wizardReferenceNo
        cmbPO.Text = GlobalVariables.wizardOrderNo

        dateInvoice.Value = FormatDateTime(GlobalVariables.wizardInvoiceDate, DateFormat.ShortDate)
    End Sub

#End Region
#Region "Date Invoice ValueChanged"
    Private Sub dateInvoice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateInvoice.ValueChanged
        ' Value changes that happen before oXl is assigned only update the control.
        If oXl Is Nothing Then GoTo setDueDays

        ' The sheet is unprotected only for these writes and protected again with the same
        ' password afterwards.
        oXl.ActiveSheet.Unprotect(oRandomPass)
        oXl.Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Select()
        oXl.Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value
        ' Unlike setInvoiceFields, this checks that the allowance is numeric, so a bad entry
        ' leaves the due date cell as it was instead of raising an error.
        If chkInvoiceDueDate.Checked AndAlso IsNumeric(txtDueDaysAllowance.Text) Then
            oXl.Range("DUE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value.AddDays(txtDueDaysAllowance.Text)
        End If
        oXl.ActiveSheet.Protect(oRandomPass)

setDueDays:
    End Sub
#End Region
#Region "Set Invoice Fields"
    ''' <summary>
    ''' Writes the invoice number, dates and text fields into the named cells of the current
    ''' template. On Error Resume Next lets each write fail alone, so a missing named range or a
    ''' non-numeric due-day allowance only skips that one cell.
    ''' </summary>
    Public Sub setInvoiceFields()
        On Error Resume Next
        With oXl
            .ActiveSheet.Unprotect(oRandomPass)

            .Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Value = totalInvoice

            .Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value

            .Range("PO_NO_TEXT" & oDefinedNameSuffix).Value = cmbPO.Text

            .Range("DUE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value.AddDays(txtDueDaysAllowance.Text)
            .Range("REF_NO_TEXT" & oDefinedNameSuffix).Value = cmbRef.Text
            .Range("SALES_REP_TEXT" & oDefinedNameSuffix).Value = cmbSalesRep.Text
            .Range("SHIPPING_TEXT" & oDefinedNameSuffix).Value = txtShipCost.Text
            .ActiveSheet.Protect(oRandomPass)
        End With
    End Sub
#End Region
#Region "Company Name Selected Index Changed"
    ''' <summary>
    ''' Bound to SelectionChangeCommitted, so it reacts only to selections the user makes, not to
    ''' changes in code, and it just moves the sheet selection to the company name cell.
    ''' </summary>
    Private Sub cmbCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompany.SelectionChangeCommitted

        If oXl Is Nothing Then GoTo hideError

        oXl.Range("COMPANY_NAME" & oDefinedNameSuffix).Select()
hideError:
    End Sub

#End Region
#Region "chkProductRange"
    ''' <summary>
    ''' Returns True when the first cell of oCell, by address, is one of the cells of the template's
    ''' product range. For a multi-cell selection only its top-left cell is checked, and the loop
    ''' stops at the first match.
    ''' </summary>
    Public Function chkProductRange(ByVal oCell As Excel.Range) As Boolean
        chkProductRange = False
        For Each pCell As Excel.Range In oXl.Range("PRODUCT_RANGE" & oDefinedNameSuffix)
            If pCell.Address = oCell.Cells(1).Address Then
                chkProductRange = True
                Exit Function
            End If
        Next

    End Function
#End Region

End Class
