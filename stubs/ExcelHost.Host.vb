' Stand-in for Excel as the host of the document customization: it opens the workbook document,
' creates the customization's host items as the VSTO runtime does, raises Startup and Open, and
' shows the Excel window. Printing, print preview and PDF export are a plain renderer here that
' writes the sheet's cells as text.
Imports System.IO
Imports System.Reflection
Imports ClosedXML.Excel
Imports Microsoft.Office.Interop.Excel

Namespace ExcelHost

    Public NotInheritable Class Host

        Private Shared _services As HostServices
        Private Shared _quitting As Boolean
        Private Shared _hasQuit As Boolean

        Private Sub New()
        End Sub

        ''' <summary>True once Application.Quit has run.</summary>
        Public Shared ReadOnly Property HasQuit As Boolean
            Get
                Return _hasQuit
            End Get
        End Property

        ''' <summary>
        ''' Opens the workbook document (the plain text format of src/ExcelWorkbook6.workbook.txt)
        ''' and loads the customization into it: shows the Excel window, creates every class
        ''' marked StartupObjectAttribute in index order with New(factory, serviceProvider), runs
        ''' Initialize, InitializeDataBindings and FinishInitialization (Startup) on each, then
        ''' raises the workbook's Open (with events on). Returns the Application; the caller runs the message loop
        ''' (Application.Run) unless HasQuit. Dialogs the customization shows at start are modal
        ''' and run their own loop.
        ''' </summary>
        Public Shared Function Start(ByVal documentPath As String, ByVal customization As Assembly) As Application
            _quitting = False
            _hasQuit = False
            ' Windows always has HKEY_CURRENT_USER\Software; Mono's registry starts empty.
            Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software").Close()
            Dim services As New HostServices()
            _services = services
            services.App = New Application()
            services.DocumentFolder = Path.GetDirectoryName(Path.GetFullPath(documentPath))
            services.DocumentBook = WorkbookDocument.Load(documentPath, services.App)
            services.App.Books.Add(services.DocumentBook)
            services.App.DocumentBook = services.DocumentBook
            services.App.ActiveBook = services.DocumentBook

            services.Window = New ExcelWindow(services, Path.GetFileName(documentPath))
            services.Window.Show()

            Dim factory As New Global.Microsoft.Office.Tools.Excel.Factory(services)
            For Each type As Type In StartupTypes(customization)
                Try
                    services.HostItems.Add(DirectCast(Activator.CreateInstance(type, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic,
                                                                    Nothing, New Object() {factory, services}, Nothing), Global.Microsoft.Office.Tools.Excel.IHostItem))
                Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
                    System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
                End Try
            Next
            For Each item In services.HostItems
                item.HostInitialize()
            Next
            For Each item In services.HostItems
                item.HostInitializeDataBindings()
            Next
            For Each item In services.HostItems
                item.HostFinishInitialization()
                If _hasQuit Then Return services.App
            Next
            ' Excel raises Open only while events are on.
            For Each item In services.HostItems
                If TypeOf item Is Global.Microsoft.Office.Tools.Excel.WorkbookBase AndAlso services.App.EnableEvents Then
                    DirectCast(item, Global.Microsoft.Office.Tools.Excel.WorkbookBase).RaiseOpen()
                End If
            Next
            Return services.App
        End Function

        ''' <summary>The classes marked StartupObjectAttribute, by their index.</summary>
        Private Shared Function StartupTypes(ByVal customization As Assembly) As List(Of Type)
            Dim types As Type()
            Try
                types = customization.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
            End Try
            Dim found As New List(Of KeyValuePair(Of Integer, Type))
            For Each type As Type In types
                For Each data As CustomAttributeData In type.GetCustomAttributesData()
                    If data.AttributeType.FullName = GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute).FullName Then
                        found.Add(New KeyValuePair(Of Integer, Type)(CInt(data.ConstructorArguments(0).Value), type))
                    End If
                Next
            Next
            Return found.OrderBy(Function(p) p.Key).Select(Function(p) p.Value).ToList()
        End Function

        ''' <summary>
        ''' Application.Quit: the host items' OnShutdown (Shutdown events), then the Excel window
        ''' and every open form close, HasQuit is set and the message loop is told to end.
        ''' </summary>
        Friend Shared Sub QuitApplication(ByVal app As Application)
            If _quitting Then Return
            _quitting = True
            Dim services As HostServices = _services
            If services IsNot Nothing Then
                For i As Integer = services.HostItems.Count - 1 To 0 Step -1
                    Try
                        services.HostItems(i).HostShutdown()
                    Catch ex As Exception
                        Console.Error.WriteLine("Excel stand-in: shutdown: " & ex.ToString())
                    End Try
                Next
                If services.Window IsNot Nothing Then services.Window.CloseForQuit()
            End If
            For Each form As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
                Try
                    form.Close()
                Catch ex As Exception
                End Try
            Next
            _hasQuit = True
            System.Windows.Forms.Application.ExitThread()
        End Sub

#Region "Printing"

        ''' <summary>
        ''' What the sheet prints: its Print_Area, or its used cells; one line per visible row,
        ''' the visible cells' displayed text separated by tabs.
        ''' </summary>
        Friend Shared Function Render(ByVal sheet As Worksheet) As String
            Dim area As Range = sheet.Book.LookupName(Book.QuoteSheet(sheet.Name) & "!Print_Area", sheet)
            Dim r1, c1, r2, c2 As Integer
            If area IsNot Nothing Then
                r1 = area.R1 : c1 = area.C1 : r2 = area.R2 : c2 = area.C2
            Else
                Dim used As IXLRange = sheet.XL.RangeUsed()
                If used Is Nothing Then Return ""
                r1 = used.RangeAddress.FirstAddress.RowNumber : c1 = used.RangeAddress.FirstAddress.ColumnNumber
                r2 = used.RangeAddress.LastAddress.RowNumber : c2 = used.RangeAddress.LastAddress.ColumnNumber
            End If
            Dim lines As New List(Of String)
            For r As Integer = r1 To r2
                If sheet.XL.Row(r).IsHidden Then Continue For
                Dim texts As New List(Of String)
                For c As Integer = c1 To c2
                    If sheet.XL.Column(c).IsHidden Then Continue For
                    ' Excel prints pages with column widths, fonts, gridlines, page breaks,
                    ' headers and footers. Here each cell gives only its displayed text, with line
                    ' breaks and tabs inside it turned into spaces so that one sheet row stays one
                    ' tab-separated line.
                    texts.Add(CellValues.ReadText(sheet.XL.Cell(r, c)).Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ").Replace(vbTab, " "))
                Next
                lines.Add(String.Join(vbTab, texts).TrimEnd(CChar(vbTab)))
            Next
            While lines.Count > 0 AndAlso lines(lines.Count - 1) = ""
                lines.RemoveAt(lines.Count - 1)
            End While
            Return String.Join(Environment.NewLine, lines)
        End Function

        Private Shared ReadOnly Property DocumentFolder As String
            Get
                If _services IsNot Nothing Then Return _services.DocumentFolder
                Return Environment.CurrentDirectory
            End Get
        End Property

        ''' <summary>PrintOut and PrintPreview: the sheet as text on the console and appended to printed.txt in the document folder.</summary>
        Friend Shared Sub Print(ByVal sheet As Worksheet, ByVal kind As String, ByVal details As String)
            Dim header As String = "--- " & kind & ": " & sheet.Name & If(String.IsNullOrEmpty(details), "", " (" & details & ")") & " ---"
            Dim text As String = header & Environment.NewLine & Render(sheet) & Environment.NewLine
            Console.Write(text)
            ' Nothing reaches a printer, and PrintPreview opens no preview window as it does in
            ' Excel. Both kinds only add a text block, headed by the kind, the sheet name and the
            ' details, to the console and to printed.txt, which grows with every call.
            File.AppendAllText(Path.Combine(DocumentFolder, "printed.txt"), text, New System.Text.UTF8Encoding(False))
        End Sub

        ''' <summary>
        ''' ExportAsFixedFormat: the sheet as text into the file named (Excel's "\" separators
        ''' taken as folders; ".pdf" added when the name has no extension).
        ''' </summary>
        Friend Shared Sub Export(ByVal sheet As Worksheet, ByVal fileName As String)
            If String.IsNullOrEmpty(fileName) Then fileName = Path.Combine(DocumentFolder, sheet.Name)
            If Path.DirectorySeparatorChar <> "\"c Then fileName = fileName.Replace("\"c, Path.DirectorySeparatorChar)
            If Path.GetExtension(fileName) = "" Then fileName &= ".pdf"
            ' The file is plain UTF-8 text even when its name ends in ".pdf", whereas Excel writes
            ' a real PDF or XPS document. Only the name reaches this method, so the content is the
            ' same text whatever format the caller asked for.
            File.WriteAllText(fileName, Render(sheet) & Environment.NewLine, New System.Text.UTF8Encoding(False))
        End Sub

#End Region

    End Class

    ''' <summary>The host's side of one loaded document: what the host items and controls reach.</summary>
    Friend Class HostServices
        Implements IServiceProvider, Global.Microsoft.Office.Tools.IHostItemProvider

        Friend App As Application
        Friend DocumentBook As Book
        Friend DocumentFolder As String
        Friend Window As ExcelWindow
        Friend ReadOnly HostItems As New List(Of Global.Microsoft.Office.Tools.Excel.IHostItem)
        Friend ReadOnly DataHost As New CachedData()

        Public Function GetService(ByVal serviceType As Type) As Object Implements IServiceProvider.GetService
            If serviceType Is GetType(HostServices) Then Return Me
            If serviceType Is GetType(Application) Then Return App
            Return Nothing
        End Function

        Friend Function GetHostObject(ByVal type As Type, ByVal primaryCookie As String) As Object
            If type Is GetType(Application) OrElse primaryCookie = "Application" Then Return App
            Return DocumentBook.FindSheet(primaryCookie)
        End Function

        ''' <summary>The document's sheet with this code name (a blank one when the document has none).</summary>
        Friend Function SheetForHostItem(ByVal codeName As String) As Worksheet
            Dim sheet As Worksheet = DocumentBook.Sheets.FirstOrDefault(Function(s) String.Equals(s.CodeName, codeName, StringComparison.OrdinalIgnoreCase))
            If sheet Is Nothing Then
                Console.Error.WriteLine("Excel stand-in: the document has no sheet " & codeName)
                sheet = New Worksheet(DocumentBook, DocumentBook.XL.AddWorksheet(codeName), codeName)
                DocumentBook.Sheets.Add(sheet)
            End If
            Return sheet
        End Function

        Friend Sub AttachActionsPane(ByVal pane As Global.Microsoft.Office.Tools.ActionsPane)
            If Window IsNot Nothing Then Window.AttachPane(pane)
        End Sub

    End Class

    ''' <summary>The document keeps no cached data here, so every data member needs filling.</summary>
    Friend Class CachedData
        Implements Global.Microsoft.Office.Tools.ICachedDataProvider

        Public ReadOnly Property IsCacheInitialized As Boolean Implements Global.Microsoft.Office.Tools.ICachedDataProvider.IsCacheInitialized
            Get
                Return False
            End Get
        End Property

        Public Sub FillCachedData(ByVal hostItem As Object) Implements Global.Microsoft.Office.Tools.ICachedDataProvider.FillCachedData
        End Sub

        Public Function IsCached(ByVal hostItem As Object, ByVal memberName As String) As Boolean Implements Global.Microsoft.Office.Tools.ICachedDataProvider.IsCached
            Return False
        End Function

        Public Function NeedsFill(ByVal hostItem As Object, ByVal memberName As String) As Boolean Implements Global.Microsoft.Office.Tools.ICachedDataProvider.NeedsFill
            Return True
        End Function

        Public Sub StartCaching(ByVal hostItem As Object, ByVal memberName As String) Implements Global.Microsoft.Office.Tools.ICachedDataProvider.StartCaching
        End Sub

        Public Sub StopCaching(ByVal hostItem As Object, ByVal memberName As String) Implements Global.Microsoft.Office.Tools.ICachedDataProvider.StopCaching
        End Sub

    End Class

    ''' <summary>Reads the workbook document (see notes/workbook-format.md) into a ClosedXML workbook.</summary>
    Friend Module WorkbookDocument

        Friend Function Load(ByVal documentPath As String, ByVal app As Application) As Book
            Dim book As New Book(app, New XLWorkbook(), Path.GetFileNameWithoutExtension(documentPath))
            Dim sheet As Worksheet = Nothing
            Dim lineNumber As Integer = 0
            For Each raw As String In File.ReadAllLines(documentPath, System.Text.Encoding.UTF8)
                lineNumber += 1
                Dim line As String = raw.TrimEnd(ChrW(13))
                If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
                Dim fields As String() = line.Split(ChrW(9))
                Try
                    Dim kind As String = fields(0).Trim().ToLowerInvariant()
                    If kind <> "sheet" AndAlso sheet Is Nothing Then Throw New FormatException("an entry before the first sheet")
                    Select Case kind
                        Case "sheet"
                            sheet = New Worksheet(book, book.XL.AddWorksheet(fields(2)), fields(1).Trim())
                            book.Sheets.Add(sheet)
                        Case "name"
                            Dim name As String = fields(1).Trim()
                            Dim target As IXLRange = sheet.XL.Range(fields(2).Trim().Replace("$", ""))
                            Dim bang As Integer = name.IndexOf("!"c)
                            If bang > 0 Then
                                Dim scope As Worksheet = book.Sheets.FirstOrDefault(Function(s) String.Equals(s.CodeName, name.Substring(0, bang), StringComparison.OrdinalIgnoreCase))
                                If scope Is Nothing Then Throw New FormatException("no sheet " & name.Substring(0, bang))
                                scope.XL.NamedRanges.Add(name.Substring(bang + 1), target)
                            Else
                                book.XL.NamedRanges.Add(name, target)
                            End If
                        Case "table"
                            Dim target As IXLRange = sheet.XL.Range(fields(2).Trim().Replace("$", ""))
                            Dim columns As String() = fields(3).Split("|"c)
                            For j As Integer = 0 To columns.Length - 1
                                Dim header As IXLCell = target.FirstRow().Cell(j + 1)
                                header.Value = columns(j)
                                header.DataType = XLDataType.Text
                            Next
                            sheet.Tables.Add(New ListObject(sheet, fields(1).Trim(), sheet.XL.Range(target.RangeAddress.FirstAddress.RowNumber, target.RangeAddress.FirstAddress.ColumnNumber,
                                                                                               target.RangeAddress.LastAddress.RowNumber, target.RangeAddress.FirstAddress.ColumnNumber + Math.Max(columns.Length, target.ColumnCount()) - 1)))
                        Case "cell"
                            Dim content As String = If(fields.Length > 2, fields(2), "")
                            For Each cell As IXLCell In sheet.XL.Range(fields(1).Trim().Replace("$", "")).Cells()
                                Dim number As Double
                                If content.StartsWith("=") AndAlso content.Length > 1 Then
                                    cell.FormulaA1 = content
                                ElseIf Double.TryParse(content, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
                                    cell.Value = number
                                ElseIf content <> "" Then
                                    cell.Value = content
                                    cell.DataType = XLDataType.Text
                                End If
                            Next
                        Case "format"
                            sheet.XL.Range(fields(1).Trim().Replace("$", "")).Style.NumberFormat.Format = fields(2)
                        Case Else
                            Throw New FormatException("unknown entry " & fields(0))
                    End Select
                Catch ex As Exception When Not TypeOf ex Is FormatException OrElse Not ex.Message.StartsWith(documentPath)
                    Throw New FormatException(documentPath & " line " & lineNumber & ": " & ex.Message, ex)
                End Try
            Next
            If book.Sheets.Count = 0 Then Throw New FormatException(documentPath & ": no sheet")
            book.ActiveSheet = book.Sheets(0)
            Return book
        End Function

    End Module

End Namespace
