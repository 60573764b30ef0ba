' Stand-in for Excel: the Application object, its window and its worksheet functions. The
' workbooks behind it are ClosedXML workbooks (see ExcelHost.Book).

Namespace Microsoft.Office.Interop.Excel

    Public Class Application

        Friend ReadOnly Books As New List(Of Global.ExcelHost.Book)
        Friend ActiveBook As Global.ExcelHost.Book
        Friend DocumentBook As Global.ExcelHost.Book

        Private ReadOnly _window As New Window()
        Private ReadOnly _commandBars As New Global.Microsoft.Office.Core.CommandBars()
        Private ReadOnly _worksheetFunction As New WorksheetFunction()

        Friend Sub New()
        End Sub

        Public Property ScreenUpdating As Boolean = True
        Public Property EnableEvents As Boolean = True
        Public Property Calculation As XlCalculation = XlCalculation.xlCalculationAutomatic
        Public Property DisplayAlerts As Boolean = True
        Public Property DisplayFormulaBar As Boolean = True
        Public Property DisplayStatusBar As Boolean = True

        ''' <summary>Excel 2010.</summary>
        Public ReadOnly Property Version As String
            Get
                Return "14.0"
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Object
            Get
                If ActiveBook Is Nothing Then Return Nothing
                Return ActiveBook.ActiveSheet
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                Dim ws As Worksheet = ActiveBook.ActiveSheet
                Return ws.ActiveCellRange
            End Get
        End Property

        Public ReadOnly Property Selection As Object
            Get
                Dim ws As Worksheet = ActiveBook.ActiveSheet
                Return ws.SelectionRange
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return _window
            End Get
        End Property

        Public ReadOnly Property CommandBars As Global.Microsoft.Office.Core.CommandBars
            Get
                Return _commandBars
            End Get
        End Property

        Public ReadOnly Property Names As Names
            Get
                Return New Names(ActiveBook)
            End Get
        End Property

        Public ReadOnly Property WorksheetFunction As WorksheetFunction
            Get
                Return _worksheetFunction
            End Get
        End Property

        ''' <summary>
        ''' A defined name of the active workbook, or an address on the active sheet.
        ''' </summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Return ActiveBook.ActiveSheet.Range(Cell1, Cell2)
            End Get
        End Property

        ''' <summary>
        ''' The only macro the workbook runs is Show.ToolBar("Ribbon", ...); the stand-in window has
        ''' no ribbon, so it is answered with True and nothing else happens.
        ''' </summary>
        Public Function ExecuteExcel4Macro(ByVal [String] As String) As Object
            Return True
        End Function

        Public Function InchesToPoints(ByVal Inches As Double) As Double
            Return Inches * 72.0
        End Function

        Public Sub Quit()
            Global.ExcelHost.Host.QuitApplication(Me)
        End Sub

    End Class

    Public Class Window

        Friend Sub New()
        End Sub

        Public Property DisplayHeadings As Boolean = True
        Public Property Zoom As Object = 100.0

    End Class

    Public Class WorksheetFunction

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Excel's TRIM: no leading or trailing spaces, and single spaces between words.
        ''' </summary>
        Public Function Trim(ByVal Arg1 As Object) As String
            Dim text As String = If(Arg1 Is Nothing OrElse TypeOf Arg1 Is DBNull, "", Convert.ToString(Arg1))
            Return String.Join(" ", text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
        End Function

    End Class

End Namespace
