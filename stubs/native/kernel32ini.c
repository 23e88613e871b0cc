/* Stands in for KERNEL32's private-profile (INI file) functions, which cls_Log calls through
 * DllImport("KERNEL32.DLL"); the program's app.config maps that name to this library.
 * It reads and writes real INI files: "[section]" lines, then "key=value" lines.
 *
 * Mono on Linux marshals the strings as UTF-8: the writer (no CharSet: Ansi) and the readers
 * (CharSet.Auto, which is Ansi off Windows) alike, and looks up the plain names first, so
 * Japanese sections, keys and values round-trip. The StringBuilder buffer is nSize bytes here.
 * Section and key names compare without regard to ASCII case; spaces around them and around
 * values are ignored on reading. "\" in the file path becomes "/". */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *unix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; p && *c; c++)
        if (*c == '\\') *c = '/';
    return p;
}

/* Whole file as text (empty when missing); NULL on failure to allocate. */
static char *read_all(const char *path, size_t *len)
{
    FILE *f = fopen(path, "rb");
    char *buf = NULL;
    size_t cap = 0, n = 0, r;
    *len = 0;
    if (!f) return calloc(1, 1);
    do {
        if (n + 4096 + 1 > cap) {
            char *nb = realloc(buf, cap = (n + 4096 + 1) * 2);
            if (!nb) { free(buf); fclose(f); return NULL; }
            buf = nb;
        }
        r = fread(buf + n, 1, 4096, f);
        n += r;
    } while (r > 0);
    fclose(f);
    buf[n] = 0;
    *len = n;
    return buf;
}

/* The line [*s, *e) without its end and surrounding blanks. */
static void trim(const char **s, const char **e)
{
    while (*s < *e && isspace((unsigned char)**s)) (*s)++;
    while (*e > *s && isspace((unsigned char)(*e)[-1])) (*e)--;
}

static int same(const char *s, const char *e, const char *name)
{
    size_t n = strlen(name);
    return (size_t)(e - s) == n && strncasecmp(s, name, n) == 0;
}

/* Finds key in section. Sets *line_at and *line_end to the key's line (or 0), *sect_end to the end of
 * the section's last non-blank line (or 0 when the section is missing); returns the value span. */
static int find(const char *buf, const char *app, const char *key, const char **line_at,
                const char **line_end, const char **sect_end, const char **vs, const char **ve)
{
    const char *p = buf;
    int in = 0;
    *line_at = *line_end = *sect_end = NULL;
    while (*p) {
        const char *ls = p, *le = strchr(p, '\n'), *s, *e;
        if (!le) le = p + strlen(p);
        p = *le ? le + 1 : le;
        s = ls; e = le;
        trim(&s, &e);
        if (s < e && *s == '[') {
            const char *ns = s + 1, *ne = memchr(ns, ']', e - ns);
            if (!ne) ne = e;
            trim(&ns, &ne);
            in = same(ns, ne, app);
            if (in) *sect_end = p;
            continue;
        }
        if (!in || s == e) continue;
        *sect_end = p;
        {
            const char *eq = memchr(s, '=', e - s), *ks = s, *ke;
            if (!eq) continue;
            ke = eq;
            trim(&ks, &ke);
            if (key && same(ks, ke, key)) {
                *vs = eq + 1; *ve = e;
                trim(vs, ve);
                *line_at = ls; *line_end = p;
                return 1;
            }
        }
    }
    return 0;
}

int WritePrivateProfileString(const char *app, const char *key, const char *value, const char *file)
{
    char *path, *buf;
    const char *at, *end, *sect, *vs, *ve;
    size_t len;
    FILE *f;
    int ok;
    if (!app || !key || !value || !file) return 0;
    path = unix_path(file);
    buf = path ? read_all(path, &len) : NULL;
    if (!buf) { free(path); return 0; }
    find(buf, app, key, &at, &end, &sect, &vs, &ve);
    f = fopen(path, "wb");
    free(path);
    if (!f) { free(buf); return 0; }
    if (at) {                     /* replace the key's line */
        fwrite(buf, 1, at - buf, f);
        fprintf(f, "%s=%s\r\n", key, value);
        fputs(end, f);
    } else if (sect) {            /* add the key at the end of its section */
        fwrite(buf, 1, sect - buf, f);
        if (sect > buf && sect[-1] != '\n') fputs("\r\n", f);
        fprintf(f, "%s=%s\r\n", key, value);
        fputs(sect, f);
    } else {                      /* add the section at the end of the file */
        fputs(buf, f);
        if (len > 0 && buf[len - 1] != '\n') fputs("\r\n", f);
        fprintf(f, "[%s]\r\n%s=%s\r\n", app, key, value);
    }
    ok = ferror(f) == 0;
    ok = fclose(f) == 0 && ok;
    free(buf);
    return ok;
}

/* Copies the value (or the default) into out, at most size-1 bytes, not splitting a UTF-8
 * character; returns the number of bytes copied. */
unsigned GetPrivateProfileString(const char *app, const char *key, const char *def, char *out,
                                 unsigned size, const char *file)
{
    char *path, *buf = NULL;
    const char *at, *end, *sect, *vs = NULL, *ve = NULL;
    size_t len, n;
    if (!out || size == 0) return 0;
    path = file ? unix_path(file) : NULL;
    if (path) buf = read_all(path, &len);
    free(path);
    if (!(buf && app && key && find(buf, app, key, &at, &end, &sect, &vs, &ve))) {
        vs = def ? def : "";
        ve = vs + strlen(vs);
    }
    n = (size_t)(ve - vs);
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && ((unsigned char)vs[n] & 0xC0) == 0x80) n--;
    }
    memcpy(out, vs, n);
    out[n] = 0;
    free(buf);
    return (unsigned)n;
}

/* The number at the start of the value; def only when the key is missing. */
unsigned GetPrivateProfileInt(const char *app, const char *key, int def, const char *file)
{
    char value[64];
    GetPrivateProfileString(app, key, "\n", value, sizeof value, file);
    if (strcmp(value, "\n") == 0) return (unsigned)def;
    return (unsigned)strtol(value, NULL, 10);
}

