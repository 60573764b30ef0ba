' Keeps a time-limited evaluation period in the current user's registry.
' GlobalRegistry.OpenRegistry opens or creates the product key under Software.
' EvaluationClass.EvaluationChecked reads the stored activation date from that key and registers
' the evaluation online through WebConnectClass.RegisterLater until the server reports success. It
' then sets GlobalVariables.IsExpired once the period has passed. The shared name, email, contact
' and country fields must be set before EvaluationChecked runs, because they go straight into the
' registration call.
Imports Microsoft.Office.Interop
Imports Microsoft.Win32

Class EvaluationClass
    Friend Shared name As String
    Friend Shared email As String
    Friend Shared contact As String
    Friend Shared country As String

    ''' <summary>
    ''' Returns without effect when the key cannot be opened. Once the key is open, any exception is
    ''' shown through the alert form, and the key is closed in the Finally.
    ''' </summary>
    Friend Sub EvaluationChecked()
        Dim rcvdCommand As String = ""
        Dim key As RegistryKey = Nothing
        key = GlobalRegistry.OpenRegistry()
        If key Is Nothing Then
            Return
        End If
        Dim Evaluation_entry_status = key.GetValue("trialEntrystatus")
        Dim Encript As New EncrypticDecryptic
        Try
            ' If the status, date or days value is missing, or the date is empty, the activation
            ' date is reset to today and ActiveDays is stored encrypted, which starts a fresh
            ' period.
            If Evaluation_entry_status Is Nothing Or key.GetValue("tad") Is Nothing Or key.GetValue("afd") Is Nothing Then
                key.SetValue("tad", Date.Today.Date.ToString("yyyy-MM-dd"))
                key.SetValue("afd", Encript.Encrypt(GlobalVariables.ActiveDays.ToString))
            Else
                If key.GetValue("tad").ToString = "" Then
                    key.SetValue("tad", Date.Today.Date.ToString("yyyy-MM-dd"))
                    key.SetValue("afd", Encript.Encrypt(GlobalVariables.ActiveDays.ToString))
                End If
            End If
            key.Flush()
            If key.GetValue("tad") IsNot Nothing And key.GetValue("tad").ToString <> "" Then
                GlobalVariables.Trial_Act_Date = Convert.ToDateTime(key.GetValue("tad").ToString)
            End If
            ' Registration is attempted on every run until the status is "1". A reply starting
            ' with "1" counts as success and may carry the server's activation date after the
            ' marker. Any other reply stores status "0", so the next run tries again.
            If Evaluation_entry_status Is Nothing Then
                rcvdCommand = WebConnectClass.RegisterLater(name, email, contact, country)
                If rcvdCommand.StartsWith("1") Then
                    Dim s As String = "#trial_active_date#"
                    If rcvdCommand.IndexOf(s) > 0 Then
                        ' Everything after the marker must match yyyy-MM-dd exactly. Trailing text
                        ' makes ParseExact throw, which is handled by the Catch below.
                        Dim s1 As String = rcvdCommand.Substring(rcvdCommand.IndexOf(s) + s.Length)
                        GlobalVariables.Trial_Act_Date = DateTime.ParseExact(s1, "yyyy-MM-dd", Nothing)
                    End If
                    ' Without the marker, the date read from the registry above is written back
                    ' unchanged.
                    key.SetValue("tad", GlobalVariables.Trial_Act_Date.ToString("yyyy-MM-dd"))
                    key.SetValue("trialEntrystatus", "1")
                Else
                    key.SetValue("trialEntrystatus", "0")
                End If
                key.Flush()
            Else
                If Not Evaluation_entry_status.ToString = "1" Then
                    rcvdCommand = WebConnectClass.RegisterLater(name, email, contact, country)
                    If rcvdCommand.StartsWith("1") Then
                        Dim s As String = "#trial_active_date#"
                        If rcvdCommand.IndexOf(s) > 0 Then
                            Dim s1 As String = rcvdCommand.Substring(rcvdCommand.IndexOf(s) + s.Length)
                            GlobalVariables.Trial_Act_Date = DateTime.ParseExact(s1, "yyyy-MM-dd", Nothing)
                        End If
                        key.SetValue("tad", GlobalVariables.Trial_Act_Date.ToString("yyyy-MM-dd"))
                        key.SetValue("trialEntrystatus", "1")
                    Else
                        key.SetValue("trialEntrystatus", "0")
                    End If
                    key.Flush()
                End If
            End If
            ' With ActiveDays of 30 and activation on day D, day D+30 is still allowed and only a
            ' later day gives CompareTo above zero. A registry access error also marks the period
            ' as expired.
            If Date.Today.CompareTo(GlobalVariables.Trial_Act_Date.AddDays(GlobalVariables.ActiveDays)) > 0 Or GlobalVariables.RegistryAccessError = True Then
                GlobalVariables.IsExpired = True
            End If
        Catch ex As Exception
            Dim e As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString()

            message.Show(e.lblAlertText.Text, MessageBoxButtons.OK)
            e = Nothing
        Finally
            Encript = Nothing
            If key IsNot Nothing Then key.Close()
        End Try
    End Sub

End Class
Class GlobalRegistry

    ''' <summary>
    ''' Opens Software, then the super_category subkey, then the product subkey, each writable and
    ''' created when absent. The Finally closes only the intermediate key held in regKey. The
    ''' returned key stays open, and the caller must close it, as EvaluationChecked does.
    ''' </summary>
    Friend Shared Function OpenRegistry() As RegistryKey
        Dim regKey As RegistryKey = Registry.CurrentUser
        Dim superRegKey As Object = Nothing
        Try
            regKey = regKey.OpenSubKey("Software", True)
            If regKey Is Nothing Then Return Nothing
            superRegKey = regKey.OpenSubKey(GlobalVariables.super_category, True)
            If superRegKey Is Nothing Then superRegKey = regKey.CreateSubKey(GlobalVariables.super_category)
            If superRegKey Is Nothing Then Return Nothing
            regKey = DirectCast(superRegKey, RegistryKey)
            superRegKey = regKey.OpenSubKey(GlobalVariables.ProductRegistryKey, True)
            If superRegKey Is Nothing Then superRegKey = regKey.CreateSubKey(GlobalVariables.ProductRegistryKey)
            If superRegKey Is Nothing Then Return Nothing
            Return DirectCast(superRegKey, RegistryKey)
        Finally
            If regKey IsNot Nothing Then regKey.Close()
        End Try
    End Function
End Class
