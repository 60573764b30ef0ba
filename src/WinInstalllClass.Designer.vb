Imports ExcelWorkbook6.ClassVariables
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

#Region "Structures and Enumerations"
''' <summary>
''' Driver status structure returned by SMART cmds
''' </summary>
''' <remarks></remarks>
<StructLayout(LayoutKind.Sequential)>
Friend Structure DRIVERSTATUS
    Public bDriverError As Byte
    ''' <summary>
    ''' IDE error
    ''' </summary>
    ''' <remarks></remarks>
    Public bIDEStatus As Byte
    ''' <summary>
    ''' reserved
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public bReserved As Byte()
    ''' <summary>
    ''' reserved DWORD
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public dwReserved As Integer()
End Structure
Friend Enum EntryType As Integer
    Mew = 0
    Old = 1
End Enum
''' <summary>
''' ID sector structure, see page 88 of the ATA/ATAPI-4 doc, 
''' Layout taken from smartmontools open source project
''' </summary>
''' <remarks></remarks>
<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi, Pack:=1)>
Friend Structure IDSECTOR
    ''' <summary>
    ''' General configuration
    ''' </summary>
    ''' <remarks></remarks>
    Public wGenConfig As Short
    ''' <summary>
    ''' Number of cylinders
    ''' </summary>
    ''' <remarks></remarks>
    Public wNumCyls As Short
    ''' <summary>
    ''' Reserved
    ''' </summary>
    ''' <remarks></remarks>
    Public wReserved As Short
    ''' <summary>
    ''' Number of heads
    ''' </summary>
    ''' <remarks></remarks>
    Public wNumHeads As Short
    ''' <summary>
    ''' Number of unformatted bytes per track
    ''' </summary>
    ''' <remarks></remarks>
    Public wBytesPerTrack As Short
    ''' <summary>
    ''' Number of unformatted bytes per sector
    ''' </summary>
    ''' <remarks></remarks>
    Public wBytesPerSector As Short
    ''' <summary>
    ''' Number of sectors per track
    ''' </summary>
    ''' <remarks></remarks>
    Public wSectorsPerTrack As Short
    ''' <summary>
    ''' Vendor unique
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
    Public wVendorUnique As Short()
    ''' <summary>
    ''' Serial number
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=20)>
    Public sSerialNumber As String
    ''' <summary>
    ''' Buffer type
    ''' </summary>
    ''' <remarks></remarks>
    Public wBufferType As Short
    ''' <summary>
    ''' Buffer size 
    ''' </summary>
    ''' <remarks></remarks>
    Public wBufferSize As Short
    ''' <summary>
    ''' ECC size
    ''' </summary>
    ''' <remarks></remarks>
    Public wECCSize As Short
    ''' <summary>
    ''' Firmware version
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
    Public sFirmwareRev As Byte()
    ''' <summary>
    ''' Model number 
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=40)>
    Public sModelNumber As String
    ''' <summary>
    ''' more vendor unique
    ''' </summary>
    ''' <remarks></remarks>
    Public wMoreVendorUnique As Short
    ''' <summary>
    ''' double word tranfers
    ''' </summary>
    ''' <remarks></remarks>
    Public wDoubleWordIO As Short
    ''' <summary>
    ''' Capabilities 
    ''' </summary>
    ''' <remarks></remarks>
    Public wCapabilities As Short
    ''' <summary> reserved </summary>
    Public wReserved1 As Short
    ''' <summary>
    ''' PIO timing
    ''' </summary>
    ''' <remarks></remarks>
    Public wPIOTiming As Short
    ''' <summary>
    ''' DMA timing
    ''' </summary>
    ''' <remarks></remarks>
    Public wDMATiming As Short
    ''' <summary>
    ''' BS
    ''' </summary>
    ''' <remarks></remarks>
    Public wBS As Short
    ''' <summary>
    ''' Number of current cylinders
    ''' </summary>
    ''' <remarks></remarks>
    Public wNumCurrentCyls As Short
    ''' <summary>
    ''' Number of current heads
    ''' </summary>
    ''' <remarks></remarks>
    Public wNumCurrentHeads As Short
    ''' <summary>
    ''' Number of current sectors
    ''' </summary>
    ''' <remarks></remarks>
    Public wNumCurrentSectorsPerTrack As Short
    ''' <summary>
    ''' Current capacity in sectors
    ''' </summary>
    ''' <remarks></remarks>
    Public ulCurrentSectorCapacity As Integer
    ''' <summary>
    ''' Muiltiple sector stuff
    ''' </summary>
    ''' <remarks></remarks>
    Public wMultSectorStuff As Short
    ''' <summary>
    ''' Total number of sectors
    ''' </summary>
    ''' <remarks></remarks>
    Public ulTotalAddressableSectors As Integer
    ''' <summary>
    ''' Single word DMA info
    ''' </summary>
    ''' <remarks></remarks>
    Public wSingleWordDMA As Short
    ''' <summary>
    ''' Multi word DMA info 
    ''' </summary>
    ''' <remarks></remarks>
    Public wMultiWordDMA As Short
    ''' <summary>
    ''' Reserved
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=127)>
    Public bReserved As Byte()
