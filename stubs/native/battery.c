/* Stand-in for SBS_Battery.dll (a smart battery on the SMBus): battery.txt says whether the
 * battery answers (present=1) and holds each register under its function's name. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "battery.txt"

int SMBUS_Initialization(int32_t device)
{
    return get_value(FILE_NAME, "present", 0) != 0;
}

#define REGISTER(type, name) type name(void) { return (type)get_value(FILE_NAME, #name, 0); }
REGISTER(uint32_t, RemainingCapacityAlarm)
REGISTER(uint32_t, RemainingTimeAlarm)
REGISTER(uint8_t, BatteryMode)
REGISTER(int32_t, AtRate)
REGISTER(uint32_t, AtRateTimeToFull)
REGISTER(uint32_t, AtRateTimeToEmpty)
REGISTER(uint32_t, AtRateOK)
REGISTER(uint32_t, Temperature)
REGISTER(uint32_t, Voltage)
REGISTER(int32_t, Current)
REGISTER(int32_t, AverageCurrent)
REGISTER(uint32_t, MaxError)
REGISTER(uint32_t, RelativeStateOfCharge)
REGISTER(uint32_t, AbsoluteStateOfCharge)
REGISTER(uint32_t, RemainingCapacity)
REGISTER(uint32_t, FullChargeCapacity)
REGISTER(uint32_t, RunTimeToEmpty)
REGISTER(uint32_t, AverageTimeToEmpty)
REGISTER(uint32_t, AverageTimeToFull)
REGISTER(uint32_t, ChargingCurrent)
REGISTER(uint32_t, ChargingVoltage)
REGISTER(uint32_t, BatteryStatus)
REGISTER(uint32_t, CycleCount)
REGISTER(uint32_t, DesignCapacity)
REGISTER(uint32_t, DesignVoltage)
REGISTER(uint8_t, SpecificationInfo)
REGISTER(uint32_t, ManufactureDate)
REGISTER(uint8_t, SerialNumber)
REGISTER(uint32_t, CellBoltage01)
REGISTER(uint32_t, CellBoltage02)
REGISTER(uint32_t, CellBoltage03)
REGISTER(uint32_t, CellBoltage04)
