' Stand-in for Excel: one open workbook (the document, or a new workbook that Worksheet.Copy
' made), held as a ClosedXML workbook, with Excel's rules for defined names and references.
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel
Imports Microsoft.Office.Interop.Excel

Namespace ExcelHost

    Friend Class Book

        Friend ReadOnly App As Application
        Friend ReadOnly XL As XLWorkbook
        Friend ReadOnly Sheets As New List(Of Worksheet)
        Friend ActiveSheet As Worksheet
        Friend Title As String

        ''' <summary>Defined names whose cells were deleted: Excel keeps them as =#REF!.</summary>
        Friend ReadOnly BrokenNames As New List(Of KeyValuePair(Of String, Worksheet))

        Private Shared ReadOnly cellPattern As New Regex("^\$?([A-Za-z]{1,3})\$?([0-9]{1,7})$")
        Private Shared ReadOnly columnsPattern As New Regex("^\$?([A-Za-z]{1,3}):\$?([A-Za-z]{1,3})$")
        Private Shared ReadOnly rowsPattern As New Regex("^\$?([0-9]{1,7}):\$?([0-9]{1,7})$")

        Friend Sub New(ByVal app As Application, ByVal xl As XLWorkbook, ByVal title As String)
            Me.App = app
            Me.XL = xl
            Me.Title = title
        End Sub

        Friend Function SheetOf(ByVal xlSheet As IXLWorksheet) As Worksheet
            For Each ws As Worksheet In Sheets
                If ws.XL Is xlSheet Then Return ws
            Next
            Return Nothing
        End Function

        ''' <summary>A sheet by its tab name or its code name.</summary>
        Friend Function FindSheet(ByVal name As String) As Worksheet
            For Each ws As Worksheet In Sheets
                If String.Equals(ws.XL.Name, name, StringComparison.OrdinalIgnoreCase) Then Return ws
            Next
            For Each ws As Worksheet In Sheets
                If String.Equals(ws.CodeName, name, StringComparison.OrdinalIgnoreCase) Then Return ws
            Next
            Return Nothing
        End Function

        Friend Function FindTable(ByVal name As String) As ListObject
            For Each ws As Worksheet In Sheets
                For Each t As ListObject In ws.Tables
                    If String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
            Next
            Return Nothing
        End Function

        Friend Sub Activate(ByVal ws As Worksheet)
            ActiveSheet = ws
            App.ActiveBook = Me
        End Sub

        ''' <summary>Makes the next visible sheet active, as Excel does when the active one is hidden.</summary>
        Friend Sub ActivateNextVisible(ByVal hidden As Worksheet)
            Dim i As Integer = Sheets.IndexOf(hidden)
            For k As Integer = 1 To Sheets.Count - 1
                Dim ws As Worksheet = Sheets((i + k) Mod Sheets.Count)
                If ws.Visible = XlSheetVisibility.xlSheetVisible Then
                    ActiveSheet = ws
                    Return
                End If
            Next
        End Sub

#Region "Defined names"

        Private Shared Function FindIn(ByVal names As IXLNamedRanges, ByVal name As String) As IXLNamedRange
            For Each nr As IXLNamedRange In names
                If String.Equals(nr.Name, name, StringComparison.OrdinalIgnoreCase) Then Return nr
            Next
            Return Nothing
        End Function

        ''' <summary>The cells a defined name refers to, or Nothing when there is no such name or it is #REF!.</summary>
        Friend Function NameRange(ByVal nr As IXLNamedRange) As Range
            Dim target As IXLRange = nr.Ranges.FirstOrDefault()
            If target Is Nothing OrElse Not target.RangeAddress.IsValid Then Return Nothing
            Dim ws As Worksheet = SheetOf(target.Worksheet)
            If ws Is Nothing Then Return Nothing
            Dim a As IXLRangeAddress = target.RangeAddress
            Return New Range(ws, ws.XL.Range(a.FirstAddress.RowNumber, a.FirstAddress.ColumnNumber, a.LastAddress.RowNumber, a.LastAddress.ColumnNumber))
        End Function

        ''' <summary>
        ''' Looks a name up as Excel does: "Sheet!NAME" in that sheet's names, otherwise the
        ''' context sheet's own names first, then the workbook's.
        ''' </summary>
        Friend Function FindName(ByVal name As String, ByVal context As Worksheet, ByRef scope As Worksheet) As IXLNamedRange
            scope = Nothing
            Dim bang As Integer = name.LastIndexOf("!"c)
            If bang > 0 Then
                Dim ws As Worksheet = FindSheet(UnquoteSheet(name.Substring(0, bang)))
                If ws Is Nothing Then Return Nothing
                scope = ws
                Return FindIn(ws.XL.NamedRanges, name.Substring(bang + 1))
            End If
            If context IsNot Nothing Then
                Dim local As IXLNamedRange = FindIn(context.XL.NamedRanges, name)
                If local IsNot Nothing Then
                    scope = context
                    Return local
                End If
            End If
            Return FindIn(XL.NamedRanges, name)
        End Function

        Friend Function LookupName(ByVal name As String, ByVal context As Worksheet) As Range
            Dim scope As Worksheet = Nothing
            Dim nr As IXLNamedRange = FindName(name, context, scope)
            If nr Is Nothing Then Return Nothing
            Return NameRange(nr)
        End Function

        ''' <summary>Range.Name = text: (re)defines a workbook name for the range.</summary>
        Friend Sub DefineName(ByVal name As String, ByVal target As Range)
            BrokenNames.RemoveAll(Function(b) b.Value Is Nothing AndAlso String.Equals(b.Key, name, StringComparison.OrdinalIgnoreCase))
            Dim existing As IXLNamedRange = FindIn(XL.NamedRanges, name)
            If existing IsNot Nothing Then XL.NamedRanges.Delete(existing.Name)
            XL.NamedRanges.Add(name, target.XL)
        End Sub

        ''' <summary>
        ''' Before cells are deleted: every name that lies wholly in them becomes =#REF!, as in Excel.
        ''' </summary>
        Friend Sub BreakNamesInside(ByVal ws As Worksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            For Each pair In {New KeyValuePair(Of IXLNamedRanges, Worksheet)(XL.NamedRanges, Nothing)}.Concat(
                             Sheets.Select(Function(s) New KeyValuePair(Of IXLNamedRanges, Worksheet)(s.XL.NamedRanges, s)))
                For Each nr As IXLNamedRange In pair.Key.ToList()
                    Dim target As Range = NameRange(nr)
                    If target Is Nothing OrElse target.Sheet IsNot ws Then Continue For
                    If target.R1 >= r1 AndAlso target.R2 <= r2 AndAlso target.C1 >= c1 AndAlso target.C2 <= c2 Then
                        pair.Key.Delete(nr.Name)
                        BrokenNames.Add(New KeyValuePair(Of String, Worksheet)(nr.Name, pair.Value))
                    End If
                Next
            Next
        End Sub

        ''' <summary>Every defined name, as Application.Names lists them.</summary>
        Friend Function AllNames() As List(Of Name)
            Dim list As New List(Of Name)
            For Each nr As IXLNamedRange In XL.NamedRanges
                list.Add(New Name(Me, nr.Name, Nothing))
            Next
            For Each ws As Worksheet In Sheets
                For Each nr As IXLNamedRange In ws.XL.NamedRanges
                    list.Add(New Name(Me, nr.Name, ws))
                Next
            Next
            For Each b In BrokenNames
                list.Add(New Name(Me, b.Key, b.Value))
            Next
            Return list
        End Function

        ''' <summary>The name whose cells are exactly the given range (Range.Name), or Nothing.</summary>
        Friend Function NameFor(ByVal target As Range) As Name
            For Each n As Name In AllNames()
                Dim r As Range = n.RefersToRangeOrNothing()
                If r IsNot Nothing AndAlso r.SameCells(target) Then Return n
            Next
            Return Nothing
        End Function

#End Region

#Region "References"

        Friend Shared Function UnquoteSheet(ByVal text As String) As String
            Dim s As String = text.Trim()
            If s.Length >= 2 AndAlso s.StartsWith("'") AndAlso s.EndsWith("'") Then s = s.Substring(1, s.Length - 2).Replace("''", "'")
            Return s
        End Function

        ''' <summary>
        ''' A sheet name that looks like a cell address, such as A1, passes the pattern and stays
        ''' unquoted here, whereas Excel writes it as 'A1'!.
        ''' </summary>
        Friend Shared Function QuoteSheet(ByVal name As String) As String
            If Regex.IsMatch(name, "^[A-Za-z_][A-Za-z0-9_.]*$") Then Return name
            Return "'" & name.Replace("'", "''") & "'"
        End Function

        ''' <summary>Reads an A1 address ("B15", "$B$15:$E$20", "A:C", "3:5") into its bounds.</summary>
        Friend Shared Function TryParseAddress(ByVal text As String, ByRef r1 As Integer, ByRef c1 As Integer, ByRef r2 As Integer, ByRef c2 As Integer) As Boolean
            Dim parts As String() = text.Trim().Split(":"c)
            If parts.Length = 1 OrElse parts.Length = 2 Then
                Dim m1 As Match = cellPattern.Match(parts(0))
                Dim m2 As Match = cellPattern.Match(parts(parts.Length - 1))
                If m1.Success AndAlso m2.Success Then
                    c1 = XLHelper.GetColumnNumberFromLetter(m1.Groups(1).Value.ToUpperInvariant())
                    r1 = Integer.Parse(m1.Groups(2).Value)
                    c2 = XLHelper.GetColumnNumberFromLetter(m2.Groups(1).Value.ToUpperInvariant())
                    r2 = Integer.Parse(m2.Groups(2).Value)
                    Return ValidBounds(r1, c1, r2, c2)
                End If
            End If
            Dim mc As Match = columnsPattern.Match(text.Trim())
            If mc.Success Then
                r1 = 1 : r2 = XLHelper.MaxRowNumber
                c1 = XLHelper.GetColumnNumberFromLetter(mc.Groups(1).Value.ToUpperInvariant())
                c2 = XLHelper.GetColumnNumberFromLetter(mc.Groups(2).Value.ToUpperInvariant())
                Return ValidBounds(r1, c1, r2, c2)
            End If
            Dim mr As Match = rowsPattern.Match(text.Trim())
            If mr.Success Then
                c1 = 1 : c2 = XLHelper.MaxColumnNumber
                r1 = Integer.Parse(mr.Groups(1).Value)
                r2 = Integer.Parse(mr.Groups(2).Value)
                Return ValidBounds(r1, c1, r2, c2)
            End If
            Return False
        End Function

        Private Shared Function ValidBounds(ByRef r1 As Integer, ByRef c1 As Integer, ByRef r2 As Integer, ByRef c2 As Integer) As Boolean
            If r1 > r2 Then
                Dim t As Integer = r1 : r1 = r2 : r2 = t
            End If
            If c1 > c2 Then
                Dim t As Integer = c1 : c1 = c2 : c2 = t
            End If
            Return r1 >= 1 AndAlso c1 >= 1 AndAlso r2 <= XLHelper.MaxRowNumber AndAlso c2 <= XLHelper.MaxColumnNumber
        End Function

        ''' <summary>
        ''' Resolves a reference as Range(...) does: a structured table reference, "Sheet!A1",
        ''' an A1 address on the sheet (relative to relativeTo's first cell when given), or a
        ''' defined name.
        ''' </summary>
        Friend Function Resolve(ByVal reference As String, ByVal ws As Worksheet, ByVal relativeTo As Range) As Range
            Dim s As String = If(reference, "").Trim()
            If s.StartsWith("=") Then s = s.Substring(1).Trim()
            If s.Contains("[") Then Return ResolveStructured(s)
            Dim r1, c1, r2, c2 As Integer
            Dim bang As Integer = s.LastIndexOf("!"c)
            If bang > 0 Then
                Dim target As Worksheet = FindSheet(UnquoteSheet(s.Substring(0, bang)))
                If target IsNot Nothing Then
                    Dim rest As String = s.Substring(bang + 1)
                    If TryParseAddress(rest, r1, c1, r2, c2) Then Return target.Area(r1, c1, r2, c2)
                    Dim named As Range = LookupName(s, ws)
                    If named IsNot Nothing Then Return named
                End If
                Throw RangeFailed(reference)
            End If
            If TryParseAddress(s, r1, c1, r2, c2) Then
                If relativeTo IsNot Nothing Then
                    Dim dr As Integer = relativeTo.R1 - 1
                    Dim dc As Integer = relativeTo.C1 - 1
                    If r2 - r1 + 1 < XLHelper.MaxRowNumber Then r1 += dr : r2 += dr
                    If c2 - c1 + 1 < XLHelper.MaxColumnNumber Then c1 += dc : c2 += dc
                End If
                Return ws.Area(r1, c1, r2, c2)
            End If
            Dim byName As Range = LookupName(s, ws)
            If byName IsNot Nothing Then Return byName
            Throw RangeFailed(reference)
        End Function

        ''' <summary>"table[#All]", "table[[#All],[Column]]", "table[Column]", "table[#Data]", "table[#Headers]".</summary>
        Private Function ResolveStructured(ByVal s As String) As Range
            Dim open As Integer = s.IndexOf("["c)
            Dim table As ListObject = FindTable(s.Substring(0, open).Trim())
            If table Is Nothing OrElse Not s.EndsWith("]") Then Throw RangeFailed(s)
            Dim inner As String = s.Substring(open + 1, s.Length - open - 2)
            Dim items As New List(Of String)
            If inner.StartsWith("[") Then
                For Each m As Match In Regex.Matches(inner, "\[([^\]]*)\]")
                    items.Add(m.Groups(1).Value.Trim())
                Next
            Else
                items.Add(inner.Trim())
            End If
            Dim firstRow As Integer = table.HeaderRow + 1
            Dim lastRow As Integer = table.LastRow
            Dim columns As New List(Of Integer)
            For Each item As String In items
                Select Case item.ToLowerInvariant()
                    Case "#all"
                        firstRow = table.HeaderRow
                    Case "#data", ""
                    Case "#headers"
                        firstRow = table.HeaderRow : lastRow = table.HeaderRow
                    Case Else
                        Dim index As Integer = table.ColumnIndex(item)
                        If index = 0 Then Throw RangeFailed(s)
                        columns.Add(table.FirstColumn + index - 1)
                End Select
            Next
            Dim c1 As Integer = If(columns.Count = 0, table.FirstColumn, columns.Min())
            Dim c2 As Integer = If(columns.Count = 0, table.LastColumn, columns.Max())
            Return table.Sheet.Area(firstRow, c1, lastRow, c2)
        End Function

        Friend Shared Function RangeFailed(ByVal reference As String) As Exception
            Return New System.Runtime.InteropServices.COMException("Method 'Range' failed: " & reference, &H800A03EC)
        End Function

#End Region

    End Class

End Namespace
