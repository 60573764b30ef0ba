' Stand-in for Excel: Range, and the borders the workbook sets on ranges. A Range is a block of
' ClosedXML cells; like Excel's it moves with its cells when rows are inserted or deleted. Cells,
' Rows, Offset and Item count from the range's own first cell, 1-based, and may go past its end.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Range
        Implements IEnumerable

        Friend Enum Kind
            Cells
            Rows
            Columns
        End Enum

        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly XL As IXLRange
        Friend ReadOnly Mode As Kind

        Friend Sub New(ByVal sheet As Worksheet, ByVal xl As IXLRange, Optional ByVal mode As Kind = Kind.Cells)
            Me.Sheet = sheet
            Me.XL = xl
            Me.Mode = mode
        End Sub

#Region "Bounds"

        Friend ReadOnly Property R1 As Integer
            Get
                Return XL.RangeAddress.FirstAddress.RowNumber
            End Get
        End Property

        Friend ReadOnly Property C1 As Integer
            Get
                Return XL.RangeAddress.FirstAddress.ColumnNumber
            End Get
        End Property

        Friend ReadOnly Property R2 As Integer
            Get
                Return XL.RangeAddress.LastAddress.RowNumber
            End Get
        End Property

        Friend ReadOnly Property C2 As Integer
            Get
                Return XL.RangeAddress.LastAddress.ColumnNumber
            End Get
        End Property

        Friend ReadOnly Property IsEntireRows As Boolean
            Get
                Return C1 = 1 AndAlso C2 = XLHelper.MaxColumnNumber
            End Get
        End Property

        Friend ReadOnly Property IsEntireColumns As Boolean
            Get
                Return R1 = 1 AndAlso R2 = XLHelper.MaxRowNumber
            End Get
        End Property

        Friend Function SameCells(ByVal other As Range) As Boolean
            Return other IsNot Nothing AndAlso other.Sheet Is Sheet AndAlso other.R1 = R1 AndAlso other.C1 = C1 AndAlso other.R2 = R2 AndAlso other.C2 = C2
        End Function

        Friend Function Intersects(ByVal other As Range) As Boolean
            Return other IsNot Nothing AndAlso other.Sheet Is Sheet AndAlso other.R1 <= R2 AndAlso other.R2 >= R1 AndAlso other.C1 <= C2 AndAlso other.C2 >= C1
        End Function

        Private Function Area(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, Optional ByVal mode As Kind = Kind.Cells) As Range
            Return Sheet.Area(r1, c1, r2, c2, mode)
        End Function

        Private Function CellAt(ByVal r As Integer, ByVal c As Integer) As IXLCell
            Return Sheet.XL.Cell(r, c)
        End Function

        Private ReadOnly Property FirstCell As IXLCell
            Get
                Return CellAt(R1, C1)
            End Get
        End Property

        ''' <summary>The cells row by row (the used part only, for whole rows or columns).</summary>
        Friend Iterator Function EachCell() As IEnumerable(Of IXLCell)
            Dim lastR As Integer = R2
            Dim lastC As Integer = C2
            If IsEntireColumns OrElse IsEntireRows Then
                Dim used As IXLRange = Sheet.XL.RangeUsed()
                If used Is Nothing Then Return
                lastR = Math.Min(lastR, used.RangeAddress.LastAddress.RowNumber)
                lastC = Math.Min(lastC, used.RangeAddress.LastAddress.ColumnNumber)
            End If
            For r As Integer = R1 To lastR
                For c As Integer = C1 To lastC
                    Yield CellAt(r, c)
                Next
            Next
        End Function

#End Region

#Region "Navigation"

        Public ReadOnly Property Application As Application
            Get
                Return Sheet.Book.App
            End Get
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return R1
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Select Case Mode
                    Case Kind.Rows
                        Return R2 - R1 + 1
                    Case Kind.Columns
                        Return C2 - C1 + 1
                    Case Else
                        ' A whole sheet holds more cells than Integer.MaxValue, so the count is
                        ' capped there, whereas Excel's Count raises an overflow error and
                        ' CountLarge gives the true number.
                        Return CInt(Math.Min(Integer.MaxValue, CLng(R2 - R1 + 1) * CLng(C2 - C1 + 1)))
                End Select
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return Area(R1, C1, R2, C2, Kind.Cells)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return Area(R1, C1, R2, C2, Kind.Rows)
            End Get
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Return Area(R1, 1, R2, XLHelper.MaxColumnNumber, Kind.Rows)
            End Get
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return Area(1, C1, XLHelper.MaxRowNumber, C2, Kind.Columns)
            End Get
        End Property

        ''' <summary>
        ''' Item(i) is the i-th cell (row by row), or the i-th row / column of a Rows / Columns
        ''' range; Item(row, column) is the cell at that position from the first cell.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                Dim i As Integer = CInt(RowIndex)
                If ColumnIndex Is Nothing Then
                    Select Case Mode
                        Case Kind.Rows
                            Return Area(R1 + i - 1, C1, R1 + i - 1, C2)
                        Case Kind.Columns
                            Return Area(R1, C1 + i - 1, R2, C1 + i - 1)
                        Case Else
                            Dim width As Integer = C2 - C1 + 1
                            Return Area(R1 + (i - 1) \ width, C1 + (i - 1) Mod width, R1 + (i - 1) \ width, C1 + (i - 1) Mod width)
                    End Select
                End If
                Dim c As Integer
                If TypeOf ColumnIndex Is String AndAlso Not IsNumeric(ColumnIndex) Then
                    c = XLHelper.GetColumnNumberFromLetter(DirectCast(ColumnIndex, String).ToUpperInvariant())
                Else
                    c = CInt(ColumnIndex)
                End If
                Return Area(R1 + i - 1, C1 + c - 1, R1 + i - 1, C1 + c - 1)
            End Get
        End Property

        Public ReadOnly Property Offset(Optional ByVal RowOffset As Object = Nothing, Optional ByVal ColumnOffset As Object = Nothing) As Range
            Get
                Dim dr As Integer = If(RowOffset Is Nothing, 0, CInt(RowOffset))
                Dim dc As Integer = If(ColumnOffset Is Nothing, 0, CInt(ColumnOffset))
                Return Area(R1 + dr, C1 + dc, R2 + dr, C2 + dc)
            End Get
        End Property

        ''' <summary>An address relative to this range's first cell, or a defined name.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = If(TypeOf Cell1 Is Range, DirectCast(Cell1, Range), Sheet.Book.Resolve(CStr(Cell1), Sheet, Me))
                If Cell2 Is Nothing Then Return a
                Dim b As Range = If(TypeOf Cell2 Is Range, DirectCast(Cell2, Range), Sheet.Book.Resolve(CStr(Cell2), Sheet, Me))
                Return Area(Math.Min(a.R1, b.R1), Math.Min(a.C1, b.C1), Math.Max(a.R2, b.R2), Math.Max(a.C2, b.C2))
            End Get
        End Property

        ''' <summary>Ctrl+arrow from the first cell: to the edge of the filled block, or the next filled cell.</summary>
        Public ReadOnly Property [End](ByVal Direction As XlDirection) As Range
            Get
                Dim dr As Integer = 0, dc As Integer = 0
                Select Case CInt(Direction)
                    Case -4162 : dr = -1
                    Case -4121 : dr = 1
                    Case -4159 : dc = -1
                    Case -4161 : dc = 1
                End Select
                Dim used As IXLRange = Sheet.XL.RangeUsed()
                Dim lastUsedRow As Integer = If(used Is Nothing, 0, used.RangeAddress.LastAddress.RowNumber)
                Dim lastUsedCol As Integer = If(used Is Nothing, 0, used.RangeAddress.LastAddress.ColumnNumber)
                Dim filled = Function(rr As Integer, cc As Integer) rr <= lastUsedRow AndAlso cc <= lastUsedCol AndAlso Not Global.ExcelHost.CellValues.IsBlank(CellAt(rr, cc))
                Dim inside = Function(rr As Integer, cc As Integer) rr >= 1 AndAlso cc >= 1 AndAlso rr <= XLHelper.MaxRowNumber AndAlso cc <= XLHelper.MaxColumnNumber
                Dim r As Integer = R1, c As Integer = C1
                If Not inside(r + dr, c + dc) Then Return Area(r, c, r, c)
                If filled(r, c) AndAlso filled(r + dr, c + dc) Then
                    While inside(r + dr, c + dc) AndAlso filled(r + dr, c + dc)
                        r += dr : c += dc
                    End While
                Else
                    r += dr : c += dc
                    While Not filled(r, c)
                        If (dr > 0 AndAlso r > lastUsedRow) OrElse (dc > 0 AndAlso c > lastUsedCol) Then
                            If dr > 0 Then r = XLHelper.MaxRowNumber
                            If dc > 0 Then c = XLHelper.MaxColumnNumber
                            Exit While
                        End If
                        If Not inside(r + dr, c + dc) Then Exit While
                        r += dr : c += dc
                    End While
                End If
                Return Area(r, c, r, c)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim items As New List(Of Range)
            Select Case Mode
                Case Kind.Rows
                    For r As Integer = R1 To R2
                        items.Add(Area(r, C1, r, C2))
                    Next
                Case Kind.Columns
                    For c As Integer = C1 To C2
                        items.Add(Area(R1, c, R2, c))
                    Next
                Case Else
                    ' For whole rows or columns, only cells inside the used range are enumerated,
                    ' unlike Excel, which visits every cell of them.
                    For Each cell As IXLCell In EachCell()
                        items.Add(Area(cell.Address.RowNumber, cell.Address.ColumnNumber, cell.Address.RowNumber, cell.Address.ColumnNumber))
                    Next
            End Select
            Return items.GetEnumerator()
        End Function

