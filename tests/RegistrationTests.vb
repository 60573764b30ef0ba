Imports Microsoft.Win32

''' <summary>
''' The registration dialog and the trial, as an unregistered copy: the licence server
''' (key.example) does not resolve here, so it refuses every call.
''' </summary>
Public Class RegistrationTests

    ''' <summary>The program's registry key; its names are read only after the start.</summary>
    Private Shared Function ProductKey() As RegistryKey
        Return Registry.CurrentUser.OpenSubKey("Software\" & GlobalVariables.super_category & "\" & GlobalVariables.ProductRegistryKey, True)
    End Function

    ''' <summary>
    ''' Two starts of one copy: first in a new folder with an empty registry (Workbook.NewFolder
    ''' makes it), then again in the same folder with what the first left.
    ''' </summary>
    Friend Shared Sub RunTwice(ByVal first As Action, ByVal second As Action)
        Dim folder As String = Workbook.NewFolder()
        Workbook.Run(first, folder)
        Workbook.Run(second, folder)
    End Sub

    <Fact>
    Public Sub TrialStartsFromTheDialogAndGoesOnToLogin()
        Workbook.Run(AddressOf TrialStarts)
    End Sub

    Private Shared Sub TrialStarts()
        Dialogs.Answer(Of frmBuy)(Sub(f)
                                     f.tlbEvaluate.PerformClick()
                                     CType(Workbook.Find(f, "tryitbutton"), Button).PerformClick()
                                     Workbook.Trial(f)
                                 End Sub)
        Workbook.Start(startTrial:=False)
        CheckTrial()
    End Sub

    Private Shared Sub CheckTrial()
        Assert.Equal({New frmAlrtLbl().lblAlrtTextEnterName.Text}, Dialogs.Messages)
        Dim key As RegistryKey = ProductKey()
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), key.GetValue("tad"))
        ' The server did not record the trial, so the next start asks it again.
        Assert.Equal("0", key.GetValue("trialEntrystatus"))
        Assert.False(GlobalVariables.IsRegistered)
        Assert.Equal("Administrator", GlobalVariables.loggedInUser)
    End Sub

    <Fact>
    Public Sub ExpiredTrialIsNotPassedAndQuitEndsTheProgram()
        RunTwice(AddressOf TrialOfLastMonth, AddressOf ExpiredTrial)
    End Sub

    Private Shared Sub TrialOfLastMonth()
        Workbook.Start()
        SetTrialStartPastActiveDays()
    End Sub

    Private Shared Sub SetTrialStartPastActiveDays()
        Dim key As RegistryKey = ProductKey()
        key.SetValue("tad", Date.Today.AddDays(-GlobalVariables.ActiveDays - 1).ToString("yyyy-MM-dd"))
        key.Flush()
    End Sub

    Private Shared Sub ExpiredTrial()
        Dim expired As String = Nothing
        Dim stayedOpen As Boolean = False
        Dialogs.Answer(Of frmBuy)(Sub(f)
                                     ' The expiry is told in a MessageBox, the only other dialog here.
                                     Dialogs.Answer(Of Form)(Sub(box)
                                                                 expired = box.Text
                                                                 box.Close()
                                                             End Sub)
                                     Workbook.Trial(f)
                                     stayedOpen = f.Visible
                                     f.tlbQuit.PerformClick()
                                 End Sub)
        Workbook.Start(startTrial:=False, login:=False)
        Assert.Equal("Trial Version Expired", expired)
        Assert.True(stayedOpen)
        Assert.True(ExcelHost.Host.HasQuit)
        CheckNotLoggedIn()
    End Sub

    <Fact>
    Public Sub ClosingTheDialogWithoutATrialEndsTheProgram()
        Workbook.Run(AddressOf ClosedWithoutATrial)
        RunTwice(AddressOf TrialOfLastMonth, AddressOf ClosedWithoutATrial)
    End Sub

    ''' <summary>The dialog closed by its close box, on a new copy and on an expired trial.</summary>
    Private Shared Sub ClosedWithoutATrial()
        Dialogs.Answer(Of frmBuy)(Sub(f) f.Close())
        Workbook.Start(startTrial:=False, login:=False)
        Assert.True(ExcelHost.Host.HasQuit)
        CheckNoUser()
    End Sub

    ''' <summary>Apart from the start: Mono initialises GlobalVariables, which needs the workbook,
    ''' when it compiles a method that reads it.</summary>
    Private Shared Sub CheckNoUser()
        Assert.Equal("Guest", GlobalVariables.loggedInUser)
    End Sub

    Private Shared Sub CheckNotLoggedIn()
        CheckNoUser()
        ' Only the first start logged in.
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM logEnties WHERE EventDescription = 'User Logged In'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub RegistrationAndDeactivationAreRefusedAndLinksShowTheirError()
        Workbook.Run(AddressOf RegisterRefused)
    End Sub

    Private Shared Sub RegisterRefused()
        Dialogs.Answer(Of frmBuy)(Sub(f)
                                     f.tlbRegister.PerformClick()
                                     Workbook.Find(f, "txt_name").Text = "Asha"
                                     Workbook.Find(f, "txt_lname").Text = "Rao"
                                     Workbook.Find(f, "txt_email").Text = "asha.rao@example.com"
                                     Workbook.Find(f, "txt_contact").Text = "98765"
                                     Workbook.Find(f, "txt_country").Text = "India"
                                     Workbook.Find(f, "ActivationcodetextBox").Text = "ABCD-1234"
                                     CType(Workbook.Find(f, "Activation"), Button).PerformClick()
                                     f.tlbBuy.PerformClick()
                                     ClickLink(CType(Workbook.Find(f, "linkLabel_help"), LinkLabel))
                                     ClickLink(f.LinkLabel3)
                                     Workbook.Trial(f)
                                 End Sub)
        Workbook.Start(startTrial:=False)
        Deactivate()
    End Sub

    Private Shared Sub ClickLink(ByVal link As LinkLabel)
        Workbook.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Private Shared Sub Deactivate()
        Dim userInfo As RegistryKey = ProductKey().OpenSubKey("User Info")
        Assert.Equal({"Asha", "Rao", "asha.rao@example.com", "98765", "India"}, {"fname", "lname", "email", "contact", "country"}.Select(Function(n) userInfo.GetValue(n)))
        Assert.Null(ProductKey().GetValue("Actd"))
        Assert.False(GlobalVariables.IsRegistered)
        Dialogs.Press("yesno_yes_btn")
        Dim type As Object = ProductKey().GetValue("Type")
        ' The item is shown only in a registered copy; its handler is the same.
        StartTests.Pane().tlbDeactivate.PerformClick()
        Assert.Equal(type, ProductKey().GetValue("Type"))
        ' The refusal is the server call's own error text.
        Dim alrt As New frmAlrtLbl
        Assert.Equal({alrt.lblAlrtTxtNotReg.Text, alrt.lblAlertText.Text, alrt.lblAlertText.Text, alrt.lblAlertText.Text, "Error: NameResolutionFailure"}, Dialogs.Messages)
        ' Buy, help and contact: no browser here, so each shows why its address did not open.
        Assert.Equal(3, Dialogs.Errors.Where(Function(e) e.Contains("Process.Start")).Count())
    End Sub

    <Fact>
    Public Sub TheTrialCannotSaveA26thInvoice()
        RunTwice(AddressOf Add25Invoices, AddressOf SaveRefused)
    End Sub

    ''' <summary>The pane counts the invoices when it loads: the next start has the 26th on the sheet.</summary>
    Private Shared Sub Add25Invoices()
        Workbook.Start()
        Dim adapter As New Excel_Billing_Software_DB1DataSetTableAdapters.InvoiceMainTableAdapter
        For i As Integer = 1 To 25
            adapter.Insert(i.ToString(), "Demo Company 1", Date.Today, Date.Today, "", Date.Today, "1", "Cash", "", "", "", "", "", 100, "", "", "", "", 0, 0, 100, "Cash", "No Shipment", "", "English", "", 0, 100, 0)
        Next
    End Sub

    Private Shared Sub SaveRefused()
        Workbook.Start()
        TrySave()
    End Sub

    Private Shared Sub TrySave()
        Dim buy As frmBuy = Nothing
        Dialogs.Answer(Of frmBuy)(Sub(f)
                                     buy = f
                                     f.Close()
                                 End Sub)
        StartTests.Pane().tlbFireInvoice.PerformClick()
        Assert.NotNull(buy)
        Assert.Equal({New frmAlrtLbl().lblAlrtTxtSavOnlyTrial.Text}, Dialogs.Messages)
        Assert.Equal(25L, Workbook.Query("SELECT COUNT(*) FROM InvoiceMain").Rows(0)(0))
    End Sub
End Class
