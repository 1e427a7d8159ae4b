/* Stand-in for the Windows DLL kernel32, which Mono on Linux does not have: built as
   libkernel32.so beside IE.exe, it holds the one member that IniMod calls. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *trim(char *s)
{
    char *end = s + strlen(s);
    while (isspace((unsigned char)*s)) s++;
    while (end > s && isspace((unsigned char)end[-1])) end--;
    *end = '\0';
    return s;
}

/* Copies the value of key in [section] of file into buffer, cut to size - 1 characters
   and closed by a zero, or def where the file, the section or the key is absent;
   returns the number of characters copied. */
int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buffer, int size, const char *file)
{
    const char *found = def;
    char *line = NULL, *value = NULL;
    size_t cap = 0;
    int inside = 0, length;
    FILE *f = fopen(file, "r");

    if (f) {
        while (!value && getline(&line, &cap, f) != -1) {
            char *text = trim(line), *sign;
            if (*text == '[') {
                char *close = strchr(text, ']');
                if (close) *close = '\0';
                inside = strcasecmp(trim(text + 1), section) == 0;
            } else if (inside && (sign = strchr(text, '=')) != NULL) {
                *sign = '\0';
                if (strcasecmp(trim(text), key) == 0)
                    value = trim(sign + 1);
            }
        }
        fclose(f);
        if (value) found = value;
    }
    length = (int)strlen(found);
    if (length > size - 1) length = size - 1;
    memcpy(buffer, found, length);
    buffer[length] = '\0';
    free(line);
    return length;
}
