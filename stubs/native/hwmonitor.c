/* Stand-in for "Hardware Monitor.dll" (the board's sensor chip): the readings come from
 * hwmonitor.txt, as voltage1..voltage7, fan1, fan2, temp1 and temp2. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "hwmonitor.txt"

static float reading(const char *name, int16_t number)
{
    char key[32];
    snprintf(key, sizeof key, "%s%d", name, number);
    return (float)get_value(FILE_NAME, key, 0);
}

float ProxHWMGetVoltage(int16_t VoltType) { return reading("voltage", VoltType); }
float ProxHWMGetFanSpeed(int16_t fanType) { return reading("fan", fanType); }
float ProxHWMGetTemperature(int16_t tempType) { return reading("temp", tempType); }
