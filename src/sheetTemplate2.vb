' Binds named cells and two combo boxes on this sheet to the client, company and product binding
' sources held by sheetTemplate3, then uses the product combo as a floating picker over cells of
' ITEM_TWO1. Selecting or double-clicking such a cell stores it in oCell and places the combo over
' it, and only Excel version 11 or earlier gets this picker. Pressing Enter or closing the
' dropdown writes the product name, a quantity of 1, the unit price and a quantity-times-price
' formula into that cell and the three to its right. oEnter and selectedText are shared between
' the dropdown and key handlers so that one choice is not written twice.
Imports System.Windows.Forms
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class sheetTemplate2
    ''' <summary>
    ''' oCell is the target cell that calculateTop, productDynamicFilling and both write paths rely
    ''' on; oEnter is raised by cmbProducts_DropDownClosed and consumed by the next Enter in
    ''' addProductFromCombo.
    ''' </summary>
    Private oEnter As Boolean, oCell As Excel.Range, ElementFound As Boolean = False
    ''' <summary>
    ''' Holds the combo text captured when the list opened, so cmbProducts_DropDownClosed can tell
    ''' whether anything changed.
    ''' </summary>
    Private selectedText As String

    Private Sub Sheet32_Startup() Handles Me.Startup
        With Globals.sheetTemplate3
            'Deal with Clients
            'Source:
            'http://stackoverflow.com/questions/2535810/how-to-display-one-value-and-use-a-diff-value-for-selected-item-with-combo-box
            Me.cmbClient.DataSource = .ClientsBindingSource
            Me.cmbClient.DisplayMember = "Name"
            ' SelectedValue yields the client ID while the combo shows the name.
            Me.cmbClient.ValueMember = "ID"
            ' The cells share the combo's binding source, so picking a client moves its current
            ' position and refreshes every bound client cell.
            Globals.sheetTemplate2.CUSTOMER_ID_TEXT2.DataBindings.Add("Value2", .ClientsBindingSource, "ID")
            Globals.sheetTemplate2.CLIENT_NAME2.DataBindings.Add("Value2", .ClientsBindingSource, "Name")
            Globals.sheetTemplate2.CLIENT_ADDRESS2.DataBindings.Add("Value2", .ClientsBindingSource, "Address")
            Globals.sheetTemplate2.CLIENT_CITY2.DataBindings.Add("Value2", .ClientsBindingSource, "City")
            Globals.sheetTemplate2.CLIENT_STATE2.DataBindings.Add("Value2", .ClientsBindingSource, "State")
            Globals.sheetTemplate2.CLIENT_ZIP2.DataBindings.Add("Value2", .ClientsBindingSource, "Zip_Code")
            Globals.sheetTemplate2.CLIENT_CONTACT2.DataBindings.Add("Value2", .ClientsBindingSource, "Contact")

            'Load Company data
            Globals.sheetTemplate2.COMPANY_NAME2.DataBindings.Add("Value2", .CompanyBindingSource, "Name")
            Globals.sheetTemplate2.COMPANY_ADDRESS2.DataBindings.Add("Value2", .CompanyBindingSource, "Address")
            Globals.sheetTemplate2.COMPANY_PHONE2.DataBindings.Add("Value2", .CompanyBindingSource, "Contact")
            Globals.sheetTemplate2.COMPANY_EMAIL2.DataBindings.Add("Value2", .CompanyBindingSource, "Email")
            Globals.sheetTemplate2.TIN_NO2.DataBindings.Add("Value2", .CompanyBindingSource, "TIN")
            Globals.sheetTemplate2.logoBox2.DataBindings.Add("ImageLocation", .CompanyBindingSource, "LogoPath")
        End With

        With Globals.sheetTemplate3
            Me.cmbProducts.DataSource = .ProductsBindingSource
            Me.cmbProducts.DisplayMember = "Name"
            ' SelectedValue here is the unit price, which is written into the third cell right of
            ' the product.
            Me.cmbProducts.ValueMember = "UnitPrice"
        End With
    End Sub
    Private Sub Sheet32_Shutdown() Handles Me.Shutdown
    End Sub

#Region "Dropdown Stuff"
    ''' <summary>
    ''' This handles double-clicks on cells of ITEM_TWO1 only. Cancel stops Excel
    ''' from entering in-cell edit mode.
    ''' </summary>
    Private Sub ITEM_TWO1_BeforeDoubleClick(ByVal Target As Excel.Range, ByRef Cancel As Boolean) Handles ITEM_TWO1.BeforeDoubleClick
        Cancel = True
        oCell = Target
        productDynamicFilling()
    End Sub
    Private Sub ITEM_TWO1_Selected(ByVal Target As Excel.Range) Handles ITEM_TWO1.Selected
        oCell = Target
        ' A selection of more than four cells, for example a five-cell drag, leaves the picker
        ' hidden.
        If oCell.Cells.Count > 4 Then Exit Sub
        productDynamicFilling()
    End Sub
    ''' <summary>
    ''' Sums the heights of rows 1 through oCell's row, giving that row's bottom edge in points; for
    ''' example, three 15-point rows with oCell in row 3 give 45.
    ''' </summary>
    Public Function calculateTop() As Double
        Dim totalHeight As Double
        For i As Integer = 1 To oCell.Row
            totalHeight += Rows(i).Height
        Next
        Return totalHeight
    End Function
    Public Sub productDynamicFilling()
        ' Versions above 11 return here, so the combo is never shown on them.
        If CDbl(Application.Version) > 11 Then Exit Sub
        Dim totalHeight As Double = 0#
        totalHeight = calculateTop()
        ' Subtracting the cell height turns the bottom edge into the top: 45 + 1.25 - 15 gives
        ' 31.25.
        Me.cmbProducts.Top = (totalHeight + 1.25) - oCell.Height

        If Application.ActiveWindow.Zoom <> 100 Then Application.ActiveWindow.Zoom = 100

        Me.cmbProducts.Visible = True
        Me.cmbProducts.Focus()
        Me.cmbProducts.SelectAll()
    End Sub
    Private Sub cmbProducts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbProducts.KeyDown
        addProductFromCombo(e.KeyCode)
    End Sub
    Private Sub cmbProducts_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbProducts.KeyUp
        addProductFromCombo(e.KeyCode)
    End Sub
    Public Sub addProductFromCombo(ByVal keyCode As Integer)
        ' KeyDown and KeyUp both call this, and only Enter gets past this check.
        If Not keyCode = Keys.Enter Then Exit Sub
        Dim response As DialogResult
        ' When cmbProducts_DropDownClosed has already written the row, it raises oEnter; the Enter
        ' that follows clears the flag and exits instead of writing again.
        If oEnter = True Then ' I Use to avoid Repetitive run of this code.. you can remove it.
            oEnter = False
            Exit Sub
        Else
            Me.cmbProducts.Visible = False
            ' Reselecting oCell makes it the ActiveCell that the With block writes into.
            oCell.Select()
            With Globals.ThisWorkbook.Application.ActiveCell
                .Application.ScreenUpdating = False
                .Value = Me.cmbProducts.Text
                .Offset(0, 1).Value = 1
                .Offset(0, 2).Value = Me.cmbProducts.SelectedValue
                ' Address is absolute, so a product in B5 gives =$C$5*$D$5 in E5.
                .Offset(0, 3).Formula = "=" & .Offset(0, 1).Address & "*" & .Offset(0, 2).AddressLocal
                .Application.ScreenUpdating = True
                'If nothing is selected, take the edit text and save as a new item in the database.
                'If that must happen the save function should be enabled
                If Me.cmbProducts.SelectedValue Is Nothing And Not Me.cmbProducts.Text = "" Then
                    ' Typed text that matches no list item leaves SelectedValue as Nothing, so the
                    ' price cell is empty.
                    response = MsgBox("This Item is not in Product List. Do you want to add it in database?", MsgBoxStyle.YesNo)
                    If response = DialogResult.Yes Then
                        Dim frmAddProduct As New frmProducts
                        ' The add-product flags and name are set before the modal form opens.
                        GlobalVariables.oAddProduct = True
                        GlobalVariables.oProductName = Me.cmbProducts.Text
                        frmAddProduct.ShowDialog()
                    Else
                        ' Declining selects the empty price cell.
                        .Offset(0, 2).Select()
                    End If
                ElseIf Me.cmbProducts.Text = "" Then
                    .Value = ""
                    .Offset(0, 1).Value = ""
                    .Offset(0, 2).Value = ""
                    .Offset(0, 3).Value = ""
                Else
                    ' A known product moves the selection one row down for the next entry.
                    .Offset(1, 0).Select()
                End If
            End With
        End If
    End Sub
    Private Sub cmbProducts_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProducts.DropDownClosed
        oCell.Select()
        Me.cmbProducts.Visible = False
        ' The text captured in DropDown is unchanged and the cell already holds it, so closing
        ' without a new choice leaves the row alone.
        If selectedText = Me.cmbProducts.Text AndAlso Convert.ToString(Globals.ThisWorkbook.Application.ActiveCell.Value) = Me.cmbProducts.Text Then Exit Sub
        With Globals.ThisWorkbook.Application.ActiveCell
            .Application.ScreenUpdating = False
            .Value = Me.cmbProducts.Text
            .Offset(0, 1).Value = 1
            .Offset(0, 2).Value = Me.cmbProducts.SelectedValue
            ' Same four-cell write as the Enter path, after which oEnter blocks that path once.
            .Offset(0, 3).Formula = "=" & .Offset(0, 1).Address & "*" & .Offset(0, 2).AddressLocal
            .Application.ScreenUpdating = True
            .Offset(1, 0).Select()
        End With
        oEnter = True
    End Sub
    Private Sub cmbProducts_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProducts.DropDown
        selectedText = Me.cmbProducts.Text
    End Sub
#End Region

#Region "Client Stuff"
    Private Sub CLIENT_NAME2_Selected(ByVal Target As Excel.Range) Handles CLIENT_NAME2.Selected
        ' The client combo is shown at 100% zoom, the same zoom productDynamicFilling sets for the
        ' product combo.
        If Application.ActiveWindow.Zoom <> 100 Then Application.ActiveWindow.Zoom = 100

        Me.cmbClient.Visible = True
        Me.cmbClient.Focus()
        Me.cmbClient.SelectAll()
    End Sub
    Private Sub CLIENT_NAME2_Deselected(ByVal Target As Excel.Range) Handles CLIENT_NAME2.Deselected
        ' Any exception from hiding the combo is swallowed so deselection still goes ahead.
        Try : Me.cmbClient.Visible = False : Catch ex As Exception : End Try
    End Sub
    Private Sub cmbClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbClient.Leave
        Try : Me.cmbClient.Visible = False : Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Each selection change on the sheet makes the "Document Actions" command bar visible again if
    ''' it was hidden.
    ''' </summary>
    Private Sub sheetTemplate2_SelectionChange(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles Me.SelectionChange
        'Excel 2003 Addin Stuff
        With Globals.ThisWorkbook.Application.CommandBars("Document Actions")
            If .Visible = False Then
                .Visible = True
            End If
        End With
    End Sub
#End Region

End Class
