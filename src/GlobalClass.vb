Imports Microsoft.Win32
Imports System.Windows.Forms

''' <summary>
''' Shared helpers that keep the program's licence state under
''' HKEY_CURRENT_USER\software\&lt;super_category&gt;\&lt;ProductRegistryKey&gt; and ask
''' WebConnectClass about trial, registration and de-registration. Most registry values are written
''' as EncrypticDecryptic ciphertext. The methods share variables that are not passed as parameters,
''' such as ActivationCode, Check_Counter, the hardware IDs, EncryptedREG and RegistryAccessError.
''' The class also holds a few small UI helpers.
''' </summary>
Friend Class GlobalClass
    ''' <summary>
    ''' Code and display-text pairs. fillLang clears and rebuilds this list on every call, so the
    ''' shared list never holds duplicates.
    ''' </summary>
    Friend Shared LanguagesID As New List(Of LangStruct)
    ''' <summary>
    ''' Fills either a ListView or a ToolStripComboBox from LanguagesID. Any failure, including a
    ''' cast failure, is reported through the alert and not rethrown.
    ''' </summary>
    Friend Shared Sub fillLang(ByVal lst As Object)
        Try
            Dim l As LangStruct
            LanguagesID.Clear()
            LanguagesID.Add(New LangStruct("en", "English [en]"))
            LanguagesID.Add(New LangStruct("hi", "हिंदी [hi]"))
            ' GetType Is compares exact types, so only a plain ListView takes this branch.
            ' Anything else, including a class derived from ListView, is cast to
            ' ToolStripComboBox, and a failed cast ends in the Catch.
            If GetType(ListView) Is lst.GetType Then
                Dim v As ListView = CType(lst, ListView)
                For Each l In LanguagesID
                    ' The item key is the language code, the text is the display value, and the
                    ' image index is 0 in the list's image list.
                    v.Items.Add(l.code, l.value, 0)
                Next
            Else
                Dim cmb As ToolStripComboBox = CType(lst, ToolStripComboBox)
                For Each l In LanguagesID
                    cmb.Items.Add(l.value)
                    ' Selects the entry whose code equals DefaultLanguage. If no code matches,
                    ' SelectedIndex is left as it was.
                    If l.code = DefaultLanguage Then
                        cmb.SelectedIndex = cmb.Items.Count - 1
                    End If
                Next
            End If
        Catch ex As Exception
            ' The frmAlrtLbl instance is created only to read the text of one of its labels for
            ' the message.
            Dim objAlert As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(objAlert.lblAlertText.Text, MessageBoxButtons.OK)
            objAlert = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Starts or continues the trial period and returns False when it has expired. The first run,
    ''' or a damaged entry, stamps today as the start date (tad) and encrypted ActiveDays as the
    ''' length (afd). Until the server accepts a RegisterLater call, trialEntrystatus is not "1", so
    ''' every call retries the server. An accepted call may replace tad with a server-supplied date.
    ''' The result also reads RegistryAccessError, which RegistrationValidation sets.
    ''' </summary>
    Friend Shared Function EvaluationChecked(ByVal name As String, ByVal email As String, ByVal contact As String, ByVal country As String) As Boolean
        Dim SServer As String = ""
        Dim regADMIN As RegistryKey = Registry.CurrentUser
        Dim regSoftADMIN As RegistryKey = Nothing
        Dim retrialActive As Object
        Try
            ' openSubKey Software Vendor
            regSoftADMIN = regADMIN.OpenSubKey("software", True)
            If regSoftADMIN Is Nothing Then
                Throw New Exception
            End If

            ' openSubkey software and Product
            regSoftADMIN = regSoftADMIN.OpenSubKey(super_category, True)
            If regSoftADMIN Is Nothing Then
                Throw New Exception()
            End If
            regSoftADMIN = regSoftADMIN.OpenSubKey(ProductRegistryKey, True)
            If regSoftADMIN Is Nothing Then
                Throw New Exception()
            End If

        Catch
            regADMIN.Close()
            Dim objAlert As New frmAlrtLbl
            message.Show(objAlert.lblAlrtTxtSomeValueMiss.Text, MessageBoxButtons.OK)
            objAlert = Nothing
            Return False
        End Try

        ' Nothing means the server was never asked. "1" means it accepted. Any other value means
        ' an earlier attempt failed and is retried below.
        retrialActive = regSoftADMIN.GetValue("trialEntrystatus")
        Dim enDecr As New EncrypticDecryptic
        Try
            ' VB Or evaluates all three reads, which is harmless because GetValue returns Nothing
            ' for a missing name. If any of the three values is missing, the trial starts today.
            If retrialActive Is Nothing Or (regSoftADMIN.GetValue("tad") Is Nothing) Or (regSoftADMIN.GetValue("afd") Is Nothing) Then
                regSoftADMIN.SetValue("tad", Date.Today.Date.ToString("yyyy-MM-dd"))
                regSoftADMIN.SetValue("afd", enDecr.Encrypt(ActiveDays.ToString()))
            ElseIf regSoftADMIN.GetValue("tad").ToString = "" Then
                regSoftADMIN.SetValue("tad", Date.Today.Date.ToString("yyyy-MM-dd"))
                regSoftADMIN.SetValue("afd", enDecr.Encrypt(ActiveDays.ToString()))
            End If
            ' Give change to user to reset tad again
            regSoftADMIN.Flush()
            ' The writes above guarantee that tad exists and is not empty. This matters because VB
            ' And evaluates both sides and would otherwise call ToString on Nothing.
            If Not (regSoftADMIN.GetValue("tad") Is Nothing) And Not (regSoftADMIN.GetValue("tad").ToString = "") Then
                Trial_Act_Date = Convert.ToDateTime(regSoftADMIN.GetValue("tad").ToString)
            End If
            ' Read pre web and connect class to get trial active setting
            If retrialActive Is Nothing Then
                SServer = WebConnectClass.RegisterLater(name, email, contact, country)
                If SServer.StartsWith("1") Then
                    Dim searchPattern As String = "#trial_active_date#"
                    ' The marker must appear after position 0. The date is all the text that
                    ' follows the marker and must be exactly yyyy-MM-dd; trailing text makes
                    ' ParseExact throw into the Catch. If there is no marker, Trial_Act_Date keeps
                    ' the local tad value.
                    If SServer.IndexOf(searchPattern) > 0 Then
                        Dim trialDateString As String = SServer.Substring(SServer.IndexOf(searchPattern) + searchPattern.Length)
                        Trial_Act_Date = Date.ParseExact(trialDateString, "yyyy-MM-dd", Nothing)
                    End If
                    ' Writing the date back means a server date replaces the local start date on
                    ' later runs.
                    regSoftADMIN.SetValue("tad", Trial_Act_Date.ToString("yyyy-MM-dd"))
                    regSoftADMIN.SetValue("trialEntrystatus", "1")
                Else
                    ' Status "0" makes the next call ask the server again, while the trial keeps
                    ' running from the local tad.
                    regSoftADMIN.SetValue("trialEntrystatus", "0")
                End If
                regSoftADMIN.Flush()
            ElseIf retrialActive.ToString <> "1" Then
                SServer = WebConnectClass.RegisterLater(name, email, contact, country)
                If SServer.StartsWith("1") Then
                    Dim searchPattern As String = "#trial_active_date#"
                    If SServer.IndexOf(searchPattern) > 0 Then
                        Dim trialDateString As String = SServer.Substring(SServer.IndexOf(searchPattern) + searchPattern.Length)
                        Trial_Act_Date = Date.ParseExact(trialDateString, "yyyy-MM-dd", Nothing)
                    End If
                    regSoftADMIN.SetValue("tad", Trial_Act_Date.ToString("yyyy-MM-dd"))
                    regSoftADMIN.SetValue("trialEntrystatus", "1")
                Else
                    regSoftADMIN.SetValue("trialEntrystatus", "0")
                End If
                regSoftADMIN.Flush()
            End If

            'Checking trial expiry or not
            If Date.Today.CompareTo(Trial_Act_Date.AddDays(ActiveDays)) > 0 Or RegistryAccessError = True Then
                MessageBox.Show("Trial version for the software has been expired," & vbNewLine & "Please BUY the registration for the software or contact to vendor!", "Trial Version Expired", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Catch ex As Exception
            Dim objAlert As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(objAlert.lblAlertText.Text, MessageBoxButtons.OK)
            objAlert = Nothing
        Finally
            enDecr = Nothing
            ' The Finally closes both keys on every exit that gets past the first Try, including
            ' the expired return.
            If regSoftADMIN IsNot Nothing Then
                regSoftADMIN.Close()
            End If
            If regADMIN IsNot Nothing Then
                regADMIN.Close()
            End If
            regSoftADMIN = Nothing
            regADMIN = Nothing
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Asks the server to release ActivationCode, then writes the local entry back to trial state.
    ''' Returns 1 on success and 0 on failure.
    ''' </summary>
    Friend Shared Function De_RegisterME() As Integer
        Dim ActivationCode_Old As String = WebConnectClass.De_Register(ActivationCode)
        ' Only the exact reply "1" is accepted. Any other reply is shown to the user as it is, and
        ' the registry is left untouched.
        If ActivationCode_Old <> "1" Then
            Dim objAlert As New frmAlrtLbl
            message.Show(ActivationCode_Old, MessageBoxButtons.OK)
            objAlert = Nothing
            Return 0
        End If
        Check_Counter = 0
        Dim ECheck_Counter As String = ""
        Dim EACODE As String = ""
        Dim EType As String = "0"
        Dim SWKey As RegistryKey = Nothing

        Dim REGKey As RegistryKey = Registry.CurrentUser
        Try
            Dim edE As New EncrypticDecryptic
            Try
                ' The variable names are crossed. ECheck_Counter is the encryption of an empty
                ' string and is written to Act_Code. EACODE is the encrypted counter "0" and is
                ' written to Check_Counter. Type becomes encrypted Trial, which
                ' RegistrationValidation treats as not registered.
                ECheck_Counter = edE.Encrypt(ECheck_Counter)
                EACODE = edE.Encrypt(Check_Counter.ToString)
                EType = edE.Encrypt(Registration_Type.Trial.ToString)
            Finally
                edE = Nothing
            End Try
            REGKey = REGKey.OpenSubKey("software", True)
            SWKey = REGKey.OpenSubKey(super_category, True)
            If Not SWKey Is Nothing Then
                SWKey = SWKey.OpenSubKey(ProductRegistryKey, True)
            End If

            ' A missing key is reported, and nothing is written below.
            If SWKey Is Nothing Then
                MessageBox.Show("System access permission denied in updating De-Activation Information!", "Access denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            If Not SWKey Is Nothing Then
                SWKey.SetValue("Act_Code", ECheck_Counter)
                SWKey.SetValue("Check_Counter", EACODE)
                SWKey.SetValue("Type", EType)
                SWKey.Flush()
            End If

        Catch
            Dim objAlert As New frmAlrtLbl
            message.Show(objAlert.lblAlrtTxtAcessDenid.Text, MessageBoxButtons.OK)
            objAlert = Nothing
            Return 0
        Finally
            If Not SWKey Is Nothing Then
                SWKey.Close()
            End If
            REGKey.Close()
            Dim objAlert As New frmAlrtLbl
            message.Show(objAlert.lblAlrtTxtDeRegScs.Text, MessageBoxButtons.OK)
            objAlert = Nothing
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' Registers ActCode with the server and stores the result locally as encrypted values. Returns
    ''' False only when the server reply does not start with "1".
    ''' </summary>
    Friend Shared Function RegisterME(ByVal ActCode As String, ByVal name As String, ByVal email As String, ByVal contact As String, ByVal country As String) As Boolean
        Dim ServerResponse As String = ""
        Try
            ' An exception from Register is swallowed. ServerResponse then stays empty, and the
            ' steps below run with it.
            ServerResponse = WebConnectClass.Register(ActCode, name, email, contact, country)
            If Not ServerResponse.StartsWith("1") Then
                Dim objAlert As New frmAlrtLbl
                message.Show(objAlert.lblAlrtTxtNotReg.Text, MessageBoxButtons.OK)
                objAlert = Nothing
                Return False
            End If
        Catch ex As Exception
            'NO NEED TO DISPLAY 
        End Try
        ActivationCode = ActCode
        ' 15 is the number of local validations IsRegistered allows before it asks the server
        ' again.
        Check_Counter = 15
        Dim EncryptedActCode As String = ""
        Dim E_Check_Counter As String = ""
        Dim valid_days As String = ""
        Dim E_ProcID As String = ""
        Dim E_NICID As String = ""
        Dim E_HDID As String = ""
        Dim act_date As String = ""
        ' Both markers must appear after position 0. Example with activation marker A and days
        ' marker V and the reply "1…A<date>V<days>": valid_days becomes <days>, the reply is cut
        ' before V, and act_date becomes <date>.
        If ServerResponse.IndexOf(ret_activation_date_str) > 0 Then
            If ServerResponse.IndexOf(ret_valid_days_str, ServerResponse.IndexOf(ret_activation_date_str)) > 0 Then
                valid_days = ServerResponse.Substring(ServerResponse.IndexOf(ret_valid_days_str) + ret_valid_days_str.Length)
                ServerResponse = ServerResponse.Remove(ServerResponse.IndexOf(ret_valid_days_str))
                act_date = ServerResponse.Substring(ServerResponse.IndexOf(ret_activation_date_str) + ret_activation_date_str.Length)
            ElseIf ServerResponse.IndexOf(ret_activation_date_str, ServerResponse.IndexOf(ret_valid_days_str)) > 0 Then
                act_date = ServerResponse.Substring(ServerResponse.IndexOf(ret_activation_date_str) + ret_activation_date_str.Length)
                ServerResponse = ServerResponse.Remove(ServerResponse.IndexOf(ret_activation_date_str))
                valid_days = ServerResponse.Substring(ServerResponse.IndexOf(ret_valid_days_str) + ret_valid_days_str.Length)
            End If
        End If
        Dim enDecr As New EncrypticDecryptic
        Try
            ' Processor_ID, MAC_ID and HardDrive_ID must already have been filled by
            ' UpdateRegistry. If act_date does not convert to a date, a permission message is
            ' shown and nothing is written.
            EncryptedActCode = enDecr.Encrypt(ActivationCode)
            E_Check_Counter = enDecr.Encrypt(Check_Counter.ToString)
            E_ProcID = enDecr.Encrypt(Processor_ID)
            E_NICID = enDecr.Encrypt(MAC_ID)
            E_HDID = enDecr.Encrypt(HardDrive_ID)
            valid_days = enDecr.Encrypt(valid_days)
            Regis_Act_Date = Convert.ToDateTime(act_date)
        Catch
            PermissionAcessMessage()
            Return True
        Finally
            enDecr = Nothing
        End Try
        Dim REGKey As RegistryKey = Nothing
        Dim SWKey As RegistryKey = Nothing
        Try
            REGKey = Registry.CurrentUser
            REGKey = REGKey.OpenSubKey("software", True)
            SWKey = REGKey.OpenSubKey(super_category, True)
            If Not SWKey Is Nothing Then
                SWKey = SWKey.OpenSubKey(ProductRegistryKey, True)
            End If
            If SWKey Is Nothing Then
                PermissionAcessMessage()
                Return True
            End If
            SWKey.SetValue("Act_Code", EncryptedActCode)
            SWKey.SetValue("Check_Counter", E_Check_Counter)
            ' EncryptedREG is built in UpdateRegistry, so UpdateRegistry must run first.
            ' RegistrationValidation later decrypts this value and checks it against the hardware.
            SWKey.SetValue("Type", EncryptedREG)
            SWKey.SetValue("ProcID", E_ProcID)
            SWKey.SetValue("NICID", E_NICID)
            SWKey.SetValue("HDID", E_HDID)
            ' afd receives the encrypted valid-days text from the server. Actd is stored
            ' unencrypted.
            SWKey.SetValue("afd", valid_days)
            SWKey.SetValue("Actd", act_date)
            SWKey.Close()
        Catch
            PermissionAcessMessage()
            Return True
        Finally
            If Not SWKey Is Nothing Then
                SWKey.Close()
            End If
            REGKey.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Decides whether the stored registration is valid for this machine and product. It sets
    ''' RegistryAccessError when the entry is missing, expired or does not match. When the entry
    ''' matches, the counter check and any server check are passed on to IsRegistered.
    ''' </summary>
    Friend Shared Function RegistrationValidation() As Boolean
        Dim Registered As Boolean = False
        Dim Check_CounterE As String = ("0")
        Dim SWKey As RegistryKey = Nothing
        Dim TEMP As String = ""
        Dim enDecr As EncrypticDecryptic = Nothing
        Try
            ' If the key cannot be opened, RegistryAccessError is set, and EvaluationChecked then
            ' treats the trial as expired.
            SWKey = GlobalRegistry.OpenRegistry
            If SWKey Is Nothing Then
                Dim objAlert As New frmAlrtLbl
                message.Show(objAlert.lblAlrtTxtAccesDenid.Text, MessageBoxButtons.OK)
                objAlert = Nothing
                RegistryAccessError = True
                Return False
            End If
            enDecr = New EncrypticDecryptic
            Dim Type As String = ""

            ' Type keeps the ciphertext here, and TEMP holds the decrypted text.
            If Not SWKey.GetValue("Type") Is Nothing Then
                Type = SWKey.GetValue("Type").ToString
                TEMP = enDecr.Decrypt(Type)
            End If


            ' ActivationCode is loaded here so that IsRegistered can send it to the server.
            If Not SWKey.GetValue("Act_Code") Is Nothing Then
                ActivationCode = enDecr.Decrypt(SWKey.GetValue("Act_Code").ToString)
            End If

            ' A missing Type or an Expired Type sets the error flag. A Trial Type only means not
            ' registered and leaves the flag untouched.
            If Type = "" Or TEMP = Registration_Type.Expired.ToString Then
                RegistryAccessError = True
                Registered = False
            ElseIf TEMP = Registration_Type.Trial.ToString Then
                Registered = False
            Else
                Type = TEMP
                ' UpdateRegistry builds this text as
                ' Registration:hd_id:<hd>:pr_id:<pr>:mc_id:<mc>:pr_name:<name>. A registration
                ' made for another product name fails the EndsWith test.
                If Not Type.StartsWith(Registration) Or Not Type.EndsWith(Product_Name) Then
                    RegistryAccessError = True
                    Registered = False
                Else
                    Dim IndexPID As Integer = Type.IndexOf("pr_id:")
                    Dim IndexMCID As Integer = Type.IndexOf("mc_id:")
                    Dim IndexHDID As Integer = Type.IndexOf("hd_id:")
                    ' Example: for "…:pr_id:P1:mc_id:M1…", the search for ":" starts after
                    ' "pr_id:" and finds the colon after P1. The substring is "pr_id:P1", and
                    ' Replace leaves "P1".
                    Dim e_pr_id As String = Type.Substring(IndexPID, Type.IndexOf(":", IndexPID + 6) - IndexPID).Replace("pr_id:", "")
                    Dim e_hd_id As String = Type.Substring(IndexHDID, Type.IndexOf(":", IndexHDID + 6) - IndexHDID).Replace("hd_id:", "")
                    Dim e_mc_id As String = Type.Substring(IndexMCID, Type.IndexOf(":", IndexMCID + 6) - IndexMCID).Replace("mc_id:", "")
                    ' Rejects the entry when any two of the three IDs differ, so at least two must
                    ' match. A changed network card alone still passes; a changed processor
                    ' together with a changed disk fails.
                    If (Processor_ID <> e_pr_id And HardDrive_ID <> e_hd_id) Or (Processor_ID <> e_pr_id And MAC_ID <> e_mc_id) Or (MAC_ID <> e_mc_id And HardDrive_ID <> e_hd_id) Then
                        RegistryAccessError = True
                        Registered = False
                    Else
                        ' A missing Check_Counter leaves "0", which makes IsRegistered ask the
                        ' server.
                        If Not SWKey.GetValue("Check_Counter") Is Nothing Then
                            Check_CounterE = (enDecr.Decrypt(SWKey.GetValue("Check_Counter").ToString))
                        End If
                        Registered = IsRegistered(Check_CounterE, enDecr, SWKey)
                    End If
                End If
            End If
        Catch
            ' Any exception, including one that IsRegistered lets through, counts as not
            ' registered and sets the error flag.
            Dim objAlert As New frmAlrtLbl
            message.Show(objAlert.lblAlrtTxtAccessDenied002.Text, MessageBoxButtons.OK)
            objAlert = Nothing
            RegistryAccessError = True
            Registered = False
        Finally
            If Not SWKey Is Nothing Then
                SWKey.Close()
            End If
            enDecr = Nothing
        End Try
        Return Registered
    End Function

    ''' <summary>
    ''' Counts local validations down and asks the server when the count reaches zero. On "expired"
    ''' or "unable to authenticate" replies it clears the stored entry and returns False. It has no
    ''' Catch: parse and registry errors reach the caller, and the Finally flush still runs.
    ''' </summary>
    Public Shared Function IsRegistered(ByVal check_counter As String, ByVal ED As EncrypticDecryptic, ByVal SWKey As RegistryKey) As Boolean
        Dim Registered As Boolean = True
        Dim actDate As String = ""
        Dim nDays As String = ""
        Dim nCounter As Integer = 0
        Try
            ' Trace: a stored 15 writes 14, and a stored 1 writes 0. A stored 0 triggers the
            ' server check, which writes 15 back on "1". So the server is asked once every 16
            ' calls. Non-numeric text throws.
            If Convert.ToInt32(check_counter) > 0 Then
                nCounter = Convert.ToInt32(check_counter)
                nCounter -= 1
            Else
                Dim ServerResponse As String = WebConnectClass.RegistrationCheck(ActivationCode)
                ' The phrase must appear after the first character of the reply.
                If ServerResponse.IndexOf("Now it has been expired") > 0 Then

                    'Product has been disabled
                    Dim objAlert As New frmAlrtLbl
                    message.Show(ServerResponse + vbCrLf & vbCrLf + objAlert.lblAlrtTxtLicnsExpire.Text, MessageBoxButtons.OK)
                    objAlert = Nothing
                    ' Empties Act_Code, Check_Counter and Type.
                    setCheckingValue(SWKey, "", "", "")
                    Registered = False
                ElseIf ServerResponse.StartsWith("Unable to authenticate") Then
                    'This is locally registered ACTCode connot be authenticated by the server
                    'it may be that ActCode is deleted from the online record or modified.
                    'CEASE THE REGISTRATION STATUS 
                    setCheckingValue(SWKey, "", "", "")
                    Registered = False
                ElseIf ServerResponse.StartsWith("1") Then
                    ' A "1" reply restarts the countdown. Days and date are parsed in the same two
                    ' marker orders as in RegisterME.
                    nCounter = 15
                    If ServerResponse.IndexOf(ret_activation_date_str) > 0 Then
                        If ServerResponse.IndexOf(ret_valid_days_str, ServerResponse.IndexOf(ret_activation_date_str)) > 0 Then
                            nDays = ServerResponse.Substring(ServerResponse.IndexOf(ret_valid_days_str) + ret_valid_days_str.Length)
                            ServerResponse = ServerResponse.Remove(ServerResponse.IndexOf(ret_valid_days_str))
                            actDate = ServerResponse.Substring(ServerResponse.IndexOf(ret_activation_date_str) + ret_activation_date_str.Length)
                        ElseIf ServerResponse.IndexOf(ret_activation_date_str, ServerResponse.IndexOf(ret_valid_days_str)) > 0 Then
                            actDate = ServerResponse.Substring(ServerResponse.IndexOf(ret_activation_date_str) + ret_activation_date_str.Length)
                            ServerResponse = ServerResponse.Remove(ServerResponse.IndexOf(ret_activation_date_str))
                            nDays = ServerResponse.Substring(ServerResponse.IndexOf(ret_valid_days_str) + ret_valid_days_str.Length)
                        End If
                    End If
                    ' If either marker is missing, nDays and actDate stay empty and are written
                    ' that way.
                    SWKey.SetValue("afd", ED.Encrypt(nDays))
                    SWKey.SetValue("Actd", actDate)
                End If

            End If

            ' For any reply not matched above, Registered stays True and nCounter stays 0. Writing
            ' 0 makes the next call ask the server again.
            If Registered = True Then
                SWKey.SetValue("Check_Counter", ED.Encrypt(nCounter.ToString))
            End If
        Finally
            SWKey.Flush()
        End Try


        Return Registered
    End Function

    ''' <summary>
    ''' Reads the hardware IDs and builds EncryptedREG, both of which RegisterME and
    ''' RegistrationValidation need. It then creates the registry entry if it is missing and
    ''' refreshes the IDs and product info. Finally it sets Type to Expired when the stored
    ''' registration is missing, belongs to another product, or matches fewer than two of the three
    ''' IDs. An Expired Type that still has an Act_Code is re-checked with the server first.
    ''' </summary>
    Friend Shared Function UpdateRegistry() As Boolean
        Dim SystemIDs As SystemIDClass = Nothing
        Try

            ' If any ID lookup fails, the method returns False before the registry is touched.
            SystemIDs = New SystemIDClass(Product_Code)
            System_ID = SystemIDs.GetSystemID()
            HardDrive_ID = SystemIDs.HrdDriveID
            Processor_ID = SystemIDs.GetProcessorID()
            MAC_ID = SystemIDs.GetMACID()
        Catch
            Return False
        Finally
            SystemIDs = Nothing
        End Try

        '--------------------------------------------------------
        'ReadingSystemKey
        '--------------------------------------------------------
        Dim ED As EncrypticDecryptic = Nothing
        Dim EProcID As String
        Dim EMAC_ID As String
        Dim EHrdDriveID As String
        Dim ProdCode As String
        Dim ProdName As String
        Dim Prod_Version As String
        Dim ActCode As String
        Dim E_Check_Counter As String
        Dim TypeTrial As String
        Dim TypeExpire As String
        Dim TEMP As String
        Try
            ED = New EncrypticDecryptic
            EProcID = ED.Encrypt(Processor_ID)
            EMAC_ID = ED.Encrypt(MAC_ID)
            EHrdDriveID = ED.Encrypt(HardDrive_ID)
            ProdCode = ED.Encrypt(Product_Code)
            ProdName = ED.Encrypt(Product_Name)
            Prod_Version = ED.Encrypt(Product_Version)
            ActCode = ED.Encrypt(ActivationCode)
            E_Check_Counter = ED.Encrypt(Check_Counter.ToString)
            ' Trial and Expired are encrypted so they can be compared directly with the stored
            ' ciphertexts. This relies on Encrypt giving the same text for the same input.
            TypeTrial = ED.Encrypt(Registration_Type.Trial.ToString)
            TypeExpire = ED.Encrypt(Registration_Type.Expired.ToString)
            TEMP = ED.Encrypt(tempValue)
            ' This is the layout RegistrationValidation and the block below parse. The product
            ' name comes last so that EndsWith(Product_Name) can test it.
            EncryptedREG = ED.Encrypt(Registration & ":hd_id:" & HardDrive_ID & ":pr_id:" & Processor_ID & ":mc_id:" & MAC_ID & ":pr_name:" & Product_Name)
        Catch
            ED = Nothing
            Return False
        End Try

        Dim SWKey As RegistryKey = Nothing
        Dim SWKeyADMIN As RegistryKey = Nothing
        Try

            SWKeyADMIN = Registry.CurrentUser
            SWKeyADMIN = SWKeyADMIN.OpenSubKey("software", True)
            ' Missing keys are created. EntryStatus Mew marks an entry created during this call.
            SWKey = SWKeyADMIN.OpenSubKey(super_category, True)
            If SWKey Is Nothing Then
                SWKey = SWKeyADMIN.CreateSubKey(super_category, RegistryKeyPermissionCheck.ReadWriteSubTree)
                EntryStatus = EntryType.Mew
            End If
            ' Steps one level down. SWKeyADMIN now holds the super_category key, which the Finally
            ' closes.
            SWKeyADMIN = SWKey
            SWKey = SWKeyADMIN.OpenSubKey(ProductRegistryKey, True)
            If SWKey Is Nothing Then
                SWKey = SWKeyADMIN.CreateSubKey(ProductRegistryKey, RegistryKeyPermissionCheck.ReadWriteSubTree)
                EntryStatus = EntryType.Mew
            End If
        Catch
            If Not SWKey Is Nothing Then SWKey.Close()
            If Not SWKeyADMIN Is Nothing Then SWKeyADMIN.Close()
            ED = Nothing
            PermissionAcessMessage()
            Return False
        End Try
        If SWKey Is Nothing Then
            Return False
        End If
        Try
            ' The IDs and product info are rewritten on every run, whatever the registration
            ' state.
            setCheckingIDs(SWKey, EProcID, EMAC_ID, EHrdDriveID)

            SWKey.SetValue("Prod_Name", ProdName)
            SWKey.SetValue("Prod_Version", Prod_Version)
            SWKey.SetValue("Prod_Code", ProdCode)
            SWKey.Flush()

            If EntryStatus = EntryType.Mew Then
                ' A new entry starts in trial with the current ActivationCode and counter.
                setCheckingValue(SWKey, ActCode, E_Check_Counter, TypeTrial)
            Else
                Dim Type As Object = SWKey.GetValue("Type")
                Dim ACODE As Object = SWKey.GetValue("Act_Code")

                ' If either value is missing, the entry is marked Expired.
                If ACODE Is Nothing Or Type Is Nothing Then
                    setCheckingValue(SWKey, ActCode, E_Check_Counter, TypeExpire)
                ElseIf ((Type Is Nothing Or Type.ToString() = TypeExpire) And Not ACODE Is Nothing) And Not ACODE.ToString = "" Then
                    ' Software already registed and some address tamparing prsend
                    ActivationCode = ED.Decrypt(ACODE.ToString())
                    Dim rresult As String = WebConnectClass.RegistrationCheck(ActivationCode)
                    If rresult = "1" Then
                        SWKey.SetValue("Act_Code", ACODE)
                        SWKey.SetValue("Check_Counter", E_Check_Counter)
                        SWKey.SetValue("Type", EncryptedREG)
                        SWKey.Flush()
                    End If
                End If
                'Only way is registration string that is valuable for registering to the versions afterword.
                Type = SWKey.GetValue("Type", "")
                Dim en As String = Type.ToString()
                If en <> TypeTrial And en <> TypeExpire Then

                    Dim DE As String = ED.Decrypt(en)
                    ' Text that does not have the registration layout for this product is marked
                    ' Expired.
                    If Not DE.StartsWith(Registration) Or Not DE.EndsWith(Product_Name) Then
                        'registered for some other version set dates to Expire
                        setCheckingValue(SWKey, ActCode, E_Check_Counter, TypeExpire)
                    Else
                        Dim IndexPID As Integer = DE.IndexOf("pr_id:")
                        Dim IndexMCID As Integer = DE.IndexOf("mc_id:")
                        Dim IndexHDID As Integer = DE.IndexOf("hd_id:")
                        Dim e_pr_id As String = DE.Substring(IndexPID, DE.IndexOf(":", IndexPID + 6) - IndexPID).Replace("pr_id:", "")
                        Dim e_hd_id As String = DE.Substring(IndexHDID, DE.IndexOf(":", IndexHDID + 6) - IndexHDID).Replace("hd_id:", "")
                        Dim e_mc_id As String = DE.Substring(IndexMCID, DE.IndexOf(":", IndexMCID + 6) - IndexMCID).Replace("mc_id:", "")
                        ' This applies the same two-of-three hardware rule as
                        ' RegistrationValidation.
                        If (Processor_ID <> e_pr_id And HardDrive_ID <> e_hd_id) Or (Processor_ID <> e_pr_id And MAC_ID <> e_mc_id) Or (MAC_ID <> e_mc_id And HardDrive_ID <> e_hd_id) Then
                            setCheckingValue(SWKey, ActCode, E_Check_Counter, TypeExpire)
                        End If
                    End If


                End If
            End If
            ' Any case registry keys are fixed
            ' Ready to give registration operation to register the user
        Catch
            PermissionAcessMessage()
            Return False
        Finally
            If Not SWKey Is Nothing Then
                SWKey.Close()
            End If
            If Not SWKeyADMIN Is Nothing Then
                SWKeyADMIN.Close()
            End If
            ED = Nothing
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Shows the text of the lblAlrtTxtAcessDenidSysAcces label through message.
    ''' </summary>
    Private Shared Sub PermissionAcessMessage()
        Dim objAlert As New frmAlrtLbl
        message.Show(objAlert.lblAlrtTxtAcessDenidSysAcces.Text, MessageBoxButtons.OK)
        objAlert = Nothing
    End Sub
    ''' <summary>
    ''' Returns False only when Find reports no row (a negative index). An exception from Find
    ''' leaves the result True.
    ''' </summary>
    Friend Shared Function checkAvailablity(ByVal bindingSource As BindingSource, ByVal findColumn As String, ByVal findValue As String) As Boolean
        Dim result As Boolean = True
        Try
            Dim resultIndex As Integer = bindingSource.Find(findColumn, findValue)
            If resultIndex < 0 Then
                result = False
            End If
        Catch ex As Exception
        End Try
        Return result
    End Function
    ''' <summary>
    ''' The right a list form's save needs, read from the event text its Add and Delete buttons set:
    ''' "Del" needs delete rights, "Add" add rights, anything else edit rights.
    ''' </summary>
    Friend Shared Function allowedFor(ByVal oEvent As String) As Boolean
        ' "Del" is tested first, so text containing both words needs delete rights. Contains is
        ' case-sensitive.
        If oEvent.Contains("Del") Then Return GlobalVariables.oAllowDelete
        If oEvent.Contains("Add") Then Return GlobalVariables.oAllowNew
        Return GlobalVariables.oAllowEdit
    End Function
    ''' <summary>
    ''' Mono's BindingSource.AddNew stays on the current row, so after the navigator's New has
    ''' added the row this goes to it, the last one. Mono's tool strip validates no box either, and
    ''' its EndEdit takes no text that was not validated, so before any item of the navigator acts
    ''' the box still holding the focus writes what was typed to its row.
    ''' </summary>
    Friend Shared Sub moveToNewRow(ByVal navigator As BindingNavigator)
        ' Each call adds another pair of handlers, so a navigator should be passed only once.
        AddHandler navigator.AddNewItem.Click, Sub() navigator.BindingSource.MoveLast()
        AddHandler navigator.ItemClicked, Sub()
                                               Dim box As Control = navigator.FindForm().ActiveControl
                                               If box Is Nothing Then Exit Sub
                                               ' A text its column can't take leaves the row as it is.
                                               For Each b As Binding In box.DataBindings
                                                   ' Each binding has its own Try, so one rejected
                                                   ' value does not stop the others from being written.
                                                   Try
                                                       b.WriteValue()
                                                   Catch ex As Exception
                                                   End Try
                                               Next
                                           End Sub
    End Sub
    ''' <summary>
    ''' Writes one log row and ignores any failure. Note that Insert receives userID before
    ''' invoiceID.
    ''' </summary>
    Friend Shared Sub logEntry(ByVal eventDesc As String, ByVal dateTimeLogIn As DateTime, ByVal dateTimeLogOut As DateTime, ByVal invoiceID As String, ByVal remarks As String, ByVal userID As String)
        Try
            Globals.sheetTemplate3.LogEntiesTableAdapter.Insert(eventDesc, dateTimeLogIn, dateTimeLogOut, userID, invoiceID, remarks)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens GlobalVariables.Help through the shell. A failure is shown with the full exception
    ''' text.
    ''' </summary>
    Friend Shared Sub Help()
        Try
            Process.Start(GlobalVariables.Help)
        Catch ex As Exception
            Dim objAlert As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(objAlert.lblAlertText.Text, MessageBoxButtons.OK)
            objAlert = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Opens GlobalVariables.Buy through the shell, reporting a failure the same way as Help.
    ''' </summary>
    Friend Shared Sub Buy()
        Try
            Process.Start(GlobalVariables.Buy)
        Catch ex As Exception
            Dim objAlert As New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString
            message.Show(objAlert.lblAlertText.Text, MessageBoxButtons.OK)
            objAlert = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the three licence values and flushes them. Callers pass ciphertext, or empty
    ''' strings to clear the entry.
    ''' </summary>
    Public Shared Sub setCheckingValue(ByVal SWKey As RegistryKey, ByVal act_code As String, ByVal check_counter As String, ByVal expiretype As String)
        SWKey.SetValue("Act_Code", act_code)
        SWKey.SetValue("Check_Counter", check_counter)
        SWKey.SetValue("Type", expiretype)
        SWKey.Flush()
    End Sub
    ''' <summary>
    ''' Stores the encrypted processor, network (MAC) and disk IDs, then flushes.
    ''' </summary>
    Public Shared Sub setCheckingIDs(ByVal SWKey As RegistryKey, ByVal proc_id As String, ByVal mac_id As String, ByVal hd_id As String)
        SWKey.SetValue("ProcID", proc_id)
        SWKey.SetValue("NICID", mac_id)
        SWKey.SetValue("HDID", hd_id)
        SWKey.Flush()
    End Sub
    ''' <summary>
    ''' Sets EvaluateON, disables the form's evaluate button and shows the form modally, disposing
    ''' it after it closes. Any exception is ignored.
    ''' </summary>
    Friend Shared Sub ShowRegistrationForm(ByVal frm As frmBuy)
        Try
            EvaluateON = True
            frm.tlbEvaluate.Enabled = False
            frm.ShowInTaskbar = False
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
