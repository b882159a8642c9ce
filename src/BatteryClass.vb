' Declares managed entry points into the native SBS_Battery.dll so the rest of the program can
' call its exports directly. Each Shared function has an empty body, and the runtime binds it to
' the export named in EntryPoint on first call. A missing DLL or export therefore surfaces as
' DllNotFoundException or EntryPointNotFoundException at that call, not at startup. Apart from
' SMBUS_Initialization, no call takes arguments, so the export chosen alone decides which value
' comes back.
Imports System.Runtime.InteropServices

''' <summary>
''' Holds only Shared declarations and no fields, so nothing is kept between calls on the managed
''' side.
''' </summary>
Public Class BatteryClass
    'SMBUS Functions
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="SMBUS_Initialization", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function SMBUS_Initialization(ByVal Decive As Integer) As Boolean
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="RemainingCapacityAlarm")> _
    Public Shared Function RemainingCapacityAlarm() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="RemainingTimeAlarm")> _
    Public Shared Function RemainingTimeAlarm() As UInt32
    End Function

    ''' <summary>
    ''' With a Byte return only the low eight bits of the native result are kept, so a native 0x0123
    ''' reads as 35. The same holds for SpecificationInfo and SerialNumber.
    ''' </summary>
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="BatteryMode")> _
    Public Shared Function BatteryMode() As Byte
    End Function

    ''' <summary>
    ''' AtRate is declared as a signed Integer, so a native value with the top bit set arrives
    ''' negative: 0xFFFFFF9C reads as -100, where a UInt32 declaration would give 4294967196.
    ''' </summary>
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AtRate")> _
    Public Shared Function AtRate() As Integer
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AtRateTimeToFull")> _
    Public Shared Function AtRateTimeToFull() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AtRateTimeToEmpty")> _
    Public Shared Function AtRateTimeToEmpty() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AtRateOK")> _
    Public Shared Function AtRateOK() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="Temperature")> _
    Public Shared Function Temperature() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="Voltage")> _
    Public Shared Function Voltage() As UInt32
    End Function

    ''' <summary>
    ''' Current and AverageCurrent are signed like AtRate, so the sign of the native value survives
    ''' marshaling.
    ''' </summary>
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="Current")> _
    Public Shared Function Current() As Integer
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AverageCurrent")> _
    Public Shared Function AverageCurrent() As Integer
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="MaxError")> _
    Public Shared Function MaxError() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="RelativeStateOfCharge")> _
    Public Shared Function RelativeStateOfCharge() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AbsoluteStateOfCharge")> _
    Public Shared Function AbsoluteStateOfCharge() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="RemainingCapacity")> _
    Public Shared Function RemainingCapacity() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="FullChargeCapacity")> _
    Public Shared Function FullChargeCapacity() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="RunTimeToEmpty")> _
    Public Shared Function RunTimeToEmpty() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AverageTimeToEmpty")> _
    Public Shared Function AverageTimeToEmpty() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="AverageTimeToFull")> _
    Public Shared Function AverageTimeToFull() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="ChargingCurrent")> _
    Public Shared Function ChargingCurrent() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="ChargingVoltage")> _
    Public Shared Function ChargingVoltage() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="BatteryStatus")> _
    Public Shared Function BatteryStatus() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="CycleCount")> _
    Public Shared Function CycleCount() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="DesignCapacity")> _
    Public Shared Function DesignCapacity() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="DesignVoltage")> _
    Public Shared Function DesignVoltage() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="SpecificationInfo")> _
    Public Shared Function SpecificationInfo() As Byte
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="ManufactureDate")> _
    Public Shared Function ManufactureDate() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="SerialNumber")> _
    Public Shared Function SerialNumber() As Byte
    End Function

    ''' <summary>
    ''' A String return is copied as ANSI text into a new managed String. The marshaler then frees
    ''' the native buffer with CoTaskMemFree, so the export must return memory from CoTaskMemAlloc.
    ''' DeviceName, DeviceChemistry, ManufacturerData and Authenticate follow the same rule.
    ''' </summary>
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="ManufacturerName")> _
    Public Shared Function ManufacturerName() As String
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="DeviceName")> _
    Public Shared Function DeviceName() As String
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="DeviceChemistry")> _
    Public Shared Function DeviceChemistry() As String
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="ManufacturerData")> _
    Public Shared Function ManufacturerData() As String
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="Authenticate")> _
    Public Shared Function Authenticate() As String
    End Function


    ''' <summary>
    ''' These are four separate exports, one per index 01 to 04, and none takes arguments. Reading
    ''' another index needs a further declaration with its own EntryPoint.
    ''' </summary>
    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="CellBoltage01")> _
    Public Shared Function CellBoltage01() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="CellBoltage02")> _
    Public Shared Function CellBoltage02() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="CellBoltage03")> _
    Public Shared Function CellBoltage03() As UInt32
    End Function

    <DllImportAttribute("SBS_Battery.dll", EntryPoint:="CellBoltage04")> _
    Public Shared Function CellBoltage04() As UInt32
    End Function

End Class
