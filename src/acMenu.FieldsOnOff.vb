' Lets the menu's checkboxes show or hide optional invoice fields (reference number, sales rep, PO
' number, due date) on the active worksheet, and decides whether an invoice may be saved. Every
' sheet range is found by a defined name plus the numeric suffix oDefinedNameSuffix, which picks
' template 1, 2 or 3. Hiding a field deletes its cells and inserts cells at BLANK_FIELD so the
' layout keeps its height. Showing it reads addresses back through getFieldCellLastAddress,
' re-inserts and renames the ranges, then puts BLANK_FIELD back on row 12. Shared fields
' oAddressFieldMid, oAddressTextMid and oBlankFieldMid carry addresses between those calls, and
' each sheet edit is wrapped in Unprotect/Protect with oRandomPass.
Imports Microsoft.Office.Tools.Excel
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Windows.Forms.VisualStyles

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    Public Sub fireInvoiceSaveAndPrint()

        ' Unregistered copies stop once totalInvoice passes 25: at 26 the trial message and the
        ' buy form are shown and nothing is saved.
        If (GlobalVariables.IsRegistered = False) Then
            If (totalInvoice > 25) Then
                Dim _frmAler = New frmAlrtLbl
                message.Show(_frmAler.lblAlrtTxtSavOnlyTrial.Text, MessageBoxButtons.OK)
                _frmAler = Nothing

                Dim _frmBuy As New frmBuy
                _frmBuy.ShowDialog()
                Exit Sub

            End If
        End If

        Dim invNumber
        ' The number is read as the cell's displayed Text, so Find matches what the user sees on
        ' the sheet.
        invNumber = oXl.Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Text
        ' A filter left by loading saved invoices is dropped, so Find and Count see every invoice.
        InvoiceMainBindingSource.Filter = Nothing
        ' Find returns -1 when no row has this InvoiceNo; any index of 0 or more means the number
        ' is already taken.
        Dim IndexOfInvoice As Integer = InvoiceMainBindingSource.Find("InvoiceNo", invNumber)
        If (IndexOfInvoice >= 0) Then 'if invoice id is already present in the binding source

            Dim _frmAler = New frmAlrtLbl
            message.Show(_frmAler.lblAlrtTxtInvoiceAlrdy.Text, MessageBoxButtons.YesNoCancel)
            _frmAler = Nothing


            'if yes then get a new invoive number and update in the database
            If (message.dialogResult = Windows.Forms.DialogResult.Yes) Then

                ' The new number is the row count plus one, so 40 saved invoices give 41. After
                ' the cell is written, control falls through to saveInvoice below.
                totalInvoice = InvoiceMainBindingSource.Count + 1

                ' The sheet is protected, so it is unlocked first; Finally relocks it even when
                ' the write throws, and the exception itself is swallowed.
                oXl.ActiveSheet.Unprotect(oRandomPass)
                Try
                    oXl.Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Value = totalInvoice
                Catch ex As Exception
                Finally
                    oXl.ActiveSheet.Protect(oRandomPass)
                End Try

            ElseIf (message.dialogResult = Windows.Forms.DialogResult.No) Then
                'print the invoice
                oXl.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")

                ' The ribbon is shown only for the print preview and hidden again after it. This
                ' branch exits without saving.
                oXl.ActiveSheet.PrintPreview()

                oXl.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",False)")
                Exit Sub

            Else
                ' Cancel also renumbers the invoice but exits before saveInvoice, so nothing is
                ' stored.
                totalInvoice = InvoiceMainBindingSource.Count + 1
                oXl.ActiveSheet.Unprotect(oRandomPass)
                Try
                    oXl.Range("INVOICE_NO_TEXT" & oDefinedNameSuffix).Value = totalInvoice
                Catch ex As Exception
                Finally
                    oXl.ActiveSheet.Protect(oRandomPass)
                End Try
                Exit Sub
            End If

        End If

        saveInvoice()

    End Sub

    ''' <summary>
    ''' Hides the field when chkBox is unchecked and shows it again when checked; textValue is used
    ''' only when showing.
    ''' </summary>
    Public Sub onOffFieldMid(ByVal fieldName As String, ByVal labelName As String, ByVal textName As String, ByVal chkBox As CheckBox, ByVal textValue As String)

        Dim rowNumber As Integer

        Try
            With oXl
                .ActiveSheet.Unprotect(oRandomPass)

                'if the checkbox is unchecked
                If Not chkBox.Checked Then
                    'this should act so that invoice is manually altered by the user (invoice layout is changed)
                    'the field is deleted ...it is moved up and a new row is inserted 

                    .Range("BLANK_FIELD" & oDefinedNameSuffix).Select()
                    ' These addresses are recorded before the delete, because the shared fields
                    ' are what the show branch later uses to rebuild the field at the same place.
                    oBlankFieldMid = .Selection.Address
                    oAddressFieldMid = .Range(fieldName & oDefinedNameSuffix).Address
                    .Range(textName & oDefinedNameSuffix).Select()
                    oAddressTextMid = .Selection.Address


                    .Range(fieldName & oDefinedNameSuffix).Select()
                    ' Deleting the field range pulls the cells below it up into its place.
                    .Selection.Delete(Shift:=Excel.XlDeleteShiftDirection.xlShiftUp)

                    .Range("BLANK_FIELD" & oDefinedNameSuffix).Select()
                    ' Inserting at BLANK_FIELD pushes the lower cells back down, so everything
                    ' below the field block keeps its row.
                    .Selection.Insert(Shift:=Excel.XlInsertShiftDirection.xlShiftDown, CopyOrigin:=Excel.XlInsertFormatOrigin.xlFormatFromRightOrBelow)

                    'add top border where the field were deleted.
                    With .Range(oAddressTextMid).Borders(Excel.XlBordersIndex.xlEdgeTop)
                        .LineStyle = Excel.XlLineStyle.xlContinuous
                        .ColorIndex = 48
                        .TintAndShade = 0
                        .Weight = Excel.XlBorderWeight.xlThin
                    End With

                Else
                    'if the checkbox is checked, the field is inserted.
                    Call getFieldCellLastAddress()
                    ' getFieldCellLastAddress has just replaced the shared addresses with the
                    ' stored ones for this template, where those are non-empty.
                    .Range(oAddressFieldMid).Select()
                    .Selection.Insert(Shift:=Excel.XlInsertShiftDirection.xlShiftDown, CopyOrigin:=Excel.XlInsertFormatOrigin.xlFormatFromRightOrBelow)
                    ' The defined names are created again on the inserted cells; the label name
                    ' goes on the first cell of the field range.
                    .Range(oAddressFieldMid).Name = fieldName & oDefinedNameSuffix
                    .Range(oAddressFieldMid).Cells(1).Name = labelName & oDefinedNameSuffix


                    .Range(oAddressTextMid).Select()
                    .Selection.Merge()
                    .Selection.Name = textName & oDefinedNameSuffix
                    .Selection.Value = textValue

                    ' The label text in oLabelMid goes into the cell just left of the value cell.
                    .Selection.Offset(0, -1).Value = oLabelMid

                    .Range("BLANK_FIELD" & oDefinedNameSuffix).Select()

                    ' BLANK_FIELD is kept on row 12. If the insert pushed it to row 13, the row
                    ' digits in its address are replaced, so "$B$13:$M$13" becomes "$B$12:$M$12".
                    If .Selection.Row = 12 Then
                        oBlankFieldMid = .Selection.Address
                    Else
                        rowNumber = .Selection.Row
                        oBlankFieldMid = .Selection.Address.ToString.Replace(rowNumber, 12)
                    End If


                    ' The displaced blank cells are removed and the name is moved to the row-12
                    ' address.
                    .Selection.Delete(Shift:=Excel.XlDeleteShiftDirection.xlShiftUp)

                    .Range(oBlankFieldMid).Select()
                    .Selection.Name = "BLANK_FIELD" & oDefinedNameSuffix

                    .Range(textName & oDefinedNameSuffix).Select()
                    ' The value cell gets its border and number format first;
                    ' generateInvoiceFormat then runs with the checkbox.
                    addFormatToCell(.Selection)

                    generateInvoiceFormat(False, chkBox)

                End If
                'resets selection
                .Range("INVOICE_DATE_TEXT" & oDefinedNameSuffix).Select()

            End With
        Catch ex As Exception
            ' Any failure is shown in full in a message box, and Finally protects the sheet again.
            MsgBox(ex.ToString)
        Finally
            oXl.ActiveSheet.Protect(oRandomPass)
        End Try
    End Sub


    'finds out the last address of the mid field - whether ref no or sales rep etc.


    Public Sub getFieldCellLastAddress()

        ' A suffix other than 1, 2 or 3 leaves all three shared addresses as they are. Empty
        ' stored strings also keep the current value.
        If oDefinedNameSuffix = 1 Then

            If oAddressField1 <> "" Then
                oAddressFieldMid = oAddressField1
            End If
            If oAddressText1 <> "" Then
                oAddressTextMid = oAddressText1
            End If
            If oBlankField1 <> "" Then
                oBlankFieldMid = oBlankField1
            End If

        ElseIf oDefinedNameSuffix = 2 Then
            If oAddressField2 <> "" Then
                oAddressFieldMid = oAddressField2
            End If
            If oAddressText2 <> "" Then
                oAddressTextMid = oAddressText2
            End If
            If oBlankField2 <> "" Then
                oBlankFieldMid = oBlankField2
            End If
        ElseIf oDefinedNameSuffix = 3 Then
            If oAddressField3 <> "" Then
                oAddressFieldMid = oAddressField3
            End If
            If oAddressText3 <> "" Then
                oAddressTextMid = oAddressText3
            End If
            If oBlankField3 <> "" Then
                oBlankFieldMid = oBlankField3
            End If
        End If

    End Sub
    Private Sub chkRefNo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRefNo.Click
        ' Errors are skipped, so execution still reaches the lines that turn events and screen
        ' updating back on.
        On Error Resume Next

        ' Turning events off keeps sheet change handlers from firing during the row edits. Turning
        ' screen updating off hides the intermediate steps.
        oXl.EnableEvents = False
        oXl.ScreenUpdating = False

        onOffFieldMid("REF_NO_FIELD", "REF_NO_LABEL", "REF_NO_TEXT", DirectCast(sender, CheckBox), cmbRef.Text)

        oXl.EnableEvents = True
        oXl.ScreenUpdating = True
    End Sub


    Private Sub chkSalesRep_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSalesRep.Click
        On Error Resume Next
        oXl.EnableEvents = False
        oXl.ScreenUpdating = False

        onOffFieldMid("SALES_REP_FIELD", "SALES_REP_LABEL", "SALES_REP_TEXT", DirectCast(sender, CheckBox), cmbSalesRep.Text)

        oXl.EnableEvents = True
        oXl.ScreenUpdating = True

    End Sub


    Private Sub chkPO_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPO.Click
        On Error Resume Next
        oXl.EnableEvents = False
        oXl.ScreenUpdating = False

        onOffFieldMid("PO_NO_FIELD", "PO_NO_LABEL", "PO_NO_TEXT", DirectCast(sender, CheckBox), cmbPO.Text)


        oXl.EnableEvents = True
        oXl.ScreenUpdating = True
    End Sub
    Private Sub chkClientID_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkClientID.Click
        On Error Resume Next

        ' Only the customer ID binding changes; no rows are inserted or deleted.
        setClientIDorContact()

    End Sub
    Public Sub setClientIDorContact()
        ' Checked binds the current template's customer cell to the client ID; unchecked binds it
        ' to ContactPerson. Every branch binds to sheetTemplate3's ClientsBindingSource.
        If (chkClientID.Checked = True) Then
            With Globals.sheetTemplate3
                If oDefinedNameSuffix = 3 Then
                    ' The old binding is cleared first, because Windows Forms rejects a second
                    ' binding to the same property ("Value2").
                    .CUSTOMER_ID_TEXT3.DataBindings.Clear()
                    .CUSTOMER_ID_TEXT3.DataBindings.Add("Value2", .ClientsBindingSource, "ID")
                ElseIf oDefinedNameSuffix = 2 Then
                    Globals.sheetTemplate2.CUSTOMER_ID_TEXT2.DataBindings.Clear()
                    Globals.sheetTemplate2.CUSTOMER_ID_TEXT2.DataBindings.Add("Value2", .ClientsBindingSource, "ID")
                ElseIf oDefinedNameSuffix = 1 Then
                    Globals.sheetTemplate1.CUSTOMER_ID_TEXT1.DataBindings.Clear()
                    Globals.sheetTemplate1.CUSTOMER_ID_TEXT1.DataBindings.Add("Value2", .ClientsBindingSource, "ID")

                End If
            End With
        Else
            With Globals.sheetTemplate3
                If oDefinedNameSuffix = 3 Then
                    .CUSTOMER_ID_TEXT3.DataBindings.Clear()
                    .CUSTOMER_ID_TEXT3.DataBindings.Add("Value2", .ClientsBindingSource, "ContactPerson")
                ElseIf oDefinedNameSuffix = 2 Then
                    Globals.sheetTemplate2.CUSTOMER_ID_TEXT2.DataBindings.Clear()
                    Globals.sheetTemplate2.CUSTOMER_ID_TEXT2.DataBindings.Add("Value2", .ClientsBindingSource, "ContactPerson")
                ElseIf oDefinedNameSuffix = 1 Then
                    Globals.sheetTemplate1.CUSTOMER_ID_TEXT1.DataBindings.Clear()
                    Globals.sheetTemplate1.CUSTOMER_ID_TEXT1.DataBindings.Add("Value2", .ClientsBindingSource, "ContactPerson")

                End If
            End With
        End If
    End Sub
    Private Sub chkInvoiceDueDate_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkInvoiceDueDate.Click
        On Error Resume Next

        Dim dueDays As Double
        ' Due days must parse as a number before the field can be shown; otherwise the box is
        ' unchecked again and the sheet is left unchanged. When unchecking, dueDays stays 0, and
        ' the hide branch never reads it.
        If Not Double.TryParse(txtDueDaysAllowance.Text, dueDays) AndAlso chkInvoiceDueDate.Checked Then
            chkInvoiceDueDate.Checked = False
            Exit Sub
        End If


        ' The value passed is the invoice date plus the allowance, so 1 March plus 30 days gives
        ' 31 March. The date is converted to a String for the textValue parameter.
        oXl.EnableEvents = False
        oXl.ScreenUpdating = False

        'uses the onOffFieldMid function, where in it is sending the due date value and due date prompt value
        onOffFieldMid("DUE_DATE_FIELD", "DUE_DATE_LABEL", "DUE_DATE_TEXT", DirectCast(sender, CheckBox), dateInvoice.Value.AddDays(dueDays))

        oXl.EnableEvents = True
        oXl.ScreenUpdating = True
    End Sub


    ''' <summary>
    ''' Gives the cell thin borders in colour index 48 on all four edges, removes the diagonal and
    ''' inside lines, and picks a number format from the cell's defined name.
    ''' </summary>
    Public Sub addFormatToCell(ByVal oCell As Excel.Range)
        'this formats the cell in which the value is added.
        Try
            With oCell

                .Borders(Excel.XlBordersIndex.xlDiagonalDown).LineStyle = Excel.XlLineStyle.xlLineStyleNone
                .Borders(Excel.XlBordersIndex.xlDiagonalUp).LineStyle = Excel.XlLineStyle.xlLineStyleNone
                With .Borders(Excel.XlBordersIndex.xlEdgeLeft)
                    .LineStyle = Excel.XlLineStyle.xlContinuous
                    .ColorIndex = 48
                    .TintAndShade = 0
                    .Weight = Excel.XlBorderWeight.xlThin
                End With
                With .Borders(Excel.XlBordersIndex.xlEdgeTop)
                    .LineStyle = Excel.XlLineStyle.xlContinuous
                    .ColorIndex = 48
                    .TintAndShade = 0
                    .Weight = Excel.XlBorderWeight.xlThin
                End With
                With .Borders(Excel.XlBordersIndex.xlEdgeBottom)
                    .LineStyle = Excel.XlLineStyle.xlContinuous
                    .ColorIndex = 48
                    .TintAndShade = 0
                    .Weight = Excel.XlBorderWeight.xlThin
                End With
                With .Borders(Excel.XlBordersIndex.xlEdgeRight)
                    .LineStyle = Excel.XlLineStyle.xlContinuous
                    .ColorIndex = 48
                    .TintAndShade = 0
                    .Weight = Excel.XlBorderWeight.xlThin
                End With
                .Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlLineStyleNone
                .Borders(Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Excel.XlLineStyle.xlLineStyleNone

                ' A customer ID of 7 shows as "CL-0007". The due date is shown as a long US
                ' English date, and any other cell is formatted as text.
                If oCell.Name.NameLocal = "CUSTOMER_ID_TEXT" & oDefinedNameSuffix Then
                    oCell.NumberFormat = "CL-0000"
                ElseIf oCell.Name.NameLocal = "DUE_DATE_TEXT" & oDefinedNameSuffix Then
                    oCell.NumberFormat = "[$-409]mmmm d, yyyy;@"
                Else
                    oCell.NumberFormat = "@"
                End If
                ' Assigning the value back to itself makes Excel apply the new number format to
                ' content that is already in the cell.
                oCell.Value = oCell.Value

            End With
        Catch ex As Exception
            ' Failures are reported through the shared message form, with ErrorFlag set and the
            ' exception text attached.
            Dim _frmAler = New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(_frmAler.lblAlertText.Text, MessageBoxButtons.OK)
            _frmAler = Nothing
        End Try

    End Sub

End Class
