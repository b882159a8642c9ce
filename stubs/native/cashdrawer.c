/* Stand-in for CashDrawer.dll (the cash drawer ports): cashdrawer.txt holds drawer1 and drawer2,
 * 1 for open, 0 for closed; a tester closes a drawer by setting it back to 0. */
#include <stdint.h>
#include "state.h"
#define FILE_NAME "cashdrawer.txt"

int fnPxCashDrawerOpen(int16_t num_drawer)
{
    char key[16];
    snprintf(key, sizeof key, "drawer%d", num_drawer);
    set_value(FILE_NAME, key, "1");
    return 1;
}

int fnPxGetCashDrawerStatus(int16_t num_drawer)
{
    char key[16];
    snprintf(key, sizeof key, "drawer%d", num_drawer);
    return get_value(FILE_NAME, key, 0) != 0;
}
