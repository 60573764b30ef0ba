''' <summary>The start: registration, login, the pane and the first invoice on the sheet.</summary>
Public Class StartTests

    ''' <summary>
    ''' Single throws when the actions pane holds no acMenu or more than one, so either case fails
    ''' the test at its first use.
    ''' </summary>
    Friend Shared Function Pane() As acMenu
        Return Globals.ThisWorkbook.ActionsPane.Controls.OfType(Of acMenu)().Single()
    End Function

    <Fact>
    Public Sub StartReachesThePaneWithTheFirstInvoiceOnTheSheet()
        Workbook.Run(AddressOf StartToPane)
    End Sub

    Private Shared Sub StartToPane()
        Workbook.Start()
        CheckPane()
    End Sub

    Private Shared Sub CheckPane()
        Assert.Equal("Administrator", GlobalVariables.loggedInUser)
        ' The login did not save the password, so none is stored.
        Assert.Equal("", Workbook.Query("SELECT Password FROM defaultUser").Rows(0)(0))
        Assert.Equal("Sheet33", Globals.ThisWorkbook.ActiveSheet.Name)
        Assert.Empty(Dialogs.Messages)
        Assert.Equal("1", Globals.sheetTemplate3.Range("INVOICE_NO_TEXT3").Text)
        Assert.Equal(Date.Today, CDate(Globals.sheetTemplate3.Range("INVOICE_DATE_TEXT3").Value).Date)
        ' GetItemText gives each item's shown text, so the checks compare names rather than the
        ' item objects.
        Dim fieldTypes = Pane().cmbFieldName1.Items.Cast(Of Object).Select(Function(i) Pane().cmbFieldName1.GetItemText(i)).ToList()
        Assert.Equal(9, fieldTypes.Count)
        Assert.Contains("VAT", fieldTypes)
        Assert.Equal("Demo Company 1", Workbook.Query("SELECT Name FROM Company").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndExitAtLoginQuits()
        Workbook.Run(AddressOf WrongPassword)
    End Sub

    Private Shared Sub WrongPassword()
        ' Start runs with login:=False, so this is the only login answer: it gives a wrong
        ' password, registers a press of the yes button for the next message, then closes the
        ' login form.
        Dialogs.Answer(Of frmLogin)(Sub(f)
                                       Workbook.LogInAs(f, Workbook.Administrator, "wrong")
                                       Dialogs.Press("yesno_yes_btn")
                                       f.btnClose.PerformClick()
                                   End Sub)
        Workbook.Start(login:=False)
        CheckRefused()
    End Sub

    Private Shared Sub CheckRefused()
        ' Closing the login form after the refusal must quit the host, leaving the user as Guest.
        Assert.True(ExcelHost.Host.HasQuit)
        Assert.Equal("Guest", GlobalVariables.loggedInUser)
        ' The expected text comes from a new frmAlrtLbl's label, so the check follows that form's
        ' own wording.
        Assert.Equal({New frmAlrtLbl().lblAlrtTextEnterName.Text}, Dialogs.Messages)
        ' Single also proves that the failed attempt wrote exactly one log row.
        Dim attempt As DataRow = Workbook.Query("SELECT * FROM logEnties").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"User Try to Log In", "Administrator", "Failed"}, {attempt("EventDescription"), attempt("userID"), attempt("Remarks")})
    End Sub
End Class
