' Stand-in for Excel: Worksheet and its page setup. The cells are a ClosedXML worksheet; the
' sheet keeps Excel's selection and active cell, its tables (ListObjects), visibility and
' protection. Printing, print preview and PDF export go to the stand-in's plain renderer
' (ExcelHost.Host), which writes the sheet's cells as text.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Protect and Unprotect only set or clear IsProtected and ignore every argument, including
    ''' Password, unlike Excel, where protection locks the sheet's contents and Unprotect with a
    ''' wrong password fails.
    ''' </summary>
    Public Class Worksheet

        Friend ReadOnly Book As Global.ExcelHost.Book
        Friend ReadOnly XL As IXLWorksheet
        Friend ReadOnly CodeName As String
        Friend HostItem As Global.Microsoft.Office.Tools.Excel.WorksheetBase
        Friend ReadOnly NamedRangeControls As New List(Of Global.Microsoft.Office.Tools.Excel.NamedRange)
        Friend ReadOnly Tables As New List(Of ListObject)
        Friend SelectionRange As Range
        Friend ActiveCellRange As Range
        Friend IsProtected As Boolean

        Private _visible As XlSheetVisibility = XlSheetVisibility.xlSheetVisible
        Private ReadOnly _pageSetup As PageSetup

        Friend Sub New(ByVal book As Global.ExcelHost.Book, ByVal xl As IXLWorksheet, ByVal codeName As String)
            Me.Book = book
            Me.XL = xl
            Me.CodeName = codeName
            _pageSetup = New PageSetup(Me)
            SelectionRange = Area(1, 1, 1, 1)
            ActiveCellRange = SelectionRange
        End Sub

        Friend Function Area(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, Optional ByVal mode As Global.Microsoft.Office.Interop.Excel.Range.Kind = Global.Microsoft.Office.Interop.Excel.Range.Kind.Cells) As Range
            Return New Range(Me, XL.Range(r1, c1, r2, c2), mode)
        End Function

        Public ReadOnly Property Application As Application
            Get
                Return Book.App
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return XL.Name
            End Get
        End Property

        Public Property Visible As XlSheetVisibility
            Get
                Return _visible
            End Get
            Set(ByVal value As XlSheetVisibility)
                If value <> XlSheetVisibility.xlSheetVisible AndAlso _visible = XlSheetVisibility.xlSheetVisible AndAlso
                   Not Book.Sheets.Any(Function(s) s IsNot Me AndAlso s.Visible = XlSheetVisibility.xlSheetVisible) Then
                    Throw New System.Runtime.InteropServices.COMException("A workbook must contain at least one visible worksheet.", &H800A03EC)
                End If
                _visible = value
                Select Case value
                    Case XlSheetVisibility.xlSheetVisible : XL.Visibility = XLWorksheetVisibility.Visible
                    Case XlSheetVisibility.xlSheetVeryHidden : XL.Visibility = XLWorksheetVisibility.VeryHidden
                    Case Else : XL.Visibility = XLWorksheetVisibility.Hidden
                End Select
                If value <> XlSheetVisibility.xlSheetVisible AndAlso Book.ActiveSheet Is Me Then Book.ActivateNextVisible(Me)
            End Set
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = If(TypeOf Cell1 Is Range, DirectCast(Cell1, Range), Book.Resolve(CStr(Cell1), Me, Nothing))
                If Cell2 Is Nothing Then Return a
                Dim b As Range = If(TypeOf Cell2 Is Range, DirectCast(Cell2, Range), Book.Resolve(CStr(Cell2), Me, Nothing))
                Return Area(Math.Min(a.R1, b.R1), Math.Min(a.C1, b.C1), Math.Max(a.R2, b.R2), Math.Max(a.C2, b.C2))
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return Area(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, Global.Microsoft.Office.Interop.Excel.Range.Kind.Rows)
            End Get
        End Property

        Public ReadOnly Property ListObjects As ListObjects
            Get
                Return New ListObjects(Me)
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return _pageSetup
            End Get
        End Property

        Public Sub Protect(Optional ByVal Password As Object = Nothing, Optional ByVal DrawingObjects As Object = Nothing,
                           Optional ByVal Contents As Object = Nothing, Optional ByVal Scenarios As Object = Nothing,
                           Optional ByVal UserInterfaceOnly As Object = Nothing)
            IsProtected = True
        End Sub

        Public Sub Unprotect(Optional ByVal Password As Object = Nothing)
            IsProtected = False
        End Sub

        ''' <summary>Makes this sheet (and its workbook) the active one; a hidden sheet can't be.</summary>
        Public Sub Activate()
            If _visible <> XlSheetVisibility.xlSheetVisible Then
                Throw New System.Runtime.InteropServices.COMException("Activate method of Worksheet class failed", &H800A03EC)
            End If
            Book.Activate(Me)
        End Sub

        ''' <summary>
        ''' Replace is ignored and the call only activates this sheet, whereas in Excel, Replace set
        ''' to False adds the sheet to the current group of selected sheets.
        ''' </summary>
        Public Sub [Select](Optional ByVal Replace As Object = Nothing)
            Activate()
        End Sub

        ''' <summary>
        ''' Copy with no place given: a new workbook holding a copy of this sheet (cells, formats,
        ''' hidden rows and columns, tables, the names that point into it, the selection) becomes
        ''' the active workbook.
        ''' </summary>
        Public Sub Copy()
            Dim n As Integer = Book.App.Books.Count
            Dim copyBook As New Global.ExcelHost.Book(Book.App, New XLWorkbook(), "Book" & n)
            Dim xlCopy As IXLWorksheet = XL.CopyTo(copyBook.XL, XL.Name)
            xlCopy.Visibility = XLWorksheetVisibility.Visible
            Dim copy As New Worksheet(copyBook, xlCopy, CodeName)
            copyBook.Sheets.Add(copy)
            ' Only rows and columns up to the last used one are checked for being hidden, so a
            ' hidden row or column beyond the used cells is shown in the copy, whereas Excel's
            ' copy keeps it hidden.
            For r As Integer = 1 To If(XL.LastRowUsed() Is Nothing, 0, XL.LastRowUsed().RowNumber())
                If XL.Row(r).IsHidden Then xlCopy.Row(r).Hide()
            Next
            For c As Integer = 1 To If(XL.LastColumnUsed() Is Nothing, 0, XL.LastColumnUsed().ColumnNumber())
                If XL.Column(c).IsHidden Then xlCopy.Column(c).Hide()
            Next
            For Each t As ListObject In Tables
                copy.Tables.Add(New ListObject(copy, t.Name, xlCopy.Range(t.HeaderRow, t.FirstColumn, t.LastRow, t.LastColumn)))
            Next
            For Each nr As IXLNamedRange In Book.XL.NamedRanges
                Dim target As Range = Book.NameRange(nr)
                If target IsNot Nothing AndAlso target.Sheet Is Me Then
                    copyBook.XL.NamedRanges.Add(nr.Name, xlCopy.Range(target.R1, target.C1, target.R2, target.C2))
                End If
            Next
            copy.SelectionRange = copy.Area(SelectionRange.R1, SelectionRange.C1, SelectionRange.R2, SelectionRange.C2)
            copy.ActiveCellRange = copy.Area(ActiveCellRange.R1, ActiveCellRange.C1, ActiveCellRange.R1, ActiveCellRange.C1)
            copy.PageSetup.CopyFrom(PageSetup)
            Book.App.Books.Add(copyBook)
            copyBook.Activate(copy)
        End Sub

        ''' <summary>
        ''' The sheet is removed at once with no confirmation, whereas Excel asks the user first
        ''' unless Application.DisplayAlerts is False.
        ''' </summary>
        Public Sub Delete()
            If Not Book.Sheets.Any(Function(s) s IsNot Me AndAlso s.Visible = XlSheetVisibility.xlSheetVisible) Then
                Throw New System.Runtime.InteropServices.COMException("A workbook must contain at least one visible worksheet.", &H800A03EC)
            End If
            If Book.ActiveSheet Is Me Then Book.ActivateNextVisible(Me)
            Book.Sheets.Remove(Me)
            XL.Delete()
        End Sub

        ''' <summary>
        ''' Nothing reaches a printer: the sheet is handed to the text renderer with only Copies and
        ''' ActivePrinter written into its details, and From, To, Preview, PrintToFile, Collate,
        ''' PrToFileName and IgnorePrintAreas are ignored, unlike Excel.
        ''' </summary>
        Public Function PrintOut(Optional ByVal From As Object = Nothing, Optional ByVal [To] As Object = Nothing,
                                 Optional ByVal Copies As Object = Nothing, Optional ByVal Preview As Object = Nothing,
                                 Optional ByVal ActivePrinter As Object = Nothing, Optional ByVal PrintToFile As Object = Nothing,
                                 Optional ByVal Collate As Object = Nothing, Optional ByVal PrToFileName As Object = Nothing,
                                 Optional ByVal IgnorePrintAreas As Object = Nothing) As Object
            Dim details As String = "copies " & If(Copies Is Nothing, "1", Convert.ToString(Copies)) &
                                    If(ActivePrinter Is Nothing, "", ", printer " & Convert.ToString(ActivePrinter))
            Global.ExcelHost.Host.Print(Me, "PrintOut", details)
            Return True
        End Function

        Public Function PrintPreview(Optional ByVal EnableChanges As Object = Nothing) As Object
            Global.ExcelHost.Host.Print(Me, "PrintPreview", Nothing)
            Return True
        End Function

        ''' <summary>
        ''' Type, Quality, page bounds and OpenAfterPublish are ignored, and only Filename is passed
        ''' on, so a call asking for XPS still goes to the same text export, unlike Excel.
        ''' </summary>
        Public Sub ExportAsFixedFormat(ByVal Type As XlFixedFormatType, Optional ByVal Filename As Object = Nothing,
                                       Optional ByVal Quality As Object = Nothing, Optional ByVal IncludeDocProperties As Object = Nothing,
                                       Optional ByVal IgnorePrintAreas As Object = Nothing, Optional ByVal From As Object = Nothing,
                                       Optional ByVal [To] As Object = Nothing, Optional ByVal OpenAfterPublish As Object = Nothing)
            Global.ExcelHost.Host.Export(Me, If(Filename Is Nothing, Nothing, Convert.ToString(Filename)))
        End Sub

#Region "Selection and events"

        ''' <summary>
        ''' Select: the range becomes the selection and its first cell the active cell; with
        ''' events on, the sheet's SelectionChange and the named ranges' Selected / Deselected
        ''' are raised, as Excel raises them.
        ''' </summary>
        Friend Sub SetSelection(ByVal target As Range)
            Dim old As Range = SelectionRange
            SelectionRange = Area(target.R1, target.C1, target.R2, target.C2)
            ActiveCellRange = Area(target.R1, target.C1, target.R1, target.C1)
            If old IsNot Nothing AndAlso old.SameCells(SelectionRange) Then Return
            If Not Book.App.EnableEvents Then Return
            If HostItem IsNot Nothing Then HostItem.RaiseSelectionChange(SelectionRange)
            For Each control In NamedRangeControls.ToArray()
                control.OnSelectionChange(old, SelectionRange)
            Next
        End Sub

        ''' <summary>A double-click on a cell: the sheet's and the named ranges' BeforeDoubleClick.</summary>
        Friend Sub DoubleClick(ByVal target As Range)
            SetSelection(target)
            If Not Book.App.EnableEvents Then Return
            Dim cancel As Boolean = False
            If HostItem IsNot Nothing Then HostItem.RaiseBeforeDoubleClick(target, cancel)
            For Each control In NamedRangeControls.ToArray()
                control.OnBeforeDoubleClick(target, cancel)
            Next
        End Sub

        ''' <summary>After cells were inserted or deleted at the selection, it stays at the same address.</summary>
        Friend Sub AfterEdit(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, ByVal wasSelection As Boolean)
            If wasSelection Then
                SelectionRange = Area(r1, c1, r2, c2)
                ActiveCellRange = Area(r1, c1, r1, c1)
            End If
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Page setup: the print area is the sheet's Print_Area name, which the renderer honours;
    ''' everything else only changes looks and is kept as set.
    ''' </summary>
    Public Class PageSetup

        Private ReadOnly _sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            _sheet = sheet
        End Sub

        ''' <summary>
        ''' Only the print titles, orientation, paper size and zoom go to the copy, while headers,
        ''' footers, margins and the other settings keep their defaults, whereas Excel's sheet copy
        ''' keeps the whole page setup.
        ''' </summary>
        Friend Sub CopyFrom(ByVal other As PageSetup)
            PrintTitleRows = other.PrintTitleRows
            PrintTitleColumns = other.PrintTitleColumns
            Orientation = other.Orientation
            PaperSize = other.PaperSize
            Zoom = other.Zoom
        End Sub

        ''' <summary>The Print_Area name of the sheet; "" removes it (the used cells print).</summary>
        Public Property PrintArea As Object
            Get
                Dim target As Range = _sheet.Book.LookupName(Global.ExcelHost.Book.QuoteSheet(_sheet.Name) & "!Print_Area", _sheet)
                Return If(target Is Nothing, "", target.Address)
            End Get
            Set(ByVal value As Object)
                Dim existing = _sheet.XL.NamedRanges.FirstOrDefault(Function(n) String.Equals(n.Name, "Print_Area", StringComparison.OrdinalIgnoreCase))
                If existing IsNot Nothing Then _sheet.XL.NamedRanges.Delete(existing.Name)
                Dim text As String = If(value Is Nothing, "", Convert.ToString(value))
                If text <> "" Then
                    Dim target As Range = _sheet.Range(text)
                    _sheet.XL.NamedRanges.Add("Print_Area", target.XL)
                End If
            End Set
        End Property

        Public Property PrintTitleRows As Object = ""
        Public Property PrintTitleColumns As Object = ""
        Public Property LeftHeader As Object = ""
        Public Property CenterHeader As Object = ""
        Public Property RightHeader As Object = ""
        Public Property LeftFooter As Object = ""
        Public Property CenterFooter As Object = ""
        Public Property RightFooter As Object = ""
        Public Property LeftMargin As Object
        Public Property RightMargin As Object
        Public Property TopMargin As Object
        Public Property BottomMargin As Object
        Public Property HeaderMargin As Object
        Public Property FooterMargin As Object
        Public Property PrintHeadings As Object
        Public Property PrintGridlines As Object
        Public Property PrintQuality As Object
        Public Property CenterHorizontally As Object
        Public Property CenterVertically As Object
        Public Property Orientation As XlPageOrientation
        Public Property Draft As Object
        Public Property PaperSize As XlPaperSize
        Public Property BlackAndWhite As Object
        Public Property Zoom As Object = 100
        Public Property OddAndEvenPagesHeaderFooter As Object
        Public Property DifferentFirstPageHeaderFooter As Object
        Public Property ScaleWithDocHeaderFooter As Object
        Public Property AlignMarginsHeaderFooter As Object
        Public ReadOnly Property EvenPage As New Page()
        Public ReadOnly Property FirstPage As New Page()

    End Class

    Public Class Page

        Friend Sub New()
        End Sub

        Public ReadOnly Property LeftHeader As New HeaderFooter()
        Public ReadOnly Property CenterHeader As New HeaderFooter()
        Public ReadOnly Property RightHeader As New HeaderFooter()
        Public ReadOnly Property LeftFooter As New HeaderFooter()
        Public ReadOnly Property CenterFooter As New HeaderFooter()
        Public ReadOnly Property RightFooter As New HeaderFooter()

    End Class

    Public Class HeaderFooter

        Friend Sub New()
        End Sub

        Public Property Text As String = ""

    End Class

End Namespace
