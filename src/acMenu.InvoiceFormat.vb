' Fills labels and invoice details into named ranges of the Excel workbook held in oXl, using
' translated terms from gridLabels. Changing either language list or clicking tlbInvoice leads to
' generateInvoiceFormat. It turns the two list indexes into gridLabels column numbers, unprotects
' the active sheet and turns off Excel events and screen updating. It then calls generateLabels
' and writes the four optional custom field labels. A Finally block restores the Excel settings
' and sheet protection. All writes find their ranges by a base name plus oDefinedNameSuffix.
Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' languagePri and languageSec are gridLabels column indexes. The row comes from
    ''' TermsBindingSource.Find, so the binding source and the grid must list terms in the same
    ''' order. Names containing FIELD are skipped because generateInvoiceFormat writes those itself.
    ''' Names whose value contains #REF point at deleted cells and are skipped.
    ''' </summary>
    Public Sub generateLabels(ByVal languagePri, ByVal languageSec)

        Dim definedName As String = "_LABEL" & oDefinedNameSuffix
        For Each i As Microsoft.Office.Interop.Excel.Name In oXl.Names
            If i.Name.Contains(definedName) And Not i.Name.Contains("FIELD") And Not i.Value.Contains("#REF") Then
                Dim label As String = Mid(i.Name, 1, i.Name.Length - 1)

                With oXl
                    ' Find returns -1 for names with no matching term, and those names are left
                    ' untouched.
                    Dim index = Me.TermsBindingSource.Find("Defined_Names", label)
                    If index >= 0 Then
                        Dim oRange As Microsoft.Office.Interop.Excel.Range = .Range(label & oDefinedNameSuffix)

                        ' A multi-cell range holds one language per row. Both rows are cleared
                        ' first so that going back to a single language leaves row 2 empty.
                        If oRange.Cells.Count > 1 Then
                            oRange.Rows(1).Cells(1).Value = ""
                            oRange.Rows(2).Cells(1).Value = ""
                            If languagePri = languageSec Then
                                oRange.Rows(1).Cells(1).Value = gridLabels.Rows(index).Cells(languagePri).Value
                            Else
                                oRange.Rows(1).Cells(1).Value = gridLabels.Rows(index).Cells(languagePri).Value
                                oRange.Rows(2).Cells(1).Value = gridLabels.Rows(index).Cells(languageSec).Value
                            End If

                        Else
                            If languagePri = languageSec Then
                                oRange.Value = gridLabels.Rows(index).Cells(languagePri).Value
                            Else
                                ' A single cell holds both languages, for example "Total /
                                ' Gesamt".
                                oRange.Value = gridLabels.Rows(index).Cells(languagePri).Value & " / " & gridLabels.Rows(index).Cells(languageSec).Value
                            End If

                        End If
                    End If

                End With
            End If

        Next
    End Sub

    ''' <summary>
    ''' Writes each checked invoice detail into its named text range. Sheet protection is put back
    ''' on both the success path and the error path. tlbUpdateInvoiceDetail is disabled only after
    ''' every write succeeds, so it stays enabled after a failure.
    ''' </summary>
    Public Sub updateInvoiceDetails()

        With oXl
            .ActiveSheet.Unprotect(GlobalVariables.oRandomPass)

            ' The first failing write aborts the rest and is reported. For example, a non-numeric
            ' due-days value makes CDbl throw, so reference, sales rep and shipping are not
            ' written.
            Try

                If chkPO.Checked = True Then
                    .Range("PO_NO_TEXT" & oDefinedNameSuffix).Value = cmbPO.Text
                End If
                If chkInvoiceDueDate.Checked = True Then
                    ' The due date is the invoice date plus the allowance in days. CDbl accepts
                    ' fractions, so "1.5" adds a day and a half.
                    .Range("DUE_DATE_TEXT" & oDefinedNameSuffix).Value = dateInvoice.Value.AddDays(CDbl(txtDueDaysAllowance.Text))
                End If
                If chkRefNo.Checked = True Then
                    .Range("REF_NO_TEXT" & oDefinedNameSuffix).Value = cmbRef.Text
                End If
                If chkSalesRep.Checked = True Then
                    .Range("SALES_REP_TEXT" & oDefinedNameSuffix).Value = cmbSalesRep.Text
                End If
                If chkShipCost.Checked = True Then
                    .Range("SHIPPING_TEXT" & oDefinedNameSuffix).Value = txtShipCost.Text
                End If

            Catch ex As Exception
                Dim alrtLbl As New frmAlrtLbl

                message.ErrorFlag = True
                ' The stored message adds the full exception text to the alert label text. The
                ' dialog shows only the label text.
                message.ErrorMessage = alrtLbl.lblAlertText.Text + vbCrLf + vbCrLf + ex.ToString

                'Shows user the error message
                message.Show(alrtLbl.lblAlertText.Text, MessageBoxButtons.OK)

                alrtLbl = Nothing
                ' Protection is put back here because Exit Sub skips the Protect call after the
                ' Try block.
                .ActiveSheet.Protect(GlobalVariables.oRandomPass)
                Exit Sub
            End Try

            .ActiveSheet.Protect(GlobalVariables.oRandomPass)

            tlbUpdateInvoiceDetail.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Does nothing when there is no Excel application or the workbook has been closed.
    ''' </summary>
    Public Sub generateInvoiceFormat(ByVal calculateField As Boolean, ByVal senderObj As Object)

        If oXl Is Nothing Then
        Else
            If oWorkbookClosed Then
                Exit Sub
            End If

            Try

                oXl.ActiveSheet.Unprotect(GlobalVariables.oRandomPass)

                Dim srcColPri As Integer = Me.lstLanguagePri.SelectedIndex
                Dim srcColSec As Integer = Me.lstLanguageSec.SelectedIndex

                ' Maps list indexes to gridLabels columns: 0→1, 1→2, 2→3 and 3→6. Other indexes
                ' pass through unchanged. With no secondary selection (-1) the secondary column is
                ' 0. For example, primary index 3 with no secondary gives "column6 text / column0
                ' text".
                If srcColSec <= -1 Then
                    srcColSec = 0
                ElseIf srcColSec <= 0 Then
                    srcColSec = 1
                ElseIf srcColSec = 1 Then
                    srcColSec = 2
                ElseIf srcColSec = 2 Then
                    srcColSec = 3
                ElseIf srcColSec = 3 Then
                    srcColSec = 6
                End If

                ' With no primary selection (-1) the primary column falls to 1, the same as the
                ' first entry.
                If srcColPri <= 0 Then
                    srcColPri = 1
                ElseIf srcColPri = 1 Then
                    srcColPri = 2
                ElseIf srcColPri = 2 Then
                    srcColPri = 3
                ElseIf srcColPri = 3 Then
                    srcColPri = 6
                End If

                With oXl
                    ' Both settings are turned off for the batch of cell writes. The Finally block
                    ' turns them back on even when a write throws.
                    .EnableEvents = False
                    .ScreenUpdating = False

                    Call generateLabels(srcColPri, srcColSec)

                    Dim rownumberField1 As Object
                    Dim rowField1 As Microsoft.Office.Interop.Excel.Range
                    Dim rownumberField2 As Object
                    Dim rowField2 As Microsoft.Office.Interop.Excel.Range
                    Dim rownumberField3 As Object
                    Dim rowField3 As Microsoft.Office.Interop.Excel.Range
                    Dim rownumberField4 As Object
                    Dim rowField4 As Microsoft.Office.Interop.Excel.Range
                    Dim notes As Microsoft.Office.Interop.Excel.Range

                    If Me.chkField1.Checked = True Then
                        ' SelectedValue minus one gives the zero-based gridLabels row, so a value
                        ' of 5 reads row 4. The bracket adds the entered text and the fix text,
                        ' for example "Discount [10 %]".
                        rownumberField1 = Me.cmbFieldName1.SelectedValue - 1
                        rowField1 = .Range("FIELD_ONE_LABEL" & oDefinedNameSuffix)
                        If srcColPri = srcColSec Then
                            rowField1.Value = Me.gridLabels.Rows(rownumberField1).Cells(srcColPri).Value & _
                                              " [" & Me.txtField1.Text & " " & Me.cmbFieldFix1.Text & "]"
                        Else
                            rowField1.Value = Me.gridLabels.Rows(rownumberField1).Cells(srcColPri).Value & " / " & _
                                  Me.gridLabels.Rows(rownumberField1).Cells(srcColSec).Value & _
                                  " [" & Me.txtField1.Text & " " & Me.cmbFieldFix1.Text & "]"
                        End If
                    End If

                    If Me.chkField2.Checked = True Then
                        rownumberField2 = Me.cmbFieldName2.SelectedValue - 1
                        rowField2 = .Range("FIELD_TWO_LABEL" & oDefinedNameSuffix)
                        If srcColPri = srcColSec Then
                            rowField2.Value = Me.gridLabels.Rows(rownumberField2).Cells(srcColPri).Value & _
                              " [" & Me.txtField2.Text & " " & Me.cmbFieldFix2.Text & "]"
                        Else
                            rowField2.Value = Me.gridLabels.Rows(rownumberField2).Cells(srcColPri).Value & " / " & _
                                  Me.gridLabels.Rows(rownumberField2).Cells(srcColSec).Value & _
                                  " [" & Me.txtField2.Text & " " & Me.cmbFieldFix2.Text & "]"
                        End If
                    End If

                    If Me.chkField3.Checked = True Then
                        rownumberField3 = Me.cmbFieldName3.SelectedValue - 1
                        rowField3 = .Range("FIELD_THREE_LABEL" & oDefinedNameSuffix)
                        If srcColPri = srcColSec Then
                            rowField3.Value = Me.gridLabels.Rows(rownumberField3).Cells(srcColPri).Value & _
                              " [" & Me.txtField3.Text & " " & Me.cmbFieldFix3.Text & "]"
                        Else
                            rowField3.Value = Me.gridLabels.Rows(rownumberField3).Cells(srcColPri).Value & " / " & _
                                  Me.gridLabels.Rows(rownumberField3).Cells(srcColSec).Value & _
                                  " [" & Me.txtField3.Text & " " & Me.cmbFieldFix3.Text & "]"
                        End If
                    End If

                    If Me.chkField4.Checked = True Then
                        rownumberField4 = Me.cmbFieldName4.SelectedValue - 1
                        rowField4 = .Range("FIELD_FOUR_LABEL" & oDefinedNameSuffix)
                        If srcColPri = srcColSec Then
                            rowField4.Value = Me.gridLabels.Rows(rownumberField4).Cells(srcColPri).Value & _
                              " [" & Me.txtField4.Text & " " & Me.cmbFieldFix4.Text & "]"
                        Else
                            rowField4.Value = Me.gridLabels.Rows(rownumberField4).Cells(srcColPri).Value & " / " & _
                                  Me.gridLabels.Rows(rownumberField4).Cells(srcColSec).Value & _
                                  " [" & Me.txtField4.Text & " " & Me.cmbFieldFix4.Text & "]"
                        End If
                    End If
                    notes = .Range("NOTES_TEXT" & oDefinedNameSuffix)

                End With

            Catch ex As Exception

                Dim alrtLbl As New frmAlrtLbl

                message.ErrorFlag = True
                ' Any failure in label generation ends up here. The remaining custom fields are
                ' skipped, but Finally still restores Excel.
                message.ErrorMessage = alrtLbl.lblAlrtTxtInvoiceFormt.Text + vbCrLf + vbCrLf + ex.ToString

                'Shows user the error message
                message.Show(alrtLbl.lblAlertText.Text, MessageBoxButtons.OK)

                alrtLbl = Nothing
            Finally
                oXl.EnableEvents = True
                oXl.ScreenUpdating = True
                oXl.ActiveSheet.Protect(GlobalVariables.oRandomPass)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Each language list change regenerates every label straight away.
    ''' </summary>
    Private Sub lstLanguageSec_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLanguageSec.SelectedIndexChanged
        Call generateInvoiceFormat(False, sender)
    End Sub

    Private Sub lstLanguagePri_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLanguagePri.SelectedIndexChanged
        Call generateInvoiceFormat(False, sender)
    End Sub

    Private Sub tlbInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbInvoice.Click
        ' An empty shipping cost is set to 0 before the detail update runs, so the shipping cell
        ' gets a number rather than a blank.
        If txtShipCost.Text = "" Then
            txtShipCost.Text = 0
        End If

        ' Order matters here: details are pushed first, then labels are regenerated, then
        ' calculateFields runs. generateInvoiceFormat reports its own errors instead of throwing,
        ' so print and export are enabled even after a reported failure there.
        tlbUpdateInvoiceDetail.PerformClick()
        Call generateInvoiceFormat(True, sender)
        Call calculateFields(sender)
        tlbPrint.Enabled = True
        cmdExportAsInvoice.Enabled = True
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user commits a choice, not when code sets the
    ''' selection. Setting the template from code therefore does not call changeTemplate.
    ''' </summary>
    Private Sub cmbTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTemplate.SelectionChangeCommitted
        Call changeTemplate()
    End Sub

End Class
