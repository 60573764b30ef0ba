''' <summary>
''' Master data and settings, each form opened from the pane's menu as a user does: companies,
''' clients, products, the lookup lists, fields, labels, defaults, the wizard and print settings.
''' </summary>
Public Class MasterDataTests

    ''' <summary>Clicks a button or a tool strip button of a form by its name.</summary>
    Private Shared Sub Click(ByVal f As Control, ByVal name As String)
        Dim found As Control() = f.Controls.Find(name, True)
        If found.Length > 0 Then
            CType(found(0), Button).PerformClick()
            Return
        End If
        Dim strips = AllControls(f).OfType(Of ToolStrip)()
        strips.SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).Single(Function(i) i.Name = name).PerformClick()
    End Sub

    ''' <summary>
    ''' Adds a row with the navigator's add button, then goes to it as a user does on Mono, whose
    ''' BindingSource.AddNew stays on the current row.
    ''' </summary>
    Private Shared Sub AddNew(ByVal f As Control, ByVal name As String)
        Click(f, name)
        AllControls(f).OfType(Of BindingNavigator)().Single().MoveLastItem.PerformClick()
    End Sub

    ''' <summary>Types text into a box and leaves it, which writes the text to the bound row.</summary>
    Private Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        box.FindForm().ValidateChildren()
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' Opens a form through the menu item and drives it with action; a failure inside the dialog
    ''' closes it and is thrown here.
    ''' </summary>
    Private Shared Sub Drive(Of T As Form)(ByVal menu As ToolStripItem, ByVal action As Action(Of T))
        Dim failure As Exception = Nothing
        Dialogs.Answer(Of T)(Sub(f)
                                 Try
                                     action(f)
                                 Catch ex As Exception
                                     failure = ex
                                     f.Close()
                                 End Try
                             End Sub)
        menu.PerformClick()
        If failure IsNot Nothing Then Throw New Exception("In " & GetType(T).Name, failure)
    End Sub

    Private Shared Function Names(ByVal table As String, ByVal column As String) As List(Of String)
        Return Workbook.Query("SELECT " & column & " FROM " & table & " ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
    End Function

    Private Shared Function Logged(ByVal part As String) As List(Of String)
        Return Workbook.Query("SELECT EventDescription, Remarks FROM logEnties WHERE EventDescription || ': ' || Remarks LIKE ? ORDER BY ID", "%" & part).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0) & ": " & r(1))).ToList()
    End Function

    ''' <summary>
    ''' The four lookup lists share one path: add, edit, the same name refused, delete, each
    ''' save logged.
    ''' </summary>
    Private Shared Sub LookupList(Of T As Form)(ByVal menu As ToolStripItem, ByVal nameBox As String, ByVal table As String, ByVal column As String, ByVal part As String)
        Dim before As List(Of String) = Names(table, column)
        Dim steps As New List(Of List(Of String))
        Dim messages As Integer = Dialogs.Messages.Count
        Drive(Of T)(menu, Sub(f)
                              Dim box As Control = Workbook.Find(f, nameBox)
                              For Each name As String In before.Take(1).Concat({"Added"})
                                  AddNew(f, "btnAdd")
                                  Type(box, name)
                                  Click(f, "btnSave")
                                  steps.Add(Names(table, column))
                              Next
                              Type(box, "Edited")
                              Click(f, "btnSave")
                              steps.Add(Names(table, column))
                              Click(f, "btnDelete")
                              Click(f, "btnSave")
                              steps.Add(Names(table, column))
                              f.Close()
                          End Sub)
        Assert.Equal(If(before.Count > 0, {before, before.Concat({"Added"})}, {before.Concat({"Added"})}).Concat({before.Concat({"Edited"}), before}), steps)
        Assert.Equal(steps.Count, Dialogs.Messages.Count - messages)
        Dim log As List(Of String) = Logged(part & ": Success")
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
        LookupList(Of frmCurrency)(pane.CurrencyListToolStripMenuItem, "NameTextBox", "Currency", "Name", "Currency Module")
        LookupList(Of frmPaymentMode)(pane.PaymentModeListToolStripMenuItem, "TypeTextBox", "PaymentMode", "Type", "Payment Mode Module")
        LookupList(Of frmShipmentMode)(pane.ToolStripMenuItem3, "TypeTextBox", "ShipmentMode", "Type", "Shipment Mode Module")
        LookupList(Of frmSalesReps)(pane.ToolStripMenuItem4, "NameTextBox", "SalesPersonals", "Name", "Sales Representative Module")
    End Sub
End Class
