
''' <summary>Login, users and passwords (wrong password and exit at login: StartTests).</summary>
Public Class LoginTests

    ''' <summary>
    ''' The first action saves the login, and the second starts with no login answer at all. The
    ''' second action expects two 'User Logged In' log entries, so the data written by the first
    ''' action must still be there when the second runs.
    ''' </summary>
    <Fact>
    Public Sub RightsFollowTheUserAndASavedLoginLogsInAtTheNextStart()
        RegistrationTests.RunTwice(AddressOf LogInSavingPassword, AddressOf AutoLogIn)
    End Sub

    ''' <summary>
    ''' Both the save-password and auto-login boxes are ticked before Administrator logs in. That is
    ''' why defaultUser row 1 must afterwards hold the name, the plain password and two True flags.
    ''' </summary>
    Private Shared Sub LogInSavingPassword()
        ' The frmLogin answer is registered before Start, so the login form shown during start
        ' finds it waiting.
        Dialogs.Answer(Of frmLogin)(Sub(f)
                                       f.chkSavePass.Checked = True
                                       f.chkAutoLogin.Checked = True
                                       Workbook.LogInAs(f, Workbook.Administrator, Workbook.AdministratorPassword)
                                   End Sub)
        Workbook.Start(login:=False)
        CheckAdministrator()
        ' The expected password "admin" is stored as typed, so this assertion passes only while
        ' Workbook.AdministratorPassword is that same text.
        Dim saved As DataRow = Workbook.Query("SELECT * FROM defaultUser WHERE ID = 1").Rows(0)
        Assert.Equal({"Administrator", "admin", True, True}, {saved("UserName"), saved("Password"), saved("SavePassword"), saved("AutoLogIn")})
    End Sub

    ''' <summary>
    ''' Administrator must be at the Admin level with all ten flags from Rights() set. Assert.All
    ''' names the first flag that is False.
    ''' </summary>
    Private Shared Sub CheckAdministrator()
        Assert.Equal("Administrator", GlobalVariables.loggedInUser)
        Assert.Equal("Admin", GlobalVariables.oAccessLevel)
        Assert.All(Rights(), Sub(r) Assert.True(r))
    End Sub

    ''' <summary>The permission globals: oAdmin, then the userMaster row's rights in column order.</summary>
    Private Shared Function Rights() As Boolean()
        ' The order is positional, and CheckClerk compares the whole array. For example, its
        ' {False, False, True, ...} means only oAllowNew, the third entry, is set. Adding or
        ' moving a flag here means changing those expected arrays too.
        Return {GlobalVariables.oAdmin, GlobalVariables.oAllowEdit, GlobalVariables.oAllowNew, GlobalVariables.oAllowDelete, GlobalVariables.oAllowViewLists, GlobalVariables.oAllowViewReports, GlobalVariables.oEditOwnAccount, GlobalVariables.oEditAdminAccount, GlobalVariables.oEditOtherAccount, GlobalVariables.oCreateNewUser}
    End Function

    ''' <summary>No login answer is given: the saved login must go through by itself.</summary>
    Private Shared Sub AutoLogIn()
        ' Nothing answers a login form here, so CheckAdministrator passes only if the saved login
        ' set the globals. The count of 2 covers the first run's login plus this automatic one.
        Workbook.Start(login:=False)
        CheckAdministrator()
        Assert.Equal(2L, Workbook.Query("SELECT COUNT(*) FROM logEnties WHERE EventDescription = 'User Logged In'").Rows(0)(0))
    End Sub

    Private Shared Sub LogInFromPane(ByVal user As String, ByVal password As String)
        ' The answer is registered before the click that opens frmLogin, the same order Drive
        ' keeps in MasterDataTests.
        Dialogs.Answer(Of frmLogin)(Sub(f) Workbook.LogInAs(f, user, password))
        StartTests.Pane().LogInWithDifferentUserToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' All in one run: three users are created, two of them log in, and one is deleted.
    ''' </summary>
    <Fact>
    Public Sub NewUsersLogInWithTheirRightsAndAreDeleted()
        Workbook.Run(AddressOf NewUsers)
    End Sub

    Private Shared Sub NewUsers()
        Workbook.Start()
        CreateUsers()
    End Sub

    ''' <summary>A user picks an access level from the list.</summary>
    Private Shared Sub PickLevel(ByVal f As frmNewUser, ByVal level As String)
        ' The level is chosen by its text. If the text is not an item, IndexOf returns -1 and the
        ' combo is left with no selection. Setting SelectedIndex in code does not raise
        ' SelectionChangeCommitted, so the event is raised by hand, which runs the form's handling
        ' of a user's pick.
        f.txtAccessLevel.SelectedIndex = f.txtAccessLevel.Items.IndexOf(level)
        Workbook.Raise(f.txtAccessLevel, "OnSelectionChangeCommitted")
    End Sub

    ''' <summary>
    ''' Both password boxes get the same "pw", so a refusal can only come from the name or the
    ''' level. Later logins use "pw" too.
    ''' </summary>
    Private Shared Sub CreateUser(ByVal f As frmNewUser, ByVal name As String, ByVal level As String)
        f.txtNewUser.Text = name
        PickLevel(f, level)
        f.txtNewPass1.Text = "pw"
        f.txtNewPass2.Text = "pw"
        f.btnCreateUser.PerformClick()
    End Sub

    Private Shared Sub CreateUsers()
        ' All three creations happen in one open form. The second "clerk" at Custom must be
        ' refused as a duplicate. That gives two created alerts followed by the enter-different-ID
        ' alert, and three userMaster rows: Administrator plus two.
        Dialogs.Answer(Of frmNewUser)(Sub(f)
                                         CreateUser(f, "clerk", "Guest")
                                         CreateUser(f, "boss", "Admin")
                                         CreateUser(f, "clerk", "Custom")
                                         f.btnClose.PerformClick()
                                     End Sub)
        StartTests.Pane().CreateNewUserToolStripMenuItem.PerformClick()
        Dim alrt As New frmAlrtLbl
        Assert.Equal({alrt.lblAlrtTxtNewUsrCreat.Text, alrt.lblAlrtTxtNewUsrCreat.Text, alrt.lblAlrtTxtEntrDiffID.Text}, Dialogs.Messages)
        ' Rows are in ID order, so rows(0) is Administrator and rows(1) and rows(2) are the users
        ' just made. Their flags come only from the level picked, because the test ticks no
        ' rights. Guest gives only AllowNew; Admin gives every flag.
        Dim rows = Workbook.Query("SELECT Name, AccessLevel, Password, AllowEdit, AllowNew, AllowDelete, AllowView, AllowFull, EditOwnAccount, EditAdmin, EditOtherAccount, AllowUndo FROM userMaster ORDER BY ID").Rows
        Assert.Equal({"clerk", "Guest", "pw", False, True, False, False, False, False, False, False, False}, rows(1).ItemArray)
        Assert.Equal({"boss", "Admin", "pw", True, True, True, True, True, True, True, True, True}, rows(2).ItemArray)
        Assert.Equal(3, rows.Count)

        LogInFromPane("clerk", "pw")
        CheckClerk()
        ' Both menu items open frmNewUser, and as a Guest each is refused with one alert and no
        ' form. Skip(3) passes over the three alerts from creating users.
        StartTests.Pane().ToolStripMenuItem5.PerformClick()
        StartTests.Pane().CreateNewUserToolStripMenuItem.PerformClick()
        Assert.Equal({alrt.lblAlrtTxtOnlyAdminMngUsrAcc.Text, alrt.lblAlrtTxtAdmnLognForNewUsr.Text}, Dialogs.Messages.Skip(3))

        ' boss is at the Admin level, so the same menu item now opens the page.
        LogInFromPane("boss", "pw")
        Dim deletable As New List(Of Boolean)
        Dialogs.Answer(Of frmNewUser)(Sub(f)
                                         ' Each grid row in turn becomes current, and the delete
                                         ' tool's Enabled state is recorded for it. The rows
                                         ' follow userMaster's ID order: Administrator, clerk,
                                         ' boss.
                                         For Each row As DataGridViewRow In f.gridUsers.Rows
                                             f.gridUsers.CurrentCell = row.Cells(1)
                                             deletable.Add(f.tlbItemDel.Enabled)
                                         Next
                                         ' Row 1 is clerk. The Yes answer is queued before the
                                         ' delete click, because the confirmation appears during
                                         ' that click.
                                         f.gridUsers.CurrentCell = f.gridUsers.Rows(1).Cells(1)
                                         Dialogs.Press("yesno_yes_btn")
                                         f.tlbItemDel.PerformClick()
                                         ' This page has no close button: the window's own closes it.
                                         f.Close()
                                     End Sub)
        StartTests.Pane().ToolStripMenuItem5.PerformClick()
        ' Administrator and the logged-in boss can't be deleted; clerk can.
        Assert.Equal({False, True, False}, deletable)
        ' Only clerk's row is gone, and the remaining names keep their ID order.
        Assert.Equal({"Administrator", "boss"}, Workbook.Query("SELECT Name FROM userMaster ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' An Admin made without the delete right is refused a delete, logged in again or not.
        Dialogs.Answer(Of frmNewUser)(Sub(f)
                                         ' No level is picked here, yet the later check expects
                                         ' keeper at the Admin level. With the delete box cleared,
                                         ' keeper is an Admin without the delete right.
                                         f.chkAllowDelete.Checked = False
                                         f.txtNewUser.Text = "keeper"
                                         f.txtNewPass1.Text = "pw"
                                         f.txtNewPass2.Text = "pw"
                                         f.btnCreateUser.PerformClick()
                                         f.btnClose.PerformClick()
                                     End Sub)
        StartTests.Pane().CreateNewUserToolStripMenuItem.PerformClick()
        LogInFromPane("keeper", "pw")
        Dialogs.Answer(Of frmClients)(Sub(f)
                                         ' Yes accepts the refusal's offer to log in, and the
                                         ' nested frmLogin answer logs keeper in again. The delete
                                         ' and save that follow still leave one Clients row.
                                         Dialogs.Press("yesno_yes_btn")
                                         Dialogs.Answer(Of frmLogin)(Sub(l) Workbook.LogInAs(l, "keeper", "pw"))
                                         f.bnClients.Items("btnDelete").PerformClick()
                                         f.bnClients.Items("btnSave").PerformClick()
                                         f.Close()
                                     End Sub)
        StartTests.Pane().ClientListToolStripMenuItem.PerformClick()
        ' keeper is still the logged-in user at the Admin level, so the refusal came from the
        ' stored right.
        Assert.Equal({"keeper", "Admin"}, {GlobalVariables.loggedInUser, GlobalVariables.oAccessLevel})
        Assert.Equal(1L, Workbook.Query("SELECT COUNT(*) FROM Clients").Rows(0)(0))
    End Sub

    Private Shared Sub CheckClerk()
        Assert.Equal({"clerk", "Guest"}, {GlobalVariables.loggedInUser, GlobalVariables.oAccessLevel})
        ' Guest gives only the third flag, oAllowNew, which matches clerk's userMaster row.
        Assert.Equal({False, False, True, False, False, False, False, False, False, False}, Rights())
    End Sub

    ''' <summary>
    ''' In one run, the Administrator's password is changed, then a User-level account tries to
    ''' change both an Admin's password and its own, then the Administrator logs in with the new
    ''' password.
    ''' </summary>
    <Fact>
    Public Sub ChangedPasswordWorksAtTheNextLoginAndUsersChangeOnlyWhatTheirLevelAllows()
        Workbook.Run(AddressOf ChangePasswords)
    End Sub

    Private Shared Sub ChangePasswords()
        Workbook.Start()
        ChangePassword()
    End Sub

    ''' <summary>
    ''' This fills the change-password part of frmLogin: the user, the old password, and the new one
    ''' typed twice. The form stays open after the click, so one answer can make several changes.
    ''' </summary>
    Private Shared Sub ChangePassword(ByVal f As frmLogin, ByVal user As String, ByVal oldPassword As String, ByVal newPassword As String)
        f.txtUserChange.Text = user
        f.txtOldPass.Text = oldPassword
        f.txtNewPass1.Text = newPassword
        f.txtNewPass2.Text = newPassword
        f.btnChangePassword.PerformClick()
    End Sub

    Private Shared Sub ChangePassword()
        ' Administrator's password changes from "admin" to "secret".
        Dialogs.Answer(Of frmLogin)(Sub(f) ChangePassword(f, "Administrator", "admin", "secret"))
        StartTests.Pane().ChangePasswordsToolStripMenuItem.PerformClick()
        Dim saved As DataRow = Workbook.Query("SELECT * FROM defaultUser WHERE ID = 1").Rows(0)
        ' The password is not saved for the next login, so none is stored.
        Assert.Equal({"Administrator", ""}, {saved("UserName"), saved("Password")})

        ' A User may change a User's password, not an Admin's.
        Dim users As New Excel_Billing_Software_DB1DataSetTableAdapters.userMasterTableAdapter
        ' The user is inserted through the table adapter, not frmNewUser. The arguments are name,
        ' level "User", password, then nine rights flags in userMaster's column order.
        users.Insert("clerk", "User", "pw", True, True, False, True, False, True, False, False, False)
        LogInFromPane("clerk", "pw")
        ' As clerk, the change to Administrator is refused, and clerk's own change in the same
        ' form goes through.
        Dialogs.Answer(Of frmLogin)(Sub(f)
                                       ChangePassword(f, "Administrator", "secret", "stolen")
                                       ChangePassword(f, "clerk", "pw", "pw2")
                                   End Sub)
        StartTests.Pane().ChangePasswordsToolStripMenuItem.PerformClick()
        ' Each row is reduced to "name password" with || concatenation. Administrator keeps
        ' "secret" and clerk now has "pw2".
        Assert.Equal({"Administrator secret", "clerk pw2"}, Workbook.Query("SELECT Name || ' ' || Password FROM userMaster ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' This login succeeds only if login checks the changed password.
        LogInFromPane("Administrator", "secret")
        Assert.Equal("Administrator", GlobalVariables.loggedInUser)
        Dim alrt As New frmAlrtLbl
        Dim ok As String = alrt.lblAlrtTxtPswUpdtSucs.Text & vbCrLf & alrt.lblAlrtTxtOkToLogin.Text
        ' The three messages follow the order of the attempts: success with OK-to-login for
        ' Administrator, the refusal built from the label texts around the levels "User" and
        ' "Admin", then success again for clerk.
        Assert.Equal({ok, alrt.lblAlrtTxtWith.Text & "User" & alrt.lblAlrtTxtAcountNotEdit.Text & "Admin" & alrt.lblAlrtTxtAcountDetail.Text & vbCrLf & alrt.lblAlrtTxtLoginAdmin.Text, ok}, Dialogs.Messages)
    End Sub
End Class
