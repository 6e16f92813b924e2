/* Stands in for BrirevanJkf.dll, the maker's NC-file converters: each converts the named file into
   <ASISSystemRoot>\Temp\<name without extension>.DEF (ASISSystemRoot from the registry). The stand-in takes the
   NC file as already being in .DEF form and copies it. Returns 1 when done, 0 on failure. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include "win32.h"

int RegOpenKeyExA(unsigned hkey, const char *sub, int opts, int sam, int *result);
int RegQueryValueExA(int hkey, const char *name, int *reserved, int *type, char *data, int *len);

short w32_jkf(const char *file)
{
    char root[1024], out[4096], buf[8192], *src = w32_path(file), *base = strrchr(src, '/'), *dot;
    int h, len = sizeof root, type, ok = 0;
    size_t n;
    FILE *in, *o;
    base = base ? base + 1 : src;
    dot = strrchr(base, '.');
    if (RegOpenKeyExA(0x80000002u, "SOFTWARE\\CYDABEXNetwork\\COMMON\\SystemInformation", 0, 0x20019, &h) ||
        RegQueryValueExA(h, "ASISSystemRoot", NULL, &type, root, &len) || !(in = fopen(src, "rb"))) { free(src); return 0; }
    snprintf(out, sizeof out, "%s/Temp/%.*s.DEF", root, (int)(dot > base ? dot - base : (int)strlen(base)), base);
    free(src);
    src = w32_path(out);
    if ((o = fopen(src, "wb"))) {
        while ((n = fread(buf, 1, sizeof buf, in)) > 0) fwrite(buf, 1, n, o);
        ok = !fclose(o);
    }
    fclose(in);
    free(src);
    return ok;
}

short BrirevanJkf_FS16(const char *file) { return w32_jkf(file); }
short BrirevanJkf_AMNC(const char *file) { return w32_jkf(file); }
short BrirevanJkf_AMNC_F(const char *file) { return w32_jkf(file); }
short BrirevanJkf_AMNC_F_JKA(const char *file) { return w32_jkf(file); }