End Structure
Friend Enum Registration_Type As Integer
    Trial = 0
    Expired = 1
End Enum
''' <summary>
''' Send command in parameters
''' </summary>
''' <remarks></remarks>
<StructLayout(LayoutKind.Sequential)>
Friend Structure SENDCMDINPARAMS
    ''' <summary>
    ''' Buffer size in bytes
    ''' </summary>
    ''' <remarks></remarks>
    Public cBufferSize As Integer
    ''' <summary>
    ''' array of registers
    ''' </summary>
    ''' <remarks></remarks>
    Public bFeaturesReg As Byte
    ''' <summary>
    ''' Number of sectors needed
    ''' </summary>
    ''' <remarks></remarks>
    Public bSectorCountReg As Byte
    ''' <summary>
    ''' Sector Number Register
    ''' </summary>
    ''' <remarks></remarks>
    Public bSectorNumberReg As Byte
    ''' <summary>
    ''' Cylinder low register
    ''' </summary>
    ''' <remarks></remarks>
    Public bCylLowReg As Byte
    ''' <summary>
    ''' Cylinder high register
    ''' </summary>
    ''' <remarks></remarks>
    Public bCylHighReg As Byte
    ''' <summary>
    ''' Drive head register
    ''' </summary>
    ''' <remarks></remarks>
    Public bDriveHeadReg As Byte
    ''' <summary>
    ''' Actual IDE command
    ''' </summary>
    ''' <remarks></remarks>
    Public bCommandReg As Byte
    ''' <summary>
    ''' reserved
    ''' </summary>
    ''' <remarks></remarks>
    Public bReserved As Byte
    ''' <summary>
    ''' Physical drive number to send command to
    ''' </summary>
    ''' <remarks></remarks>
    Public bDriveNumber As Byte
    ''' <summary>
    ''' reserved [2] 
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
    Public bReserved1 As Byte()
    ''' <summary>
    ''' reserved [3]
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
    Public dwReserved As Integer()
    ''' <summary>
    ''' Input buffer
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public bBuffer As Byte()
End Structure
''' <summary>
''' Structure returned by PhysicalDrive IOCTL for SMART cmd
''' </summary>
''' <remarks></remarks>
<StructLayout(LayoutKind.Sequential)>
Friend Structure SENDCMDOUTPARAMS
    ''' <summary>
    ''' Size of bBuffer in bytes
    ''' </summary>
    ''' <remarks></remarks>
    Public cBufferSize As Integer
    ''' <summary>
    ''' Driver status structure
    ''' </summary>
    ''' <remarks></remarks>
    Public bDriverError As Byte
    Public bIDEStatus As Byte
    ''' <summary>
    ''' reserved
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public bReserved As Byte()
    ''' <summary>
    ''' reserved DWORD
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public dwReserved As Integer()
    ''' <summary>
    ''' Buffer holding IDEinfo or SMART data etc.
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1)>
    Public pBuffer As Byte()
End Structure
''' <summary>
''' GetVersonOutParams structure
''' </summary>
''' <remarks></remarks>
<StructLayout(LayoutKind.Sequential)>
Friend Structure GETVERSIONOUTPARAMS
    ''' <summary>
    ''' Binary driver version
    ''' </summary>
    ''' <remarks></remarks>
    Public bVersion As Byte
    ''' <summary>
    ''' Binary driver revision
    ''' </summary>
    ''' <remarks></remarks>
    Public bRevision As Byte
    ''' <summary>
    ''' Not used
    ''' </summary>
    ''' <remarks></remarks>
    Public bReserved As Byte
    ''' <summary>
    ''' Bit map of IDE devices
    ''' </summary>
    ''' <remarks></remarks>
    Public bIDEDeviceMap As Byte
    ''' <summary> Bit mapped capabilities </summary>
    Public fCapabilities As Integer
    ''' <summary>
    ''' DWORD reserved
    ''' </summary>
    ''' <remarks></remarks>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
    Public dwReserved As Integer()
End Structure
#End Region
