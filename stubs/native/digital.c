/* Stand-in for Digital.dll (the board's digital IO): its state is digital.txt, with the output
 * the program wrote and the input that it reads. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "digital.txt"

int ProxDigital_Initial(void)
{
    set_value(FILE_NAME, "initial", "1");
    return 1;
}

int64_t ProxDigital_Set(int16_t hex_value)
{
    set_number(FILE_NAME, "output", "0x%04llX", (uint16_t)hex_value);
    return 1;
}

int64_t ProxDigital_Get(void)
{
    return (int64_t)get_value(FILE_NAME, "input", 0);
}
