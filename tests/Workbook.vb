Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as Excel does, one program to a process: each test runs its body in a new
''' process (this assembly is also a small program for that), so the program's shared state
''' starts fresh, and the workbook document is copied into a new folder where the database is
''' created beside it. The registry (Mono keeps it in files under HOME, which tests/run points at
''' a temporary folder) is emptied for each new folder, so each test starts a new trial.
''' </summary>
Public NotInheritable Class Workbook

    Friend Shared Folder As String

    ''' <summary>Runs body, a Shared Sub of a test class, in a new program process.</summary>
    Public Shared Sub Run(ByVal body As Action, Optional ByVal inFolder As String = Nothing)
        If inFolder Is Nothing Then
            inFolder = NewFolder()
        End If
        Dim failureFile As String = Path.Combine(inFolder, "failure.txt")
        File.Delete(failureFile)
        Dim arguments As String = String.Join(" ", {GetType(Workbook).Assembly.Location, body.Method.DeclaringType.AssemblyQualifiedName, body.Method.Name, inFolder}.Select(Function(a) """" & a & """"))
        Using program As Process = Process.Start(New ProcessStartInfo("mono", arguments) With {.UseShellExecute = False})
            If Not program.WaitForExit(150000) Then
                program.Kill()
                Throw New Xunit.Sdk.XunitException("The program did not end.")
            End If
            If File.Exists(failureFile) Then
                Throw New Xunit.Sdk.XunitException(File.ReadAllText(failureFile))
            ElseIf program.ExitCode <> 0 Then
                Throw New Xunit.Sdk.XunitException("The program ended with " & program.ExitCode & ".")
            End If
        End Using
    End Sub

    ''' <summary>The program process: runs a test body and writes its failure beside the document.</summary>
    Public Shared Function Main(ByVal args() As String) As Integer
        Dim failure As String = Execute(args(0), args(1), args(2))
        If failure IsNot Nothing Then
            File.WriteAllText(Path.Combine(args(2), "failure.txt"), failure)
        End If
        ' Threads the program leaves behind would keep the process alive.
        Environment.Exit(0)
        Return 0
    End Function

    ''' <summary>
    ''' A new folder holding a copy of the workbook document, with the registry emptied: the
    ''' first start of a new copy.
    ''' </summary>
    Public Shared Function NewFolder() As String
        If Environment.GetEnvironmentVariable("HOME").StartsWith(Path.GetTempPath()) Then
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software", False)
        End If
        Dim appDir As String = Path.GetDirectoryName(GetType(Workbook).Assembly.Location)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ExcelWorkbook6-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(appDir, "ExcelWorkbook6.workbook.txt"), Path.Combine(dir, "ExcelWorkbook6.workbook.txt"))
        Return dir
    End Function

    ''' <summary>Runs in the program's process; returns the failure text, or Nothing.</summary>
    Private Shared Function Execute(ByVal typeName As String, ByVal methodName As String, ByVal inFolder As String) As String
        Folder = inFolder
        Try
            Dialogs.Begin()
            Type.GetType(typeName).GetMethod(methodName, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
            Return Dialogs.Unanswered()
        Catch ex As TargetInvocationException
            Return ex.InnerException.ToString() & Dialogs.Seen()
        Catch ex As Exception
            Return ex.ToString() & Dialogs.Seen()
        Finally
            Dialogs.Finish()
            Quit()
        End Try
    End Function

    ''' <summary>Ends the program as Excel does on closing, so that its forms are disposed.</summary>
    Private Shared Sub Quit()
        If Globals.ThisWorkbook IsNot Nothing AndAlso Not ExcelHost.Host.HasQuit Then
            Globals.ThisWorkbook.Application.Quit()
        End If
    End Sub

    ''' <summary>
    ''' Opens the workbook document through the host stand-in. Unless told otherwise, the
    ''' registration dialog starts the trial, the first-start user logs in, and the first-company
    ''' and wizard dialogs are closed (the demo company is inserted). Answers a test registers
    ''' before come first.
    ''' </summary>
    Friend Shared Function Start(Optional ByVal startTrial As Boolean = True, Optional ByVal login As Boolean = True) As Microsoft.Office.Interop.Excel.Application
        If startTrial Then
            Dialogs.Answer(Of frmBuy)(AddressOf Trial)
        End If
        If login Then
            Dialogs.Answer(Of frmLogin)(Sub(f) LogInAs(f, Administrator, AdministratorPassword))
        End If
        Dialogs.Answer(Of frmCreateCompany)(Sub(f) f.Close())
        Dialogs.Answer(Of frmWizard)(Sub(f) f.Close())
        Dim excel = ExcelHost.Host.Start(Path.Combine(Folder, "ExcelWorkbook6.workbook.txt"), GetType(ThisWorkbook).Assembly)
        Dialogs.Forget()
        Return excel
    End Function

    Friend Const Administrator As String = "Administrator"
    Friend Const AdministratorPassword As String = "admin"

    Friend Shared Sub Trial(ByVal f As frmBuy)
        f.tlbEvaluate.PerformClick()
        Find(f, "txt_name").Text = "Test"
        Find(f, "txt_lname").Text = "User"
        Find(f, "txt_email").Text = "test.user@example.com"
        Find(f, "txt_contact").Text = "123456"
        Find(f, "txt_country").Text = "India"
        CType(Find(f, "tryitbutton"), Button).PerformClick()
    End Sub

    Friend Shared Sub LogInAs(ByVal f As frmLogin, ByVal user As String, ByVal password As String)
        f.txtUserID.Text = user
        f.txtPassword.Text = password
        f.btnOk.PerformClick()
    End Sub

    ''' <summary>A control of a form by its name, as a user finds it on the screen.</summary>
    Friend Shared Function Find(ByVal f As Control, ByVal name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as the control does when the
    ''' user acts on it (for controls a click can't reach here, e.g. the sheet's).
    ''' </summary>
    Friend Shared Sub Raise(ByVal target As Object, ByVal raiser As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {If(e, EventArgs.Empty).GetType()}, Nothing).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>The database beside the document, for checking what a job left.</summary>
    Friend Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "Excel_Invoice_Manager_DB1.mdb"))
            conn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, conn)
                For Each v In values
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
                Next
                Dim table As New DataTable
                Using reader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Using
    End Function
End Class

''' <summary>
''' Answers the program's modal dialogs. A timer runs in every modal loop; each form shown gets
''' the first answer registered for its type. A message with only OK is confirmed and its text
''' kept; any other dialog left unanswered for a few seconds is closed and fails the test.
''' </summary>
Friend NotInheritable Class Dialogs
    Private Shared answers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Shared handled As New HashSet(Of Form)
    Private Shared firstSeen As New Dictionary(Of Form, DateTime)
    Private Shared WithEvents timer As Timer
    Friend Shared Messages As New List(Of String)
    Friend Shared Errors As New List(Of String)
    Private Shared failures As New List(Of String)

    Private Shared watchdog As System.Threading.Timer

    ''' <summary>
    ''' Starts answering. A test still running after two minutes is stuck in a dialog: the
    ''' watchdog disposes the open forms (some refuse to close) so that the test ends and fails.
    ''' </summary>
    Friend Shared Sub Begin()
        timer = New Timer With {.Interval = 50}
        timer.Start()
        watchdog = New System.Threading.Timer(AddressOf CloseAll, Nothing, 120000, 5000)
    End Sub

    Friend Shared Sub Finish()
        timer.Stop()
        watchdog.Dispose()
    End Sub

    Private Shared Sub CloseAll(ByVal state As Object)
        failures.Add("The test did not end within two minutes.")
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.BeginInvoke(New MethodInvoker(AddressOf f.Dispose))
        Next
    End Sub

    Friend Shared Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        answers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(CType(f, T))))
    End Sub

    ''' <summary>Answers the next message by pressing its button of that name.</summary>
    Friend Shared Sub Press(ByVal button As String)
        Answer(Of message)(Sub(m) CType(Workbook.Find(m, button), Button).PerformClick())
    End Sub

    ''' <summary>Drops the answers no dialog took.</summary>
    Friend Shared Sub Forget()
        answers.Clear()
    End Sub

    Friend Shared Function Unanswered() As String
        If failures.Count = 0 Then Return Nothing
        Return String.Join(Environment.NewLine, failures) & Seen()
    End Function

    Friend Shared Function Seen() As String
        Return Environment.NewLine & "Messages: " & String.Join(" | ", Messages) & Environment.NewLine & String.Join(Environment.NewLine, Errors.Concat(failures))
    End Function

    Private Shared Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse handled.Contains(f) Then Continue For
            Dim answer = answers.FirstOrDefault(Function(a) a.Key.IsInstanceOfType(f))
            ' Answers run after the tick: a dialog opened inside a Tick handler stops the timer.
            If answer.Key IsNot Nothing Then
                answers.Remove(answer)
                handled.Add(f)
                f.BeginInvoke(New Action(Sub() Answering(answer.Value, f)))
            ElseIf TypeOf f Is message Then
                Dim m As message = CType(f, message)
                Dim ok As Button = CType(Workbook.Find(m, "ok_button"), Button)
                Messages.Add(m.lblAlertText.Text)
                If message.ErrorFlag Then Errors.Add(message.ErrorMessage)
                If ok.Visible Then
                    handled.Add(f)
                    f.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                Else
                    CloseUnanswered(f, m.lblAlertText.Text)
                End If
            Else
                CloseUnanswered(f, f.Text)
            End If
        Next
    End Sub

    ''' <summary>An answer that throws fails the test, and the dialog is closed.</summary>
    Private Shared Sub Answering(ByVal answer As Action(Of Form), ByVal f As Form)
        Try
            answer(f)
        Catch ex As Exception
            failures.Add("An answer to " & f.GetType().Name & " failed: " & ex.ToString())
            f.Close()
        End Try
    End Sub

    Private Shared Sub CloseUnanswered(ByVal f As Form, ByVal text As String)
        If Not firstSeen.ContainsKey(f) Then firstSeen(f) = DateTime.Now
        If DateTime.Now - firstSeen(f) > TimeSpan.FromSeconds(5) Then
            handled.Add(f)
            failures.Add("Unanswered dialog " & f.GetType().Name & ": " & text)
            f.Close()
        End If
    End Sub
End Class
