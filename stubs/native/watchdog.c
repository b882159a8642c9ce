/* Stand-in for WatchDog.dll (the board's watchdog timer): its state is watchdog.txt. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "watchdog.txt"

int SetMinSec(int16_t kind)
{
    set_value(FILE_NAME, "unit", kind == 2 ? "min" : "sec");
    return 1;
}

int Setwatchdog(int16_t value)
{
    set_number(FILE_NAME, "timeout", "%lld", value);
    set_value(FILE_NAME, "state", "running");
    return 1;
}

int RecountWatchdog(void)
{
    set_number(FILE_NAME, "recount", "%lld", (long long)get_value(FILE_NAME, "recount", 0) + 1);
    return 1;
}

int Stopwatchdog(void)
{
    set_value(FILE_NAME, "state", "stopped");
    return 1;
}
