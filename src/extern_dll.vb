' Declares native entry points for watchdog, digital and GPIO lines, cash drawers, port and
' physical-memory access and hardware monitoring, plus three shared integer fields. Each Declare
' binds lazily: the DLL is loaded and the export resolved on the first call, so a missing DLL or
' export shows up as an exception at that call, not at startup. Declares that name no charset
' marshal strings as ANSI, and Boolean returns are read as 4-byte Win32 BOOL values.
Option Explicit On
Option Strict On

Module extern_dll
    ''' <summary>
    ''' Module fields are global to the whole program and start at zero; nothing in this module
    ''' reads or writes them.
    ''' </summary>
    Public process_index As Integer
    Public processGPIO_index As Integer
    Public SetPort_value As Long
    Declare Function SetMinSec Lib "WatchDog.dll" (ByVal kind As Short) As Boolean
    Declare Function Getwatchdog Lib "WatchDog.dll" () As Short
    Declare Function Stopwatchdog Lib "WatchDog.dll" () As Boolean
    Declare Function Setwatchdog Lib "WatchDog.dll" (ByVal value As Short) As Boolean
    Declare Function RecountWatchdog Lib "WatchDog.dll" () As Boolean

    Declare Function ProxDigital_Initial Lib "Digital.dll" () As Boolean
    Declare Function ProxDigital_Set Lib "Digital.dll" (ByVal hex_value As Short) As Long
    Declare Function ProxDigital_SingleSet Lib "Digital.dll" (ByVal Pin_number As Integer, ByVal hilow_value As Short) As Long
    Declare Function ProxDigital_Get Lib "Digital.dll" () As Long

    Declare Function ProxGPIO_Initial Lib "GPIO.dll" () As Boolean
    Declare Function ProxGPIO_SetPort Lib "GPIO.dll" (ByVal direct As Long) As Boolean
    Declare Function ProxGPIO_Set Lib "GPIO.dll" (ByVal dout_value As Long) As Boolean
    Declare Function ProxGPIO_Get Lib "GPIO.dll" () As Long

    ''' <summary>
    ''' The byte array is blittable, so it is pinned and passed as a pointer to its first element,
    ''' and any writes by the native side land in the caller's array.
    ''' </summary>
    Declare Unicode Function Initial_XML Lib "multilangXML.dll" (ByVal buffer() As Byte, ByVal nID As Integer, ByVal com_type As Integer) As Byte
    Declare Function fnPxCashDrawerOpen Lib "CashDrawer.dll" (ByVal num_drawer As Short) As Boolean
    Declare Function Initial_CashDrawer Lib "CashDrawer.dll" () As Boolean
    Declare Function fnPxGetCashDrawerStatus Lib "CashDrawer.dll" (ByVal num_drawer As Short) As Boolean

    Declare Function GetPhysLong Lib "WinIo.dll" (ByVal PhysAddr As Long, ByRef PhysVal As Long) As Boolean
    Declare Function SetPhysLong Lib "WinIo.dll" (ByVal PhysAddr As IntPtr, ByVal PhysVal As Integer) As Boolean
    ''' <summary>
    ''' PortVal is ByRef, so the native side writes the value it reads into the caller's variable.
    ''' </summary>
    Declare Function GetPortVal Lib "WinIo.dll" (ByVal PortAddr As Integer, ByRef PortVal As Integer, ByVal bSize As Byte) As Boolean
    Declare Function SetPortVal Lib "WinIo.dll" (ByVal PortAddr As Integer, ByVal PortVal As Integer, ByVal bSize As Byte) As Boolean
    Declare Function InitializeWinIo Lib "WinIo.dll" () As Boolean ' call this everytime before you call the port operation
    Declare Function ShutdownWinIo Lib "WinIo.dll" () As Boolean ' call this at the end of the port operation
    Declare Function InstallWinIoDriver Lib "WinIo.dll" (ByVal DriverPath As String, ByVal Mode As Integer) As Boolean ' not necessary for WinNT 5.1, Win9x series
    Declare Function RemoveWinIoDriver Lib "WinIo.dll" () As Boolean ' not necessary for WinNT 5.1, Win9x series

    Declare Function XPE_ReStart Lib "ewfapi.dll" () As Boolean

    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Long)

    ''' <summary>
    ''' These three return Single, so each reading comes back as a 32-bit float chosen by the Short
    ''' type code passed in.
    ''' </summary>
    Declare Unicode Function ProxHWMGetVoltage Lib "Hardware Monitor.dll" (ByVal VoltType As Short) As Single
    Declare Unicode Function ProxHWMGetFanSpeed Lib "Hardware Monitor.dll" (ByVal fanType As Short) As Single
    Declare Unicode Function ProxHWMGetTemperature Lib "Hardware Monitor.dll" (ByVal tempType As Short) As Single

    ' Ibutton API
    Declare Function Decode_Ibutton_Process Lib "IbuttonAPI.dll" (ByVal buffer() As Short) As Boolean

End Module
