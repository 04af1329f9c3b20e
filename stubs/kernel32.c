/*
 * Stand-in for the profile (INI file) functions of Windows' kernel32.dll, which Mono does not
 * have: GetPrivateProfileStringW, WritePrivateProfileStringW and GetPrivateProfileIntW, as tINI
 * calls them. App.config maps kernel32.dll to this library, built beside the exe.
 *
 * A file is "[section]" headers and "key=value" lines; names match without regard to case and
 * lines before the first section are left alone. A file that begins with the UTF-16 byte-order
 * mark is read and written as UTF-16LE, any other as UTF-8. tINI's Declare strings reach it as
 * UTF-8, as Mono marshals them; the string it returns goes back through a UTF-16 StringBuilder.
 * Every write goes straight to the file, so the all-null call that flushes has nothing to do.
 */
#include <iconv.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <wctype.h>

typedef uint16_t wchar16;

typedef struct {
    wchar16 **lines;   /* each line, without its line break, 0-terminated */
    int count;
    int utf16;         /* the file began with the byte-order mark */
} Profile;

static size_t wlen(const wchar16 *s) {
    size_t n = 0;
    while (s[n]) n++;
    return n;
}

static wchar16 *wdup(const wchar16 *s, size_t n) {
    wchar16 *d = malloc((n + 1) * sizeof(wchar16));
    memcpy(d, s, n * sizeof(wchar16));
    d[n] = 0;
    return d;
}

static int wspace(wchar16 c) { return c == ' ' || c == '\t' || c == '\r'; }

/* Converts n bytes between encodings; the result is 0-terminated (two zero bytes). */
static char *convert(const char *to, const char *from, const char *in, size_t n, size_t *outLen) {
    size_t size = n * 4 + 4, left = size;
    char *out = calloc(size, 1), *o = out, *i = (char *)in;
    iconv_t cd = iconv_open(to, from);
    iconv(cd, &i, &n, &o, &left);
    iconv_close(cd);
    *outLen = size - left;
    return out;
}

/* A UTF-8 string from Mono as UTF-16, or NULL for NULL. */
static wchar16 *wide(const char *s) {
    size_t n;
    return s ? (wchar16 *)convert("UTF-16LE", "UTF-8", s, strlen(s), &n) : NULL;
}

/* The file's path with backslashes as folder separators. */
static char *path_of(const char *file) {
    char *path = strdup(file);
    for (char *p = path; *p; p++)
        if (*p == '\\') *p = '/';
    return path;
}

static void load(Profile *pf, const char *file) {
    pf->lines = NULL;
    pf->count = 0;
    pf->utf16 = 0;
    char *path = path_of(file);
    FILE *f = fopen(path, "rb");
    free(path);
    if (!f) return;
    fseek(f, 0, SEEK_END);
    long size = ftell(f);
    fseek(f, 0, SEEK_SET);
    unsigned char *bytes = malloc(size + 2);
    size = (long)fread(bytes, 1, size, f);
    fclose(f);
    size_t n;
    wchar16 *text;
    if (size >= 2 && bytes[0] == 0xFF && bytes[1] == 0xFE) {
        pf->utf16 = 1;
        n = (size - 2) / 2;
        text = wdup((wchar16 *)(bytes + 2), n);
    } else {
        size_t bytesOut;
        text = (wchar16 *)convert("UTF-16LE", "UTF-8", (char *)bytes, size, &bytesOut);
        n = bytesOut / 2;
    }
    free(bytes);
    size_t start = 0;
    for (size_t i = 0; i <= n; i++) {
        if (i == n || text[i] == '\n') {
            if (i == n && start == n) break;
            size_t end = i;
            if (end > start && text[end - 1] == '\r') end--;
            pf->lines = realloc(pf->lines, (pf->count + 1) * sizeof(wchar16 *));
            pf->lines[pf->count++] = wdup(text + start, end - start);
            start = i + 1;
        }
    }
    free(text);
}

static int save(Profile *pf, const char *file) {
    size_t n = 0;
    for (int i = 0; i < pf->count; i++) n += wlen(pf->lines[i]) + 2;
    wchar16 *text = malloc((n + 1) * sizeof(wchar16)), *t = text;
    for (int i = 0; i < pf->count; i++) {
        size_t len = wlen(pf->lines[i]);
        memcpy(t, pf->lines[i], len * sizeof(wchar16));
        t += len;
        *t++ = '\r';
        *t++ = '\n';
    }
    char *path = path_of(file);
    FILE *f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(text);
        return 0;
    }
    if (pf->utf16) {
        fwrite("\xFF\xFE", 1, 2, f);
        fwrite(text, sizeof(wchar16), n, f);
    } else {
        size_t bytes;
        char *utf8 = convert("UTF-8", "UTF-16LE", (char *)text, n * 2, &bytes);
        fwrite(utf8, 1, bytes, f);
        free(utf8);
    }
    free(text);
    fclose(f);
    return 1;
}

static void unload(Profile *pf) {
    for (int i = 0; i < pf->count; i++) free(pf->lines[i]);
    free(pf->lines);
}

/* Whether s[0..n) with its spaces trimmed is name, without regard to case. */
static int same_name(const wchar16 *s, size_t n, const wchar16 *name) {
    while (n && wspace(*s)) s++, n--;
    while (n && wspace(s[n - 1])) n--;
    if (n != wlen(name)) return 0;
    for (size_t i = 0; i < n; i++)
        if (towlower(s[i]) != towlower(name[i])) return 0;
    return 1;
}

