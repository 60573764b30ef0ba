''' <summary>
''' Lets the user pick a date range for the log entries, filters the grid to it and can either
''' export the filtered entries to a worksheet report or delete them. Choosing a preset in
''' cmbDurationSR runs changeDuration, which sets both date pickers and calls searchInvoice;
''' searchInvoice builds a date filter through oQueryBetween and puts it on LogEntiesBindingSource.
''' logReport reuses that same filter string on the worksheet's own binding source, then sorts,
''' formats and sets up printing for the copied table. The anyTime flag keeps picker edits from
''' refiltering except in the custom-range case, and the shared reportCreated flag is cleared on
''' load and on clearing and set once a report is built.
''' </summary>
Public Class eventReports
    ''' <summary>
    ''' True only while the custom range preset is selected; the picker ValueChanged handlers
    ''' refilter only when it is set.
    ''' </summary>
    Dim anyTime As Boolean = False
    Public Sub changeDuration(ByVal comboDuration As ComboBox, ByVal dateStart As DateTimePicker, ByVal dateEnd As DateTimePicker)
        ' Reset before the pickers are assigned, so the ValueChanged events those assignments
        ' raise do not each run searchInvoice; it runs once at the end instead.
        anyTime = False
        dateStart.Enabled = False
        dateEnd.Enabled = False
        Select Case comboDuration.SelectedIndex
            '0 Today
            Case 0
                dateStart.Value = Today()
                dateEnd.Value = Today()
            Case 1
                dateStart.Value = Today().AddDays(-1)
                dateEnd.Value = Today().AddDays(-1)
            Case 2
                ' Today and the six days before it make a 7-day range, both ends inclusive.
                dateStart.Value = Today().AddDays(-6)
                dateEnd.Value = Today()
            Case 3
                ' A 30-day range: day -29 through today.
                dateStart.Value = Today().AddDays(-29)
                dateEnd.Value = Today()
            Case 4
                Dim firstOfMonth As DateTime
                firstOfMonth = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1)
                dateStart.Value = firstOfMonth
                ' Last day of the current month: one month after the 1st, minus a day, e.g. the
                ' 1st of a 30-day month gives day 30.
                dateEnd.Value = firstOfMonth.AddMonths(1).AddDays(-1)
            Case 5
                Dim pMonth As DateTime
                Dim firstOfMonth As DateTime
                firstOfMonth = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1)
                ' The 1st of the previous month; the end date below is one day before the 1st of
                ' the current month.
                pMonth = firstOfMonth.AddMonths(-1)
                dateStart.Value = pMonth
                dateEnd.Value = pMonth.AddMonths(1).AddDays(-1)
            Case 6
                ' Uses Now, so the start carries a time of day, but the filter format keeps only
                ' the date part.
                dateStart.Value = DateTime.Now.AddDays(-365)
                dateEnd.Value = Today()
            Case 7
                ' Custom range: the pickers are enabled and keep their values, and later edits
                ' refilter through the ValueChanged handlers.
                anyTime = True
                dateStart.Enabled = True
                dateEnd.Enabled = True

        End Select
        searchInvoice()
    End Sub
    ''' <summary>
    ''' Returns stringToFormat filled with the earlier value as {0}, the later as {1} and the field
    ''' name as {2}, so a reversed pair of pickers still gives a valid range. With the format used
    ''' by searchInvoice, a start later than the end is swapped so that the filter reads field &gt;=
    ''' earlier date AND field &lt;= later date.
    ''' </summary>
    Public Function oQueryBetween(ByVal val1 As Object, ByVal val2 As Object, ByVal dateOrID As Object, ByVal stringToFormat As Object) As String
        Dim toValue, fromValue As Object
        ''
        If isMaxDate(val1, val2) Then
            toValue = val1
            fromValue = val2
        Else
            toValue = val2
            fromValue = val1
        End If
        ''
        Return String.Format(stringToFormat, fromValue, toValue, dateOrID)
        '{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy} 23:59:59#
    End Function
    ''' <summary>
    ''' Converts both values to strings and parses them back; a value that fails to parse stays
    ''' DateTime.MinValue and so counts as the earlier one. Equal dates return False, leaving the
    ''' first value as the start.
    ''' </summary>
    Private Function isMaxDate(ByVal TargetDate As String, ByVal SecondaryDate As String) As Boolean
        Dim date1, date2 As DateTime
        DateTime.TryParse(TargetDate, date1)
        DateTime.TryParse(SecondaryDate, date2)
        Return (DateTime.Compare(date1, date2) > 0)
    End Function
    Public Sub searchInvoice()
        ' The 23:59:59 on the upper bound keeps rows from any time of day on the end date; without
        ' it only rows at midnight of that date would match.
        Dim filterStr1 As String = oQueryBetween(dateFromSR.Value, dateToSR.Value, "DateTimeIn", "{2} >= #{0:M/dd/yyyy}# AND {2} <= #{1:M/dd/yyyy} 23:59:59#")
        '
        If cmbDurationSR.Text.Trim <> "" Then
            LogEntiesBindingSource.Filter = filterStr1
        Else
            LogEntiesBindingSource.Filter = Nothing
        End If

    End Sub
    Public Sub logReport()
        ' Builds the report on the eventLogs worksheet, which has its own adapter and binding
        ' source, separate from this form's.
        With Globals.eventLogs
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
            ''
            .Activate()
            '
            .LogEntiesTableAdapter.Fill(.Excel_Billing_Software_DB1DataSet.logEnties)
            .LogEntiesBindingSource.ResetBindings(False)
            ''''''''''''''''''''''''''''''''''''''''''''''set filter
            .LogEntiesBindingSource.Filter = LogEntiesBindingSource.Filter
            '
            '''''''''''''''''''''''''''''''''
            'clear all existing sort
            .ListObjects("eventLogTable").Sort.SortFields.Clear()
            'add new sort
            .ListObjects("eventLogTable").Sort.SortFields.Add(Key:=.Range("eventLogTable[[#All],[Date]]"), SortOn:=Microsoft.Office.Interop.Excel.XlSortOn.xlSortOnValues, _
               Order:=Microsoft.Office.Interop.Excel.XlSortOrder.xlDescending, DataOption:=Microsoft.Office.Interop.Excel.XlSortDataOption.xlSortNormal)
            ''
            With .ListObjects("eventLogTable").Sort
                .Header = Microsoft.Office.Interop.Excel.XlYesNoGuess.xlYes
                .MatchCase = False
                .Orientation = Microsoft.Office.Interop.Excel.XlSortOrientation.xlSortColumns
                ' The sort is on the Date column, newest first.
                .SortMethod = Microsoft.Office.Interop.Excel.XlSortMethod.xlPinYin
                .Apply()
            End With
            '
            .Range("eventLogTable[#All]").Select()
            .Copy()
            Dim tblName As String = .Application.ActiveSheet.ListObjects(1).Name
            ' Turns the table into a plain range; formatTable then works on cells rather than the
            ' table object.
            .Application.ActiveSheet.ListObjects(1).Unlist()            'unformat table
            '''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim rg As Microsoft.Office.Interop.Excel.Range = .Application.ActiveSheet.Range("C10")
            rg.Select()

            formatTable(.Application.Selection)
            .Application.ActiveSheet.Range("A1").Value = defaultCompany

            ' Very hidden: the sheet cannot be unhidden from Excel's own sheet menu, only from
            ' code.
            .Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVeryHidden

            '''''''''''''setup printing
            Call setPrintArea(.Application.ActiveSheet, 100)
            ''''''''''''''''''''''''''''''
            '
        End With
        ' Checked outside this form to know whether a report was produced.
        reportCreated = True
    End Sub
    Public Sub setPrintArea(ByVal reportSheet As Object, ByVal zoomValue As Integer)
        'clear old print area
        On Error Resume Next
        With reportSheet.PageSetup
            .PrintTitleRows = ""
            .PrintTitleColumns = ""
        End With
        ' An empty print area makes Excel print the sheet's used range.
        reportSheet.PageSetup.PrintArea = ""
        'Set Header and Footer
        With reportSheet.PageSetup
            .LeftHeader = ""
            .CenterHeader = ""
            .RightHeader = ""
            .LeftFooter = ""
            .CenterFooter = ""
            .RightFooter = ""
            .LeftMargin = reportSheet.Application.InchesToPoints(0.25)
            .RightMargin = reportSheet.Application.InchesToPoints(0.25)
            .TopMargin = reportSheet.Application.InchesToPoints(0.5)
            .BottomMargin = reportSheet.Application.InchesToPoints(0.5)
            .HeaderMargin = reportSheet.Application.InchesToPoints(0.3)
            .FooterMargin = reportSheet.Application.InchesToPoints(0.3)
            .PrintHeadings = False
            .PrintGridlines = False
            .PrintQuality = 600
            .CenterHorizontally = True
            .CenterVertically = False
            .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlLandscape
            .Draft = False
            .PaperSize = Microsoft.Office.Interop.Excel.XlPaperSize.xlPaperA4
            .BlackAndWhite = False
            ' zoomValue is a percentage; logReport passes 100.
            .Zoom = zoomValue
            .OddAndEvenPagesHeaderFooter = False
            .DifferentFirstPageHeaderFooter = False
            .ScaleWithDocHeaderFooter = True
            .AlignMarginsHeaderFooter = False
            .EvenPage.LeftHeader.Text = ""
            .EvenPage.CenterHeader.Text = ""
            .EvenPage.RightHeader.Text = ""
            .EvenPage.LeftFooter.Text = ""
            .EvenPage.CenterFooter.Text = ""
            .EvenPage.RightFooter.Text = ""

            .FirstPage.LeftHeader.Text = ""
            .FirstPage.CenterHeader.Text = ""
            .FirstPage.RightHeader.Text = ""
            .FirstPage.LeftFooter.Text = ""
            .FirstPage.CenterFooter.Text = ""
            .FirstPage.RightFooter.Text = ""

            ' Shows the ribbon again through an Excel 4 macro call.
            reportSheet.Application.ExecuteExcel4Macro("Show.ToolBar(""Ribbon"",True)")
        End With
    End Sub
    Public Sub formatTable(ByVal oRange As Microsoft.Office.Interop.Excel.Range)
        oRange.Select()
        '
        'get total rows
        oRange.Application.Selection.End(Microsoft.Office.Interop.Excel.XlDirection.xlDown).Select()
        ''
        Dim newRange As Microsoft.Office.Interop.Excel.Range = oRange.Application.Selection
        Dim lastRow As Integer = newRange.Row
        ' Columns A to J from row 10 through that row are the area that gets the borders.
        newRange = oRange.Application.Range("A10:J" & lastRow)
        '
        newRange.Select()
        With newRange.Application
            ''''''''''''''''''''''''''''''''''''''''apply borders
            .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlDiagonalDown).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlLineStyleNone
            .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlDiagonalUp).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlLineStyleNone
            With .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft)
                .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDot
                .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
            End With
            With .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop)
                .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDot
                .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
            End With
            With .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom)
                .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDot
                .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
            End With
            With .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight)
                .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDot
                .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
            End With
            .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlLineStyleNone
            With .Selection.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal)
                .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDot
                .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                .TintAndShade = 0
                .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
            End With

        End With
        '''''''''''''''''
    End Sub
    Private Sub btnGenReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenReport.Click
        ' frmAlrtLbl is only created to read message text from its labels.
        Dim a As New frmAlrtLbl
        ' With no rows shown there is nothing to export, so the form stays open.
        If gridLogs.Rows.Count = 0 Then
            message.Show(a.lblAlrtTxtNoLog.Text, MessageBoxButtons.OK)
            a = Nothing
            Return
        End If

        Call logReport()
        Me.Close()
    End Sub
    Private Sub LogEntiesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits any pending cell edit before EndEdit and UpdateAll write changes to the
        ' database.
        Me.Validate()
        Me.LogEntiesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Excel_Billing_Software_DB1DataSet)

    End Sub

    Private Sub eventReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts each opening of the form with no report built.
        reportCreated = False
        Me.LogEntiesTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.logEnties)
    End Sub

    Private Sub cmbDurationSR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDurationSR.SelectedIndexChanged
        Call changeDuration(cmbDurationSR, dateFromSR, dateToSR)
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The picker handlers refilter only in custom mode; preset changes filter through
    ''' changeDuration.
    ''' </summary>
    Private Sub dateFromSR_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dateFromSR.ValueChanged
        If anyTime Then
            searchInvoice()
        End If
    End Sub

    Private Sub dateToSR_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dateToSR.ValueChanged
        If anyTime Then
            searchInvoice()
        End If
    End Sub
    Public Sub clearLogs()

        Try

            ' The two prompts differ only in text: one when a range is selected and one when all
            ' logs are shown; both delete exactly the rows now in the grid.
            Dim alrt As New frmAlrtLbl
            Dim ln As Integer
            Dim strb As String
            reportCreated = False
            strb = alrt.lblAlrtTxtClearLog.Text
            If cmbDurationSR.Text <> "" Then
                strb = alrt.lblAlrtTxtDoClearLog.Text
                message.Show(strb, MessageBoxButtons.YesNo)
                If message.dialogResult = System.Windows.Forms.DialogResult.Yes Then
                    'delete the filtered logs
                    Panel1.Visible = True
                    ' gridLogs shows only the filtered rows, so its count is the number to delete.
                    ln = gridLogs.Rows.Count
                    For i = 1 To ln
                        ' Always removes index 0, since each removal shifts the remaining rows up;
                        ' the row count is taken before the loop because it drops as rows go.
                        LogEntiesBindingSource.RemoveAt(0)
                    Next

                End If
            Else
                'delete all logs
                message.Show(strb, MessageBoxButtons.YesNo)
                If message.dialogResult = System.Windows.Forms.DialogResult.Yes Then
                    Panel1.Visible = True
                    ln = gridLogs.Rows.Count
                    For i = 1 To ln
                        LogEntiesBindingSource.RemoveAt(0)
                    Next
                End If

            End If
            alrt = Nothing
            '
            Me.Validate()
            Me.LogEntiesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Excel_Billing_Software_DB1DataSet)
        Catch ex As Exception
            Dim alrt As New frmAlrtLbl
            ' ErrorFlag and ErrorMessage are set before Show so that the message box carries the
            ' exception details.
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(alrt.lblAlrtTxtErrOnDeletLog.Text, System.Windows.Forms.MessageBoxButtons.OK)
            alrt = Nothing
        End Try
        ' Outside the Try, so the panel shown during deletion is hidden after both success and
        ' failure.
        Panel1.Visible = False

    End Sub
    Private Sub btnClearLog_Click(sender As System.Object, e As System.EventArgs) Handles btnClearLog.Click

        clearLogs()

        '''''''''''''''''''''''''''
    End Sub
End Class
