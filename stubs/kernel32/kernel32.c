/*
 * Stand-in for the one function of the Windows library KERNEL32 that SrvApi calls,
 * GetPrivateProfileStringA, which reads a value from an INI file. Mono looks for it as
 * libKERNEL32.so in the program's folder.
 *
 * The section and the key are found case-insensitively, with the blanks around names and
 * values trimmed. The default is returned when the file, the section or the key is missing.
 * At most nSize - 1 characters are copied, then a NUL; the count copied is returned. A '\' in
 * the file name is read as '/'.
 */
#include <ctype.h>
#include <stdio.h>
#include <string.h>
#include <strings.h>

static char *trim(char *text)
{
    char *end;

    while (isspace((unsigned char)*text))
        text++;
    end = text + strlen(text);
    while (end > text && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return text;
}

int GetPrivateProfileStringA(const char *lpAppName, const char *lpKeyName, const char *lpDefault,
                             char *lpReturnedString, int nSize, const char *lpFileName)
{
    char path[4096], line[4096], *name, *equal;
    const char *value = lpDefault ? lpDefault : "";
    int inSection = 0, count;
    FILE *file;

    snprintf(path, sizeof path, "%s", lpFileName);
    for (name = path; *name; name++)
        if (*name == '\\')
            *name = '/';

    file = fopen(path, "r");
    if (file) {
        while (fgets(line, sizeof line, file)) {
            name = trim(line);
            if (*name == '[' && strchr(name, ']')) {
                *strchr(name, ']') = '\0';
                inSection = strcasecmp(trim(name + 1), lpAppName) == 0;
            } else if (inSection && (equal = strchr(name, '=')) != NULL) {
                *equal = '\0';
                if (strcasecmp(trim(name), lpKeyName) == 0) {
                    value = trim(equal + 1);
                    break;
                }
            }
        }
        fclose(file);
    }

    if (nSize <= 0)
        return 0;
    count = (int)strlen(value);
    if (count > nSize - 1)
        count = nSize - 1;
    memmove(lpReturnedString, value, count);
    lpReturnedString[count] = '\0';
    return count;
}
