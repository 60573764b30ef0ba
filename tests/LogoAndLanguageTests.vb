
''' <summary>The company logo picked for the sheet, and the pane's language kept for the next start.</summary>
Public Class LogoAndLanguageTests

    ''' <summary>A small picture in the document folder, picked in the next file dialog.</summary>
    Private Shared Function PickPicture(ByVal name As String, ByVal width As Integer) As String
        ' The picture is width by 4 pixels, so its width later shows which file was loaded.
        Dim png As String = Path.Combine(Workbook.Folder, name)
        Using picture As New Drawing.Bitmap(width, 4)
            picture.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The next shown Form is taken to be the file dialog. The path goes into its single
        ' editable drop-down combo, and its accept button is pressed.
        Dialogs.Answer(Of Form)(Sub(picker)
                                   picker.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = png
                                   picker.AcceptButton.PerformClick()
                               End Sub)
        Return png
    End Function

    <Fact>
    Public Sub LogoShowsOnTheSheetAndItsPathIsStored()
        Workbook.Run(AddressOf LogoBody)
    End Sub

    Private Shared Sub LogoBody()
        Workbook.Start()
        Logo()
    End Sub

    Private Shared Sub Logo()
        Dim png As String = PickPicture("logo.png", 6)
        StartTests.Pane().SetCompanyLogoToolStripMenuItem.PerformClick()
        ' A width of 6 on all three templates shows that one pick sets every sheet's logo box.
        Assert.Equal({6, 6, 6}, {Globals.sheetTemplate1.logoBox1.Image.Width, Globals.sheetTemplate2.logoBox2.Image.Width, Globals.sheetTemplate3.logoBox3.Image.Width})
        Assert.Equal(png, Workbook.Query("SELECT LogoPath FROM Company WHERE Name = 'Demo Company 1'").Rows(0)(0))
        ' A click on the sheet's logo picks another.
        png = PickPicture("other.png", 9)
        ' The sheet logo's click handler is raised directly, which opens the picker queued just
        ' above. The width 9 tells the new picture from the old one.
        Workbook.Raise(Globals.sheetTemplate3.logoBox3, "OnClick")
        Assert.Equal(9, Globals.sheetTemplate3.logoBox3.Image.Width)
        Assert.Equal(png, Workbook.Query("SELECT LogoPath FROM Company WHERE Name = 'Demo Company 1'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub PaneLanguageIsStoredAndUsedAtTheNextStart()
        ' Both runs use the same folder, so the second start sees what the first stored.
        Dim folder As String = Workbook.NewFolder()
        Workbook.Run(AddressOf ChooseHindi, folder)
        Workbook.Run(AddressOf StartAgain, folder)
    End Sub

    Private Shared Sub ChooseHindi()
        Workbook.Start()
        Dim languages = StartTests.Pane().cmbLanguages
        ' The yes/no answer is queued before the index change that brings up the prompt. Index 1
        ' is expected to be the "hi" entry.
        languages.PerformClick()
        Dialogs.Press("yesno_yes_btn")
        languages.SelectedIndex = 1
        CheckStored()
    End Sub

    Private Shared Sub CheckStored()
        Assert.Equal("hi", GlobalRegistry.OpenRegistry().GetValue("defLang"))
    End Sub

    Private Shared Sub StartAgain()
        Workbook.Start()
        CheckHindi()
    End Sub

    Private Shared Sub CheckHindi()
        Assert.Equal("hi", GlobalVariables.DefaultLanguage)
        ' The stored language also sets the UI culture of the running thread at start.
        Assert.Equal("hi", Threading.Thread.CurrentThread.CurrentUICulture.Name)
    End Sub
End Class