/* The line's "[section]" header after its leading spaces, or NULL where it is none. */
static const wchar16 *header_of(const wchar16 *l) {
    while (wspace(*l)) l++;
    return *l == '[' ? l : NULL;
}

/* The section's header line, or -1. */
static int find_section(Profile *pf, const wchar16 *section) {
    for (int i = 0; i < pf->count; i++) {
        const wchar16 *l = header_of(pf->lines[i]);
        if (!l) continue;
        size_t n = 0;
        while (l[1 + n] && l[1 + n] != ']') n++;
        if (same_name(l + 1, n, section)) return i;
    }
    return -1;
}

/* How many characters come before the line's '='. */
static size_t wcspan_eq(const wchar16 *l) {
    size_t n = 0;
    while (l[n] && l[n] != '=') n++;
    return n;
}

/* The key's line within the section that starts at line head, or -1; *end is set to the line
 * after the section's last non-blank line. */
static int find_key(Profile *pf, int head, const wchar16 *key, int *end) {
    *end = head + 1;
    for (int i = head + 1; i < pf->count && !header_of(pf->lines[i]); i++) {
        const wchar16 *l = pf->lines[i];
        size_t kn = wcspan_eq(l);
        if (l[kn] && same_name(l, kn, key)) return i;
        for (const wchar16 *p = l; *p; p++)
            if (!wspace(*p)) {
                *end = i + 1;
                break;
            }
    }
    return -1;
}

/* A "key=value" line from the key's first kn characters. */
static wchar16 *key_line(const wchar16 *key, size_t kn, const wchar16 *value) {
    size_t vn = wlen(value);
    wchar16 *line = malloc((kn + vn + 2) * sizeof(wchar16));
    memcpy(line, key, kn * sizeof(wchar16));
    line[kn] = '=';
    memcpy(line + kn + 1, value, (vn + 1) * sizeof(wchar16));
    return line;
}

/* The key's value with its spaces trimmed, or NULL where there is none. */
static wchar16 *lookup(const char *section8, const char *key8, const char *file) {
    if (!section8 || !key8 || !file) return NULL;
    Profile pf;
    load(&pf, file);
    wchar16 *value = NULL, *section = wide(section8), *key = wide(key8);
    int head = find_section(&pf, section), end;
    int line = head < 0 ? -1 : find_key(&pf, head, key, &end);
    free(section);
    free(key);
    if (line >= 0) {
        const wchar16 *v = pf.lines[line];
        v += wcspan_eq(v) + 1;
        while (wspace(*v)) v++;
        size_t n = wlen(v);
        while (n && wspace(v[n - 1])) n--;
        value = wdup(v, n);
    }
    unload(&pf);
    return value;
}

int GetPrivateProfileStringW(const char *section, const char *key, const char *def,
                             wchar16 *buffer, int size, const char *file) {
    if (size <= 0) return 0;
    wchar16 *value = lookup(section, key, file);
    if (!value) value = wide(def ? def : "");
    size_t n = wlen(value);
    if (n > (size_t)size - 1) n = size - 1;
    memcpy(buffer, value, n * sizeof(wchar16));
    buffer[n] = 0;
    free(value);
    return (int)n;
}

int GetPrivateProfileIntW(const char *section, const char *key, int def, const char *file) {
    wchar16 *value = lookup(section, key, file);
    if (!value) return def;
    const wchar16 *p = value;
    int sign = 1, digits = 0;
    long result = 0;
    if (*p == '-' || *p == '+') sign = *p++ == '-' ? -1 : 1;
    for (; *p >= '0' && *p <= '9'; p++, digits++) result = result * 10 + (*p - '0');
    free(value);
    return digits ? (int)(sign * result) : def;
}

int WritePrivateProfileStringW(const char *section8, const char *key8, const char *value8,
                               const char *file) {
    if (!section8 && !key8 && !value8) return 1;
    if (!section8 || !key8 || !value8 || !file) return 0;
    Profile pf;
    load(&pf, file);
    wchar16 *section = wide(section8), *key = wide(key8), *value = wide(value8);
    int head = find_section(&pf, section), end = pf.count;
    if (head < 0) {
        size_t sn = wlen(section);
        wchar16 *header = malloc((sn + 3) * sizeof(wchar16));
        header[0] = '[';
        memcpy(header + 1, section, sn * sizeof(wchar16));
        header[sn + 1] = ']';
        header[sn + 2] = 0;
        pf.lines = realloc(pf.lines, (pf.count + 2) * sizeof(wchar16 *));
        pf.lines[pf.count++] = header;
        pf.lines[pf.count++] = key_line(key, wlen(key), value);
    } else {
        int at = find_key(&pf, head, key, &end);
        if (at >= 0) {
            /* The key keeps the spelling it has in the file. */
            wchar16 *old = pf.lines[at];
            pf.lines[at] = key_line(old, wcspan_eq(old), value);
            free(old);
        } else {
            pf.lines = realloc(pf.lines, (pf.count + 1) * sizeof(wchar16 *));
            memmove(pf.lines + end + 1, pf.lines + end, (pf.count - end) * sizeof(wchar16 *));
            pf.lines[end] = key_line(key, wlen(key), value);
            pf.count++;
        }
    }
    int ok = save(&pf, file);
    unload(&pf);
    free(section);
    free(key);
    free(value);
    return ok;
}
