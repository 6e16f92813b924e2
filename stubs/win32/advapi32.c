/* Stands in for advapi32.dll: RegOpenKeyExA and RegQueryValueExA read the registry from the INI-style file named
   by WINREG_FILE, where a section is a full key path ([HKEY_LOCAL_MACHINE\SOFTWARE\...]) and lines are Name=value. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include "win32.h"

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_MORE_DATA 234
static char *keys[64];
static const char *roots[] = { "HKEY_CLASSES_ROOT", "HKEY_CURRENT_USER", "HKEY_LOCAL_MACHINE", "HKEY_USERS" };

static int any(const char *line, void *arg) { return 0; }

int RegOpenKeyExA(unsigned hkey, const char *sub, int opts, int sam, int *result)
{
    const char *file = getenv("WINREG_FILE"), *base;
    char *path;
    int i;
    if (hkey >= 0x80000000u && hkey <= 0x80000003u) base = roots[hkey - 0x80000000u];
    else if (hkey >= 1 && hkey <= 64 && keys[hkey - 1]) base = keys[hkey - 1];
    else return ERROR_FILE_NOT_FOUND;
    path = malloc(strlen(base) + strlen(sub ? sub : "") + 2);
    sprintf(path, sub && *sub ? "%s\\%s" : "%s", base, sub);
    if (!file || w32_section(file, path, any, NULL) < 0) { free(path); return ERROR_FILE_NOT_FOUND; }
    for (i = 0; i < 64 && keys[i] && strcasecmp(keys[i], path); i++);
    if (i == 64) { free(path); return ERROR_FILE_NOT_FOUND; }
    if (keys[i]) free(path); else keys[i] = path;
    *result = i + 1;
    return 0;
}

struct query { const char *name; char *value; };

static int match(const char *line, void *arg)
{
    struct query *q = arg;
    size_t n = strlen(q->name);
    if (strncasecmp(line, q->name, n) || line[n] != '=') return 0;
    q->value = strdup(line + n + 1);
    return 1;
}

int RegQueryValueExA(int hkey, const char *name, int *reserved, int *type, char *data, int *len)
{
    struct query q = { name ? name : "", NULL };
    int n, r = 0;
    if (hkey < 1 || hkey > 64 || !keys[hkey - 1]) return ERROR_FILE_NOT_FOUND;
    w32_section(getenv("WINREG_FILE"), keys[hkey - 1], match, &q);
    if (!q.value) return ERROR_FILE_NOT_FOUND;
    n = strlen(q.value) + 1;
    if (type) *type = 1;
    if (data && *len < n) r = ERROR_MORE_DATA;
    else if (data) memcpy(data, q.value, n);
    *len = n;
    free(q.value);
    return r;
}

/* Opened keys stay cached by path, so closing one changes nothing. */
int RegCloseKey(int hkey) { return 0; }
