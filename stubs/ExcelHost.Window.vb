' Stand-in for Excel's window: the document actions pane docked on the left and the active
' sheet's cells in a read-only grid that follows what the code writes. Clicking a cell selects it
' and double-clicking raises the double-click events, as in Excel.
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.Excel

Namespace ExcelHost

    ''' <summary>
    ''' Shows the active sheet of the active workbook as a text-only grid, with the document actions
    ''' pane in a left panel that is visible only while the Document Actions bar is visible and the
    ''' pane holds controls. A half-second timer redraws the title, values, hidden rows and columns
    ''' and the current cell. Clicks reach the sheet's Select and DoubleClick, except during a
    ''' redraw. Closing the form quits the application unless CloseForQuit ran first.
    ''' </summary>
    Friend Class ExcelWindow
        Inherits Form

        Private ReadOnly _services As HostServices
        Private ReadOnly _grid As New DataGridView()
        Private ReadOnly _panePanel As New Panel()
        Private ReadOnly _bar As New ToolStrip()
        Private ReadOnly _sheetLabel As New ToolStripLabel()
        Private ReadOnly _closeBook As New ToolStripButton("Close workbook")
        Private ReadOnly _timer As New Timer()
        Private _pane As Global.Microsoft.Office.Tools.ActionsPane
        Private _refreshing As Boolean
        Private _closingForQuit As Boolean
        Private ReadOnly _documentName As String

        Friend Sub New(ByVal services As HostServices, ByVal documentName As String)
            _services = services
            _documentName = documentName
            Text = documentName & " - Microsoft Excel"
            Size = New Size(1280, 800)
            StartPosition = FormStartPosition.WindowsDefaultLocation

            _grid.Dock = DockStyle.Fill
            ' Unlike Excel, cells cannot be edited here; values change only through code.
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.AllowUserToResizeRows = False
            _grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            _grid.RowHeadersWidth = 56
            AddHandler _grid.CellClick, AddressOf GridCellClick
            AddHandler _grid.CellDoubleClick, AddressOf GridCellDoubleClick

            _panePanel.Dock = DockStyle.Left
            _panePanel.Visible = False
            _panePanel.Width = services.App.CommandBars("Document Actions").Width

            _closeBook.Visible = False
            AddHandler _closeBook.Click, AddressOf CloseBookClick
            _bar.Items.Add(_sheetLabel)
            _bar.Items.Add(_closeBook)
            _bar.Dock = DockStyle.Top

            Controls.Add(_grid)
            Controls.Add(_panePanel)
            Controls.Add(_bar)

            AddHandler services.App.CommandBars("Document Actions").Changed, AddressOf UpdatePane
            _timer.Interval = 500
            AddHandler _timer.Tick, AddressOf TimerTick
            _timer.Start()
        End Sub

        ''' <summary>The actions pane lives in the left panel, shown while it holds controls.</summary>
        Friend Sub AttachPane(ByVal pane As Global.Microsoft.Office.Tools.ActionsPane)
            _pane = pane
            _panePanel.Controls.Add(pane)
            AddHandler pane.ControlAdded, AddressOf UpdatePane
            AddHandler pane.ControlRemoved, AddressOf UpdatePane
            AddHandler pane.Disposed, AddressOf UpdatePane
        End Sub

        Private Sub UpdatePane(ByVal sender As Object, ByVal e As EventArgs)
            If IsDisposed Then Return
            Dim bar = _services.App.CommandBars("Document Actions")
            _panePanel.Width = bar.Width
            _panePanel.Visible = bar.Visible AndAlso _pane IsNot Nothing AndAlso Not _pane.IsDisposed AndAlso _pane.Controls.Count > 0
        End Sub

        Friend Sub CloseForQuit()
            _closingForQuit = True
            _timer.Stop()
            If Not IsDisposed Then Close()
        End Sub

        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            MyBase.OnFormClosing(e)
            If Not _closingForQuit Then
                _services.App.Quit()
            End If
        End Sub

        Private Sub TimerTick(ByVal sender As Object, ByVal e As EventArgs)
            If _refreshing Then Return
            Try
                RefreshView()
            Catch ex As Exception
                Console.Error.WriteLine("Excel stand-in: window: " & ex.Message)
            End Try
        End Sub

        Private ReadOnly Property ShownSheet As Worksheet
            Get
                Return _services.App.ActiveBook.ActiveSheet
            End Get
        End Property

        ''' <summary>Shows the active sheet's used cells as Excel displays them.</summary>
        Friend Sub RefreshView()
            _refreshing = True
            Try
                Dim book As Book = _services.App.ActiveBook
                Dim sheet As Worksheet = book.ActiveSheet
                Dim title As String = If(book Is _services.DocumentBook, _documentName, book.Title) & " - Microsoft Excel"
                If Text <> title Then Text = title
                If _sheetLabel.Text <> sheet.Name Then _sheetLabel.Text = sheet.Name
                If _closeBook.Visible <> (book IsNot _services.DocumentBook) Then _closeBook.Visible = book IsNot _services.DocumentBook
                Dim used = sheet.XL.RangeUsed()
                Dim rows As Integer = Math.Max(30, If(used Is Nothing, 0, used.RangeAddress.LastAddress.RowNumber))
                Dim cols As Integer = Math.Max(10, If(used Is Nothing, 0, used.RangeAddress.LastAddress.ColumnNumber))
                If _grid.ColumnCount <> cols Then
                    _grid.ColumnCount = cols
                    For c As Integer = 0 To cols - 1
                        _grid.Columns(c).HeaderText = ClosedXML.Excel.XLHelper.GetColumnLetterFromNumber(c + 1)
                        _grid.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
                    Next
                End If
                If _grid.RowCount <> rows Then _grid.RowCount = rows
                For r As Integer = 0 To rows - 1
                    Dim gridRow As DataGridViewRow = _grid.Rows(r)
                    If gridRow.HeaderCell.Value Is Nothing Then gridRow.HeaderCell.Value = (r + 1).ToString()
                    Dim visible As Boolean = Not sheet.XL.Row(r + 1).IsHidden
                    If gridRow.Visible <> visible Then gridRow.Visible = visible
                    For c As Integer = 0 To cols - 1
                        ' Only the displayed text is carried over; fonts, fills, borders and
                        ' column widths are not, unlike Excel.
                        Dim text As String = CellValues.ReadText(sheet.XL.Cell(r + 1, c + 1))
                        If Not String.Equals(TryCast(gridRow.Cells(c).Value, String), text) Then gridRow.Cells(c).Value = text
                    Next
                Next
                For c As Integer = 0 To cols - 1
                    Dim visible As Boolean = Not sheet.XL.Column(c + 1).IsHidden
                    If _grid.Columns(c).Visible <> visible Then _grid.Columns(c).Visible = visible
                Next
                Dim active As Range = sheet.ActiveCellRange
                If active IsNot Nothing AndAlso active.R1 <= rows AndAlso active.C1 <= cols Then
                    Dim target As DataGridViewCell = _grid.Rows(active.R1 - 1).Cells(active.C1 - 1)
                    If target.Visible AndAlso _grid.CurrentCell IsNot target Then _grid.CurrentCell = target
                End If
            Finally
                _refreshing = False
            End Try
        End Sub

        Private Function CellOf(ByVal e As DataGridViewCellEventArgs) As Range
            If _refreshing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return Nothing
            Return ShownSheet.Area(e.RowIndex + 1, e.ColumnIndex + 1, e.RowIndex + 1, e.ColumnIndex + 1)
        End Function

        Private Sub GridCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim cell As Range = CellOf(e)
            If cell IsNot Nothing Then cell.Select()
        End Sub

        Private Sub GridCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim cell As Range = CellOf(e)
            If cell IsNot Nothing Then cell.Sheet.DoubleClick(cell)
        End Sub

        ''' <summary>Closes a workbook made by Worksheet.Copy and returns to the document.</summary>
        Private Sub CloseBookClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim book As Book = _services.App.ActiveBook
            If book Is _services.DocumentBook Then Return
            _services.App.Books.Remove(book)
            _services.App.ActiveBook = _services.DocumentBook
        End Sub

    End Class

End Namespace
