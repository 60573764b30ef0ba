' Stand-in for Excel: tables (ListObjects) and their sorting. A table is a header row and its data
' rows on a ClosedXML sheet; sorting hands on to ClosedXML's range sort.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class ListObject

        Friend ReadOnly Sheet As Worksheet
        Friend XL As IXLRange
        Private _name As String
        Private ReadOnly _sort As Sort

        Friend Sub New(ByVal sheet As Worksheet, ByVal name As String, ByVal xl As IXLRange)
            Me.Sheet = sheet
            _name = name
            Me.XL = xl
            _sort = New Sort(Me)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Sort As Sort
            Get
                Return _sort
            End Get
        End Property

        ''' <summary>Turns the table into a plain range; the cells stay.</summary>
        Public Sub Unlist()
            Sheet.Tables.Remove(Me)
        End Sub

        Friend ReadOnly Property HeaderRow As Integer
            Get
                Return XL.RangeAddress.FirstAddress.RowNumber
            End Get
        End Property

        Friend ReadOnly Property LastRow As Integer
            Get
                Return XL.RangeAddress.LastAddress.RowNumber
            End Get
        End Property

        Friend ReadOnly Property FirstColumn As Integer
            Get
                Return XL.RangeAddress.FirstAddress.ColumnNumber
            End Get
        End Property

        Friend ReadOnly Property LastColumn As Integer
            Get
                Return XL.RangeAddress.LastAddress.ColumnNumber
            End Get
        End Property

        ''' <summary>The 1-based column whose header is the given text, or 0.</summary>
        Friend Function ColumnIndex(ByVal header As String) As Integer
            For c As Integer = FirstColumn To LastColumn
                If String.Equals(Global.ExcelHost.CellValues.ReadText(Sheet.XL.Cell(HeaderRow, c)).Trim(), header.Trim(), StringComparison.OrdinalIgnoreCase) Then
                    Return c - FirstColumn + 1
                End If
            Next
            Return 0
        End Function

        ''' <summary>
        ''' Sizes the table to dataRows data rows (at least one) and at least columns columns.
        ''' Rows are inserted or deleted inside the table's columns, so what lies below the table
        ''' moves with it and references that span the table grow and shrink with it.
        ''' </summary>
        Friend Sub Resize(ByVal dataRows As Integer, ByVal columns As Integer)
            Dim top As Integer = HeaderRow
            Dim left As Integer = FirstColumn
            Dim right As Integer = Math.Max(LastColumn, left + columns - 1)
            Dim have As Integer = LastRow - top
            Dim want As Integer = Math.Max(1, dataRows)
            If want > have Then
                Sheet.XL.Range(LastRow, left, LastRow, right).InsertRowsAbove(want - have)
            ElseIf want < have Then
                Sheet.Book.BreakNamesInside(Sheet, top + 2, left, top + 1 + have - want, right)
                Sheet.XL.Range(top + 2, left, top + 1 + have - want, right).Delete(XLShiftDeletedCells.ShiftCellsUp)
            End If
            XL = Sheet.XL.Range(top, left, top + want, right)
        End Sub

    End Class

    Public Class ListObjects

        Private ReadOnly _sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            _sheet = sheet
        End Sub

        ''' <summary>A table by its 1-based position or by its name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As ListObject
            Get
                If TypeOf Index Is String Then
                    For Each t As ListObject In _sheet.Tables
                        If String.Equals(t.Name, DirectCast(Index, String), StringComparison.OrdinalIgnoreCase) Then Return t
                    Next
                    Throw New System.Runtime.InteropServices.COMException("No table named " & CStr(Index), &H8002000B)
                End If
                Return _sheet.Tables(CInt(Index) - 1)
            End Get
        End Property

    End Class

    Public Class Sort

        Private ReadOnly _table As ListObject
        Private ReadOnly _fields As SortFields

        Friend Sub New(ByVal table As ListObject)
            _table = table
            _fields = New SortFields(table)
        End Sub

        Public ReadOnly Property SortFields As SortFields
            Get
                Return _fields
            End Get
        End Property

        Public Property Header As XlYesNoGuess = XlYesNoGuess.xlYes
        Public Property MatchCase As Boolean
        Public Property Orientation As XlSortOrientation = XlSortOrientation.xlSortColumns
        Public Property SortMethod As XlSortMethod = XlSortMethod.xlPinYin

        ''' <summary>Sorts the table's data rows by the sort fields, first field first.</summary>
        Public Sub Apply()
            If _fields.Fields.Count = 0 Then Return
            Dim first As Integer = If(Header = XlYesNoGuess.xlYes, _table.HeaderRow + 1, _table.HeaderRow)
            If first > _table.LastRow Then Return
            Dim data As IXLRange = _table.Sheet.XL.Range(first, _table.FirstColumn, _table.LastRow, _table.LastColumn)
            Dim spec As String = String.Join(", ", _fields.Fields.Select(Function(f) f.Column & If(f.Descending, " DESC", " ASC")))
            data.Sort(spec, Global.ClosedXML.Excel.XLSortOrder.Ascending, MatchCase, True)
        End Sub

    End Class

    Public Class SortFields

        Private ReadOnly _table As ListObject
        Friend ReadOnly Fields As New List(Of SortField)

        Friend Sub New(ByVal table As ListObject)
            _table = table
        End Sub

        ''' <summary>Sorts on the table column of Key; Order xlDescending (2) or ascending.</summary>
        Public Function Add(ByVal Key As Range, Optional ByVal SortOn As Object = Nothing, Optional ByVal Order As Object = Nothing,
                            Optional ByVal CustomOrder As Object = Nothing, Optional ByVal DataOption As Object = Nothing) As SortField
            Dim field As New SortField(Key.C1 - _table.FirstColumn + 1, Order IsNot Nothing AndAlso CInt(Order) = 2)
            Fields.Add(field)
            Return field
        End Function

        Public Sub Clear()
            Fields.Clear()
        End Sub

    End Class

    Public Class SortField

        Friend ReadOnly Column As Integer
        Friend ReadOnly Descending As Boolean

        Friend Sub New(ByVal column As Integer, ByVal descending As Boolean)
            Me.Column = column
            Me.Descending = descending
        End Sub

    End Class

End Namespace
