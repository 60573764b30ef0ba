' Switches the invoice between three template sheets, and defines the empty tables used when
' saving an invoice. changeTemplate first stores the current template's field variables in that
' template's slot. It then shows only the chosen sheet and fills that sheet's suffixed named
' ranges, and copies product rows through transferProductsRange. It also carries each optional
' field's on/off state across by comparing the old and new templates' defined names. Events and
' screen updating are off during the transfer and are always turned back on, with the active sheet
' re-protected, in Finally. saveInvoice passes the active template's first item cell to
' saveSheetInvoice, and the two Get functions return column-only DataTables.
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System
Imports System.Data
Imports System.Data.OleDb

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    Public Sub changeTemplate()
        'This function transfers contents of range between sheets as well as between template ranges but the range which is to be selected isn't copied.
        Try
            Dim oPreviousSuffix As Integer
            Dim oSheetFrom As String
            Dim oSheetTo As String
            oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)

            ' The box is cleared for the whole switch and set again only at the end of the Try, so
            ' when an exception occurs it stays unchecked.
            If chkAddProducts.Checked Then
                chkAddProducts.Checked = False
            End If
            '-----STEP 1 - Store template variable labels in temp variables
            oSheetFrom = "ONE"
            ' These defaults stand if oDefinedNameSuffix is outside 1 to 3, in which case no
            ' template slot is saved either.
            oSheetTo = "THREE"

            '-----Store current Customer Template variables in the variable slots
            '-----it came from before storing them in new template range
            oPreviousSuffix = oDefinedNameSuffix
            Select Case oDefinedNameSuffix
                Case 1
                    oSheetFrom = "ONE"
                    oAddressField1 = oAddressFieldMid
                    oAddressText1 = oAddressTextMid
                    oBlankField1 = oBlankFieldMid
                Case 2
                    oSheetFrom = "TWO"
                    oAddressField2 = oAddressFieldMid
                    oAddressText2 = oAddressTextMid
                    oBlankField2 = oBlankFieldMid
                Case 3
                    oSheetFrom = "THREE"
                    oAddressField3 = oAddressFieldMid
                    oAddressText3 = oAddressTextMid
                    oBlankField3 = oBlankFieldMid
            End Select
            ' SelectedIndex is zero-based, so the second entry (index 1) gives suffix 2, and the
            ' value is also copied to GlobalVariables for code outside this control.
            oDefinedNameSuffix = Me.cmbTemplate.SelectedIndex + 1
            GlobalVariables.oDefinedNameSuffix = oDefinedNameSuffix
            '-----Set Template Labels (they don't follow whatever the other variables are set as)
            Select Case oDefinedNameSuffix
                Case Is <= 1
                    oSheetTo = "ONE"
                    ' VeryHidden sheets cannot be unhidden from Excel's own menus, so the user
                    ' only ever sees the one selected template.
                    Globals.sheetTemplate1.Visible = Excel.XlSheetVisibility.xlSheetVisible
                    Globals.sheetTemplate2.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate3.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate1.Activate()
                    oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
                Case 2
                    Globals.sheetTemplate2.Visible = Excel.XlSheetVisibility.xlSheetVisible
                    Globals.sheetTemplate1.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate3.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate2.Activate()
                    oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
                    oSheetTo = "TWO"
                Case Is >= 3
                    Globals.sheetTemplate3.Visible = Excel.XlSheetVisibility.xlSheetVisible
                    Globals.sheetTemplate1.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate2.Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
                    Globals.sheetTemplate3.Activate()
                    oSheetTo = "THREE"
            End Select

            If oXl Is Nothing Then
                Exit Sub
            End If
            ' The sheet must be unprotected before the named ranges below can be written.
            oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
            'Following 2 boolean variables used to disable code from running
            oXl.EnableEvents = False
            oXl.ScreenUpdating = False

            '-----STEP 3 - Transfer Customer data from labels into the new template
            'MID INVOICE
            oXl.Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Value = Me.Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count + 1
            oXl.Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value
            If chkShipCost.Checked Then oXl.Range("SHIPPING_TEXT" & oDefinedNameSuffix).Value = txtShipCost.Text
            ' sheetTo and sheetFrom name the new and old templates; choosing the template already
            ' shown makes both the same, so rows are rewritten in place.
            transferProductsRange(oSheetTo, oSheetFrom)

            ' A defined name whose value contains "#REF" has lost its cells, which marks the field
            ' as off on that template. Comparing the new template (suffix) with the old one
            ' (oPreviousSuffix) carries each field's on/off state across the switch, and touches
            ' only fields whose state differs.
            If oXl.Names.Item("CUSTOMER_ID_LABEL" & oDefinedNameSuffix).Value.Contains("#REF") Then
                If Not oXl.Names.Item("CUSTOMER_ID_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkClientID.Checked = True
                    onOffFieldMid("CUSTOMER_ID_FIELD", "CUSTOMER_ID_LABEL", "CUSTOMER_ID_TEXT", chkClientID, cmbClients.SelectedValue)
                End If
            Else
                If oXl.Names.Item("CUSTOMER_ID_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkClientID.Checked = False
                    onOffFieldMid("CUSTOMER_ID_FIELD", "CUSTOMER_ID_LABEL", "CUSTOMER_ID_TEXT", chkClientID, cmbClients.SelectedValue)
                End If
            End If

            If oXl.Names.Item("PO_NO_LABEL" & oDefinedNameSuffix).Value.Contains("#REF") Then
                If Not oXl.Names.Item("PO_NO_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkPO.Checked = True
                    onOffFieldMid("PO_NO_FIELD", "PO_NO_LABEL", "PO_NO_TEXT", chkPO, cmbPO.Text)
                End If
            Else
                If oXl.Names.Item("PO_NO_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkPO.Checked = False
                    onOffFieldMid("PO_NO_FIELD", "PO_NO_LABEL", "PO_NO_TEXT", chkPO, cmbPO.Text)
                End If
            End If

            If oXl.Names.Item("DUE_DATE_LABEL" & oDefinedNameSuffix).Value.Contains("#REF") Then
                If Not oXl.Names.Item("DUE_DATE_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkInvoiceDueDate.Checked = True
                    ' txtDueDaysAllowance must hold a number; for example, 30 gives a due date 30
                    ' days after dateInvoice, while non-numeric text throws and ends in the Catch
                    ' block.
                    onOffFieldMid("DUE_DATE_FIELD", "DUE_DATE_LABEL", "DUE_DATE_TEXT", chkInvoiceDueDate, dateInvoice.Value.AddDays(CDbl(txtDueDaysAllowance.Text)))
                End If
            Else
                If oXl.Names.Item("DUE_DATE_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkInvoiceDueDate.Checked = False
                    onOffFieldMid("DUE_DATE_FIELD", "DUE_DATE_LABEL", "DUE_DATE_TEXT", chkInvoiceDueDate, dateInvoice.Value.AddDays(CDbl(txtDueDaysAllowance.Text)))
                End If
            End If

            If oXl.Names.Item("REF_NO_LABEL" & oDefinedNameSuffix).Value.Contains("#REF") Then
                If Not oXl.Names.Item("REF_NO_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkRefNo.Checked = True
                    onOffFieldMid("REF_NO_FIELD", "REF_NO_LABEL", "REF_NO_TEXT", chkRefNo, cmbRef.Text)
                End If
            Else
                If oXl.Names.Item("REF_NO_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkRefNo.Checked = False
                    onOffFieldMid("REF_NO_FIELD", "REF_NO_LABEL", "REF_NO_TEXT", chkRefNo, cmbRef.Text)
                End If
            End If

            If oXl.Names.Item("SALES_REP_LABEL" & oDefinedNameSuffix).Value.Contains("#REF") Then
                If Not oXl.Names.Item("SALES_REP_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkSalesRep.Checked = True
                    onOffFieldMid("SALES_REP_FIELD", "SALES_REP_LABEL", "SALES_REP_TEXT", chkSalesRep, cmbSalesRep.Text)
                End If
            Else
                If oXl.Names.Item("SALES_REP_LABEL" & oPreviousSuffix).Value.Contains("#REF") Then
                    Me.chkSalesRep.Checked = False
                    onOffFieldMid("SALES_REP_FIELD", "SALES_REP_LABEL", "SALES_REP_TEXT", chkSalesRep, cmbSalesRep.Text)
                End If
            End If

            ' Checked fields get their current values written into the new template's text ranges,
            ' whether or not their state just changed above.
            If chkPO.Checked Then
                oXl.Range("PO_NO_TEXT" & oDefinedNameSuffix).Value = cmbPO.Text
            End If
            If chkRefNo.Checked Then
                oXl.Range("REF_NO_TEXT" & oDefinedNameSuffix).Value = cmbRef.Text
            End If
            If chkSalesRep.Checked Then
                oXl.Range("SALES_REP_TEXT" & oDefinedNameSuffix).Value = cmbSalesRep.Text
            End If
            If chkInvoiceDueDate.Checked Then
                oXl.Range("DUE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value.AddDays(CDbl(txtDueDaysAllowance.Text))
            End If

            ' Each of the four extra fields is handed its checkbox state, its base label name and
            ' its own controls, so the new template reflects them.
            onOffTaxDiscountField(chkField1.Checked, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)
            onOffTaxDiscountField(chkField2.Checked, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
            onOffTaxDiscountField(chkField3.Checked, "FIELD_THREE_LABEL", cmbFieldPlus3, cmbFieldFix3, cmbFieldName3, txtField3)
            onOffTaxDiscountField(chkField4.Checked, "FIELD_FOUR_LABEL", cmbFieldPlus4, cmbFieldFix4, cmbFieldName4, txtField4)
            ' These are switched back on before the formatting and calculation calls, so those run
            ' with events and screen updates active.
            oXl.EnableEvents = True
            oXl.ScreenUpdating = True
            generateInvoiceFormat(True, cmbTemplate)
            calculateFields(cmbTemplate)
            If Me.chkAddProducts.Checked = False Then Me.chkAddProducts.Checked = True
        Catch ex As Exception
            ' The alert form is created only to read its label texts; the message combines the
            ' change-template text, a blank line and the full exception text.
            Dim oForm As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = (oForm.lblAlrtTxtChngTemplt.Text & vbCrLf & vbCrLf & ex.ToString)

            Call message.Show(oForm.lblAlertText.Text, MessageBoxButtons.OK)
            oForm = Nothing
        Finally
            ' Runs on success and on failure alike, so Excel is never left with events or screen
            ' updating off, and the active sheet ends protected.
            oXl.EnableEvents = True
            oXl.ScreenUpdating = True
            oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
        End Try
    End Sub

    ''' <summary>
    ''' Copies product rows 1 to 14 between the named item ranges of two templates (for example
    ''' "ITEM_ONE3" to "ITEM_TWO3") and stops at the first row whose item cell shows nothing.
    ''' </summary>
    Public Sub transferProductsRange(ByVal sheetTo As String, ByVal sheetFrom As String)
        Dim x As Integer = 1
        With oXl
            'Used to paste values so incase there is text saved with formulas
            For x = 1 To 14
                ' Rows are read in order, so any filled rows after the first blank one are not
                ' copied.
                If .Range("ITEM_" & sheetFrom & x).Text = "" Then
                    Exit Sub
                Else
                    ' Text gives each cell's displayed value, so the new cells receive values
                    ' rather than the old sheet's formulas.
                    .Range("ITEM_" & sheetTo & x).Value = .Range("ITEM_" & sheetFrom & x).Text
                    .Range("ITEM_" & sheetTo & x).Offset(0, 1).Value = .Range("ITEM_" & sheetFrom & x).Offset(0, 1).Text
                    .Range("ITEM_" & sheetTo & x).Offset(0, 2).Value = .Range("ITEM_" & sheetFrom & x).Offset(0, 2).Text
                    ' The amount column is rebuilt as a formula on the target row, quantity times
                    ' unit price; for a row whose offsets sit in C5 and D5 this writes =$C$5*$D$5.
                    .Range("ITEM_" & sheetTo & x).Offset(0, 3).Formula = "=" & .Range("ITEM_" & sheetTo & x).Offset(0, 1).Address & "*" & .Range("ITEM_" & sheetTo & x).Offset(0, 2).AddressLocal
                End If
            Next
        End With
    End Sub

    Public Sub saveInvoice()
        Dim x As Integer = 0
        Dim y As Integer
        Dim y2 As Integer
        Dim z As String = ""

        Select Case Me.lstLanguagePri.SelectedIndex
            Case 0
                y = 1
            Case 1
                y = 2
            Case 2
                y = 3
        End Select

        Select Case Me.lstLanguageSec.SelectedIndex
            Case 0
                y2 = 1
            Case 1
                y2 = 2
            Case 2
                y2 = 3
        End Select

        Dim oActiveSheet = Globals.ThisWorkbook.ActiveSheet
        ' Template one passes 25 as the last argument, where templates two and three pass 15.
        Select Case oDefinedNameSuffix
            Case Is <= 1
                saveSheetInvoice(oXl.Range("ITEM_ONE1"), oActiveSheet, 1, 25)
            Case 2
                saveSheetInvoice(oXl.Range("ITEM_TWO1"), oActiveSheet, 2, 15)
            Case Is >= 3
                saveSheetInvoice(oXl.Range("ITEM_THREE1"), oActiveSheet, 3, 15)
        End Select
    End Sub

    ''' <summary>
    ''' Only the date column is typed as a date; the ID, item, quantity, price and amount columns
    ''' are all strings, so callers must supply text for them.
    ''' </summary>
    Public Function GetInvoiceBodyTable() As DataTable
        Dim invoiceBodyDataTable = New DataTable()

        invoiceBodyDataTable.Columns.Add("PID", GetType(String))
        invoiceBodyDataTable.Columns.Add("InvoiceDate", GetType(Date))
        invoiceBodyDataTable.Columns.Add("InvoiceID", GetType(String))
        invoiceBodyDataTable.Columns.Add("Items", GetType(String))
        invoiceBodyDataTable.Columns.Add("Quantities", GetType(String))
        invoiceBodyDataTable.Columns.Add("UnitPrice", GetType(String))
        invoiceBodyDataTable.Columns.Add("Amount", GetType(String))

        Return invoiceBodyDataTable
    End Function

    ''' <summary>
    ''' Rate and Value are typed Double, while the other four columns hold text.
    ''' </summary>
    Public Function GetInvoiceFieldTable() As DataTable
        Dim invoiceFieldDataTable = New DataTable()

        invoiceFieldDataTable.Columns.Add("InvoiceID", GetType(String))
        invoiceFieldDataTable.Columns.Add("Name", GetType(String))
        invoiceFieldDataTable.Columns.Add("Fix", GetType(String))
        invoiceFieldDataTable.Columns.Add("Plus", GetType(String))
        invoiceFieldDataTable.Columns.Add("Rate", GetType(Double))
        invoiceFieldDataTable.Columns.Add("Value", GetType(Double))

        Return invoiceFieldDataTable
    End Function

End Class
