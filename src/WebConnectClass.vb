Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Friend Class WebConnectClass
    ''' <summary>
    ''' These fields are shared by all calls: ExecuteURL keeps the last request and response here,
    ''' and Source holds the last page text or error message, which each registration function
    ''' returns.
    ''' </summary>
    Shared request As HttpWebRequest
    Shared response As WebResponse
    Private Shared Source As String = ""
    ''' <summary>
    ''' Host name used to build every registration URL; each function appends its page path to it
    ''' over plain http.
    ''' </summary>
    Private Shared Machine_Address As String = "key.example"

    ''' <summary>
    ''' Reports a deferred registration with the hardware IDs, product details, contact fields,
    ''' trial day count and trial start date. It returns whatever Source holds afterwards, so if
    ''' building the URL throws, the text left by the previous call is returned.
    ''' </summary>
    Friend Shared Function RegisterLater(ByVal name As String, ByVal email As String, ByVal contact As String, ByVal country As String) As String
        Try
            'Parameters sent to Server Hardware_ID, Product_Name, Product_Version, Product_code 
            Dim strTemp As String = "http://" + Machine_Address + "/register_later.aspx?" + _
                "&hd_id=" + HardDrive_ID + _
                "&proc_id=" + Processor_ID + _
                "&mac_id=" + MAC_ID + _
                "&p_name=" + Product_Name + _
                "&p_ver=" + Product_Version + _
                "&p_code=" + Product_Code + _
                "&name=" + name + _
                "&email=" + email + _
                "&contact=" + contact + _
                "&country=" + country + _
                "&trialDays=" + ActiveDays.ToString + _
                "&trialactiveDate=" + Trial_Act_Date.ToShortDateString
            'Execute Page
            ExecuteURL(strTemp)
        Catch ex As Exception
        End Try
        Return Source
    End Function

    ''' <summary>
    ''' Sends the activation code, hardware IDs and product details to the de-registration page; the
    ''' server reply, or an exception message, comes back through Source.
    ''' </summary>
    Friend Shared Function De_Register(ByVal ActivationCode As String) As String
        Try
            'Parameters sent to Server Hardware_ID, Product_Name, Product_Version, Product_code 
            Dim strTemp As String = "http://" + Machine_Address + "/de_register.aspx?" + _
                "store_id=" + ActivationCode + _
                "&hd_id=" + HardDrive_ID + _
                "&proc_id=" + Processor_ID + _
                "&mac_id=" + MAC_ID + _
                "&p_name=" + Product_Name + _
                "&p_ver=" + Product_Version + _
                "&p_code=" + Product_Code
            'Execute Page
            ExecuteURL(strTemp)
        Catch
        End Try
        Return Source
    End Function

    ''' <summary>
    ''' Builds the same query as De_Register and adds the user's name, email, contact and country,
    ''' then sends it to the register page.
    ''' </summary>
    Friend Shared Function Register(ByVal ActivationCode As String, ByVal name As String, ByVal email As String, ByVal contact As String, ByVal country As String) As String
        Try
            'Parameters sent to Server Hardware_ID, Product_Name, Product_Version, Product_code 
            Dim strTemp As String = "http://" + Machine_Address + "/register.aspx?" + _
                "store_id=" + ActivationCode + _
                "&hd_id=" + HardDrive_ID + _
                "&proc_id=" + Processor_ID + _
                "&mac_id=" + MAC_ID + _
                "&p_name=" + Product_Name + _
                "&p_ver=" + Product_Version + _
                "&p_code=" + Product_Code + _
                "&name=" + name + _
                "&email=" + email + _
                "&contact=" + contact + _
                "&country=" + country
            'Execute Page
            ExecuteURL(strTemp)
        Catch
        End Try
        Return Source
    End Function
    ''' <summary>
    ''' Asks the server about this activation code for these hardware IDs; the returned text may be
    ''' an exception message rather than a server reply, and the caller must interpret it.
    ''' </summary>
    Friend Shared Function RegistrationCheck(ByVal ActivationCode As String) As String
        Try
            'Parameters sent to Server Hardware_ID, Product_Name, Product_Version, Product_code 
            Dim strTemp As String = "http://" + Machine_Address + "/registration_check.aspx?" + _
                "store_id=" + ActivationCode + _
                "&hd_id=" + HardDrive_ID + _
                "&proc_id=" + Processor_ID + _
                "&mac_id=" + MAC_ID + _
                "&p_name=" + Product_Name + _
                "&p_ver=" + Product_Version + _
                "&p_code=" + Product_Code
            'Execute Page
            ExecuteURL(strTemp)
        Catch ex As Exception
        End Try
        Return Source
    End Function

    ''' <summary>
    ''' Fetches a URL's body as text; on any failure it returns the exception message instead, so
    ''' callers get a string in both cases.
    ''' </summary>
    Public Shared Function getURLSource(ByVal url As String) As String
        Try
            Dim objRequest As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            Using objResponse As WebResponse = objRequest.GetResponse()
                Using objStream As Stream = objResponse.GetResponseStream()
                    Using objReader As New StreamReader(objStream)
                        Return objReader.ReadToEnd()
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Public Shared Function updateAvailable(ByVal showMsg As Boolean) As Boolean
        Try
            ' The fetched text must parse as an integer. An error message returned by getURLSource
            ' makes CInt throw, which reaches the outer Catch and shows the server-not-connected
            ' message.
            Dim onlineVersion As Integer = CInt(getURLSource(updatefile))
            Dim currentV As Integer = My.Application.Info.Version.Revision
            If onlineVersion > currentV Then
                If showMsg Then
                    Dim ResultBox As MsgBoxResult = MsgBox("A new version is available, press 'OK' to download it." & ControlChars.NewLine & _
                                                            "Instructions to Update Software : " & ControlChars.NewLine & "1. Download New Version." & _
                                                            ControlChars.NewLine & "2. Deactivate Current Version from Help Menu." & ControlChars.NewLine & _
                                                            "3. Uninstall current installed version." & ControlChars.NewLine & _
                                                            "4. Unzip and Install downloaded Setup.", MsgBoxStyle.OkCancel)
                    If ResultBox = MsgBoxResult.Ok Then
                        Try
                            ' Opens the download target through the shell; if that fails, the
                            ' error is shown to the user and the function still returns True.
                            Process.Start(download)
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                    End If
                End If
                Return True
            Else
                If showMsg Then
                    MsgBox("You are using latest version.")
                End If
                Return False
            End If
        Catch ex As Exception
            If showMsg Then
                MsgBox("Server not connected, Please try after sometime.")
            End If
        End Try
    End Function

    ''' <summary>
    ''' Unlike getURLSource, this stores its result in the shared Source field rather than returning
    ''' it, and on failure the exception message is stored there.
    ''' </summary>
    Public Shared Sub ExecuteURL(ByVal url As String)
        Try
            request = CType(WebRequest.Create(url), HttpWebRequest)
            response = request.GetResponse()
            Dim objStream As Stream = response.GetResponseStream()
            Dim objReader As New StreamReader(objStream)
            Source = objReader.ReadToEnd
            ' The request is aborted only after the whole body has been read into Source.
            request.Abort()
        Catch ex As Exception
            Source = ex.Message
        End Try
    End Sub
End Class
'LAST LINE
