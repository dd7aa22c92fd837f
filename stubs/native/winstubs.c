/* Stand-in for two Windows DLL functions that the program calls and that cannot be had here:
   GV_GetNamedString of MultiCharts' GlobalVariable.dll and MoveFileA of kernel32.
   Mono maps both to this library through the dllmap entries in App.config.
   The global-variable store is shared across processes as the real one is: one file per name,
   holding the value, in the folder named by GV_STORE (default /tmp/gv_store). */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static char value[4096];

const char *GV_GetNamedString(const char *name, const char *errorCode)
{
    const char *dir = getenv("GV_STORE");
    char path[4096];
    FILE *f;
    size_t n = 0;

    snprintf(path, sizeof path, "%s/%s", dir && *dir ? dir : "/tmp/gv_store", name);
    f = fopen(path, "rb");
    if (f) {
        n = fread(value, 1, sizeof value - 1, f);
        fclose(f);
    } else {
        strncpy(value, errorCode ? errorCode : "", sizeof value - 1);
        n = strlen(value);
    }
    value[n] = 0;
    return value;
}

/* Windows paths use '\'; returns non-zero on success, as Win32 does. */
long MoveFileA(const char *from, const char *to)
{
    char a[4096], b[4096];
    char *p;

    strncpy(a, from, sizeof a - 1);
    a[sizeof a - 1] = 0;
    strncpy(b, to, sizeof b - 1);
    b[sizeof b - 1] = 0;
    for (p = a; *p; p++) if (*p == '\\') *p = '/';
    for (p = b; *p; p++) if (*p == '\\') *p = '/';
    return rename(a, b) == 0;
}
