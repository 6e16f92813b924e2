/* Stands in for kernel32.dll: LoadLibraryA/FreeLibrary (a resource DLL "X.dll" is read from the string table
   "X.rc" in the current directory or a PATH directory), GetPrivateProfileSectionA, WritePrivateProfileStringA,
   DeleteFileA. Paths may use '\'. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>
#include <unistd.h>
#include "win32.h"

char *w32_path(const char *p)
{
    char *s = strdup(p ? p : ""), *c;
    for (c = s; *c; c++) if (*c == '\\') *c = '/';
    while (c > s && c[-1] == ' ') *--c = 0; /* Windows drops trailing spaces (fixed-length string buffers) */
    return s;
}

static char *trim(char *s)
{
    char *e = s + strlen(s);
    while (*s && isspace((unsigned char)*s)) s++;
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* Calls each(line) for every entry of [sec] in file order; -1 when the file or the section is missing. */
int w32_section(const char *file, const char *sec, int (*each)(const char *line, void *arg), void *arg)
{
    char *path = w32_path(file), buf[4096], *l;
    FILE *f = fopen(path, "r");
    int in = 0, found = -1;
    free(path);
    if (!f) return -1;
    while (fgets(buf, sizeof buf, f)) {
        l = trim(buf);
        if (*l == '[') {
            char *e = strchr(l, ']');
            if (e) *e = 0;
            in = !strcasecmp(l + 1, sec);
            if (in) found = 0;
        } else if (in && *l && *l != ';' && each(l, arg)) break;
    }
    fclose(f);
    return found;
}

struct sect { char *buf; int size, len; };

static int addline(const char *line, void *arg)
{
    struct sect *s = arg;
    int n = strlen(line);
    if (s->len + n + 2 > s->size) n = s->size - s->len - 2;
    if (n <= 0) return 1;
    memcpy(s->buf + s->len, line, n);
    s->len += n;
    s->buf[s->len++] = 0;
    return 0;
}

int GetPrivateProfileSectionA(const char *app, char *buf, int size, const char *file)
{
    struct sect s = { buf, size, 0 };
    if (size < 2) return 0;
    w32_section(file, app, addline, &s);
    buf[s.len] = 0;
    if (!s.len) buf[1] = 0;
    return s.len;
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *val, const char *file)
{
    char *path = w32_path(file), *text, *p, *e, *l, *from = NULL, *to = NULL;
    FILE *f = fopen(path, "r");
    size_t n = 0, alen = strlen(app), klen = strlen(key);
    int in = 0, ok;
    if (f) { fseek(f, 0, SEEK_END); n = ftell(f); rewind(f); }
    text = malloc(n + 1);
    n = f ? fread(text, 1, n, f) : 0;
    text[n] = 0;
    if (f) fclose(f);
    for (p = text; *p; p = e) {
        e = strchr(p, '\n'); e = e ? e + 1 : p + strlen(p);
        for (l = p; *l == ' ' || *l == '\t'; l++);
        if (*l == '[') {
            if (in) break;
            if ((in = !strncasecmp(l + 1, app, alen) && l[alen + 1] == ']')) from = to = e;
        } else if (in && !strncasecmp(l, key, klen) && (l[klen] == '=' || l[klen] == ' ')) { from = p; to = e; break; }
        else if (in && !isspace((unsigned char)*l) && *l) from = to = e;
    }
    f = fopen(path, "w");
    free(path);
    if (!f) { free(text); return 0; }
    if (!from) fprintf(f, "%s%s[%s]\n%s=%s\n", text, n && text[n - 1] != '\n' ? "\n" : "", app, key, val);
    else fprintf(f, "%.*s%s%s=%s\n%s", (int)(from - text), text, from > text && from[-1] != '\n' ? "\n" : "", key, val, to);
    ok = !fclose(f);
    free(text);
    return ok;
}

int DeleteFileA(const char *file)
{
    char *path = w32_path(file);
    int ok = unlink(path) == 0;
    free(path);
    return ok;
}

/* Resource modules: entries "id text" from STRINGTABLE blocks and "id BITMAP file" lines. */
struct entry { int id, bitmap; char *text; };
struct module { struct entry *e; int n; };
static struct module mods[16];

/* The text of a quoted .rc string ("" is a quote, \\ \n \t escapes); a bitmap file becomes a path from dir. */
static char *unquote(char *s, const char *dir, int bitmap)
{
    char *o = malloc(strlen(s) + strlen(dir) + 2), *d = o, *t;
    for (s++; *s && (*s != '"' || s[1] == '"'); s++) {
        int esc = *s == '\\' && s[1];
        if (*s == '"' || esc) s++;
        *d++ = esc && *s == 'n' ? '\n' : esc && *s == 't' ? '\t' : *s;
    }
    *d = 0;
    if (!bitmap) return o;
    t = w32_path(o);
    if (*t == '/') { free(o); return t; }
    sprintf(o, "%s/%s", dir, t);
    free(t);
    return o;
}

static int load_rc(FILE *f, const char *path, struct module *m)
{
    char buf[4096], *l, *q, dir[4096], *slash;
    int table = 0;
    snprintf(dir, sizeof dir, "%s", path);
    slash = strrchr(dir, '/');
    if (slash) *slash = 0; else strcpy(dir, ".");
    while (fgets(buf, sizeof buf, f)) {
        l = trim(buf);
        if (!strcasecmp(l, "STRINGTABLE")) table = 1;
        else if (!strcasecmp(l, "END")) table = 0;
        else if (isdigit((unsigned char)*l) && (q = strchr(l, '"'))) {
            int bitmap = !table;
            if (bitmap && !strstr(l, "BITMAP")) continue;
            m->e = realloc(m->e, (m->n + 1) * sizeof *m->e);
            m->e[m->n].id = atoi(l);
            m->e[m->n].bitmap = bitmap;
            m->e[m->n++].text = unquote(q, dir, bitmap);
        }
    }
    return m->n > 0;
}

int LoadLibraryA(const char *name)
{
    char *n = w32_path(name), *base = strrchr(n, '/'), *dot, path[4096], *paths, *dir;
    FILE *f = NULL;
    int h;
    base = base ? base + 1 : n;
    dot = strrchr(base, '.');
    if (dot && !strcasecmp(dot, ".dll")) strcpy(dot, ".rc");
    for (h = 0; h < 16 && mods[h].n; h++);
    if (h == 16) { free(n); return 0; }
    snprintf(path, sizeof path, "%s", n);
    f = fopen(path, "r");
    if (!f && base == n && getenv("PATH")) {
        paths = strdup(getenv("PATH"));
        for (dir = strtok(paths, ":"); dir && !f; dir = strtok(NULL, ":")) {
            snprintf(path, sizeof path, "%s/%s", dir, base);
            f = fopen(path, "r");
        }
        free(paths);
    }
    free(n);
    if (!f) return 0;
    n = realpath(path, NULL);
    if (!load_rc(f, n ? n : path, &mods[h])) h = -1;
    free(n);
    fclose(f);
    return h + 1;
}

int FreeLibrary(int h)
{
    struct module *m = h > 0 && h <= 16 ? &mods[h - 1] : NULL;
    if (!m || !m->n) return 0;
    while (m->n) free(m->e[--m->n].text);
    free(m->e);
    m->e = NULL;
    return 1;
}

const char *w32_res(int h, int id, int bitmap)
{
    int i;
    if (h < 1 || h > 16) return NULL;
    for (i = 0; i < mods[h - 1].n; i++)
        if (mods[h - 1].e[i].id == id && mods[h - 1].e[i].bitmap == bitmap) return mods[h - 1].e[i].text;
    return NULL;
}
