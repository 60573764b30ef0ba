' Rebuilds the invoice totals on the active Excel sheet from the four optional extra-field rows
' (tax-like "+" or discount-like "-", percentage or fixed) and the shipping checkbox on this
' panel. calculateFields writes each checked field's sign, rate and amount formula, chains them
' into one grand-total formula, then applies a currency format, adds shipping and writes the total
' in words. Running totals go into TaxAmount and DiscountAmount. The toolbar handlers open the
' products, company, clients and fields dialogs modally.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Tools.Excel
Imports System.Drawing.Drawing2D

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    ' Module level variables

    ' Calculate Fields and Amount
    Public Sub calculateFields(ByVal senderObj As Object)

        ' Exit if this user control has no Excel instance to deal with
        If oXl Is Nothing Then Return

        ' Exit if workbook is closed
        If oWorkbookClosed Then Return

        ' Nothing has been changed yet when either early return fires, so the sheet needs no
        ' re-protecting there; from here on the Finally block always restores events, screen
        ' updating and protection.
        Try

            ' i records whether a grand-total formula has been started: 0 means none, so the next
            ' checked field must begin it with "=" and the subtotal address.
            Dim i As Integer = 0
            Dim sFormula As String = ""
            Dim primaryLanguageIndex As Integer = lstLanguagePri.SelectedIndex + 1
            Dim secondaryLanguageIndex As Integer = lstLanguageSec.SelectedIndex + 1

            ' Reset TaxAmount and DiscountAmount
            TaxAmount = 0
            ' These are reset on every run because fields two to four add to them; field one
            ' assigns rather than adds.
            DiscountAmount = 0

            With oXl
                ' The sheet must be unprotected before any cell or formula below can be written;
                ' the same password re-protects it in Finally.
                .ActiveSheet.Unprotect(GlobalVariables.oRandomPass)
                ' Events are off so the many cell writes below do not fire the workbook's change
                ' handlers partway through a recalculation.
                .EnableEvents = False
                .ScreenUpdating = False


                ' Field One
                ' Label Part
                If chkField1.Checked Then

                    ' In each field row, the cell one column right of the label holds the sign
                    ' ("+" or "-") and the cell two columns right holds the amount formula.
                    With .Range("FIELD_ONE_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = cmbFieldPlus1.Text
                    End With

                    ' Amount Part
                    Dim grandTotalCell As Excel.Range = .Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim subTotalCell As Excel.Range = .Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix)
                    ' The rate cell names carry no oDefinedNameSuffix, unlike the label, subtotal
                    ' and grand-total names.
                    Dim fieldOneRateCell As Excel.Range = .Range("FIELD_ONE_RATE1")

                    fieldOneRateCell.Value = txtField1.Text

                    ' CDbl throws on non-numeric rate text, which sends control to the outer Catch
                    ' after the rate cell has already been written.
                    Dim fieldOneAmount As Object = subTotalCell.Value * (CDbl(txtField1.Text) / 100)

                    With .Range("FIELD_ONE_LABEL" & oDefinedNameSuffix)
                        ' Percentage case: e.g. subtotal 1000 and rate 5 give the amount cell
                        ' =$X$n*(FIELD_ONE_RATE1/100), which evaluates to 50.
                        .Offset(0, 2).Formula = "=" & subTotalCell.Address & "*(FIELD_ONE_RATE1/100)"

                        ' Change amount to Fixed
                        If Not cmbFieldFix1.Text = "%" Then
                            ' Any choice other than "%" replaces the formula so the amount is the
                            ' rate value itself, e.g. rate 30 gives a fixed amount of 30.
                            .Offset(0, 2).Formula = "=(FIELD_ONE_RATE1)"
                        End If

                        If cmbFieldPlus1.Text = "+" Then
                            ' Reading .Value returns the result Excel has just calculated for the
                            ' formula written above.
                            TaxAmount = .Offset(0, 2).Value
                        Else
                            DiscountAmount = .Offset(0, 2).Value
                        End If

                        'calculate final grand total formulae
                        sFormula = "=(" & subTotalCell.Address & cmbFieldPlus1.Text & .Offset(0, 2).Address & ")"
                        grandTotalCell.Formula = sFormula
                        i = 1

                    End With

                Else
                    ' If checkbox is unchecked then clear the contents of the related field
                    With .Range("FIELD_ONE_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = ""
                        .Offset(0, 2).Value = ""
                    End With
                End If

                ' Field Two
                If chkField2.Checked Then
                    With .Range("FIELD_TWO_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = cmbFieldPlus2.Text
                    End With

                    ' Amount Part
                    Dim grandTotalCell As Excel.Range = .Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim subTotalCell As Excel.Range = .Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim fieldTwoRateCell As Excel.Range = .Range("FIELD_TWO_RATE1")

                    fieldTwoRateCell.Value = txtField2.Text
                    Dim fieldTwoAmount As Object = subTotalCell.Value * (CDbl(txtField2.Text) / 100)

                    With .Range("FIELD_TWO_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 2).Formula = "=" & subTotalCell.Address & "*(FIELD_TWO_RATE1/100)"

                        ' Change amount to Fixed
                        If Not cmbFieldFix2.Text = "%" Then
                            .Offset(0, 2).Formula = "=(FIELD_TWO_RATE1)"
                        End If

                        If cmbFieldPlus2.Text = "+" Then
                            TaxAmount = TaxAmount + .Offset(0, 2).Value
                        Else
                            DiscountAmount = DiscountAmount + .Offset(0, 2).Value
                        End If

                        'calculate final grand total formulae
                        If i = 0 Then
                            ' No earlier field was checked, so this field starts the formula from
                            ' the subtotal.
                            sFormula = "=" & subTotalCell.Address & cmbFieldPlus2.Text & .Offset(0, 2).Address
                            grandTotalCell.Formula = sFormula
                            i = 2
                        Else
                            ' Appends to the existing formula, e.g. =($F$20+$F$21) becomes
                            ' =($F$20+$F$21)-($F$22) when field two is a "-" field.
                            sFormula = sFormula & cmbFieldPlus2.Text & "(" & .Offset(0, 2).Address & ")"
                            grandTotalCell.Formula = sFormula
                            i = 2
                        End If

                    End With

                Else
                    ' If checkbox is unchecked then clear the contents of the related field
                    With .Range("FIELD_TWO_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = ""
                        .Offset(0, 2).Value = ""
                    End With
                End If

                ' Field Three
                If chkField3.Checked Then
                    With .Range("FIELD_THREE_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = cmbFieldPlus3.Text
                    End With

                    ' Amount Part
                    Dim grandTotalCell As Excel.Range = .Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim subTotalCell As Excel.Range = .Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim fieldThreeRateCell As Excel.Range = .Range("FIELD_THREE_RATE1")

                    fieldThreeRateCell.Value = txtField3.Text

                    Dim fieldThreeAmount As Object = subTotalCell.Value * (CDbl(txtField3.Text) / 100)


                    With .Range("FIELD_THREE_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 2).Formula = "=" & subTotalCell.Address & "*(FIELD_THREE_RATE1/100)"

                        ' Change amount to Fixed
                        If Not cmbFieldFix3.Text = "%" Then
                            .Offset(0, 2).Formula = "=(FIELD_THREE_RATE1)"
                        End If

                        If cmbFieldPlus3.Text = "+" Then
                            TaxAmount = TaxAmount + .Offset(0, 2).Value
                        Else
                            DiscountAmount = DiscountAmount + .Offset(0, 2).Value
                        End If

                        'calculate final grand total formulae
                        If i = 0 Then
                            sFormula = "=" & subTotalCell.Address & cmbFieldPlus3.Text & .Offset(0, 2).Address
                            grandTotalCell.Formula = sFormula
                            i = 3
                        Else
                            sFormula = sFormula & cmbFieldPlus3.Text & "(" & .Offset(0, 2).Address & ")"
                            grandTotalCell.Formula = sFormula
                            i = 3
                        End If

                    End With

                Else
                    ' If checkbox is unchecked then clear the contents of the related field
                    With .Range("FIELD_THREE_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = ""
                        .Offset(0, 2).Value = ""
                    End With
                End If

                ' Field Four
                If chkField4.Checked Then
                    With .Range("FIELD_FOUR_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = cmbFieldPlus4.Text
                    End With

                    ' Amount Part
                    Dim grandTotalCell As Excel.Range = .Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim subTotalCell As Excel.Range = .Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix)
                    Dim fieldFourRateCell As Excel.Range = .Range("FIELD_FOUR_RATE1")

                    fieldFourRateCell.Value = txtField4.Text

                    Dim fieldFourAmount As Object = subTotalCell.Value * (CDbl(txtField4.Text) / 100)

                    With .Range("FIELD_FOUR_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 2).Formula = "=" & subTotalCell.Address & "*(FIELD_FOUR_RATE1/100)"

                        ' Change amount to Fixed
                        If Not cmbFieldFix4.Text = "%" Then
                            .Offset(0, 2).Formula = "=(FIELD_FOUR_RATE1)"
                        End If

                        If cmbFieldPlus4.Text = "+" Then
                            TaxAmount = TaxAmount + .Offset(0, 2).Value
                        Else
                            DiscountAmount = DiscountAmount + .Offset(0, 2).Value
                        End If

                        'calculate final grand total formulae
                        If i = 0 Then
                            ' As with fields two and three, field four starts the formula only if
                            ' no earlier field did; otherwise it appends its signed amount in
                            ' parentheses.
                            sFormula = "=" & subTotalCell.Address & cmbFieldPlus4.Text & .Offset(0, 2).Address
                            grandTotalCell.Formula = sFormula
                        Else
                            sFormula = sFormula & cmbFieldPlus4.Text & "(" & .Offset(0, 2).Address & ")"
                            grandTotalCell.Formula = sFormula
                            i = 3
                        End If

                    End With
                Else
                    ' If checkbox is unchecked then clear the contents of the related field
                    With .Range("FIELD_FOUR_LABEL" & oDefinedNameSuffix)
                        .Offset(0, 1).Value = ""
                        .Offset(0, 2).Value = ""
                    End With
                End If

                ' The grand-total cell is selected so that the currency format here and the
                ' shipping formula below can be applied through oXl.Selection; this Select must
                ' stay before both.
                .Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix).Select()
                ' The currency symbol comes from GlobalVariables.defaultCurrency; the four
                ' sections format positive, negative (in parentheses), zero (as a dash) and text
                ' values.
                oXl.Selection.NumberFormat = "_([$" & GlobalVariables.defaultCurrency & "] * #,##0.00_);_([$" & GlobalVariables.defaultCurrency & "] * (#,##0.00);_([$" & GlobalVariables.defaultCurrency & "] * ""-""??_);_(@_)"

                ' Adding shipping amount as another tax amount
                If chkShipCost.Checked Then
                    ' An empty sFormula means no field was checked, so shipping is added straight
                    ' to the subtotal, e.g. =$F$20+SHIPPING_TEXT plus the suffix.
                    If Not sFormula = "" Then
                        sFormula = sFormula & "+SHIPPING_TEXT" & oDefinedNameSuffix
                    Else
                        Dim subTotalCell As Excel.Range = .Range("SUB_TOTAL_TEXT" & oDefinedNameSuffix)
                        sFormula = "=" & subTotalCell.Address & "+SHIPPING_TEXT" & oDefinedNameSuffix

                    End If
                    oXl.Selection.Formula = sFormula
                Else
                    Dim ShippingCell As Excel.Range = .Range("SHIPPING_TEXT" & oDefinedNameSuffix)
                    ' With shipping unchecked the shipping cell is set to 0.
                    ShippingCell.Value = 0
                End If

                ' Convert grand total amount to words
                Try
                    ' The total is rounded to two decimals as text before being passed to the
                    ' spelling routine.
                    Dim dTotalAmount As String = FormatNumber(.Range("GRAND_TOTAL_TEXT" & oDefinedNameSuffix).Value, 2)
                    Dim dTotalAmountInwords As String = Spell.SpellAmount.InWrods(dTotalAmount)
                    ' Keeps only the text after the last "Taka" and the one character that follows
                    ' it.
                    dTotalAmountInwords = dTotalAmountInwords.Substring(dTotalAmountInwords.LastIndexOf("Taka") + 5)
                    ' Any failure in this inner block is caught and ignored, so the words label is
                    ' simply left as it was and no error message is shown.
                    .Range("AMOUNT_WORDS_LABEL" & oDefinedNameSuffix).Value = dTotalAmountInwords
                Catch ex As Exception

                End Try


            End With

        Catch ex As Exception
            ' The alert form is created only to read its label texts for the error title and
            ' message; it is never shown itself.
            Dim objfrmOops As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = objfrmOops.lblAlrtTxtCalcField.Text & vbCrLf & vbCrLf & ex.ToString
            message.Show(objfrmOops.lblAlertText.Text, MessageBoxButtons.OK)
            objfrmOops = Nothing
        Finally
            oXl.EnableEvents = True
            oXl.ScreenUpdating = True
            ' Runs on success and on failure, so the sheet is never left unprotected with events
            ' or screen updating switched off.
            oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
        End Try
    End Sub

    ' Show Top Titled Buttons Events
    Private Sub tlbProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbProducts.Click
        Dim objInstance As New frmProducts
        objInstance.ShowDialog()
        ' Runs after the modal products dialog closes, removing any filter left on the sheet's
        ' product binding source.
        Globals.sheetTemplate3.ProductsBindingSource.Filter = Nothing
    End Sub

    Private Sub tlbCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbCompany.Click
        Dim objInstance As New frmCompany
        objInstance.ShowDialog()
    End Sub

    Private Sub tlbClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbClients.Click
        Dim objInstance As New frmClients
        objInstance.ShowDialog()
    End Sub

    Private Sub tlbFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbFields.Click
        Dim objInstance As New frmFields
        objInstance.ShowDialog()
        ' resetFieldsData is called only after the modal fields dialog has closed.
        resetFieldsData()

    End Sub

End Class
