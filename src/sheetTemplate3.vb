' Drives an invoice template sheet: startup fills the log table, binds the client and company
' cells and the logo to their binding sources, and advances the actions pane progress bar before
' hiding it. Selecting or double-clicking the product item range stores that cell in oCell and
' shows cmbProducts over it. Committing a product returns to the cell and clicks the pane's
' add-to-invoice button. The client name cell shows or hides cmbClient, and clicking the logo
' copies a chosen image to all three templates and saves its path.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.Excel

Partial Public Class sheetTemplate3
    Dim oPB As ToolStripProgressBar
    Dim oStrip As StatusStrip
    ''' <summary>
    ''' Last range passed by the ITEM_THREE1 events; productDynamicFilling, calculateTop and the
    ''' commit handler all read it, so one of those events must run first.
    ''' </summary>
    Dim oCell As Microsoft.Office.Interop.Excel.Range

    Private Sub Sheet33_Startup() Handles Me.Startup
        ' From here on a failing line is skipped and the next one runs, so if the pane controls
        ' are not found oStrip and oPB stay Nothing and each progress update is skipped as well.
        On Error Resume Next
        oStrip = DirectCast(Globals.ThisWorkbook.ActionsPane.Controls.Item("acMenu").Controls.Item("StatusStrip1"), StatusStrip)
        oPB = DirectCast(oStrip.Items("tlbPB"), ToolStripProgressBar)

        If Me.NeedsFill("Excel_Billing_Software_DB1DataSet") Then
            Me.LogEntiesTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.logEnties)
        End If

        oPB.Value = 80
        With Me
            'Populate Client Details
            .cmbClient.DataSource = .ClientsBindingSource
            .cmbClient.DisplayMember = "Name"
            .cmbClient.ValueMember = "ContactPerson"

            .CUSTOMER_ID_TEXT3.DataBindings.Add("Value2", .ClientsBindingSource, "ID")
            .CLIENT_NAME3.DataBindings.Add("Value2", .ClientsBindingSource, "Name")
            .CLIENT_ADDRESS3.DataBindings.Add("Value2", .ClientsBindingSource, "Address")
            .CLIENT_CITY3.DataBindings.Add("Value2", .ClientsBindingSource, "City")
            .CLIENT_STATE3.DataBindings.Add("Value2", .ClientsBindingSource, "State")
            .CLIENT_ZIP3.DataBindings.Add("Value2", .ClientsBindingSource, "Zip_Code")
            .CLIENT_CONTACT3.DataBindings.Add("Value2", .ClientsBindingSource, "Contact")
            oPB.Value = 90
            'Company
            .COMPANY_NAME3.DataBindings.Add("Value2", .CompanyBindingSource, "Name")
            .COMPANY_ADDRESS3.DataBindings.Add("Value2", .CompanyBindingSource, "Address")
            .COMPANY_PHONE3.DataBindings.Add("Value2", .CompanyBindingSource, "Contact")
            .COMPANY_EMAIL3.DataBindings.Add("Value2", .CompanyBindingSource, "Email")
            .TIN_NO3.DataBindings.Add("Value2", .CompanyBindingSource, "TIN")

            'Company Logo
            .logoBox3.DataBindings.Add("ImageLocation", .CompanyBindingSource, "LogoPath")
            'Postioning the Selection on Cell A1
            oPB.Value = 100
            .Range("A1").Select()
        End With

        oPB.Visible = False
    End Sub

    Private Sub Sheet33_Shutdown() Handles Me.Shutdown
    End Sub

#Region "Products Fill"

    Private Sub ITEM_THREE1_BeforeDoubleClick(ByVal Target As Microsoft.Office.Interop.Excel.Range, ByRef Cancel As Boolean) Handles ITEM_THREE1.BeforeDoubleClick
        ' Setting Cancel stops Excel from entering cell edit mode, so the drop-down appears
        ' instead.
        Cancel = True
        oCell = Target
        productDynamicFilling()
    End Sub

    Private Sub ITEM_THREE1_Selected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles ITEM_THREE1.Selected
        oCell = Target
        ' A selection of more than four cells does not open the drop-down.
        If oCell.Cells.Count > 4 Then
            Exit Sub
        End If

        productDynamicFilling()
    End Sub

    ''' <summary>
    ''' Sums the heights of rows 1 through oCell.Row, giving the distance in points from the sheet
    ''' top to the bottom edge of that row; with 15-point rows and oCell in row 3 it returns 45.
    ''' </summary>
    Function calculateTop() As Double
        Dim x As Double
        Dim i As Integer = 1
        For i = 1 To oCell.Row
            x += Rows(i).Height
        Next
        Return x
    End Function

    Sub productDynamicFilling()
        ' For a version number above 11 the method returns at once, so the combo is neither
        ' positioned nor shown.
        If CDbl(Application.Version) > 11 Then
            Exit Sub
        Else
            Dim height As Double = 0
            height = calculateTop()
            ' Subtracting the cell height moves from the row's bottom edge to its top: 45 + 1.25 -
            ' 15 places the combo at 31.25 points.
            cmbProducts.Top = height + 1.25 - oCell.Height
            If Application.ActiveWindow.Zoom <> 100 Then
                Application.ActiveWindow.Zoom = 100
            End If
        End If

        cmbProducts.Visible = True
        cmbProducts.Focus()
        cmbProducts.SelectAll()
    End Sub
