/* Stand-in for GPIO.dll (the board's programmable GPIO): its state is gpio.txt, with the
 * direction and output the program wrote and the input that it reads. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "gpio.txt"

int ProxGPIO_Initial(void)
{
    set_value(FILE_NAME, "initial", "1");
    return 1;
}

int ProxGPIO_SetPort(int64_t direct)
{
    set_number(FILE_NAME, "direction", "0x%llX", direct);
    return 1;
}

int ProxGPIO_Set(int64_t dout_value)
{
    set_number(FILE_NAME, "output", "0x%llX", dout_value);
    return 1;
}

int64_t ProxGPIO_Get(void)
{
    return (int64_t)get_value(FILE_NAME, "input", 0);
}
