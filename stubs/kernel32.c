/* Stand-in for the two kernel32.dll functions that CIniClass calls, GetPrivateProfileStringA and
 * GetPrivateProfileIntA, for Mono on systems without Windows. Built as libkernel32.so beside
 * CommandManager.exe when the build is not on Windows. It reads the named file on every call. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *trim(char *s)
{
    char *end;
    while (*s == ' ' || *s == '\t') s++;
    end = s + strlen(s);
    while (end > s && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\r' || end[-1] == '\n')) end--;
    *end = '\0';
    return s;
}

/* The value of the first key named key in section, without its quotes, or NULL; the caller frees it. */
static char *find_value(const char *section, const char *key, const char *file_name)
{
    FILE *file = section != NULL ? fopen(file_name, "r") : NULL;
    char *line = NULL, *text, *equals, *value = NULL;
    size_t capacity = 0, length;
    int in_section = 0;

    if (file == NULL) return NULL;
    while (value == NULL && getline(&line, &capacity, file) != -1) {
        text = trim(line);
        length = strlen(text);
        if (text[0] == '[' && text[length - 1] == ']') {
            text[length - 1] = '\0';
            in_section = strcasecmp(trim(text + 1), section) == 0;
        } else if (in_section && (equals = strchr(text, '=')) != NULL) {
            *equals = '\0';
            if (strcasecmp(trim(text), key) == 0) {
                text = trim(equals + 1);
                length = strlen(text);
                if (length >= 2 && (text[0] == '"' || text[0] == '\'') && text[length - 1] == text[0]) {
                    text[length - 1] = '\0';
                    text++;
                }
                value = strdup(text);
            }
        }
    }
    free(line);
    fclose(file);
    return value;
}

unsigned int GetPrivateProfileStringA(const char *lpAppName, const char *lpKeyName, const char *lpDefault,
                                      char *lpReturnedString, unsigned int nSize, const char *lpFileName)
{
    char *value = find_value(lpAppName, lpKeyName, lpFileName);
    const char *text = value != NULL ? value : lpDefault;
    size_t length = strlen(text);

    if (length > nSize - 1) length = nSize - 1;
    memcpy(lpReturnedString, text, length);
    lpReturnedString[length] = '\0';
    free(value);
    return (unsigned int)length;
}

unsigned int GetPrivateProfileIntA(const char *lpAppName, const char *lpKeyName, int nDefault, const char *lpFileName)
{
    char *value = find_value(lpAppName, lpKeyName, lpFileName);
    int result = value != NULL ? (int)strtol(value, NULL, 10) : nDefault;

    free(value);
    return (unsigned int)result;
}
