/* Stand-in for Windows' kernel32.dll, which this machine lacks: the two INI calls the program
 * declares (GetPrivateProfileStringA, WritePrivateProfileStringA), reading and writing real INI
 * files as Windows does: sections and keys matched without case, the default when a key is
 * absent, the file and the section created on write.
 * Build: gcc -shared -fPIC -o libkernel32.so kernel32.c
 *
 * Mono hands every string of a VB Declare back after the call and decodes only as many UTF-8
 * bytes as the string had characters, so each string given is left decodable at that length. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

/* Zero the bytes past the last whole UTF-8 character inside the first n bytes, n being the
 * string's length in UTF-16 units. */
static void keep_decodable(char *s)
{
    if (!s) return;
    size_t bytes = strlen(s), units = 0, i = 0, whole = 0;
    while (i < bytes) {
        unsigned char c = (unsigned char)s[i];
        size_t len = c < 0x80 ? 1 : c < 0xE0 ? 2 : c < 0xF0 ? 3 : 4;
        units += len == 4 ? 2 : 1;
        i += len;
    }
    if (units >= bytes) return;
    for (i = 0; i < units;) {
        unsigned char c = (unsigned char)s[i];
        size_t len = c < 0x80 ? 1 : c < 0xE0 ? 2 : c < 0xF0 ? 3 : 4;
        if (i + len > units) break;
        i += len;
        whole = i;
    }
    memset(s + whole, 0, units - whole);
}

static char *trim(char *s)
{
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

static char *read_file(const char *path)
{
    FILE *f = fopen(path, "rb");
    long n;
    char *buf;
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    n = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = malloc(n + 1);
    n = (long)fread(buf, 1, n, f);
    buf[n] = 0;
    fclose(f);
    return buf;
}

/* Whether line (without its end) is the header of section. */
static int is_section(const char *line, size_t len, const char *section)
{
    char name[512];
    const char *close;
    while (len && isspace((unsigned char)*line)) line++, len--;
    if (!len || *line != '[') return 0;
    close = memchr(line, ']', len);
    if (!close || (size_t)(close - line - 1) >= sizeof name) return 0;
    memcpy(name, line + 1, close - line - 1);
    name[close - line - 1] = 0;
    return strcasecmp(trim(name), section) == 0;
}

/* Whether line is key=..., and where its value starts. */
static const char *key_value(const char *line, size_t len, const char *key)
{
    char name[512];
    const char *eq = memchr(line, '=', len);
    if (!eq || (size_t)(eq - line) >= sizeof name) return NULL;
    memcpy(name, line, eq - line);
    name[eq - line] = 0;
    return strcasecmp(trim(name), key) == 0 ? eq + 1 : NULL;
}

int GetPrivateProfileStringA(char *app, char *key, char *def, char *ret, int size, char *file)
{
    char *text = read_file(file), *p, *value = NULL;
    int in_section = 0, n;
    if (text) {
        for (p = text; *p && !value;) {
            char *end = strchr(p, '\n');
            size_t len = end ? (size_t)(end - p) : strlen(p);
            size_t start = strspn(p, " \t");
            const char *v;
            if (start < len && p[start] == '[')
                in_section = is_section(p, len, app);
            else if (in_section && (v = key_value(p, len, key))) {
                value = malloc(len - (v - p) + 1);
                memcpy(value, v, len - (v - p));
                value[len - (v - p)] = 0;
            }
            p = end ? end + 1 : p + len;
        }
    }
    p = trim(value ? value : (def ? def : (char *)""));
    n = (int)strlen(p);
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && ((unsigned char)p[n] & 0xC0) == 0x80) n--; /* end on a whole character */
    }
    if (size > 0) {
        memmove(ret, p, n);
        ret[n] = 0;
    }
    free(value);
    free(text);
    keep_decodable(app);
    keep_decodable(key);
    keep_decodable(def);
    keep_decodable(file);
    return n;
}

int WritePrivateProfileStringA(char *app, char *key, char *str, char *file)
{
    char *text = read_file(file), *p;
    FILE *f;
    int in_section = 0, found_section = 0, written = 0;
    if (!text) text = calloc(1, 1);
    f = fopen(file, "wb");
    if (!f) {
        free(text);
        return 0;
    }
    for (p = text; *p;) {
        char *end = strchr(p, '\n');
        size_t len = end ? (size_t)(end - p + 1) : strlen(p);
        size_t start = strspn(p, " \t");
        if (start < len && p[start] == '[') {
            if (in_section && !written) {
                fprintf(f, "%s=%s\r\n", key, str);
                written = 1;
            }
            in_section = is_section(p, len, app);
            found_section |= in_section;
        } else if (in_section && !written && key_value(p, len, key)) {
            fprintf(f, "%s=%s\r\n", key, str);
            written = 1;
            p += len;
            continue;
        }
        fwrite(p, 1, len, f);
        if (!end && len) fputs("\r\n", f);
        p += len;
    }
    if (!written) {
        if (!found_section) fprintf(f, "[%s]\r\n", app);
        fprintf(f, "%s=%s\r\n", key, str);
    }
    fclose(f);
    free(text);
    keep_decodable(app);
    keep_decodable(key);
    keep_decodable(str);
    keep_decodable(file);
    return 1;
}
