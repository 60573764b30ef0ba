' Builds three printable Excel reports for companies, payments and products from template sheets,
' and uses formatTable as a shared helper for borders. Each report method shows its template and
' writes the form's date range into it. It then refills its data table, applies this form's
' binding-source filter and sorts the sheet's table in descending order on one column. Next it
' copies the sheet, turns the copy's table into a plain range, adds per-group subtotals and dotted
' borders, hides the template again and passes the copy and a zoom to setPrintArea. The steps
' after the copy work through Excel's active sheet and current selection, so their order matters.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws borders on the block A10:K&lt;last row&gt;. Only the last row comes from the passed
    ''' cell: the start row 10 and the columns A to K are fixed for every report. For example, a
    ''' start cell of I10 whose column is filled down to row 57 gives A10:K57.
    ''' </summary>
    Public Sub formatTable(ByVal oRange As Excel.Range)
        oRange.Select()

        ' Jumps from the passed cell down to the last filled cell in its column, so a blank cell
        ' partway down ends the table early.
        oRange.Application.Selection.End(Excel.XlDirection.xlDown).Select()
        Dim End_Point As Excel.Range
        End_Point = oRange.Application.Selection

        ' Range is resolved through the Application, so it addresses the active sheet rather than
        ' the sheet that owns oRange, and the caller must have the intended sheet active.
        End_Point = oRange.Application.Range("A10:K" & End_Point.Row)
        End_Point.Select()
        With End_Point.Application
            ' Clears both diagonals so that earlier diagonal borders do not show through.
            .Selection.Borders(Excel.XlBordersIndex.xlDiagonalDown).LineStyle = Excel.XlLineStyle.xlLineStyleNone
            .Selection.Borders(Excel.XlBordersIndex.xlDiagonalUp).LineStyle = Excel.XlLineStyle.xlLineStyleNone

            ' Left, top, bottom and right edges each get a thin dotted line in the automatic colour.
            With .Selection.Borders(Excel.XlBordersIndex.xlEdgeLeft)
                .LineStyle = Excel.XlLineStyle.xlDot
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Excel.XlBorderWeight.xlThin
            End With

            With .Selection.Borders(Excel.XlBordersIndex.xlEdgeTop)
                .LineStyle = Excel.XlLineStyle.xlDot
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Excel.XlBorderWeight.xlThin
            End With

            With .Selection.Borders(Excel.XlBordersIndex.xlEdgeBottom)
                .LineStyle = Excel.XlLineStyle.xlDot
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Excel.XlBorderWeight.xlThin
            End With

            With .Selection.Borders(Excel.XlBordersIndex.xlEdgeRight)
                .LineStyle = Excel.XlLineStyle.xlDot
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Excel.XlBorderWeight.xlThin
            End With

            ' Inner vertical lines are removed while inner horizontal lines are dotted, so the
            ' block is divided into rows but not into columns.
            .Selection.Borders(Excel.XlBordersIndex.xlInsideVertical).LineStyle = Excel.XlLineStyle.xlLineStyleNone

            With .Selection.Borders(Excel.XlBordersIndex.xlInsideHorizontal)
                .LineStyle = Excel.XlLineStyle.xlDot
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Excel.XlBorderWeight.xlThin
            End With

        End With
    End Sub

    ''' <summary>
    ''' The date filter must already be set on this form's InvoiceMainBindingSource, because its
    ''' Filter string is copied to the sheet's binding source.
    ''' </summary>
    Public Sub companyReport()

        ' Every visible optional column takes 3 off this print zoom. With all five checked,
        ' setPrintArea gets 85.
        Dim zoomValue As Integer = 100

        Dim sourceName As String

        With Globals.companyReport
            ' The sheet is made visible before Activate and is set back to very hidden near the
            ' end.
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()

            'update dates in to reports
            .Range("B7").Value = dateFromCompany.Value
            .Range("B8").Value = dateToCompany.Value

            ' Refills the data table first, so the binding source below is reset and filtered
            ' against the fresh rows.
            .InvoiceMainTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoiceMain)

            'set filter according to the dates given
            .InvoiceMainBindingSource.ResetBindings(False)
            .InvoiceMainBindingSource.Filter = Me.InvoiceMainBindingSource.Filter

            ' Copies the current values of these members into the header cells as plain values.
            .Range("I4").Value = .SUBTOTAL_CR.Value
            .Range("I6").Value = .TAX_CR.Value
            .Range("J6").Value = .DISCOUNT_CR.Value
            .Range("I8").Value = .GRAND_CR.Value

            'Sort on the column 'Company'
            .ListObjects("companyReportTable").Sort.SortFields.Clear()
            ' Clears any earlier sort key so that only the Company column decides the order,
            ' excluding the header row.
            .ListObjects("companyReportTable").Sort.SortFields.Add(.Range("companyReportTable[[#All],[Company]]"), _
                                                                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                                                                DataOption:=Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("companyReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With

            'check for which columns are to be shown
            If lstReportFieldsCompany.GetItemChecked(0) = True Then
                ' Checklist items 0 to 4 control columns F, G, H, D and E in that order, and an
                ' unchecked item hides its whole column. With two items checked, for example, the
                ' zoom ends at 94.
                .Range("F1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("F1").EntireColumn.Hidden = True
            End If

            If lstReportFieldsCompany.GetItemChecked(1) = True Then
                .Range("G1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("G1").EntireColumn.Hidden = True
            End If

            If lstReportFieldsCompany.GetItemChecked(2) = True Then
                .Range("H1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("H1").EntireColumn.Hidden = True
            End If

            If lstReportFieldsCompany.GetItemChecked(3) = True Then
                .Range("D1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("D1").EntireColumn.Hidden = True
            End If

            If lstReportFieldsCompany.GetItemChecked(4) = True Then
                .Range("E1").EntireColumn.Hidden = False
                zoomValue -= 3
            Else
                .Range("E1").EntireColumn.Hidden = True
            End If

            'copy range
            .Range("companyReportTable[#All]").Select()
            ' Copying a worksheet with no destination puts the copy in a new workbook, which
            ' becomes active. From here on, steps that go through ActiveSheet and Selection work
            ' on that copy, while the With target is still the template.
            .Copy()

            'Remove Lists
            sourceName = CStr(.Application.ActiveSheet.ListObjects(1).Name)
            ' Unlist turns the copied table into a plain range, because Excel's Subtotal cannot
            ' run inside a table.
            .Application.ActiveSheet.ListObjects(1).Unlist()


            ' Subtotal starts a new group wherever the value in the 9th column of the selection
            ' changes, and it applies function code -4157 to columns 6, 7, 8 and 10. Replace drops
            ' any earlier subtotals, and each summary row goes under its group.
            .Application.Selection.Subtotal(GroupBy:=9, Function:=-4157, _
            TotalList:=New Integer() {6, 7, 8, 10}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            .Application.ActiveSheet.Range("I10").Select()

            formatTable(.Application.Selection)

            .Application.ActiveSheet.Range("A1").Value = defaultCompany

            ' Very hidden can only be undone from code, so the template stays out of the user's
            ' view until the next run sets it visible.
            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
            ' The zoom reflects how many optional columns remained visible.
            setPrintArea(.Application.ActiveSheet, zoomValue)

        End With

    End Sub
    ''' <summary>
    ''' Follows the same sequence as companyReport, but with payment data and the pay date pickers,
    ''' and with no column choices.
    ''' </summary>
    Public Sub paymentReport()

        Dim zoomValue As Integer = 100
        Dim sourceName As String

        With Globals.paymentReport
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()

            'update dates in to reports
            .Range("B7").Value = dateFromPay.Value
            .Range("B8").Value = dateToPay.Value

            ' get data into the List Object 
            .InvoicePaymentTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoicePayment)

            'set filter according to the dates given
            .InvoicePaymentBindingSource.ResetBindings(False)
            .InvoicePaymentBindingSource.Filter = Me.InvoicePaymentBindingSource.Filter

            ' These values are written through Formula rather than Value, so Excel parses them as
            ' cell entries.
            .Range("H4").Formula = .TOTAL_PR.Value
            .Range("H6").Formula = .PAID_PR.Value
            .Range("H8").Formula = .BALANCE_PR.Value

            'Sort on the column 'Payment Mode'
            .ListObjects("paymentReportTable").Sort.SortFields.Clear()
            ' The Payment Mode column alone sets the descending order before the sheet is copied.
            .ListObjects("paymentReportTable").Sort.SortFields.Add(.Range("paymentReportTable[[#All],[Payment Mode]]"), _
                                                                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                                                                DataOption:=Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("paymentReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With
            'copy range
            .Range("paymentReportTable[#All]").Select()
            .Copy()


            'Remove Lists
            sourceName = CStr(.Application.ActiveSheet.ListObjects(1).Name)
            .Application.ActiveSheet.ListObjects(1).Unlist()


            ' Groups break where the 4th column of the selection changes, and columns 3, 6 and 7
            ' receive the group totals.
            .Application.Selection.Subtotal(GroupBy:=4, Function:=-4157, _
            TotalList:=New Integer() {3, 6, 7}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            ' Column D sets the last bordered row for this report.
            .Application.ActiveSheet.Range("D10").Select()
            formatTable(.Application.Selection)
            .Application.ActiveSheet.Range("A1").Value = defaultCompany

            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
            ' No columns are toggled in this report, so the zoom stays at 100.
            setPrintArea(.Application.ActiveSheet, zoomValue)

        End With

    End Sub
    ''' <summary>
    ''' Follows the same sequence as companyReport, with invoice body data, the item date pickers
    ''' and a single total cell.
    ''' </summary>
    Public Sub productsReport()

        Dim sourceName As String
        Dim zoomValue As Integer = 100

        With Globals.productReport
            .Visible = Excel.XlSheetVisibility.xlSheetVisible
            .Activate()

            'update dates in to reports
            .Range("B7").Value = dateFromItem.Value
            .Range("B8").Value = dateToItem.Value

            'get data into the List Object 
            .InvoiceBodyTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.InvoiceBody)

            'set filter according to the dates given
            .InvoiceBodyBindingSource.ResetBindings(False)
            .InvoiceBodyBindingSource.Filter = Me.InvoiceBodyBindingSource.Filter

            ' Only one summary value goes into the header, at G7.
            .Range("G7").Value = .PR_TOTAL.Value

            'Sort on the column 'Item'
            .ListObjects("productsReportTable").Sort.SortFields.Clear()
            ' Rows are ordered in descending order on the Items column before the sheet is copied
            ' and unlisted.
            .ListObjects("productsReportTable").Sort.SortFields.Add(.Range("productsReportTable[[#All],[Items]]"), _
                                                                Excel.XlSortOn.xlSortOnValues, Excel.XlSortOrder.xlDescending, _
                                                                DataOption:=Excel.XlSortDataOption.xlSortNormal)
            With .ListObjects("productsReportTable").Sort
                .Header = Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Excel.XlSortOrientation.xlSortColumns
                .SortMethod = Excel.XlSortMethod.xlPinYin
                .Apply()
            End With

            'copy range
            .Range("productsReportTable[#All]").Select()
            .Copy()

            'Remove Lists
            sourceName = CStr(.Application.ActiveSheet.ListObjects(1).Name)
            .Application.ActiveSheet.ListObjects(1).Unlist()

            ' Groups break where the 1st column changes, and columns 5 and 7 receive the totals.
            .Application.Selection.Subtotal(GroupBy:=1, Function:=-4157, _
            TotalList:=New Integer() {5, 7}, Replace:=True, PageBreaks:=False, SummaryBelowData:=True)

            ' Column A sets the last bordered row here.
            .Application.ActiveSheet.Range("A10").Select()
            formatTable(.Application.Selection)
            .Application.ActiveSheet.Range("A1").Value = defaultCompany

            .Visible = Excel.XlSheetVisibility.xlSheetVeryHidden
            ' No columns are toggled for this report, so setPrintArea receives 100.
            setPrintArea(.Application.ActiveSheet, zoomValue)

        End With

    End Sub
End Class