#End Region

#Region "Client Fill"

    Private Sub CLIENT_NAME3_Selected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles CLIENT_NAME3.Selected
        If Application.ActiveWindow.Zoom <> 100 Then
            Application.ActiveWindow.Zoom = 100
        End If
        cmbClient.Visible = True
        cmbClient.Focus()
        cmbClient.SelectAll()
    End Sub

    Private Sub CLIENT_NAME3_Deselected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles CLIENT_NAME3.Deselected
        ' An error while hiding the combo is discarded, so leaving the cell never shows a message.
        Try
            cmbClient.Visible = False
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private Sub sheetTemplate3_SelectionChange(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles Me.SelectionChange
        ' Runs on every selection change and reopens the Document Actions pane whenever it has
        ' been closed.
        If Not Globals.ThisWorkbook.Application.CommandBars.Item("Document Actions").Visible Then
            Globals.ThisWorkbook.Application.CommandBars.Item("Document Actions").Visible = True
        End If
        Exit Sub
    End Sub

#Region "Pictures"
    Private Sub logoBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logoBox3.Click

        Try
            openFD.Title = "Select Logo Image"
            openFD.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.bmp;*.jpg;*.gif;*.png"
            openFD.Multiselect = False
            openFD.ShowDialog()
            Dim FILENAME As String = openFD.FileName
            ' An empty name means no file was chosen, so nothing changes; otherwise all three
            ' template logo boxes get the image so the sheets match.
            If FILENAME <> "" Then
                SetLogo(Globals.sheetTemplate1.logoBox1, FILENAME)
                SetLogo(Globals.sheetTemplate2.logoBox2, FILENAME)
                SetLogo(Globals.sheetTemplate3.logoBox3, FILENAME)
                Try
                    ' The path is saved for the company selected in cmbCompany; this inner Try
                    ' reports a failed save while the new images stay in place.
                    Globals.sheetTemplate3.CompanyTableAdapter.UpdateLogoPath(FILENAME, CInt(cmbCompany.SelectedValue))
                Catch ex As Exception
                    MessageBox.Show("The logo path could not be saved: " & ex.Message)
                End Try
            End If
        Catch Ex As Exception
            MessageBox.Show("The logo could not be loaded: " & Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gives box its own copy of the image in path, so the file is not kept open, and disposes
    ''' the image it replaces.
    ''' </summary>
    Friend Sub SetLogo(ByVal box As System.Windows.Forms.PictureBox, ByVal path As String)
        Dim old As System.Drawing.Image = box.Image
        Using img As System.Drawing.Image = System.Drawing.Image.FromFile(path)
            box.Image = New System.Drawing.Bitmap(img)
        End Using
        ' ErrorImage and InitialImage belong to the box itself, so they are left undisposed.
        If old IsNot Nothing AndAlso old IsNot box.ErrorImage AndAlso old IsNot box.InitialImage Then old.Dispose()
    End Sub
#End Region

    Dim oMenuStrip As ToolStrip
    Private Sub cmbProducts_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProducts.SelectionChangeCommitted
        ' The item cell is reselected and the combo hidden before the add-to-invoice item is
        ' clicked, so that item's handler runs with the selection back on the product cell.
        oCell.Select()
        cmbProducts.Visible = False

        oMenuStrip = DirectCast(Globals.ThisWorkbook.ActionsPane.Controls.Item("acMenu").Controls.Item("GroupBox1").Controls.Item("tableLayoutProducts").Controls.Item("Panel1").Controls.Item("ToolStrip4"), ToolStrip)
        Dim tToolItm As ToolStripItem = oMenuStrip.Items.Item("tlbAddToInvoice")
        tToolItm.PerformClick()


    End Sub
End Class
