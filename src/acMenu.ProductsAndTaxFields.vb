' Handles the task pane's product-entry and extra-field controls, writing into the active Excel
' sheet held in oXl. addProducts takes the selected grid row and the quantity box, warns about
' stock levels, then writes the item text, quantity, price, a line-total formula and a hidden
' value into one row of the product area, and refreshes the amount-in-words cell. The four field
' checkboxes show or hide a named row built from a FIELD_*_LABEL prefix plus oDefinedNameSuffix
' through onOffTaxDiscountField, then call generateInvoiceFormat and calculateFields in that
' order. The combo handlers keep each field's sign combo in step with its name combo through
' setDiscountMinus. Sheet writes are bracketed by Unprotect and Protect with oRandomPass.
Option Strict Off

Imports Microsoft.Office.Tools.Excel
Imports System.Drawing.Printing
Imports System.Drawing
Imports System 
Imports System.Runtime.InteropServices.Marshal

Imports System.Data 
Imports System.Data.OleDb

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

#Region " addProducts() : have the functionality for add products button and double click on the list of product "

    ''' <summary>
    ''' With selectNext True, the selection moves one row down after writing, so repeated adds fill
    ''' consecutive rows.
    ''' </summary>
    Sub addProducts(ByVal selectNext As Boolean)
        ' The last sheet row a product may occupy is 28, or 38 on a single-quotation sheet. The
        ' limit alert shows bottomLimit - 14, which is 14 items for 28 and 24 for 38.
        Dim bottomLimit As Integer = 28
        If oDefinedNameSuffix = 1 Then  ' For single quotation sheet
            bottomLimit = 38
        End If
        Try
            ' Without an Excel application nothing is touched, and the Finally block checks oXl
            ' again before re-protecting.
            If oXl Is Nothing Then
                Exit Sub
            End If
            ' Mono's NumericUpDown can miss every other typed change and keep its last Value, so
            ' the quantity is the number the box shows.
            If IsNumeric(txtQty.Text) Then txtQty.Value = Math.Min(Math.Max(CDec(txtQty.Text), txtQty.Minimum), txtQty.Maximum)

            ' Any exception while reading the grid, such as no selected row, is swallowed here.
            ' The stock check is then skipped and the add goes ahead.
            Try ' If enter item qyantity more than stock quantity alert the user
                Dim availQuant As Object = gridProducts.SelectedRows(0).Cells(0).Value
                Dim stockQuant = gridProducts.SelectedRows(0).Cells(7).Value
                Dim notifyQuant = gridProducts.SelectedRows(0).Cells(8).Value
                ' The cells are late-bound Objects under Option Strict Off. For example, stock 10
                ' and quantity 12 give -2, which takes the first branch. Stock 10, notify level 3
                ' and quantity 8 give 2, which takes the second branch.
                Dim leftQuant = stockQuant - Convert.ToInt32(txtQty.Value)

                If leftQuant < 0 Then
                    Dim OFrm As New frmAlrtLbl
                    message.Show(OFrm.lblAlrtTxtThereIs.Text & stockQuant & OFrm.lblAlrtTxtItemAvlblInStock.Text & txtQty.Value & OFrm.lblAlrtTxtItems.Text, Windows.Forms.MessageBoxButtons.YesNo)
                    ' Answering No leaves before the sheet is unprotected, so nothing is written.
                    ' Answering Yes falls through to the write below.
                    If message.dialogResult = Windows.Forms.DialogResult.No Then
                        ' set the focus in quantity so that the user could set the quantity again
                        txtQty.Focus()
                        Exit Sub
                    End If
                    OFrm = Nothing

                ElseIf leftQuant <= notifyQuant Then ' If after add product item remaining qantity is less than notify quantity
                    Dim OFrm1 As New frmAlrtLbl
                    message.Show(OFrm1.lblAlrtTxtThereIs.Text & stockQuant & OFrm1.lblAlrtTxtAvlblInStock.Text & notifyQuant & OFrm1.lblAlrtTxtAftrAdding.Text & txtQty.Value & OFrm1.lblAlrtTxtOnly.Text & leftQuant & OFrm1.lblAlrtTxtCncleToAdjstQuant.Text, Windows.Forms.MessageBoxButtons.YesNo)
                    If message.dialogResult = Windows.Forms.DialogResult.No Then
                        txtQty.Focus()
                        Exit Sub
                    End If
                    OFrm1 = Nothing
                ElseIf stockQuant <= notifyQuant Then ' rejects item avaliability in the stock with notification time
                    Dim OFrm2 As New frmAlrtLbl
                    message.Show(OFrm2.lblAlrtTxtThereIs.Text & stockQuant & OFrm2.lblAlrtTxtAvlblInStock.Text & notifyQuant & OFrm2.lblAlrtTxtLesItemUChngIt.Text, Windows.Forms.MessageBoxButtons.YesNo)
                    If message.dialogResult = Windows.Forms.DialogResult.No Then
                        txtQty.Focus()
                        Exit Sub
                    End If
                    OFrm2 = Nothing
                End If


            Catch ex As Exception
            End Try

            ' The outer Finally re-protects the sheet on every exit from this Try, including the
            ' early exits above that happen before this unprotect.
            oXl.ActiveSheet.Unprotect(oRandomPass)
            Dim oRng As Microsoft.Office.Interop.Excel.Range
            oRng = oXl.Selection
            Dim MeasureUnit As String = ""

            ' check if the selected cell from the 'TEXT_PRODUCT_RANGE_<oDefinedNameSuffix>' range
            If chkProductRange(oRng) = False Then
                ' try to selet items in rang until reach the min size range for products
                oXl.Range("DESCRIPTION_LABEL" & oDefinedNameSuffix).Rows(2).Offset(1, 0).Select()
                ' This starts on the row just below the second row of the description label range
                ' and walks down to the first empty cell. An empty cell's Nothing value compares
                ' equal to "" under VB rules.
                While oXl.ActiveCell.Value <> ""
                    oXl.ActiveCell.Offset(1, 0).Select()
                End While
                oRng = oXl.Selection
            End If

            ' The bound is checked after the fallback walk. When the product area is full, the
            ' first empty row lies past bottomLimit and the alert fires.
            If oRng.Row > bottomLimit Then  ' If the Selected cell does not fall in product area then alert and exit sub
                Dim oFrm As New frmAlrtLbl
                message.Show(oFrm.lblAlrtTxtAddOnly.Text & (bottomLimit - 14) & oFrm.lblAlrtTxtItemInInvoic.Text, Windows.Forms.MessageBoxButtons.OK)
                oFrm = Nothing
                Exit Sub
            End If

            With oRng

                ' = binds tighter than And, so this tests chkName.Checked And
                ' (chkDescription.Checked = True). The branches below write name plus unit, name
                ' only, unit only, or, with neither box checked, re-check the name box and write
                ' the name.
                If chkName.Checked And chkDescription.Checked = True Then

                    If Not gridProducts.SelectedRows(0).Cells(5).Value.ToString = "" Then
                        ' The bracketed column-5 text goes on a second line inside the cell, so
                        ' the row is raised to height 30 to show both lines.
                        MeasureUnit = vbCrLf & "[ " & gridProducts.SelectedRows(0).Cells(5).Value & " ]"
                        oRng.RowHeight = 30
                    Else
                        oRng.RowHeight = 18
                    End If
                    .Value = gridProducts.SelectedRows(0).Cells(1).Value & MeasureUnit 'Column A
                ElseIf chkName.Checked And chkDescription.Checked = False Then
                    .Value = gridProducts.SelectedRows(0).Cells(1).Value
                    oRng.RowHeight = 18

                ElseIf chkName.Checked = False And chkDescription.Checked Then
                    ' When column 5 is empty, MeasureUnit stays "" and the cell is cleared without
                    ' changing the row height.
                    If Not gridProducts.SelectedRows(0).Cells(5).Value.ToString = "" Then
                        MeasureUnit = gridProducts.SelectedRows(0).Cells(5).Value
                        oRng.RowHeight = 18
                    End If
                    .Value = MeasureUnit
                Else
                    chkName.Checked = True
                    .Value = gridProducts.SelectedRows(0).Cells(1).Value
                    oRng.RowHeight = 18
                End If

                ' The quantity goes one column right, the price from grid column 2 two columns
                ' right, and a product formula three columns right. For an item in A20, the
                ' formula becomes =$B$20*$C$20, because Address is absolute by default.
                .Offset(0, 1).Value = txtQty.Value 'Column B Cell
                .Offset(0, 2).Value = gridProducts.SelectedRows(0).Cells(2).Value 'Column C Cell
                .Offset(0, 3).Formula = "=" & .Offset(0, 1).Address & "*" & .Offset(0, 2).AddressLocal 'column D Cell
                .Offset(0, 6).Value = gridProducts.SelectedRows(0).Cells(0).Value ' Hide Available Quantity cell
                Try
                    ' The grand total is rounded to two decimals, spelled out, and only the text
                    ' after the last "Taka" plus five characters is kept. If "Taka" is absent,
                    ' LastIndexOf gives -1 and the first four characters are dropped. Any failure
                    ' leaves the words cell unchanged.
                    Dim tmp As String = FormatNumber(oXl.Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix).Value, 2)
                    Dim tmpAmountInWords = Spell.SpellAmount.InWrods(CDec(tmp))
                    tmpAmountInWords = tmpAmountInWords.Substring(tmpAmountInWords.LastIndexOf("Taka") + 5)
                    oXl.Range("AMOUNT_WORDS_LABEL" & oDefinedNameSuffix).Value = tmpAmountInWords
                Catch ex As Exception

                End Try

                ' With selectNext False, the selection stays on the row just written.
                If selectNext = True Then
                    'select next Cell below the current cell
                    .Offset(1, 0).Select()
                End If
            End With

        Catch ex As Exception
            ' ErrorFlag and ErrorMessage are set on message before Show, so the full exception
            ' text travels with the alert.
            Dim oFrm As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = oFrm.lblAlrtTxtAddProdct.Text & vbNewLine & vbNewLine & ex.ToString
            message.Show(oFrm.lblAlertText.Text, MessageBoxButtons.OK)
            oFrm = Nothing
        Finally
            If oXl IsNot Nothing Then
                oXl.ActiveSheet.Protect(oRandomPass)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' A double-click adds the selected product and moves down a row, ready for the next item.
    ''' </summary>
    Private Sub lstProducts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProducts.DoubleClick
        addProducts(True) ' "True" for enabled select Next cell after addProducts
    End Sub
#End Region

#Region " chkAddProducts_CheckedChanged : used for enabling / diabling add products feature "

    ''' <summary>
    ''' Only the enabled state of the controls changes here; unchecking leaves the sheet selection
    ''' as it is.
    ''' </summary>
    Private Sub chkAddProducts_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAddProducts.CheckedChanged
        Try
            ' get the status 
            Dim oBool As Boolean = chkAddProducts.Checked
            ' enable / diable list of products & quantity textbox & check boxes of name and description
            lstProducts.Enabled = oBool
            txtQty.Enabled = oBool
            chkName.Enabled = oBool
            chkDescription.Enabled = oBool
            ' do when check AddProduts check box
            If oBool = True And oXl Is Nothing = False Then
                ' select "A1" cell for resaon : clean other's selection
                oXl.Range("A1").Select()

                ' Selecting A1 first clears any multi-cell selection. This line then moves to the
                ' first product row, the same row addProducts falls back to.
                oXl.Range("DESCRIPTION_LABEL" & oDefinedNameSuffix).Rows(2).Offset(1, 0).Select()
            End If

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " chkField1_CheckedChanged(FIELD_ONE_LABEL) "

    ''' <summary>
    ''' This handles Click rather than CheckedChanged. Click is raised by user clicks, so setting
    ''' Checked in code does not run this handler.
    ''' </summary>
    Private Sub chkField1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkField1.Click
        Try
            ' get the checkbox
            Dim oSender As CheckBox
            oSender = DirectCast(sender, CheckBox)
            ' get the status 
            Dim oBool As Boolean = oSender.Checked
            addFirstField(oBool)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Callers pass the desired state directly. Unlike fields 2 to 4, the combo selections are not
    ''' reset to defaults here.
    ''' </summary>
    Public Sub addFirstField(ByVal oBool As Boolean)
        ' hide/show FIELD_ONE_LABEL<SufxNumber> row 
        onOffTaxDiscountField(oBool, "FIELD_ONE_LABEL", cmbFieldPlus1, cmbFieldFix1, cmbFieldName1, txtField1)

        ' The row is shown or hidden before formatting and calculation, so both see the new
        ' visibility. chkField1 is passed as the triggering control.
        generateInvoiceFormat(False, chkField1)
        calculateFields(chkField1)
    End Sub
#End Region

#Region " chkField2_CheckedChanged(FIELD_TWO_LABEL) "

    Private Sub chkField2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkField2.Click
        ' get the checkbox
        Dim oSender As CheckBox
        oSender = DirectCast(sender, CheckBox)
        ' get the status 
        Dim oBool As Boolean = oSender.Checked
        ' hide/show FIELD_TWO_LABEL<SufxNumber> row 
        onOffTaxDiscountField(oBool, "FIELD_TWO_LABEL", cmbFieldPlus2, cmbFieldFix2, cmbFieldName2, txtField2)
        ' set cmbFieldPlus to its Default Plus(+) item:  [0]
        cmbFieldPlus2.SelectedIndex = 0
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so
        ' setDiscountMinus does not run for these defaults. They are applied both when the box is
        ' checked and when it is unchecked.
        cmbFieldFix2.SelectedIndex = 1
        cmbFieldName2.SelectedIndex = 2

        generateInvoiceFormat(False, sender)
        calculateFields(sender)

    End Sub
#End Region

#Region " onOffTaxDiscountField() : hide/show a field row and enable/disable its controls "

    ''' <summary>
    ''' The named range is fieldId followed by oDefinedNameSuffix, for example FIELD_TWO_LABEL1 when
    ''' the suffix is 1. Unchecking hides the whole row, and checking shows and selects it.
    ''' </summary>
    Public Sub onOffTaxDiscountField(ByVal oBool As Boolean, ByVal fieldId As String, ByVal cmbFieldPlus As ComboBox, ByVal cmbFieldFix As ComboBox, ByVal cmbFieldName As ComboBox, ByVal txtField As TextBox)
        oXl.ActiveSheet.Unprotect(oRandomPass)

        Dim oPostRange As Microsoft.Office.Interop.Excel.Range
        oPostRange = oXl.Range(fieldId & oDefinedNameSuffix)
        With oPostRange
            .EntireRow.Hidden = Not (oBool)
            If oBool = True Then ' if check the checkbox then select the range
                .Select()
            End If
        End With
        ' The sheet is protected again before the form controls are updated, because those updates
        ' touch only the pane.
        oXl.ActiveSheet.Protect(oRandomPass)
        'if oBool is False then don't enable corresponding combo and text field
        cmbFieldName.Enabled = oBool
        cmbFieldFix.Enabled = oBool
        cmbFieldPlus.Enabled = oBool
        txtField.Enabled = oBool
    End Sub

#End Region

#Region " chkField3_CheckedChanged(FIELD_THREE_LABEL) "

    Private Sub chkField3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkField3.Click
        ' get the checkbox
        Dim oSender As CheckBox
        oSender = DirectCast(sender, CheckBox)
        ' get the status 
        Dim oBool As Boolean = oSender.Checked
        ' hide/show FIELD_THREE_LABEL<SufxNumber> row 
        onOffTaxDiscountField(oBool, "FIELD_THREE_LABEL", cmbFieldPlus3, cmbFieldFix3, cmbFieldName3, txtField3)
        ' Index 1 on the sign combo is the same index setDiscountMinus chooses for Discount,
        ' Rebate and Off.
        cmbFieldPlus3.SelectedIndex = 1
        cmbFieldFix3.SelectedIndex = 1
        cmbFieldName3.SelectedIndex = 8

        generateInvoiceFormat(False, sender)
        calculateFields(sender)
    End Sub
#End Region

#Region " chkField4_CheckedChanged(FIELD_FOUR_LABEL) "

    Private Sub chkField4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkField4.Click
        ' get the checkbox
        Dim oSender As CheckBox
        oSender = DirectCast(sender, CheckBox)
        ' get the status 
        Dim oBool As Boolean = oSender.Checked
        ' hide/show FIELD_FOUR_LABEL<SufxNumber> row 
        onOffTaxDiscountField(oBool, "FIELD_FOUR_LABEL", cmbFieldPlus4, cmbFieldFix4, cmbFieldName4, txtField4)
        ' set cmbFieldPlus to its Default Plus(+) item:  [0]
        cmbFieldPlus4.SelectedIndex = 0
        cmbFieldFix4.SelectedIndex = 1
        cmbFieldName4.SelectedIndex = 3

        generateInvoiceFormat(False, sender)
        calculateFields(sender)
    End Sub
#End Region

#Region " cmbFieldName1_SelectedIndexChanged : in this section, discount, rebate and off <-> minus(-), others <-> add(+) "

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user choices, so the programmatic SelectedIndex
    ''' changes elsewhere do not re-enter these handlers. A name change updates the sign and
    ''' reformats but does not call calculateFields.
    ''' </summary>
    Private Sub cmbFieldName1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldName1.SelectionChangeCommitted
        setDiscountMinus(sender, cmbFieldPlus1)
        generateInvoiceFormat(False, sender)
    End Sub

    Private Sub cmbFieldName2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldName2.SelectionChangeCommitted
        setDiscountMinus(sender, cmbFieldPlus2)
        generateInvoiceFormat(False, sender)
    End Sub

    Private Sub cmbFieldName3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldName3.SelectionChangeCommitted
        setDiscountMinus(sender, cmbFieldPlus3)
        generateInvoiceFormat(False, sender)
    End Sub

    Private Sub cmbFieldName4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldName4.SelectionChangeCommitted
        setDiscountMinus(sender, cmbFieldPlus4)
        generateInvoiceFormat(False, sender)
    End Sub

    Public Sub setDiscountMinus(ByVal comboField As Object, ByVal comboPlus As Object)
        ' Only the exact texts Discount, Rebate and Off select index 1; every other text,
        ' including an empty one, selects index 0. Both arguments are late-bound Objects.
        If comboField.Text = "Discount" Or comboField.Text = "Rebate" Or comboField.Text = "Off" Then
            comboPlus.SelectedIndex = 1
        Else
            comboPlus.SelectedIndex = 0
        End If
    End Sub

    Private Sub cmbFieldFix1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldFix1.SelectionChangeCommitted
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldFix2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldFix2.SelectionChangeCommitted
        calculateFields(sender)
    End Sub
    Private Sub cmbFieldFix3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldFix3.SelectionChangeCommitted
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldFix4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldFix4.SelectionChangeCommitted
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldPlus1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldPlus1.SelectionChangeCommitted
        ' The sign is recomputed from the name combo, so a user's sign choice that conflicts with
        ' the field name is overwritten. For example, picking index 0 while the name is Discount
        ' reverts to index 1 before recalculating.
        setDiscountMinus(cmbFieldName1, sender)
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldPlus2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldPlus2.SelectionChangeCommitted
        setDiscountMinus(cmbFieldName2, sender)
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldPlus3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldPlus3.SelectionChangeCommitted
        setDiscountMinus(cmbFieldName3, sender)
        calculateFields(sender)
    End Sub

    Private Sub cmbFieldPlus4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFieldPlus4.SelectionChangeCommitted
        setDiscountMinus(cmbFieldName4, sender)
        calculateFields(sender)
    End Sub

    ''' <summary>
    ''' This handler serves all four text boxes on Leave. It does not run on each keystroke.
    ''' </summary>
    Private Sub txtField1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtField1.Leave, txtField2.Leave, txtField3.Leave, txtField4.Leave
        Dim oSender As TextBox
        oSender = DirectCast(sender, TextBox)
        Dim tmpStr As String = oSender.Text

        ' Empty or non-numeric text skips recalculation, so the previous figures stay on the
        ' sheet.
        If tmpStr.Length = 0 Or Not (IsNumeric(tmpStr)) Then Exit Sub
        calculateFields(sender)
    End Sub
#End Region


End Class