#End Region

#Region "Address and name"

        Private Shared Function ColumnLetter(ByVal c As Integer) As String
            Return XLHelper.GetColumnLetterFromNumber(c)
        End Function

        ''' <summary>Excel's absolute address: "$B$15", "$B$15:$E$20", "$5:$5", "$A:$C".</summary>
        Public ReadOnly Property Address(Optional ByVal RowAbsolute As Object = Nothing, Optional ByVal ColumnAbsolute As Object = Nothing,
                                         Optional ByVal ReferenceStyle As Object = Nothing, Optional ByVal External As Object = Nothing,
                                         Optional ByVal RelativeTo As Object = Nothing) As String
            Get
                ' ReferenceStyle and RelativeTo are ignored, so the text is always in A1 style,
                ' whereas Excel returns R1C1 text when xlR1C1 is asked for.
                Dim rAbs As String = If(RowAbsolute Is Nothing OrElse CBool(RowAbsolute), "$", "")
                Dim cAbs As String = If(ColumnAbsolute Is Nothing OrElse CBool(ColumnAbsolute), "$", "")
                Dim text As String
                If IsEntireRows Then
                    text = rAbs & R1 & ":" & rAbs & R2
                ElseIf IsEntireColumns Then
                    text = cAbs & ColumnLetter(C1) & ":" & cAbs & ColumnLetter(C2)
                Else
                    text = cAbs & ColumnLetter(C1) & rAbs & R1
                    If R2 <> R1 OrElse C2 <> C1 Then text &= ":" & cAbs & ColumnLetter(C2) & rAbs & R2
                End If
                If External IsNot Nothing AndAlso CBool(External) Then
                    text = "[" & Sheet.Book.Title & "]" & Global.ExcelHost.Book.QuoteSheet(Sheet.Name) & "!" & text
                End If
                Return text
            End Get
        End Property

        Public ReadOnly Property AddressLocal(Optional ByVal RowAbsolute As Object = Nothing, Optional ByVal ColumnAbsolute As Object = Nothing,
                                              Optional ByVal ReferenceStyle As Object = Nothing, Optional ByVal External As Object = Nothing,
                                              Optional ByVal RelativeTo As Object = Nothing) As String
            Get
                Return Address(RowAbsolute, ColumnAbsolute, ReferenceStyle, External, RelativeTo)
            End Get
        End Property

        ''' <summary>
        ''' Get: the defined name of exactly these cells (an Excel.Name). Set: defines that name
        ''' for these cells.
        ''' </summary>
        Public Property Name As Object
            Get
                Dim n As Name = Sheet.Book.NameFor(Me)
                If n Is Nothing Then Throw New System.Runtime.InteropServices.COMException("The range has no name.", &H800A03EC)
                Return n
            End Get
            Set(ByVal value As Object)
                Sheet.Book.DefineName(CStr(value), Me)
            End Set
        End Property

#End Region

#Region "Content"

        ''' <summary>One cell's value, or a 1-based two-dimensional array for several cells.</summary>
        Private Function ReadAll(ByVal value2 As Boolean) As Object
            If R1 = R2 AndAlso C1 = C2 Then Return Global.ExcelHost.CellValues.ReadValue(FirstCell, value2)
            Dim rows As Integer = R2 - R1 + 1
            Dim cols As Integer = C2 - C1 + 1
            Dim values As Array = Array.CreateInstance(GetType(Object), New Integer() {rows, cols}, New Integer() {1, 1})
            For r As Integer = 1 To rows
                For c As Integer = 1 To cols
                    values.SetValue(Global.ExcelHost.CellValues.ReadValue(CellAt(R1 + r - 1, C1 + c - 1), value2), r, c)
                Next
            Next
            Return values
        End Function

        ''' <summary>A single value goes into every cell; an array is laid out from the first cell.</summary>
        Private Sub WriteAll(ByVal value As Object, ByVal asFormula As Boolean)
            Dim values As Array = TryCast(value, Array)
            ' For whole rows or columns, EachCell stops at the used range, so a single value is
            ' not written to the empty cells beyond it as Excel would write it.
            For Each cell As IXLCell In EachCell()
                Dim v As Object = value
                If values IsNot Nothing Then
                    Dim r As Integer = cell.Address.RowNumber - R1
                    Dim c As Integer = cell.Address.ColumnNumber - C1
                    If values.Rank = 2 Then
                        ' Cells past the end of a smaller array are left untouched here, while
                        ' Excel fills them with #N/A.
                        If r > values.GetUpperBound(0) - values.GetLowerBound(0) OrElse c > values.GetUpperBound(1) - values.GetLowerBound(1) Then Continue For
                        v = values.GetValue(values.GetLowerBound(0) + r, values.GetLowerBound(1) + c)
                    Else
                        If r > 0 OrElse c > values.GetUpperBound(0) - values.GetLowerBound(0) Then Continue For
                        v = values.GetValue(values.GetLowerBound(0) + c)
                    End If
                End If
                If asFormula Then
                    Global.ExcelHost.CellValues.WriteFormula(cell, v)
                Else
                    Global.ExcelHost.CellValues.WriteValue(cell, v)
                End If
            Next
        End Sub

        Public Property Value As Object
            Get
                Return ReadAll(False)
            End Get
            Set(ByVal value As Object)
                WriteAll(value, False)
            End Set
        End Property

        ''' <summary>
        ''' Excel's Value2 is public; here it is Friend, so only code in this assembly can use it.
        ''' </summary>
        Friend Property Value2 As Object
            Get
                Return ReadAll(True)
            End Get
            Set(ByVal value As Object)
                WriteAll(value, False)
            End Set
        End Property

        Public Property Formula As Object
            Get
                ' Only the first cell's formula is returned, whereas Excel returns an array of
                ' formulas for a range of several cells.
                Return Global.ExcelHost.CellValues.ReadFormula(FirstCell)
            End Get
            Set(ByVal value As Object)
                WriteAll(value, True)
            End Set
        End Property

        ''' <summary>The first cell's value as it is displayed, through its number format.</summary>
        Public ReadOnly Property Text As Object
            Get
                Return Global.ExcelHost.CellValues.ReadText(FirstCell)
            End Get
        End Property

        Public Property NumberFormat As Object
            Get
                ' Only the first cell's format is reported, whereas Excel returns Null when the
                ' cells' formats differ.
                Return Global.ExcelHost.CellValues.FormatString(FirstCell)
            End Get
            Set(ByVal value As Object)
                XL.Style.NumberFormat.Format = CStr(value)
            End Set
        End Property

        Public Sub ClearContents()
            For Each cell As IXLCell In EachCell()
                cell.Clear(XLClearOptions.Contents)
            Next
        End Sub

#End Region

#Region "Rows and columns"

        Public Property Hidden As Object
            Get
                If IsEntireColumns Then Return Sheet.XL.Column(C1).IsHidden
                Return Sheet.XL.Row(R1).IsHidden
            End Get
            Set(ByVal value As Object)
                Dim hide As Boolean = CBool(value)
                If IsEntireColumns Then
                    For c As Integer = C1 To C2
                        If hide Then Sheet.XL.Column(c).Hide() Else Sheet.XL.Column(c).Unhide()
                    Next
                ElseIf IsEntireRows Then
                    For r As Integer = R1 To R2
                        If hide Then Sheet.XL.Row(r).Hide() Else Sheet.XL.Row(r).Unhide()
                    Next
                Else
                    Throw New System.Runtime.InteropServices.COMException("Unable to set the Hidden property of the Range class", &H800A03EC)
                End If
            End Set
        End Property

        Public Property RowHeight As Object
            Get
                ' Only the first row's height is reported, whereas Excel returns Null when the
                ' rows' heights differ.
                Return Sheet.XL.Row(R1).Height
            End Get
            Set(ByVal value As Object)
                For r As Integer = R1 To R2
                    Sheet.XL.Row(r).Height = CDbl(value)
                Next
            End Set
        End Property

        ''' <summary>The height in points of the range's visible rows.</summary>
        Public ReadOnly Property Height As Object
            Get
                Dim total As Double = 0
                For r As Integer = R1 To R2
                    If Not Sheet.XL.Row(r).IsHidden Then total += Sheet.XL.Row(r).Height
                Next
                Return total
            End Get
        End Property

