/* Stand-in for multilangXML.dll: reads the field com_type of Initial.xml in the working folder,
 * <Field ID="com_type">text</Field>, into buffer, one byte a character; the monitor labels
 * (451-460, 470-472, 480-481) two bytes a character, low byte first; a zero character ends it
 * where it is shorter than the buffer. Returns 1 when the field is there, else 0. The buffer is
 * taken to hold 101 bytes, as the callers' buffers do. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

uint8_t Initial_XML(uint8_t *buffer, int32_t nID, int32_t com_type)
{
    char key[32], *xml, *start, *end;
    long size;
    int wide = (com_type >= 451 && com_type <= 460) || (com_type >= 470 && com_type <= 472)
               || com_type == 480 || com_type == 481;
    int i, length, limit = wide ? 50 : 100;
    FILE *f = fopen("Initial.xml", "rb");
    if (!f)
        return 0;
    fseek(f, 0, SEEK_END);
    size = ftell(f);
    rewind(f);
    xml = calloc(size + 1, 1);
    fread(xml, 1, size, f);
    fclose(f);
    snprintf(key, sizeof key, "ID=\"%d\"", com_type);
    start = strstr(xml, key);
    if (!start || !(start = strchr(start, '>')) || !(end = strchr(++start, '<'))) {
        free(xml);
        return 0;
    }
    length = (int)(end - start) < limit ? (int)(end - start) : limit;
    for (i = 0; i < length; i++) {
        if (wide) {
            buffer[2 * i] = (uint8_t)start[i];
            buffer[2 * i + 1] = 0;
        } else
            buffer[i] = (uint8_t)start[i];
    }
    if (length < limit) /* a zero character ends the field */
        buffer[wide ? 2 * length : length] = buffer[wide ? 2 * length + 1 : length] = 0;
    free(xml);
    return 1;
}
