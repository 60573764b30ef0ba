' Stand-in for Excel: the defined names of a workbook. They are ClosedXML's named ranges, which
' move with their cells; a name whose cells were deleted reads =#REF!, as in Excel.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Names
        Implements IEnumerable

        Private ReadOnly _book As Global.ExcelHost.Book

        Friend Sub New(ByVal book As Global.ExcelHost.Book)
            _book = book
        End Sub

        ''' <summary>A name by its text ("NAME" or "Sheet!NAME") or its 1-based position.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Name
            Get
                Dim all As List(Of Name) = _book.AllNames()
                If TypeOf Index Is String Then
                    Dim text As String = DirectCast(Index, String)
                    For Each n As Name In all
                        If String.Equals(n.Name, text, StringComparison.OrdinalIgnoreCase) Then Return n
                    Next
                    Throw New System.Runtime.InteropServices.COMException("No name " & text, &H800A03EC)
                End If
                Return all(CInt(Index) - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _book.AllNames().GetEnumerator()
        End Function

    End Class

    Public Class Name

        Private ReadOnly _book As Global.ExcelHost.Book
        Friend ReadOnly Key As String
        Friend ReadOnly Scope As Worksheet

        Friend Sub New(ByVal book As Global.ExcelHost.Book, ByVal key As String, ByVal scope As Worksheet)
            _book = book
            Me.Key = key
            Me.Scope = scope
        End Sub

        ''' <summary>"NAME", or "Sheet!NAME" for a name of one sheet.</summary>
        Public ReadOnly Property Name As String
            Get
                If Scope Is Nothing Then Return Key
                Return Global.ExcelHost.Book.QuoteSheet(Scope.Name) & "!" & Key
            End Get
        End Property

        Public ReadOnly Property NameLocal As String
            Get
                Return Name
            End Get
        End Property

        Friend Function RefersToRangeOrNothing() As Range
            Dim names As IXLNamedRanges = If(Scope Is Nothing, _book.XL.NamedRanges, Scope.XL.NamedRanges)
            Dim nr As IXLNamedRange = names.FirstOrDefault(Function(n) String.Equals(n.Name, Key, StringComparison.OrdinalIgnoreCase))
            If nr Is Nothing Then Return Nothing
            Return _book.NameRange(nr)
        End Function

        ''' <summary>What the name refers to, e.g. "=Invoice!$B$15", or "=#REF!" once its cells are deleted.</summary>
        Public ReadOnly Property Value As String
            Get
                Dim target As Range = RefersToRangeOrNothing()
                If target Is Nothing Then Return "=#REF!"
                Return "=" & Global.ExcelHost.Book.QuoteSheet(target.Sheet.Name) & "!" & target.Address
            End Get
        End Property

    End Class

End Namespace
