' Binds this worksheet's client and company cells to binding sources owned by sheetTemplate3, and
' uses two floating combo boxes as in-cell pickers. Selecting or double-clicking a cell in
' ITEM_ONE1 stores it in oCell and moves cmbProducts over it. Pressing Enter or closing the
' product list writes the product name, a quantity of 1, the unit price and a quantity-times-price
' formula into that cell and the three cells to its right. oEnter links these two write paths, and
' selectedText keeps the combo text from when the list opened.
Imports System.Windows.Forms
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class sheetTemplate1

    ''' <summary>
    ''' Target of the last selection or double-click in ITEM_ONE1; calculateTop and both write paths
    ''' read it, so one of those handlers must run first.
    ''' </summary>
    Dim oCell As Excel.Range
    Dim oEnter As Boolean
    Dim selectedText As String

    Private Sub sheetTemplate1_Startup() Handles MyBase.Startup

        ' cmbClient and the client cells share ClientsBindingSource, so picking a client moves its
        ' current record and every bound client cell shows that record's fields.
        With Globals.sheetTemplate3
            'Client Combo Box with Database 
            cmbClient.DataSource = .ClientsBindingSource
            cmbClient.DisplayMember = "Name"
            cmbClient.ValueMember = "ID"

            'Customer Id field Assigning 
            Globals.sheetTemplate1.CUSTOMER_ID_TEXT1.DataBindings.Add("Value2", .ClientsBindingSource, "ID")
            'Client name field Assigning 
            Globals.sheetTemplate1.CLIENT_NAME1.DataBindings.Add("Value2", .ClientsBindingSource, "Name")
            'Address 
            Globals.sheetTemplate1.CLIENT_ADDRESS1.DataBindings.Add("Value2", .ClientsBindingSource, "Address")
            'City
            Globals.sheetTemplate1.CLIENT_CITY1.DataBindings.Add("Value2", .ClientsBindingSource, "City")
            'State 
            Globals.sheetTemplate1.CLIENT_STATE1.DataBindings.Add("Value2", .ClientsBindingSource, "State")
            'Zip Code
            Globals.sheetTemplate1.CLIENT_ZIP1.DataBindings.Add("Value2", .ClientsBindingSource, "Zip_Code")
            'Contact 
            Globals.sheetTemplate1.CLIENT_CONTACT1.DataBindings.Add("Value2", .ClientsBindingSource, "Contact")

            '--------
            'CompanyName
            Globals.sheetTemplate1.COMPANY_NAME1.DataBindings.Add("Value2", .CompanyBindingSource, "Name")
            'CompanyAddress
            Globals.sheetTemplate1.COMPANY_ADDRESS1.DataBindings.Add("Value2", .CompanyBindingSource, "Address")
            'Company Phone 
            Globals.sheetTemplate1.COMPANY_PHONE1.DataBindings.Add("Value2", .CompanyBindingSource, "Contact")
            Globals.sheetTemplate1.COMPANY_EMAIL1.DataBindings.Add("Value2", .CompanyBindingSource, "Email")
            'Tin No 
            Globals.sheetTemplate1.TIN_NO1.DataBindings.Add("Value2", .CompanyBindingSource, "TIN")

            ' The logo picture box loads its image from the path in the company record's LogoPath
            ' field.
            Globals.sheetTemplate1.logoBox1.DataBindings.Add("ImageLocation", .CompanyBindingSource, "LogoPath")

            '-----------
            cmbClient.DataSource = .ClientsBindingSource
            cmbClient.DisplayMember = "Name"
            cmbClient.ValueMember = "ID"
        End With

        'Items COmbo Box with Database 

        With Globals.sheetTemplate3
            cmbProducts.DataSource = .ProductsBindingSource
            cmbProducts.DisplayMember = "Name"
            ' ValueMember is UnitPrice, so SelectedValue is the price written to the third column,
            ' not a product ID.
            cmbProducts.ValueMember = "UnitPrice"
        End With


    End Sub

    Private Sub sheetTemplate1_Shutdown() Handles MyBase.Shutdown


    End Sub

    'CellClick
    Private Sub ITEM_ONE1_BeforeDoubleClick(ByVal Target As Microsoft.Office.Interop.Excel.Range, ByRef Cancel As Boolean) Handles ITEM_ONE1.BeforeDoubleClick
        ' Cancelling stops Excel's in-cell edit mode so the combo box takes the input.
        Cancel = True
        oCell = Target
        productDynamicFilling()
    End Sub

    Private Sub ITEM_ONE1_Selected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles ITEM_ONE1.Selected
        oCell = Target
        ' Selections of more than four cells are ignored; a single cell shows the picker.
        If oCell.Cells.Count > 4 Then
        Else
            productDynamicFilling()
        End If

    End Sub

    'TOP Calculation
    Public Function calculateTop() As Double
        Dim dTop As Double
        ' Sums the heights of rows 1 through oCell.Row, giving the distance from the sheet top to
        ' that row's bottom edge; ten rows of 15 points give 150.
        For i As Integer = 1 To oCell.Row
            dTop += Me.Rows(i).Height
        Next
        Return dTop
    End Function

    'Product ComboBox
    Public Sub productDynamicFilling()
        ' Positioning and showing only happen when the version is not greater than 11; otherwise
        ' nothing is done.
        If Application.Version > 11 Then

        Else

            Dim dTop As Double
            dTop = 0.0
            dTop = calculateTop()
            ' Subtracting the cell height moves from the row's bottom to its top, plus 2 points;
            ' with the figures above, 150 + 2 - 15 = 137.
            cmbProducts.Top = (dTop + 2) - oCell.Height

            If Application.ActiveWindow.Zoom <> 100 Then
                Application.ActiveWindow.Zoom = 100
            End If

            cmbProducts.Visible = True
            cmbProducts.Focus()
            cmbProducts.SelectAll()
        End If

    End Sub

    'Product ComboBox
    Private Sub cmbProducts_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbProducts.KeyDown
        addProductFromCombo(e.KeyCode)
    End Sub

    Private Sub cmbProducts_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbProducts.KeyUp
        addProductFromCombo(e.KeyCode)
    End Sub

    Public Sub addProductFromCombo(ByVal keyCode As Integer)
        ' KeyDown and KeyUp both route here, and only Enter acts.
        If keyCode = Keys.Enter Then
            ' Set by cmbProducts_DropDownClosed; the next Enter returns at once and clears the
            ' flag, so a row just written there is not written again here.
            If oEnter = True Then
                oEnter = False
                Exit Sub
            End If

            cmbProducts.Visible = False
            ' Reselecting oCell makes it the ActiveCell that the writes below target.
            oCell.Select()

            Dim activeCell As Excel.Range = Globals.ThisWorkbook.Application.ActiveCell

            With activeCell
                'Turn off screen updating to prevent wierd scrolling when updating
                .Application.ScreenUpdating = False

                .Value = cmbProducts.Text
                .Offset(0, 1).Value = 1
                ' SelectedValue is Nothing when the typed text matches no product.
                .Offset(0, 2).Value = cmbProducts.SelectedValue
                ' For a cell at A5 this yields =$B$5*$C$5 in D5, quantity times price.
                .Offset(0, 3).Formula = _
                 "=" & .Offset(0, 1).Address & "*" & .Offset(0, 2).AddressLocal

                'Turn back on screen updating
                .Application.ScreenUpdating = True
            End With

            ' Typed text with no matching product prompts to add it. Yes sets oAddProduct and
            ' oProductName, then shows frmProducts modally. No moves to the price cell.
            If cmbProducts.SelectedValue Is Nothing And cmbProducts.Text <> "" Then
                Dim Response As DialogResult = MsgBox("This Item is not in Product List. Do you want to add it in database?", vbYesNo)
                If Response = System.Windows.Forms.DialogResult.Yes Then
                    Dim fromProduct As New frmProducts
                    oAddProduct = True
                    oProductName = cmbProducts.Text
                    fromProduct.ShowDialog()
                Else
                    activeCell.Offset(0, 2).Select()
                End If
            Else
                ' Empty text clears all four cells of the row.
                If cmbProducts.Text = "" Then
                    activeCell.Value = ""
                    activeCell.Offset(0, 1).Value = ""
                    activeCell.Offset(0, 2).Value = ""
                    activeCell.Offset(0, 3).Value = ""
                Else
                    ' A matched product moves the selection down one row for the next entry.
                    activeCell.Offset(1, 0).Select()
                End If

            End If


            activeCell = Nothing
        End If

    End Sub

    Private Sub cmbProducts_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProducts.DropDownClosed

        ' Returns the selection to the item cell so ActiveCell below is that cell.
        oCell.Select()
        cmbProducts.Visible = False

        ' If the text has not changed since the list opened and the cell already holds it, nothing
        ' is rewritten and oEnter is not set.
        If selectedText = cmbProducts.Text AndAlso Convert.ToString(Globals.ThisWorkbook.Application.ActiveCell.Value) = cmbProducts.Text Then
            Exit Sub
        End If

        Dim activeCell As Excel.Range = Globals.ThisWorkbook.Application.ActiveCell

        With activeCell
            'Turn off screen updating to prevent wierd scrolling when updating
            .Application.ScreenUpdating = False

            .Value = cmbProducts.Text
            .Offset(0, 1).Value = 1
            .Offset(0, 2).Value = cmbProducts.SelectedValue
            .Offset(0, 3).Formula = "=" & .Offset(0, 1).Address & "*" & .Offset(0, 2).AddressLocal
            'Turn back on screen updating
            .Application.ScreenUpdating = True
            .Offset(1, 0).Select()
            activeCell = Nothing

        End With
        ' Arms the one-time skip in addProductFromCombo.
        oEnter = True

    End Sub

    Private Sub cmbProducts_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProducts.DropDown
        ' Captured when the list opens and compared on close to detect an unchanged choice.
        selectedText = cmbProducts.Text
    End Sub

    'ClientName Selected
    Private Sub CLIENT_NAME1_Selected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles CLIENT_NAME1.Selected

        ' Selecting the client name cell resets zoom to 100 and shows cmbClient with its text
        ' selected for typing.
        If Application.ActiveWindow.Zoom <> 100 Then
            Application.ActiveWindow.Zoom = 100
        End If
        cmbClient.Visible = True
        cmbClient.Focus()
        cmbClient.SelectAll()

    End Sub

    Private Sub CLIENT_NAME1_Deselected(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles CLIENT_NAME1.Deselected
        Try
            ' Any error while hiding the combo is caught and ignored.
            cmbClient.Visible = False
        Catch ex As Exception

        End Try

    End Sub


    Private Sub sheetTemplate1_SelectionChange(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles Me.SelectionChange

        ' Reopens the Document Actions pane on any selection change if it has been hidden.
        If Globals.ThisWorkbook.Application.CommandBars("Document Actions").Visible = False Then
            Globals.ThisWorkbook.Application.CommandBars("Document Actions").Visible = True
        End If

    End Sub

End Class
