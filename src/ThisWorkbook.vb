' Runs the workbook's startup sequence when it opens. Unless WinInstaller.IsRuning reports the
' current process name, it loads resources and runs the evaluation check. It then prepares sheets
' and names and recalculates product and payment data. Finally it either keeps the workbook open
' with the watermark or hides the watermark and shuts down. A second block always follows: it
' writes the processor label and motherboard serial to the s2Name sheet and updates the install
' button, or records a pending startup error there if it fails.
Imports Microsoft.VisualStudio.Tools.Excel.Extensions
Imports Microsoft.Office.Interop
Imports System.Security.Permissions
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Management
Imports System.Data.SqlClient

Partial Public Class ThisWorkbook

    Dim shUsers As Excel.Worksheet
    Dim row As Integer
    Dim column As Integer
    Dim sizevalue As String
    ''' <summary>
    ''' Holds the alert form created in the Catch, whose label text is shown as the error message.
    ''' </summary>
    Dim e As frmAlrtLbl

    Private Sub ThisWorkbook_Open() Handles Me.Open

        Try
            If Not WinInstaller.IsRuning(Process.GetCurrentProcess.ProcessName) Then
                CheckWithResources()
                Dim ev As New EvaluationClass
                ev.EvaluationChecked()
                ' Non-evaluation path: IsExpired from the check decides between normal startup and
                ' an expiry notice followed by shutdown.
                If GlobalVariables.IsEvaluation = False Then
                    If GlobalVariables.IsExpired = False Then
                        CheckForSelectedLanguage()
                        LicenseWorksheetRename()
                        AppWorksheetRename()
                        createNames()
                        store.calculateProductData(False)
                        store.calculatePaymentData(False)
                        selectSheet1()

                        If GlobalVariables.stInvoiceType <> 0 Then
                            msgInfo(message.msg.invoiceTypeMsg1)
                        Else
                            msgInfo(message.msg.invoiceTypeMsg2)
                        End If
                        frmWaterMark.Show()
                    Else
                        ' The expiry day shown is the activation date plus ActiveDays, the same
                        ' boundary the check uses.
                        message.Show("Trial Version Expired on " & GlobalVariables.Trial_Act_Date.AddDays(GlobalVariables.ActiveDays).Date.ToString() & "," & System.Environment.NewLine & "Please Contact " & EvaluationVariables.full_company_name, MessageBoxButtons.OK)
                        frmWaterMark.Hide()
                        My_Application_Shutdown()
                    End If
                Else
                    CheckForSelectedLanguage()
                    LicenseWorksheetRename()
                    AppWorksheetRename()
                    createNames()
                    store.calculateProductData(False)
                    store.calculatePaymentData(False)
                    selectSheet1()
                    If GlobalVariables.stInvoiceType <> 0 Then
                        msgInfo(message.msg.invoiceTypeMsg1)
                    Else
                        msgInfo(message.msg.invoiceTypeMsg2)
                    End If
                    ' Shows the evaluation form repeatedly until it sets IsEvaluationformShow.
                    ' IsEvaluationformClosed then decides whether the workbook stays open.
                    Do While GlobalVariables.IsEvaluationformShow = False
                        frmEvaluation.Show()
                    Loop
                    If GlobalVariables.IsEvaluationformClosed Then
                        frmWaterMark.Show()
                    Else
                        frmWaterMark.Hide()
                        My_Application_Shutdown()
                    End If
                End If

            Else
                frmWaterMark.Hide()
                My_Application_Shutdown()
            End If
        Catch ex As Exception
            e = New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString()

            message.Show(e.lblAlertText.Text, MessageBoxButtons.OK)
        End Try
        ' Runs after the startup block whether that block succeeded, failed or requested shutdown.
        Dim wks As Excel.Worksheet = Nothing
        Try
            getWorksheet(GlobalVariables.s2Name, wks)
            wks.Unprotect(GlobalVariables.sheetPassword)
            wks.Cells(2, 3).value = "Processors" + System.Environment.NewLine + "Id"
            wks.Cells(2, 4).value = CPU.motherboardSerial
            ' Clearing the flag here means a startup error is written to the sheet only when this
            ' block fails before this point.
            message.ErrorFlag = False
            message.ErrorMessage = ""
            wks.Cells(1, GlobalVariables.hideColumn).value = "0"
            wks.Protect(GlobalVariables.sheetPassword)
            WinInstaller.InstalledAction(True)
        Catch ex As Exception
            ' Only an error still recorded in message goes to row 1, column 4. A failure after the
            ' flag was cleared leaves the sheet unchanged.
            If message.ErrorFlag = True Then
                getWorksheet(GlobalVariables.s2Name, wks)
                wks.Unprotect(GlobalVariables.sheetPassword)
                wks.Cells(1, 4).value = message.ErrorMessage
                wks.Protect(GlobalVariables.sheetPassword)
                message.ErrorFlag = False
                message.ErrorMessage = ""
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Throws on every save attempt and never sets Cancel.
    ''' </summary>
    Private Sub ThisWorkbook_BeforeSave(ByVal SaveAsUI As Boolean, ByRef Cancel As Boolean) Handles Me.BeforeSave
        Throw New Exception("Legacy macro support is turned off.")
    End Sub

End Class
