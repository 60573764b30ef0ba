Imports ExcelWorkbook6.Excel_Billing_Software_DB1DataSetTableAdapters

''' <summary>
''' Master data and settings, each form opened from the pane's menu as a user does: companies,
''' clients, products, the lookup lists, fields, labels, defaults, the wizard and print settings.
''' </summary>
Public Class MasterDataTests

    ''' <summary>Clicks a button or a tool strip button of a form by its name.</summary>
    Private Shared Sub Click(ByVal f As Control, ByVal name As String)
        ' Controls.Find with True searches nested controls and returns the first match as a
        ' Button, so a control of another type with that name throws InvalidCastException. Tool
        ' strip items are not controls, which is why each ToolStrip in the tree is searched next.
        ' Single throws when no item, or more than one, has the name.
        Dim found As Control() = f.Controls.Find(name, True)
        If found.Length > 0 Then
            CType(found(0), Button).PerformClick()
            Return
        End If
        Dim strips = AllControls(f).OfType(Of ToolStrip)()
        strips.SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).Single(Function(i) i.Name = name).PerformClick()
    End Sub

    ''' <summary>Types text into a box and leaves it, which writes the text to the bound row.</summary>
    Private Shared Sub Type(ByVal box As Control, ByVal text As String)
        ' Setting Text alone leaves the bound row unchanged until the binding writes. Push does
        ' that write here.
        box.Text = text
        Push(box)
    End Sub

    ''' <summary>Writes a changed control to its bound row, as leaving it does.</summary>
    Private Shared Sub Push(ByVal c As Control)
        ' WriteValue sends each binding's property value to its data source at once. A control
        ' with no bindings is left unchanged.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Clicks a tool strip item with the mouse: under Mono, PerformClick raises no ItemClicked.</summary>
    Private Shared Sub MouseClick(ByVal strip As ToolStrip, ByVal name As String)
        ' The click is aimed at the item's center using integer division. For example, bounds with
        ' X=10 and Width=25 give x = 10 + 12 = 22.
        Dim bounds As System.Drawing.Rectangle = strip.Items(name).Bounds
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2, 0)
        ' Move, down and up are raised in the order a real click produces them.
        For Each raiser As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            Workbook.Raise(strip, raiser, e)
        Next
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' This recurses depth-first and lists each control before its own children, so every
        ' descendant is reached.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' Opens a form through the menu item and drives it with action (a failure inside the dialog
    ''' closes it and fails the test, as every answer does).
    ''' </summary>
    Private Shared Sub Drive(Of T As Form)(ByVal menu As ToolStripItem, ByVal action As Action(Of T))
        ' The menu item's PerformClick becomes the open step of the general overload.
        Drive(AddressOf menu.PerformClick, action)
    End Sub

    Private Shared Sub Drive(Of T As Form)(ByVal open As Action, ByVal action As Action(Of T))
        ' The answer is registered before open, because open is what shows the form the answer
        ' drives.
        Dialogs.Answer(Of T)(action)
        open()
    End Sub

    ''' <summary>
    ''' Answers the next file dialog: picks file, or cancels when it is Nothing.
    ''' </summary>
    Private Shared Sub PickFile(ByVal file As String)
        ' Only the dialog's direct controls are searched. Button texts must match "Cancel" or
        ' "Open" exactly.
        Dialogs.Answer(Of Form)(Sub(d)
            Dim buttons = d.Controls.OfType(Of Button)()
            If file Is Nothing Then
                buttons.Single(Function(b) b.Text = "Cancel").PerformClick()
            Else
                ' The exact type check leaves out classes derived from ComboBox, so only a plain
                ' editable combo takes the path.
                d.Controls.OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                buttons.Single(Function(b) b.Text = "Open").PerformClick()
            End If
        End Sub)
    End Sub

    Private Shared Function Names(ByVal table As String, ByVal column As String) As List(Of String)
        ' Ordering by ID gives insertion order. CStr makes every value a String for comparison
        ' with lists of text.
        Return Workbook.Query("SELECT " & column & " FROM " & table & " ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
    End Function

    Private Shared Function Logged(ByVal part As String) As List(Of String)
        ' The pattern "%" & part matches entries whose "description: remarks" ends with part.
        ' Results are joined the same way. For example, description "New Field Added - Field
        ' Module" with remarks "Success" gives "New Field Added - Field Module: Success".
        Return Workbook.Query("SELECT EventDescription, Remarks FROM logEnties WHERE EventDescription || ': ' || Remarks LIKE ? ORDER BY ID", "%" & part).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0) & ": " & r(1))).ToList()
    End Function

    ''' <summary>
    ''' The four lookup lists share one path: add, edit, the same name refused, delete, each
    ''' save logged.
    ''' </summary>
    Private Shared Sub LookupList(Of T As Form)(ByVal menu As ToolStripItem, ByVal nameBox As String, ByVal table As String, ByVal column As String, ByVal part As String)
        ' steps records the table after each save. messages marks where this list's alerts begin,
        ' since Dialogs.Messages holds alerts from earlier lists too.
        Dim before As List(Of String) = Names(table, column)
        Dim steps As New List(Of List(Of String))
        Dim messages As Integer = Dialogs.Messages.Count
        Drive(Of T)(menu, Sub(f)
            Dim box As Control = Workbook.Find(f, nameBox)
            ' The first existing name is tried again and must be refused, then "Added" is saved.
            ' When the table starts empty, Take(1) yields nothing and only "Added" is tried.
            For Each name As String In before.Take(1).Concat({"Added"})
                Click(f, "btnAdd")
                Type(box, name)
                Click(f, "btnSave")
                steps.Add(Names(table, column))
            Next
            ' "Edited" overwrites the row just added, and the delete that follows removes it.
            Type(box, "Edited")
            Click(f, "btnSave")
            steps.Add(Names(table, column))
            Click(f, "btnDelete")
            Click(f, "btnSave")
            steps.Add(Names(table, column))
            f.Close()
        End Sub)
        ' With before = {X}, the expected steps are {X}, {X, Added}, {X, Edited}, {X}. With before
        ' empty, the first step is dropped.
        Assert.Equal(If(before.Count > 0, {before, before.Concat({"Added"})}, {before.Concat({"Added"})}).Concat({before.Concat({"Edited"}), before}), steps)
        ' Each save, including the refused one, shows exactly one alert.
        Assert.Equal(steps.Count, Dialogs.Messages.Count - messages)
        Dim log As List(Of String) = Logged(part & ": Success")
        ' Only new, edit and delete log a Success entry. The refused duplicate logs none.
        Assert.Equal(3, log.Count)
        Assert.StartsWith("New ", log(0))
        Assert.Contains(" Deleted - ", log(2))
    End Sub

    <Fact>
    Public Sub LookupListsAddRefuseDuplicatesEditAndDelete()
        Workbook.Run(AddressOf LookupLists)
    End Sub

    Private Shared Sub LookupLists()
        Workbook.Start()
        Dim pane As acMenu = StartTests.Pane()
        ' Each call passes the form type, its name box, the table, the column and the module text
        ' used in the log.
        LookupList(Of frmCurrency)(pane.CurrencyListToolStripMenuItem, "NameTextBox", "Currency", "Name", "Currency Module")
        LookupList(Of frmPaymentMode)(pane.PaymentModeListToolStripMenuItem, "TypeTextBox", "PaymentMode", "Type", "Payment Mode Module")
        LookupList(Of frmShipmentMode)(pane.ToolStripMenuItem3, "TypeTextBox", "ShipmentMode", "Type", "Shipment Mode Module")
        LookupList(Of frmSalesReps)(pane.ToolStripMenuItem4, "NameTextBox", "SalesPersonals", "Name", "Sales Representative Module")
    End Sub

    <Fact>
    Public Sub ASecondSalesRepIsAdded()
        Workbook.Run(AddressOf SalesReps)
    End Sub

    Private Shared Sub SalesReps()
        Workbook.Start()
        Drive(Of frmSalesReps)(StartTests.Pane().ToolStripMenuItem4, Sub(f)
            ' Two adds are done in one open form, and each save shows the same success alert.
            For Each name As String In {"Asha", "Ravi"}
                Click(f, "btnAdd")
                Type(f.NameTextBox, name)
                Click(f, "btnSave")
            Next
            f.Close()
        End Sub)
        Assert.Equal({"Asha", "Ravi"}, Names("SalesPersonals", "Name"))
        Assert.Equal(Enumerable.Repeat(New frmAlrtLbl().lblAlrtTxtSaleRepAddScs.Text, 2), Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub CompaniesAreCreatedAndManagedAndThePaneAndSheetFollow()
        Workbook.Run(AddressOf Companies)
    End Sub

    Private Shared Sub Companies()
        Workbook.Start()
        ManageCompanies(StartTests.Pane())
    End Sub

    Private Shared Sub ManageCompanies(ByVal pane As acMenu)
        Dim logo As String = Path.Combine(Workbook.Folder, "logo.png")
        ' The picture is 4 by 4 pixels. Only its path matters here.
        Using image As New System.Drawing.Bitmap(4, 4)
            image.Save(logo, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim alert As New frmAlrtLbl
        Drive(Of frmCreateCompany)(pane.CompanyToolStripMenuItem, Sub(f)
            ' "Demo Company 1" already exists and is refused. The empty name that follows is
            ' refused too. The alerts keep this order.
            For Each name As String In {"Demo Company 1", ""}
                f.txtCompany.Text = name
                f.btnCreateUser.PerformClick()
            Next
            f.txtCompany.Text = "Acme Traders"
            f.txtAddress.Text = "1 Main Road"
            ' The file answer is queued before Button1, which opens the dialog and puts the chosen
            ' path into the company.
            PickFile(logo)
            f.Button1.PerformClick()
            f.btnCreateUser.PerformClick()
        End Sub)
        Assert.Equal({alert.lblAlrtTxtCmpnyNamALrdy.Text, alert.lblAlrtTxtLvCmpnyNamEmpty.Text, alert.lblAlrtTextCmpnySavSucs.Text}, Dialogs.Messages)
        Dim acme As DataRow = Workbook.Query("SELECT * FROM Company WHERE Name = 'Acme Traders'").Rows(0)
        ' The test never sets PayMode, so "Cash" comes from the form itself.
        Assert.Equal({"1 Main Road", "Cash", logo}, {acme("Address"), acme("PayMode"), acme("LogoPath")})
        Assert.Contains("Acme Traders", pane.cmbCompany.Items.Cast(Of Object).Select(Function(i) pane.cmbCompany.GetItemText(i)))

        Dim seen As New List(Of String)
        Drive(Of frmCompany)(pane.CompanyListToolStripMenuItem, Sub(f)
            ' The filter "Acme" must leave exactly one grid row, and its company name reaches the
            ' COMPANY_NAME3 cell of sheet 3.
            f.cmbRecordsBy.Text = "Acme"
            f.btnFilter.PerformClick()
            seen.Add(f.gridCompany.Rows.Count & " " & Globals.sheetTemplate3.Range("COMPANY_NAME3").Value)
            Type(f.txtCompanyAddress, "2 High Street")
            ' The dialog is cancelled, so the logo path shown after saving is still the one picked
            ' at creation.
            PickFile(Nothing)
            f.Button1.PerformClick()
            f.btnSave.PerformClick()
            seen.Add(Globals.sheetTemplate3.Range("COMPANY_ADDRESS3").Value & " " & f.txtLogoPath.Text)
            ' Reset clears the filter before the new company is made. The delete then removes the
            ' current row, Beta Ltd.
            f.btnReset.PerformClick()
            Click(f, "btnNew")
            Type(f.txtCompanyName, "Beta Ltd")
            f.btnSave.PerformClick()
            seen.Add(String.Join(",", Names("Company", "Name")))
            Click(f, "btnDelete")
            f.btnSave.PerformClick()
            seen.Add(String.Join(",", Names("Company", "Name")))
            ' A name already held is refused as a new company; a change made next is saved.
            Click(f, "btnNew")
            Type(f.txtCompanyName, "Acme Traders")
            f.btnSave.PerformClick()
            Type(f.txtCompanyAddress, "3 Low Street")
            f.btnSave.PerformClick()
            seen.Add(String.Join(",", Names("Company", "Address")))
            f.btnClose.PerformClick()
        End Sub)
        ' Beside Acme's address, the first company keeps its "Demo Address 1".
        Assert.Equal({"1 Acme Traders", "2 High Street " & logo, "Demo Company 1,Acme Traders,Beta Ltd", "Demo Company 1,Acme Traders", "Demo Address 1,3 Low Street"}, seen)
        Assert.Equal("3 Low Street", Workbook.Query("SELECT Address FROM Company WHERE Name = 'Acme Traders'").Rows(0)(0))
        ' Four saves are logged in this order. The last entry's action part before " - " is empty.
        Assert.Equal({"Edit - Company Module: Success", "New Company Added - Company Module: Success", "Company Deleted - Company Module: Success", " - Company Module: Success"}, Logged("Company Module: Success"))
    End Sub

    <Fact>
    Public Sub CancelInTheLogoDialogKeepsTheLogoPath()
        Workbook.Run(AddressOf LogoCancel)
    End Sub

    Private Shared Sub LogoCancel()
        Workbook.Start()
        Drive(Of frmCompany)(StartTests.Pane().CompanyListToolStripMenuItem, Sub(f)
            Type(f.txtLogoPath, "logo.png")
            PickFile(Nothing)
            f.Button1.PerformClick()
            Push(f.txtLogoPath)
            f.btnSave.PerformClick()
            f.Close()
        End Sub)
        Assert.Equal("logo.png", Workbook.Query("SELECT LogoPath FROM Company").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ClientsAreCreatedAndManagedAndTheSheetFollows()
        Workbook.Run(AddressOf Clients)
    End Sub

    Private Shared Sub Clients()
        Workbook.Start()
        ManageClients(StartTests.Pane())
    End Sub

    Private Shared Sub ManageClients(ByVal pane As acMenu)
        Dim alert As New frmAlrtLbl
        ' Each attempt opens its own form: the empty name is refused, the first "Acme Stores" is
        ' created, and the second is refused as an existing name.
        For Each name As String In {"", "Acme Stores", "Acme Stores"}
            Drive(Of frmCreateClient)(pane.ClientToolStripMenuItem, Sub(f)
                f.txtClient.Text = name
                f.txtCity.Text = "Pune"
                f.btnCreateUser.PerformClick()
                ' Close is called only when the form is still showing after the click.
                If f.Visible Then f.Close()
            End Sub)
        Next
        Assert.Equal({alert.lblAlrtTextLeavCklintEmpty.Text, alert.lblAlrtTextClentAddSucs.Text, alert.lblAlrtTxtNameAlready.Text}, Dialogs.Messages)
        ' The "Cash" client is there before the test adds anything.
        Assert.Equal({"Cash", "Acme Stores"}, Names("Clients", "Name"))
        Assert.Contains("Acme Stores", pane.cmbClients.Items.Cast(Of Object).Select(Function(i) pane.cmbClients.GetItemText(i)))

        Dim seen As New List(Of String)
        Drive(Of frmClients)(pane.ClientListToolStripMenuItem, Sub(f)
            f.cmbRecordsBy.Text = "Acme"
            f.btnFilter.PerformClick()
            ' The filter leaves one row, and that client's name is written to CLIENT_NAME3 of
            ' sheet 3.
            seen.Add(f.gridClients.Rows.Count & " " & Globals.sheetTemplate3.Range("CLIENT_NAME3").Value)
            ' tlbEdit comes before typing. The save then changes only Acme's city, while the
            ' "Cash" client keeps "NA".
            Click(f, "tlbEdit")
            Type(f.txtClientCity, "Mumbai")
            Click(f, "btnSave")
            seen.Add(Globals.sheetTemplate3.Range("CLIENT_CITY3").Value & " " & String.Join(",", Names("Clients", "City")))
            f.btnReset.PerformClick()
            ' After Reset, the new client is added and then deleted. The delete acts on that
            ' current row.
            Click(f, "btnNew")
            Type(f.txtClientName, "Beta Mart")
            Click(f, "btnSave")
            seen.Add(String.Join(",", Names("Clients", "Name")))
            Click(f, "btnDelete")
            Click(f, "btnSave")
            seen.Add(String.Join(",", Names("Clients", "Name")))
            f.Close()
        End Sub)
        Assert.Equal({"1 Acme Stores", "Mumbai NA,Mumbai", "Cash,Acme Stores,Beta Mart", "Cash,Acme Stores"}, seen)
        Assert.Equal({"Customer Edit - Client Module: Success", "New Customer Added - Client Module: Success", "Customer Deleted - Client Module: Success"}, Logged("Client Module: Success"))
    End Sub

    <Fact>
    Public Sub TheBoxTypedLastIsSavedByTheNavigatorsSave()
        Workbook.Run(AddressOf TypedLast)
    End Sub

    ''' <summary>The e-mail is typed last and still holds the focus when Save is clicked.</summary>
    Private Shared Sub TypedLast()
        Workbook.Start()
        Drive(Of frmClients)(StartTests.Pane().ClientListToolStripMenuItem, Sub(f)
            Click(f, "btnNew")
            Type(f.txtClientName, "Meera Stores")
            f.txtClientEmail.Focus()
            ' No Push follows this text, unlike Type, so the stored e-mail can only come from the
            ' save committing the focused box.
            f.txtClientEmail.Text = "meera@example.com"
            MouseClick(f.bnClients, "btnSave")
            f.Close()
        End Sub)
        Assert.Equal("meera@example.com", Workbook.Query("SELECT Email FROM Clients WHERE Name = 'Meera Stores'").Rows(0)(0).ToString())
    End Sub

    <Fact>
    Public Sub AnEmptyStockBoxLetsTheFocusGoAndIsStoredAsNoValue()
        Workbook.Run(AddressOf EmptyStockBox)
    End Sub

    ''' <summary>
    ''' Each box takes the focus before it is typed into, and the navigator is clicked with the
    ''' mouse. The first product's stock count is typed last; the second product's Warn at stock
    ''' is left empty and still holds the focus at Save; then a count that is no whole number is
    ''' saved.
    ''' </summary>
    Private Shared Sub EmptyStockBox()
        Workbook.Start()
        Dim nameTookFocus As Boolean
        Drive(Of frmProducts)(StartTests.Pane().ProductListToolStripMenuItem, Sub(f)
            ' Each array holds the name, then the description, MRP, unit price, warn-at and stock
            ' count in the order of boxes. Nothing means the box is never touched.
            For Each product As String() In {({"Pen", "Blue pen", "12", "10", "5", "100"}), ({"Ink", "Black ink", "30", "25", Nothing, "50"})}
                MouseClick(f.bnProducts, "btnNewProduct")
                f.txtProductName.Focus()
                ' The check is made on the second product, after the first product's save left the
                ' focus in its count box.
                If product(0) = "Ink" Then nameTookFocus = f.txtProductName.Focused
                f.txtProductName.Text = product(0)
                Dim boxes As Control() = {f.txtProductDesc, f.txtProductMRP, f.txtProductUnitprice, f.txtWarn, f.txtCount}
                For i As Integer = 0 To boxes.Length - 1
                    If product(i + 1) IsNot Nothing Then
                        boxes(i).Focus()
                        boxes(i).Text = product(i + 1)
                    End If
                Next
                ' When warn-at was skipped, the focus is put back on that empty box, so the save
                ' happens while it is focused.
                If product(4) Is Nothing Then f.txtWarn.Focus()
                MouseClick(f.bnProducts, "btnSaveProduct")
            Next
            ' A count its column can't take leaves the row as it is.
            f.txtCount.Focus()
            f.txtCount.Text = "5.5"
            MouseClick(f.bnProducts, "btnSaveProduct")
            f.Close()
        End Sub)
        Assert.True(nameTookFocus)
        Dim rows = Workbook.Query("SELECT Name, StockCount, StockWarnAt FROM Products ORDER BY ID").Rows.Cast(Of DataRow)
        ' The empty warn-at is stored as no value, and DBNull.ToString gives "", hence "Ink 50 ".
        Assert.Equal({"Pen 100 5", "Ink 50 "}, rows.Select(Function(r) r(0) & " " & r(1).ToString() & " " & r(2).ToString()))
        ' The host has not quit, so the refused count did not end the program.
        Assert.False(ExcelHost.Host.HasQuit)
    End Sub

    <Fact>
    Public Sub ProductsAreCreatedAndManagedAndAddedFromTheSheet()
        Workbook.Run(AddressOf Products)
    End Sub

    Private Shared Sub Products()
        Workbook.Start()
        ManageProducts(StartTests.Pane())
    End Sub

    Private Shared Sub ManageProducts(ByVal pane As acMenu)
        Dim alert As New frmAlrtLbl
        ' The entries run in order: an empty name, a count that is not a number, a valid Pen, and
        ' Pen again. These give the four alerts checked below in the same order.
        For Each entry As String() In {({"", "5"}), ({"Pen", "five"}), ({"Pen", "5"}), ({"Pen", "5"})}
            Drive(Of frmCreateProduct)(pane.ItemProductToolStripMenuItem, Sub(f)
                f.txtName.Text = entry(0)
                f.txtUnitPrice.Text = "12.5"
                f.txtStockCount.Text = entry(1)
                f.txtStockWarnAt.Text = "2"
                f.btnCreateUser.PerformClick()
                ' Close is called only when the form did not close itself after the click.
                If f.Visible Then f.Close()
            End Sub)
        Next
        Assert.Equal({alert.lblAlrtTxtNotLvItemNameEmpty.Text, alert.lblAlrtTxtCorctStockCuont.Text, alert.lblAlrtTxtItmAddScs.Text, alert.lblAlrtTxtItmProdAlready.Text}, Dialogs.Messages)
        Dim pen As DataRow = Workbook.Query("SELECT * FROM Products").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Pen", "12.5", "5", "2"}, {pen("Name"), pen("UnitPrice"), pen("StockCount").ToString(), pen("StockWarnAt").ToString()})
        Assert.Contains("Pen", pane.lstProducts.Items.Cast(Of Object).Select(Function(i) pane.lstProducts.GetItemText(i)))

        Drive(Of frmProducts)(pane.ProductListToolStripMenuItem, Sub(f)
            ' Type pushes "7" to the bound row before the save.
            Type(f.txtCount, "7")
            f.btnSaveProduct.PerformClick()
            f.Close()
        End Sub)
        Assert.Equal("7", Workbook.Query("SELECT StockCount FROM Products WHERE Name = 'Pen'").Rows(0)(0).ToString())

        ' Template 2 is shown, and its ITEM_TWO1 cell becomes the target for the product picked
        ' from the combo.
        pane.tlbTemp2.PerformClick()
        Globals.sheetTemplate2.Range("ITEM_TWO1").Select()
        ' Typing a name that is not in the list leaves no item selected (Mono keeps the last one).
        Globals.sheetTemplate2.cmbProducts.SelectedIndex = -1
        Globals.sheetTemplate2.cmbProducts.Text = "Stapler"
        ' Mnemonic ampersands are stripped before the button text is compared with "Yes".
        Dialogs.Answer(Of Form)(Sub(d) d.Controls.OfType(Of Button)().Single(Function(b) b.Text.Replace("&", "") = "Yes").PerformClick())
        Dim prefilled As String = Nothing
        ' Enter is passed straight to the combo's handler, which opens frmProducts with the typed
        ' name. Retyping that name through Type pushes it to the new bound row.
        Drive(Of frmProducts)(Sub() Globals.sheetTemplate2.addProductFromCombo(Keys.Enter), Sub(f)
            prefilled = f.txtProductName.Text
            Type(f.txtProductName, f.txtProductName.Text)
            Type(f.txtProductUnitprice, "3")
            Type(f.txtCount, "4")
            Type(f.txtWarn, "1")
            f.btnSaveProduct.PerformClick()
            f.Close()
        End Sub)
        Assert.Equal("Stapler", prefilled)
        ' After the save, the new product's name is written into the cell selected earlier.
        Assert.Equal("Stapler", Globals.sheetTemplate2.Range("ITEM_TWO1").Value)
        Assert.Equal({"Pen", "Stapler"}, Names("Products", "Name"))
        Assert.Equal(alert.lblAlrtTxtItmProdAddSucs.Text, Dialogs.Messages.Last())
    End Sub

    <Fact>
    Public Sub NewFieldTypesGetTheirTermsRowAndReachThePane()
        Workbook.Run(AddressOf Fields)
    End Sub

    Private Shared Sub Fields()
        Workbook.Start()
        AddFields(StartTests.Pane())
    End Sub

    Private Shared Sub AddFields(ByVal pane As acMenu)
        Drive(Of frmFields)(pane.TaxFieldListToolStripMenuItem, Sub(f)
            For Each name As String In {"Freight", "Insurance"}
                Click(f, "btnAdd")
                Type(f.TypeTextBox, name)
                ' The Hindi and Marathi boxes are set without Push, yet their texts reach the
                ' Terms row.
                f.txtHindi.Text = name & " (hi)"
                f.txtMarathi.Text = name & " (mr)"
                Click(f, "btnSave")
            Next
            f.Close()
        End Sub)
        For Each name As String In {"Freight", "Insurance"}
            ' Single requires exactly one Terms row per field type. Tamil is expected to repeat
            ' the English text, since none was typed.
            Dim term As DataRow = Workbook.Query("SELECT Terms.* FROM Fields JOIN Terms ON Terms.ID = Fields.Terms_ID WHERE Fields.Type = ?", name).Rows.Cast(Of DataRow).Single()
            Assert.Equal({name, name & " (hi)", name & " (mr)", name}, {term("English"), term("Hindi"), term("Marathi"), term("Tamil")})
            Assert.Contains(name, pane.cmbFieldName1.Items.Cast(Of Object).Select(Function(i) pane.cmbFieldName1.GetItemText(i)))
        Next
        Assert.Equal(2, Logged("New Field Added - Field Module: Success").Count)
    End Sub

    <Fact>
    Public Sub EditedLabelTextsAreSavedAndWrittenToTheSheet()
        Workbook.Run(AddressOf Labels)
    End Sub

    Private Shared Sub Labels()
        Workbook.Start()
        EditLabel(StartTests.Pane())
    End Sub

    Private Shared Sub EditLabel(ByVal pane As acMenu)
        Drive(Of frmLabels)(pane.InvoiceLabelsListToolStripMenuItem, Sub(f)
            ' The binding source index is used as the grid row index, so this relies on the grid
            ' showing the rows in binding order.
            Dim row As Integer = f.TermsBindingSource.Find("Defined_Names", "AMOUNT_LABEL")
            f.gridLabels.CurrentCell = f.gridLabels.Rows(row).Cells(0)
            Type(f.txtEnglish, "Total Amount")
            Click(f, "btnSave")
            f.Close()
        End Sub)
        Assert.Equal("Total Amount", Workbook.Query("SELECT English FROM Terms WHERE Defined_Names = 'AMOUNT_LABEL'").Rows(0)(0))
        Assert.Equal({"Edit - Lebels Module: Success"}, Logged("Lebels Module: Success"))
        pane.tlbInvoice.PerformClick()
        ' Showing the invoice writes the label into the second cell of AMOUNT_LABEL3.
        Assert.Equal("Total Amount", Globals.sheetTemplate3.Range("AMOUNT_LABEL3").Cells(2).Value)
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtSaveChanges.Text}, Dialogs.Messages)
    End Sub

    <Fact>
    Public Sub DefaultProfileIsSavedChosenAndAppliedToThePane()
        Workbook.Run(AddressOf Defaults)
    End Sub

    Private Shared Sub Defaults()
        Workbook.Start()
        SetDefaults(StartTests.Pane())
    End Sub

    ''' <summary>A second profile, as one saved before.</summary>
    Private Shared Sub SecondProfile()
        ' Each Defaults row is copied with ID 2 and the fixed text 'Shop' in place of one column.
        ' The other columns are taken unchanged.
        Workbook.Query("INSERT INTO Defaults SELECT 2, templateID, primaryLanguageID, secondaryLanguageID, companyName, clientName, salesRep, poNo, refNo, shipCost, dueDays, notes, userBy, dateChange, currency, 'Shop', clientID FROM Defaults")
    End Sub

    Private Shared Sub SetDefaults(ByVal pane As acMenu)
        ' Profile 1 starts with PO checked, and the pane shows that.
        Assert.True(pane.chkPO.Checked)
        SecondProfile()
        Drive(Of frmDefault)(pane.cmdSetDefaultSettings, Sub(f)
            ' Index 1 picks the second profile. Setting Checked in code does not write the bound
            ' row, so each box is pushed.
            f.cmbProfile.SelectedIndex = 1
            For Each box As CheckBox In {f.chkPO, f.chkSalesRep}
                box.Checked = False
                Push(box)
            Next
            Type(f.txtNotes, "Thank you")
            f.btnSave.PerformClick()
            f.Close()
        End Sub)
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtSetDfltValue.Text}, Dialogs.Messages)
        Dim saved As DataTable = Workbook.Query("SELECT * FROM Defaults ORDER BY ID")
        ' Profile 1 is unchanged; only the profile picked was saved.
        Assert.Equal({True, True, True, "E.&.O.E."}, {saved.Rows(0)("poNo"), saved.Rows(0)("salesRep"), saved.Rows(0)("refNo"), saved.Rows(0)("notes")})
        Assert.Equal({False, False, True, "Thank you"}, {saved.Rows(1)("poNo"), saved.Rows(1)("salesRep"), saved.Rows(1)("refNo"), saved.Rows(1)("notes")})
        ' Profile row 1 now points to the saved profile 2, and the pane's boxes follow it.
        Assert.Equal(2L, Workbook.Query("SELECT defaultProfile FROM Profile WHERE ID = 1").Rows(0)(0))
        Assert.Equal({False, False, True}, {pane.chkPO.Checked, pane.chkSalesRep.Checked, pane.chkRefNo.Checked})
    End Sub

    <Fact>
    Public Sub EachProfileChoiceIsStored()
        Workbook.Run(AddressOf ProfileChoices)
    End Sub

    Private Shared Sub ProfileChoices()
        Workbook.Start()
        SecondProfile()
        Drive(Of frmDefault)(StartTests.Pane().cmdSetDefaultSettings, Sub(f)
            ' Saving twice leaves the last choice stored. Index 0 maps to profile 1.
            For Each index As Integer In {1, 0}
                f.cmbProfile.SelectedIndex = index
                f.btnSave.PerformClick()
            Next
            f.Close()
        End Sub)
        Assert.Equal(1L, Workbook.Query("SELECT defaultProfile FROM Profile WHERE ID = 1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ASecondProfileIsMadeAndChosen()
        Workbook.Run(AddressOf NewProfile)
    End Sub

    Private Shared Sub NewProfile()
        Workbook.Start()
        Drive(Of frmDefault)(StartTests.Pane().cmdSetDefaultSettings, Sub(f)
            ' tlbAdd makes a new Defaults row. Its poNo is False although the test never set it,
            ' and saving it makes it the chosen profile.
            Click(f, "tlbAdd")
            Type(f.txtNotes, "Shop")
            f.btnSave.PerformClick()
            f.Close()
        End Sub)
        Dim saved As DataTable = Workbook.Query("SELECT * FROM Defaults ORDER BY ID")
        Assert.Equal({True, "E.&.O.E.", False, "Shop"}, {saved.Rows(0)("poNo"), saved.Rows(0)("notes"), saved.Rows(1)("poNo"), saved.Rows(1)("notes")})
        Assert.Equal(2L, Workbook.Query("SELECT defaultProfile FROM Profile WHERE ID = 1").Rows(0)(0))
    End Sub

    ''' <summary>Goes through the wizard's three steps with these values.</summary>
    Private Shared Sub Wizard(ByVal f As frmWizard, ByVal po As String, ByVal day As Date, ByVal atStart As Boolean)
        ' Two Next clicks reach the third step. The last Next applies the values.
        f.btnNext.PerformClick()
        f.btnNext.PerformClick()
        f.cmbPO.Text = po
        f.cmbRef.Text = "REF-" & po
        f.txtShipCost.Text = "25"
        f.dateInvoice.Value = day
        f.chkWizardStartup.Checked = atStart
        f.btnNext.PerformClick()
    End Sub

    <Fact>
    Public Sub WizardValuesFillTheInvoiceAndItsStartChoiceIsKept()
        Workbook.Run(AddressOf WizardRuns)
    End Sub

    Private Shared Sub WizardRuns()
        ' The answer is registered before Start, so the wizard shown during start uses it.
        Dialogs.Answer(Of frmWizard)(Sub(f) Wizard(f, "PO-7", #3/1/2026#, False))
        Workbook.Start()
        WizardFromMenu(StartTests.Pane())
    End Sub

    Private Shared Sub WizardFromMenu(ByVal pane As acMenu)
        Dim sheet = Globals.sheetTemplate3
        Assert.Equal({"PO-7", "REF-PO-7", "25", "2026-03-01"}, {sheet.Range("PO_NO_TEXT3").Text, sheet.Range("REF_NO_TEXT3").Text, sheet.Range("SHIPPING_TEXT3").Value.ToString(), CDate(sheet.Range("INVOICE_DATE_TEXT3").Value).ToString("yyyy-MM-dd")})
        ' The start box was cleared, so Profile row 2 stores 0. The second wizard run ticks it and
        ' stores 1.
        Assert.Equal(0L, Workbook.Query("SELECT defaultProfile FROM Profile WHERE ID = 2").Rows(0)(0))
        Drive(Of frmWizard)(pane.ToolStripMenuItem8, Sub(f) Wizard(f, "PO-8", #3/2/2026#, True))
        ' No is queued for the yes/no prompt that comes with ToolStripMenuItem6. The sheet values
        ' are checked after that click.
        Dialogs.Press("yesno_no_btn")
        pane.ToolStripMenuItem6.PerformClick()
        Assert.Equal({"PO-8", "REF-PO-8", "2026-03-02"}, {sheet.Range("PO_NO_TEXT3").Text, sheet.Range("REF_NO_TEXT3").Text, CDate(sheet.Range("INVOICE_DATE_TEXT3").Value).ToString("yyyy-MM-dd")})
        Assert.Equal(1L, Workbook.Query("SELECT defaultProfile FROM Profile WHERE ID = 2").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub PrintAndExportSettingsReachThePrintAndExportCode()
        Workbook.Run(AddressOf PrintSettings)
    End Sub

    Private Shared Sub PrintSettings()
        Workbook.Start()
        PrintAndExport(StartTests.Pane())
    End Sub

    Private Shared Sub PrintAndExport(ByVal pane As acMenu)
        ' The expected name is "1_" plus the invoice date text, because chkSuffixDate is ticked
        ' below.
        Dim export As String = Path.Combine(Workbook.Folder, "1_" & Globals.sheetTemplate3.Range("INVOICE_DATE_TEXT3").Text & ".pdf")
        ' Cancelling the settings must write no PDF.
        Dialogs.Answer(Of frmPrintSettings)(Sub(p) p.btnCancelExport.PerformClick())
        pane.cmdExportAsInvoice.PerformClick()
        Assert.Empty(Directory.GetFiles(Workbook.Folder, "*.pdf"))
        Dialogs.Answer(Of frmPrintSettings)(Sub(p)
            p.lblSelectedDir.Text = Workbook.Folder
            p.chkSuffixDate.Checked = True
            p.btnExport.PerformClick()
        End Sub)
        pane.cmdExportAsInvoice.PerformClick()
        ' Exporting stores the chosen folder in oExportOrPrint.
        Assert.Equal({Workbook.Folder, "True"}, {GlobalVariables.oExportOrPrint, GlobalVariables.oSuffixInvoiceDate.ToString()})
        Assert.Contains("Demo Company 1", File.ReadAllText(export))

        ' A saved invoice loaded from the search is printed with the settings chosen.
        Call New InvoiceMainTableAdapter().Insert("1", "Demo Company 1", Date.Today, Date.Today, "PO-1", Date.Today, "1", "Cash", "", "", "", "", "", 100, "", "", "", "", 0, 0, 100, "Cash", "NA", "", "English", "", 0, 0, 100)
        Call New InvoiceBodyTableAdapter().Insert("1", Date.Today, "1", "Pen", "2", "50", "100")
        ' The print settings answer is queued first, because loading the invoice shows that form.
        Dialogs.Answer(Of frmPrintSettings)(Sub(p)
            p.txtPrintCopies.Value = 3
            p.chkCollate.Checked = False
            p.btnOk.PerformClick()
        End Sub)
        Drive(Of frmInvoice)(pane.cmdSearchAndPrintInvoice, Sub(f)
            f.gridInvoice.CurrentCell = f.gridInvoice.Rows(0).Cells(0)
            f.btnModify.PerformClick()
            f.btnLoadInvoice.PerformClick()
            If f.Visible Then f.Close()
        End Sub)
        ' Mono lists no printers here (no CUPS), so no printer is chosen and the invoice is previewed.
        Assert.Equal({"", "3", "False", "Print"}, {GlobalVariables.oPrinter, GlobalVariables.oPrintCopies.ToString(), GlobalVariables.oCollate.ToString(), GlobalVariables.oExportOrPrint})
        ' The print goes through the preview, whose output file begins with the sheet's header
        ' line.
        Assert.StartsWith("--- PrintPreview: Sheet33 ---", File.ReadAllText(Path.Combine(Workbook.Folder, "printed.txt")))
    End Sub

    <Fact>
    Public Sub AChangeWithoutTheRightIsRefusedAndOffersTheLogin()
        Workbook.Run(AddressOf Rights)
    End Sub

    Private Shared Sub Rights()
        Workbook.Start()
        ChangeWithoutRight(StartTests.Pane())
    End Sub

    Private Shared Sub ChangeWithoutRight(ByVal pane As acMenu)
        ' Clerk is given the Custom level with every right set to 0.
        Workbook.Query("INSERT INTO userMaster (Name, AccessLevel, Password, AllowEdit, AllowNew, AllowDelete, AllowView, AllowFull, EditOwnAccount, EditAdmin, EditOtherAccount, AllowUndo) VALUES ('Clerk', 'Custom', 'clerk', 0, 0, 0, 0, 0, 0, 0, 0, 0)")
        Dialogs.Answer(Of frmLogin)(Sub(f) Workbook.LogInAs(f, "Clerk", "clerk"))
        pane.LogInWithDifferentUserToolStripMenuItem.PerformClick()
        ' oAllowNew is False, so the add below must be refused.
        Assert.Equal({"Clerk", "False"}, {GlobalVariables.loggedInUser, GlobalVariables.oAllowNew.ToString()})
        Dim before As List(Of String) = Names("Currency", "Name")
        ' The answers are used in order: No to the first refusal, which keeps the list unchanged,
        ' and Yes to the second, which leads to the login answered as Administrator.
        Dim answers As New Queue(Of String)({"yesno_no_btn", "yesno_yes_btn"})
        Dim refusals As New List(Of String)
        Drive(Of frmCurrency)(pane.CurrencyListToolStripMenuItem, Sub(f)
            For Each attempt As Integer In {1, 2}
                ' The refusals come through the message form answered here. That is why
                ' Dialogs.Messages ends up holding only the one success alert.
                Dialogs.Answer(Of message)(Sub(m)
                    refusals.Add(m.lblAlertText.Text)
                    CType(Workbook.Find(m, answers.Dequeue()), Button).PerformClick()
                End Sub)
                Click(f, "btnAdd")
                Type(f.NameTextBox, "Yen")
                Click(f, "btnSave")
                If attempt = 1 Then Assert.Equal(before, Names("Currency", "Name"))
                Dialogs.Answer(Of frmLogin)(Sub(l) Workbook.LogInAs(l, Workbook.Administrator, Workbook.AdministratorPassword))
            Next
            f.Close()
        End Sub)
        Assert.Equal(before.Concat({"Yen"}), Names("Currency", "Name"))
        Assert.Equal("Administrator", GlobalVariables.loggedInUser)
        Assert.Equal(2, refusals.Count)
        ' Both refusals start with the not-authorized text followed by "Add New".
        Assert.All(refusals, Sub(m) Assert.StartsWith(New frmAlrtLbl().lblAlrtTxtCurncyDtlNotAuth.Text & "Add New", m))
        Assert.Equal({New frmAlrtLbl().lblAlrtTextCurrencyAdd.Text}, Dialogs.Messages)
    End Sub
End Class
