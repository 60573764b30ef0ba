#Region "Class: SystemAPIs"
''' <summary>
''' Reads hardware identifiers through Win32 device calls and WMI queries and turns them into
''' fixed-length strings. The disk routines need an instance because bIDCmd, set by SmartGetVersion,
''' is per-instance state that GetHardDiskSerialNumber uses.
''' </summary>
Friend Class SystemAPIs

#Region "Windows API Kernal APIs"
    <Runtime.InteropServices.DllImport("Kernel32.dll", EntryPoint:="CloseHandle", SetLastError:=True)> _
    Public Shared Function CloseHandle(ByVal hObject As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Returns -1 (INVALID_HANDLE_VALUE) when the device cannot be opened; SetLastError lets
    ''' Marshal.GetLastWin32Error report why.
    ''' </summary>
    <Runtime.InteropServices.DllImport("Kernel32.dll", EntryPoint:="CreateFile", SetLastError:=True)> _
    Public Shared Function CreateFile(ByVal FileName As String, _
            ByVal Access As Integer, ByVal Mode As Integer, _
            ByVal SecDesc As Integer, ByVal Disposition As Integer, _
            ByVal FlagsAttr As Integer, ByVal TempAttr As Integer) _
            As Integer
    End Function

    ''' <summary>
    ''' A nonzero result means success, which every caller here tests with &gt; 0; both buffers are
    ''' unmanaged memory that the caller allocates and frees.
    ''' </summary>
    <Runtime.InteropServices.DllImport("Kernel32.dll", EntryPoint:="DeviceIoControl", SetLastError:=True)> _
    Public Shared Function DeviceIoControl(ByVal hDevice As Integer, ByVal dwIoControlCode As Integer, _
            ByVal lpInBuffer As IntPtr, ByVal nInBufferSize As Integer, _
            ByVal pOutBuffer As IntPtr, ByVal nOutBufferSize As Integer, _
            ByRef lpBytesReturned As Integer, ByVal lpOverlapped As IntPtr) _
            As Integer
    End Function

    <Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SetWindowText", SetLastError:=True)> _
    Public Shared Function SetWindowText(ByVal hWnd As IntPtr, ByVal lpString As String) As Boolean
    End Function
#End Region

    ''' <summary>
    ''' &amp;H80000000 does not fit a positive Integer, so GENERIC_READ is negative; OR-ing it with
    ''' GENERIC_WRITE still sets the intended bits.
    ''' </summary>
    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const FILE_SHARE_READ As Integer = 1
    Private Const FILE_SHARE_WRITE As Integer = 2
    Private Const CREATE_NEW As Integer = 1
    Private Const OPEN_EXISTING As Integer = 3
    Private Const INVALID_HANDLE_VALUE As Integer = -1
    Private Const VER_PLATFORM_WIN32_NT As Short = 2
    Private Const DFP_RECEIVE_DRIVE_DATA As Integer = &H7C088
    Private Const DFP_SEND_DRIVE_COMMAND As Integer = &H7C084
    Private Const DFP_GET_VERSION As Integer = &H74080
    Private Const SMART_CYL_LOW As Byte = &H4F
    Private Const SMART_CYL_HI As Byte = &HC2

#Region "Windows API Kernal SMART Structure Constant"
    Private Const IDENTIFY_BUFFER_SIZE As Integer = 512
    Private Const OUTPUT_DATA_SIZE As Integer = 528
    Private Const IDE_ID_FUNCTION As Integer = &HEC
    Private Const IDE_ATAPI_IDENTIFY As Integer = &HA1
    Private Const IDE_ATA_IDENTIFY As Integer = &HEC
    Private Const IDE_EXECUTE_SMART_FUNCTION As Byte = &HB0
    Private Const SMART_ENABLE_SMART_OPERATIONS As Byte = &HD8
#End Region

    ''' <summary>
    ''' Starts as IDE_ID_FUNCTION and is replaced by SmartGetVersion, so the identify command sent
    ''' later depends on that call having run first on the same instance.
    ''' </summary>
    Private bIDCmd As Byte = IDE_ID_FUNCTION

    ''' <summary>
    ''' Opens physical drive 0, confirms that the driver answers a version query, sends an identify
    ''' command and reads the result into IDSECTOR. The model passes through SwapBytes, and the
    ''' serial passes through SwapBytes and then EncryptID. Both outputs are cleared first, so a
    ''' failed step leaves them empty.
    ''' </summary>
    Friend Sub GetHardDiskSerialNumber(ByRef SerialNumber As String, ByRef ModelNumber As String)
        Dim pOutBuffer As IntPtr
        Dim phDrive As Integer = INVALID_HANDLE_VALUE
        Dim pInBuffer As IntPtr

        Try
            SerialNumber = ""
            ModelNumber = ""

            phDrive = SmartOpen(0)
            If phDrive <> INVALID_HANDLE_VALUE Then
                If SmartGetVersion(phDrive) Then
                    Dim cmd As New SENDCMDINPARAMS
                    Dim id As New IDSECTOR

                    cmd.cBufferSize = IDENTIFY_BUFFER_SIZE
                    cmd.bDriveNumber = 0
                    cmd.bFeaturesReg = 0
                    cmd.bSectorCountReg = 1
                    cmd.bSectorNumberReg = 1
                    cmd.bCylLowReg = 0
                    cmd.bCylHighReg = 0
                    cmd.bDriveHeadReg = &HA0 'changed from 0x40 to 0OxA0
                    cmd.bCommandReg = bIDCmd

                    ' The command is copied into freshly allocated memory, which holds no old
                    ' structure to release, so fDeleteOld is False.
                    pInBuffer = Runtime.InteropServices.Marshal. _
                    AllocHGlobal( _
                        Runtime.InteropServices.Marshal.SizeOf( _
                            cmd))

                    Runtime.InteropServices.Marshal.StructureToPtr( _
                        cmd, pInBuffer, False)
                    pOutBuffer = Runtime.InteropServices.Marshal. _
                        AllocHGlobal( _
                            OUTPUT_DATA_SIZE)

                    If DeviceIoControl(phDrive, DFP_RECEIVE_DRIVE_DATA, _
                        pInBuffer, _
                        Runtime.InteropServices.Marshal.SizeOf( _
                                cmd), pOutBuffer, OUTPUT_DATA_SIZE, _
                                0, IntPtr.Zero) > 0 Then

                        Dim sg(IDENTIFY_BUFFER_SIZE - 1) As Byte

                        ' Only IDENTIFY_BUFFER_SIZE - 1 bytes are copied, so the last byte of sg
                        ' stays zero.
                        Runtime.InteropServices.Marshal.Copy(pOutBuffer, _
                            sg, 0, IDENTIFY_BUFFER_SIZE - 1)
                        id = CType(Runtime.InteropServices.Marshal. _
                            PtrToStructure(
                                Runtime.InteropServices.Marshal. _
                                    UnsafeAddrOfPinnedArrayElement(
                                        sg, 19), id.GetType), _
                                        IDSECTOR)
                        sg = Nothing

                        Dim s As String = _
                            id.sModelNumber.Replace(" ", "")
                        ' With Option Strict off, the Integer 1 converts to the string "1", so
                        ' this strips every digit-one character from the model text; the serial
                        ' gets the same treatment below.
                        s = s.Replace(1, "")
                        ModelNumber = SwapBytes(s)
                        s = id.sSerialNumber.Replace(" ", "")
                        s = s.Replace(1, "")
                        SerialNumber = EncryptID(SwapBytes(s))
                    End If
                End If
            End If

        Finally
            ' FreeHGlobal does nothing for IntPtr.Zero, so this cleanup runs without error when
            ' the drive did not open and no buffer was allocated.
            Runtime.InteropServices.Marshal.FreeHGlobal(pInBuffer)
            Runtime.InteropServices.Marshal.FreeHGlobal(pOutBuffer)
            CloseHandle(phDrive)
        End Try

    End Sub

    ''' <summary>
    ''' Maps a position from 0 to 15 to one fixed character, and any other value yields "".
    ''' SwapBytes and ValidID use it to pad short strings, taking the current length as the index.
    ''' </summary>
    Public Function ComplementCharAt(ByVal n As Integer) As String
        Dim r As String = ""
        Select Case n
            Case 0
                r = "A"

            Case 1
                r = "3"

            Case 2
                r = "C"

            Case 3
                r = "4"

            Case 4
                r = "E"

            Case 5
                r = "9"

            Case 6
                r = "6"

            Case 7
                r = "2"

            Case 8
                r = "D"

            Case 9
                r = "5"

            Case 10
                r = "0"

            Case 11
                r = "7"

            Case 12
                r = "F"

            Case 13
                r = "1"

            Case 14
                r = "B"

            Case 15
                r = "8"

        End Select

        Return r
    End Function

    ''' <summary>
    ''' Pads str to at least 8 characters by appending the table entry for each missing position, so
    ''' a 5-character input gets entries 5, 6 and 7. The loop then rewrites neighbouring characters
    ''' using Val of one raised to the power of Val of the other.
    ''' </summary>
    Public Function SwapBytes(ByVal str As String) As String

        Do While str.Length < 8
            str = str & ComplementCharAt(str.Length)
        Loop

        Dim c As Char() = str.ToCharArray
        Dim i As Integer = 0

        ' The body adds 2 to i and Next adds 1, so i visits 1, 4, 7 and so on. Val of a non-digit
        ' is 0, and 0^0 is 1. For "23", c(0) becomes ChrW(8), c(1) becomes ChrW(0^3) = ChrW(0),
        ' and c(0) becomes ChrW(1).
        For i = 1 To c.Length - 1
            c(i - 1) = ChrW(Math.Pow(Val(c(i - 1)), Val(c(i))))
            c(i) = ChrW(Math.Pow(Val(c(i - 1)), Val(c(i))))
            c(i - 1) = ChrW(Math.Pow(Val(c(i - 1)), Val(c(i))))
            i = i + 2
        Next

        str = New String(c)
        c = Nothing
        Return str
    End Function

    ''' <summary>
    ''' Takes at most the first 8 characters and writes each as the lowercase hex of its Val, so
    ''' digits stay as they are and any other character becomes "0". ValidID then pads the result to
    ''' 16 and it is upper-cased; for example, "12A" gives "120" plus table entries 3 to 15.
    ''' </summary>
    Public Function EncryptID(ByVal ID As String) As String
        If ID Is Nothing Or ID = "" Then Return ""

        Dim c As Char() = ID.ToCharArray
        Dim i As Integer = 0

        ID = ""
        Do While i < c.Length And i < 8
            ID = ID & Val(c(i)).ToString("x")
            i = i + 1
        Loop
        c = Nothing

        ValidID(ID)
        ID = ID.ToUpper

        Return ID
    End Function

    ''' <summary>
    ''' Sends the SMART enable command through hDrive and reports only whether DeviceIoControl
    ''' succeeded; both buffers are freed on each branch.
    ''' </summary>
    Public Function SmartCheckEnabled(ByVal hDrive As Integer) As Boolean
        Dim n As Integer = 0
        Dim cmd As New SENDCMDINPARAMS
        Dim cmdResult As New SENDCMDOUTPARAMS

        Dim pInBuffer, pOutBuffer As IntPtr

        cmd.cBufferSize = 0
        cmd.bFeaturesReg = SMART_ENABLE_SMART_OPERATIONS
        cmd.bSectorCountReg = 1
        cmd.bSectorNumberReg = 1
        cmd.bCylLowReg = SMART_CYL_LOW
        cmd.bCylHighReg = SMART_CYL_HI
        cmd.bDriveHeadReg = &HA0 'changed from 0x40 to 0OxA0
        cmd.bCommandReg = IDE_EXECUTE_SMART_FUNCTION
        cmd.bDriveNumber = 0


        pInBuffer = _
            Runtime.InteropServices.Marshal.AllocHGlobal( _
                Runtime.InteropServices.Marshal.SizeOf(cmd))

        pOutBuffer = _
            Runtime.InteropServices.Marshal.AllocHGlobal( _
                Runtime.InteropServices.Marshal.SizeOf( _
                    cmdResult))

        Runtime.InteropServices.Marshal.StructureToPtr( _
            cmd, pInBuffer, True)

        Runtime.InteropServices.Marshal.StructureToPtr( _
            cmdResult, pOutBuffer, True)

        If DeviceIoControl(hDrive, DFP_SEND_DRIVE_COMMAND, _
            pInBuffer, Runtime.InteropServices.Marshal.SizeOf( _
                cmd), pOutBuffer, _
                Runtime.InteropServices.Marshal.SizeOf( _
                    cmdResult), n, _
                        IntPtr.Zero) > 0 Then

            cmdResult = CType(Runtime.InteropServices.Marshal. _
                PtrToStructure(pOutBuffer, cmdResult.GetType), _
                    SENDCMDOUTPARAMS)

            Runtime.InteropServices.Marshal.FreeHGlobal(pInBuffer)
            Runtime.InteropServices.Marshal.FreeHGlobal(pOutBuffer)

            Return True
        Else
            Runtime.InteropServices.Marshal.FreeHGlobal(pInBuffer)
            Runtime.InteropServices.Marshal.FreeHGlobal(pOutBuffer)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Asks the driver for its version block. On success, a nonzero bIDEDeviceMap picks the
    ''' identify command: with bit &amp;H10 set, as in &amp;H11, bIDCmd becomes IDE_ATAPI_IDENTIFY,
    ''' otherwise IDE_ATA_IDENTIFY. A zero map leaves bIDCmd as it was.
    ''' </summary>
    Public Function SmartGetVersion(ByVal hDrive As Integer) As Boolean
        Dim n As Integer = 0
        Dim v As New GETVERSIONOUTPARAMS

        Dim pOutBuffer As IntPtr = _
            Runtime.InteropServices.Marshal.AllocHGlobal( _
                Runtime.InteropServices.Marshal.SizeOf(v))

        Runtime.InteropServices.Marshal.StructureToPtr( _
            v, pOutBuffer, True)

        If DeviceIoControl(hDrive, DFP_GET_VERSION, IntPtr.Zero, 0, _
            pOutBuffer, Runtime.InteropServices.Marshal.SizeOf( _
                v), n, IntPtr.Zero) > 0 Then

            v = CType(Runtime.InteropServices.Marshal. _
                PtrToStructure( _
                    pOutBuffer, v.GetType), GETVERSIONOUTPARAMS)

            If v.bIDEDeviceMap > 0 Then
                If ((v.bIDEDeviceMap >> 0) And &H10) > 0 Then
                    bIDCmd = IDE_ATAPI_IDENTIFY
                Else
                    bIDCmd = IDE_ATA_IDENTIFY
                End If
            End If
            Runtime.InteropServices.Marshal.FreeHGlobal(pOutBuffer)

            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens \\.\PhysicalDrive plus the number for read and write with sharing, but only on NT
    ''' platforms; elsewhere it returns INVALID_HANDLE_VALUE, which GetHardDiskSerialNumber checks
    ''' before going on.
    ''' </summary>
    Friend Function SmartOpen(ByVal drvNumber As Integer) As Integer
        Dim n As Integer = INVALID_HANDLE_VALUE

        If Environment.OSVersion.Platform = PlatformID.Win32NT Then

            n = CreateFile("\\.\PhysicalDrive" & _
                drvNumber.ToString, GENERIC_READ Or GENERIC_WRITE, _
                FILE_SHARE_READ Or FILE_SHARE_WRITE, _
                0, _
                OPEN_EXISTING, 0, 0)

        End If

        Return n
    End Function

    ''' <summary>
    ''' Pads id in place to 16 characters, appending the table entry for each position from the
    ''' trimmed length up to 15; an id of 16 or more characters is left unchanged. Length is
    ''' measured after Trim, but the padding is added to the untrimmed string.
    ''' </summary>
    Friend Sub ValidID(ByRef id As String)
        Dim i As Integer = id.Trim.Length

        Do While i < 16
            id = id & ComplementCharAt(i)
            i = i + 1
        Loop
    End Sub

    ''' <summary>
    ''' Takes ProcessorID from the first non-null Win32_Processor result. The Finally block pads
    ''' SerialNumber to 16 characters even when the query throws, and the exception still reaches
    ''' the caller.
    ''' </summary>
    Friend Sub GetProcessorID(ByRef SerialNumber As String)
        Dim MOC As System.Management.ManagementObjectCollection
        Dim MO As System.Management.ManagementObject

        Dim MOS As _
                New System.Management. _
                ManagementObjectSearcher("select ProcessorID from Win32_Processor")

        Try
            MOC = MOS.Get
            For Each MO In MOC
                If Not MO Is Nothing Then
                    SerialNumber = MO.GetPropertyValue("ProcessorID").ToString
                    Exit For
                End If
            Next
            MOC = Nothing
        Finally
            MOS = Nothing
            ValidID(SerialNumber)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the MAC address of the first adapter whose IPEnabled is true, and any exception sets it
    ''' to "". Colons are stripped in every case, and if no adapter is enabled the caller's value is
    ''' kept.
    ''' </summary>
    Friend Sub GetMACID(ByRef _MACNumber As String)
        Try
            Dim MOC As System.Management.ManagementClass
            MOC = New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim MOS As System.Management.ManagementObject
            Dim MOSC As System.Management.ManagementObjectCollection
            MOSC = MOC.GetInstances()
            For Each MOS In MOSC
                If CBool(MOS("IPEnabled")) = True Then
                    _MACNumber = MOS("MacAddress").ToString
                    Exit For
                End If
            Next
            MOSC = Nothing
            MOC = Nothing
        Catch
            _MACNumber = ""
        Finally
            _MACNumber = _MACNumber.Replace(":", "")
        End Try
    End Sub

    Friend Shared Sub SetTaskbarText(ByVal handle As IntPtr, ByVal Title As String)
        'Used to set the taskbar text of a window.
        SetWindowText(handle, Title)
    End Sub

End Class
#End Region
