/* Shared by the device stand-ins: each keeps its device's state as "key=value" lines in one plain
 * text file in the working folder. What the program writes is set there; what it reads comes from
 * there, so a tester can change a reading while the program runs. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

/* The value of key (decimal or 0x hex), or dflt when the file or key is missing. */
static inline double get_value(const char *file, const char *key, double dflt)
{
    char line[256];
    size_t n = strlen(key);
    double value = dflt;
    FILE *f = fopen(file, "r");
    if (!f)
        return dflt;
    while (fgets(line, sizeof line, f))
        if (strncmp(line, key, n) == 0 && line[n] == '=')
            value = strtod(line + n + 1, NULL);
    fclose(f);
    return value;
}

/* Sets key to value, keeping the file's other lines. */
static inline void set_value(const char *file, const char *key, const char *value)
{
    char lines[64][256];
    int count = 0, i, found = 0;
    size_t n = strlen(key);
    FILE *f = fopen(file, "r");
    if (f) {
        while (count < 64 && fgets(lines[count], sizeof lines[count], f))
            count++;
        fclose(f);
    }
    for (i = 0; i < count; i++)
        if (strncmp(lines[i], key, n) == 0 && lines[i][n] == '=') {
            snprintf(lines[i], sizeof lines[i], "%s=%s\n", key, value);
            found = 1;
        }
    if (!found && count < 64)
        snprintf(lines[count++], sizeof lines[0], "%s=%s\n", key, value);
    f = fopen(file, "w");
    if (!f)
        return;
    for (i = 0; i < count; i++)
        fputs(lines[i], f);
    fclose(f);
}

static inline void set_number(const char *file, const char *key, const char *format, long long value)
{
    char text[64];
    snprintf(text, sizeof text, format, value);
    set_value(file, key, text);
}
