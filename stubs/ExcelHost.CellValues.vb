' Stand-in for Excel: how a cell's content is read and written the way Excel's Range.Value,
' Value2, Text and Formula do it. The cells are ClosedXML cells; formulas are evaluated by
' ClosedXML and the displayed text is formatted by ExcelNumberFormat.
Imports System.Globalization
Imports ClosedXML.Excel

Namespace ExcelHost

    Friend Module CellValues

        Private ReadOnly formats As New Dictionary(Of String, ExcelNumberFormat.NumberFormat)()

        ''' <summary>Excel's built-in number formats that ClosedXML keeps as an id only.</summary>
        Private ReadOnly builtInFormats As New Dictionary(Of Integer, String) From {
            {1, "0"}, {2, "0.00"}, {3, "#,##0"}, {4, "#,##0.00"}, {9, "0%"}, {10, "0.00%"},
            {11, "0.00E+00"}, {12, "# ?/?"}, {13, "# ??/??"}, {14, "m/d/yyyy"}, {15, "d-mmm-yy"},
            {16, "d-mmm"}, {17, "mmm-yy"}, {18, "h:mm AM/PM"}, {19, "h:mm:ss AM/PM"}, {20, "h:mm"},
            {21, "h:mm:ss"}, {22, "m/d/yyyy h:mm"}, {37, "#,##0 ;(#,##0)"}, {38, "#,##0 ;[Red](#,##0)"},
            {39, "#,##0.00;(#,##0.00)"}, {40, "#,##0.00;[Red](#,##0.00)"}, {45, "mm:ss"},
            {46, "[h]:mm:ss"}, {47, "mmss.0"}, {48, "##0.0E+0"}, {49, "@"}}

        ''' <summary>Excel's error values as Range.Value returns them (the CVErr codes).</summary>
        Private ReadOnly errorCodes As New Dictionary(Of String, Integer) From {
            {"#NULL!", -2146826288}, {"#DIV/0!", -2146826281}, {"#VALUE!", -2146826273},
            {"#REF!", -2146826265}, {"#NAME?", -2146826259}, {"#NUM!", -2146826252}, {"#N/A", -2146826246}}

        Friend Function IsBlank(ByVal cell As IXLCell) As Boolean
            Return Not cell.HasFormula AndAlso cell.IsEmpty()
        End Function

        ''' <summary>
        ''' The cell's value, a formula evaluated by ClosedXML; errorText gets Excel's error text
        ''' when the evaluation fails.
        ''' </summary>
        Private Function Evaluate(ByVal cell As IXLCell, ByRef errorText As String) As Object
            errorText = Nothing
            Try
                Return cell.Value
            Catch ex As Exception
                errorText = ErrorTextOf(ex)
                Return Nothing
            End Try
        End Function

        Private Function ErrorTextOf(ByVal ex As Exception) As String
            Dim e As Exception = ex
            While e IsNot Nothing
                Select Case e.GetType().Name
                    Case "DivisionByZeroException" : Return "#DIV/0!"
                    Case "NameNotRecognizedException" : Return "#NAME?"
                    Case "CellReferenceException" : Return "#REF!"
                    Case "NoValueAvailableException" : Return "#N/A"
                    Case "NumberException" : Return "#NUM!"
                    Case "NullValueException" : Return "#NULL!"
                    Case "CellValueException" : Return "#VALUE!"
                End Select
                e = e.InnerException
            End While
            Return "#VALUE!"
        End Function

        ''' <summary>
        ''' Range.Value (or Value2) of one cell: Nothing when empty, Double for numbers, Date for
        ''' dates (Double for Value2), String, Boolean, or an error code.
        ''' </summary>
        Friend Function ReadValue(ByVal cell As IXLCell, ByVal value2 As Boolean) As Object
            If IsBlank(cell) Then Return Nothing
            Dim err As String = Nothing
            Dim v As Object = Evaluate(cell, err)
            If err IsNot Nothing Then Return errorCodes(err)
            If v Is Nothing Then Return Nothing
            If TypeOf v Is DateTime Then
                If value2 Then Return DirectCast(v, DateTime).ToOADate()
                Return v
            End If
            If TypeOf v Is TimeSpan Then Return DirectCast(v, TimeSpan).TotalDays
            If TypeOf v Is String OrElse TypeOf v Is Boolean Then Return v
            If TypeOf v Is IConvertible Then
                Dim d As Double = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                If Not value2 AndAlso IsDateFormat(cell) Then
                    Try
                        Return DateTime.FromOADate(d)
                    Catch ex As ArgumentException
                    End Try
                End If
                Return d
            End If
            Return v.ToString()
        End Function

        ''' <summary>Range.Formula of one cell: "=..." for a formula, otherwise the constant.</summary>
        Friend Function ReadFormula(ByVal cell As IXLCell) As String
            If cell.HasFormula Then Return "=" & cell.FormulaA1
            If IsBlank(cell) Then Return ""
            Dim v As Object = ReadValue(cell, True)
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Range.Text of one cell: the value as the cell's number format shows it.</summary>
        Friend Function ReadText(ByVal cell As IXLCell) As String
            If IsBlank(cell) Then Return ""
            Dim err As String = Nothing
            Dim v As Object = Evaluate(cell, err)
            If err IsNot Nothing Then Return err
            If v Is Nothing Then Return ""
            If TypeOf v Is String Then Return DirectCast(v, String)
            If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), "TRUE", "FALSE")
            If TypeOf v Is TimeSpan Then v = DirectCast(v, TimeSpan).TotalDays
            Dim nf As ExcelNumberFormat.NumberFormat = FormatOf(FormatString(cell))
            If nf Is Nothing Then nf = FormatOf("General")
            Try
                Return nf.Format(v, CultureInfo.CurrentCulture)
            Catch ex As Exception
                Return Convert.ToString(v, CultureInfo.CurrentCulture)
            End Try
        End Function

        ''' <summary>The cell's number format as text ("General" when it has none).</summary>
        Friend Function FormatString(ByVal cell As IXLCell) As String
            Dim nf As IXLNumberFormat = cell.Style.NumberFormat
            If Not String.IsNullOrEmpty(nf.Format) Then Return nf.Format
            Dim builtIn As String = Nothing
            If builtInFormats.TryGetValue(nf.NumberFormatId, builtIn) Then Return builtIn
            Return "General"
        End Function

        Private Function IsGeneral(ByVal cell As IXLCell) As Boolean
            Dim nf As IXLNumberFormat = cell.Style.NumberFormat
            Return String.IsNullOrEmpty(nf.Format) AndAlso nf.NumberFormatId <= 0 OrElse
                   String.Equals(nf.Format, "General", StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function IsDateFormat(ByVal cell As IXLCell) As Boolean
            Dim nf As ExcelNumberFormat.NumberFormat = FormatOf(FormatString(cell))
            Return nf IsNot Nothing AndAlso nf.IsDateTimeFormat
        End Function

        ''' <summary>
        ''' A parsed number format, or Nothing. Literal letters that Excel accepts unquoted (as in
        ''' "CL-0000") are escaped when the format does not parse as it is.
        ''' </summary>
        Private Function FormatOf(ByVal format As String) As ExcelNumberFormat.NumberFormat
            Dim nf As ExcelNumberFormat.NumberFormat = Nothing
            If formats.TryGetValue(format, nf) Then Return nf
            nf = New ExcelNumberFormat.NumberFormat(format)
            If Not nf.IsValid Then
                Dim escaped As New System.Text.StringBuilder()
                For Each ch As Char In format
                    If Char.IsLetter(ch) AndAlso "EeGgDdMmYyHhSs".IndexOf(ch) < 0 Then escaped.Append("\"c)
                    escaped.Append(ch)
                Next
                nf = New ExcelNumberFormat.NumberFormat(escaped.ToString())
                If Not nf.IsValid Then nf = Nothing
            End If
            formats(format) = nf
            Return nf
        End Function

        ''' <summary>
        ''' Writes one cell as Excel's Range.Value does: Nothing, DBNull or "" empty the cell, text
        ''' starting with "=" is a formula, text that reads as a number or a date becomes one
        ''' (unless the cell is formatted as text, "@"), a Date gets a date format on a General
        ''' cell. Only the top-left cell of a merged area takes a value.
        ''' </summary>
        Friend Sub WriteValue(ByVal cell As IXLCell, ByVal value As Object)
            If cell.IsMerged() AndAlso Not cell.Address.Equals(cell.MergedRange().FirstCell().Address) Then Return
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                cell.Clear(XLClearOptions.Contents)
                Return
            End If
            If TypeOf value Is String Then
                WriteText(cell, DirectCast(value, String))
            ElseIf TypeOf value Is Boolean Then
                cell.Value = value
            ElseIf TypeOf value Is DateTime Then
                WriteDate(cell, DirectCast(value, DateTime))
            ElseIf TypeOf value Is Char Then
                WriteText(cell, value.ToString())
            ElseIf TypeOf value Is IConvertible AndAlso IsNumeric(value) Then
                cell.Value = Convert.ToDouble(value, CultureInfo.InvariantCulture)
            Else
                WriteText(cell, value.ToString())
            End If
        End Sub

        Private Sub WriteText(ByVal cell As IXLCell, ByVal text As String)
            If text.Length = 0 Then
                cell.Clear(XLClearOptions.Contents)
                Return
            End If
            If text.Length > 1 AndAlso text.StartsWith("=") Then
                cell.FormulaA1 = text
                Return
            End If
            If FormatString(cell) <> "@" Then
                Dim d As Double
                If Double.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then
                    cell.Value = d
                    Return
                End If
                Dim dt As DateTime
                If text.IndexOfAny(New Char() {"/"c, "-"c, "."c, " "c}) > 0 AndAlso text.Any(Function(ch) Char.IsDigit(ch)) AndAlso
                   DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then
                    WriteDate(cell, dt)
                    Return
                End If
            End If
            cell.Value = text
            cell.DataType = XLDataType.Text
        End Sub

        Private Sub WriteDate(ByVal cell As IXLCell, ByVal value As DateTime)
            Dim general As Boolean = IsGeneral(cell)
            cell.Value = value
            If general Then
                cell.Style.NumberFormat.Format = If(value.TimeOfDay = TimeSpan.Zero, "m/d/yyyy", "m/d/yyyy h:mm")
            End If
        End Sub

        ''' <summary>Range.Formula set: text starting with "=" is a formula, anything else a value.</summary>
        Friend Sub WriteFormula(ByVal cell As IXLCell, ByVal formula As Object)
            If TypeOf formula Is String AndAlso DirectCast(formula, String).StartsWith("=") AndAlso DirectCast(formula, String).Length > 1 Then
                If cell.IsMerged() AndAlso Not cell.Address.Equals(cell.MergedRange().FirstCell().Address) Then Return
                cell.FormulaA1 = DirectCast(formula, String)
            Else
                WriteValue(cell, formula)
            End If
        End Sub

    End Module

End Namespace