#End Region

#Region "Editing"

        ''' <summary>Selects the range; its first cell becomes the active cell.</summary>
        Public Function [Select]() As Object
            Sheet.SetSelection(Me)
            Return True
        End Function

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders()
            End Get
        End Property

        ''' <summary>Deletes the cells: whole rows / columns, or cells shifted up (default) or left.</summary>
        Public Function Delete(Optional ByVal Shift As Object = Nothing) As Object
            Dim top As Integer = R1, left As Integer = C1, bottom As Integer = R2, right As Integer = C2
            Dim wasSelection As Boolean = SameCells(Sheet.SelectionRange)
            Sheet.Book.BreakNamesInside(Sheet, top, left, bottom, right)
            If IsEntireRows Then
                Sheet.XL.Rows(top, bottom).Delete()
            ElseIf IsEntireColumns Then
                Sheet.XL.Columns(left, right).Delete()
            ElseIf Shift IsNot Nothing AndAlso CInt(Shift) = -4159 Then
                XL.Delete(XLShiftDeletedCells.ShiftCellsLeft)
            Else
                ' Unless a left shift is given, the cells always move up, whereas Excel picks the
                ' direction from the range's shape when Shift is omitted.
                XL.Delete(XLShiftDeletedCells.ShiftCellsUp)
            End If
            Sheet.AfterEdit(top, left, bottom, right, wasSelection)
            Return True
        End Function

        ''' <summary>Inserts cells here: whole rows / columns, or cells shifted down (default) or right.</summary>
        Public Function Insert(Optional ByVal Shift As Object = Nothing, Optional ByVal CopyOrigin As Object = Nothing) As Object
            Dim top As Integer = R1, left As Integer = C1, bottom As Integer = R2, right As Integer = C2
            Dim wasSelection As Boolean = SameCells(Sheet.SelectionRange)
            If IsEntireRows Then
                Sheet.XL.Row(top).InsertRowsAbove(bottom - top + 1)
            ElseIf IsEntireColumns Then
                Sheet.XL.Column(left).InsertColumnsBefore(right - left + 1)
            ElseIf Shift IsNot Nothing AndAlso CInt(Shift) = -4161 Then
                XL.InsertColumnsBefore(right - left + 1)
            Else
                ' Unless a right shift is given, the cells always move down, and CopyOrigin is
                ' ignored, whereas Excel picks the direction from the range's shape when Shift is
                ' omitted.
                XL.InsertRowsAbove(bottom - top + 1)
            End If
            Sheet.AfterEdit(top, left, bottom, right, wasSelection)
            Return True
        End Function

        ''' <summary>
        ''' Across is ignored, so the block is always merged as one area, whereas Excel with Across
        ''' True merges each row on its own.
        ''' </summary>
        Public Function Merge(Optional ByVal Across As Object = Nothing) As Object
            For Each merged As IXLRange In Sheet.XL.MergedRanges.ToList()
                If merged.Intersects(XL) Then merged.Unmerge()
            Next
            If R1 <> R2 OrElse C1 <> C2 Then XL.Merge()
            Return True
        End Function

        ''' <summary>
        ''' Excel's Data > Subtotal on a list whose first row is the header: after every group of
        ''' equal values in column GroupBy a row "value Total" with SUBTOTAL formulas for the
        ''' TotalList columns, and a "Grand Total" row at the end (columns count from the range).
        ''' </summary>
        Public Function Subtotal(ByVal GroupBy As Integer, ByVal [Function] As Integer, ByVal TotalList As Object,
                                 Optional ByVal Replace As Object = Nothing, Optional ByVal PageBreaks As Object = Nothing,
                                 Optional ByVal SummaryBelowData As Object = Nothing) As Object
            ' Function values other than these five fall back to a sum labelled Total, where Excel
            ' offers more functions. Replace, PageBreaks and SummaryBelowData are ignored, and no
            ' outline is built, whereas Excel's Subtotal groups the rows into an outline.
            Dim code As Integer = 9
            Dim label As String = "Total"
            Select Case [Function]
                Case -4157 : code = 9 : label = "Total"
                Case -4112 : code = 3 : label = "Count"
                Case -4106 : code = 1 : label = "Average"
                Case -4136 : code = 4 : label = "Max"
                Case -4139 : code = 5 : label = "Min"
            End Select
            Dim ws As IXLWorksheet = Sheet.XL
            Dim first As Integer = R1 + 1
            Dim last As Integer = R2
            Dim groupColumn As Integer = C1 + GroupBy - 1
            Dim columns As New List(Of Integer)
            For Each t As Object In DirectCast(TotalList, IEnumerable)
                columns.Add(C1 + CInt(t) - 1)
            Next
            Dim starts As New List(Of Integer)
            Dim keys As New List(Of String)
            For r As Integer = first To last
                Dim key As String = Global.ExcelHost.CellValues.ReadText(ws.Cell(r, groupColumn))
                If keys.Count = 0 OrElse Not String.Equals(keys(keys.Count - 1), key, StringComparison.OrdinalIgnoreCase) Then
                    starts.Add(r)
                    keys.Add(key)
                End If
            Next
            For g As Integer = keys.Count - 1 To 0 Step -1
                Dim groupEnd As Integer = If(g = keys.Count - 1, last, starts(g + 1) - 1)
                ws.Row(groupEnd).InsertRowsBelow(1)
                Dim totalRow As Integer = groupEnd + 1
                ws.Cell(totalRow, groupColumn).Value = keys(g) & " " & label
                ws.Cell(totalRow, groupColumn).DataType = XLDataType.Text
                For Each c As Integer In columns
                    Dim letter As String = ColumnLetter(c)
                    ws.Cell(totalRow, c).FormulaA1 = "SUBTOTAL(" & code & "," & letter & starts(g) & ":" & letter & groupEnd & ")"
                Next
            Next
            Dim lastNow As Integer = last + keys.Count
            ws.Row(lastNow).InsertRowsBelow(1)
            ws.Cell(lastNow + 1, groupColumn).Value = "Grand " & label
            For Each c As Integer In columns
                Dim letter As String = ColumnLetter(c)
                ws.Cell(lastNow + 1, c).FormulaA1 = "SUBTOTAL(" & code & "," & letter & first & ":" & letter & lastNow & ")"
            Next
            Return True
        End Function

#End Region

    End Class

    ''' <summary>Borders only change looks; the stand-in keeps no borders.</summary>
    Public Class Borders

        Friend Sub New()
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As XlBordersIndex) As Border
            Get
                Return New Border()
            End Get
        End Property

    End Class

    Public Class Border

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Each Borders(...) call builds a fresh Border, so values set here are lost and read back
        ''' as Nothing, whereas Excel draws the border and reports its settings.
        ''' </summary>
        Public Property LineStyle As Object
        Public Property ColorIndex As Object
        Public Property TintAndShade As Object
        Public Property Weight As Object

    End Class

End Namespace
