''' <summary>
''' Gathers hardware identifiers once, when the object is built, and exposes them as read-only
''' values, including one combined ID chosen by priority. The constructor asks SystemAPIs for the
''' disk serial and model, the processor ID and the MAC address. Each query sits in its own Try, so
''' a failure leaves that field empty while the others are still read. GetSystemID prefers the
''' processor ID, then the disk serial, then the MAC address, and returns the error text when the
''' product code is shorter than six characters.
''' </summary>
Friend Class SystemIDClass

    Private _ModelNumber As String = ""
    Private _HDNumber As String = ""
    Private _ProcNumber As String = ""
    Private _MACNumber As String = ""
    Private _ProductCode As String = ""
    Private ErrorCode = "Invalid Code"

    Sub New(ByVal ProductCode As String)
        _ProductCode = ProductCode
        Dim sysAPIs As New SystemAPIs()
        'Hard Drive
        Try
            ' Each query fills the ByRef fields directly, and a swallowed exception leaves the
            ' field at its empty default.
            sysAPIs.GetHardDiskSerialNumber(_HDNumber, _ModelNumber)
        Catch ex As Exception
        End Try
        'Processor

        Try
            sysAPIs.GetProcessorID(_ProcNumber)
        Catch ex As Exception
        End Try
        'MAC ID
        Try
            sysAPIs.GetMACID(_MACNumber)
        Catch ex As Exception
        End Try
        sysAPIs = Nothing
    End Sub
    Friend ReadOnly Property GetSystemID() As String
        Get
            ' A five-character code such as "ABCDE" returns the error text, converted by CStr,
            ' instead of an ID; when all three hardware values are empty, the result is an empty
            ' string.
            If _ProductCode.Length < 6 Then Return CStr(ErrorCode)
            Dim TheID As String = ""
            If _ProcNumber <> "" Then
                TheID = _ProcNumber
            ElseIf _HDNumber <> "" Then
                TheID = _HDNumber
            ElseIf _MACNumber <> "" Then
                TheID = _MACNumber
            End If
            Return TheID
        End Get
    End Property
    Friend ReadOnly Property HardDriveModel() As String
        Get
            Return _ModelNumber
        End Get
    End Property
    Friend ReadOnly Property HrdDriveID() As String
        Get
            Return _HDNumber
        End Get
    End Property
    Friend ReadOnly Property GetProcessorID() As String
        Get
            Return _ProcNumber
        End Get
    End Property

    Friend ReadOnly Property GetMACID() As String
        Get
            Return _MACNumber
        End Get
    End Property

End Class
'LAST LINE
