/* Stand-in for the two INI functions of Windows' kernel32.dll that Ini.vb declares, built into
   libkernel32.so beside the program so that Mono finds them off Windows. Sections and keys match
   without regard to case, as on Windows; a missing section or key is added, a found key's value is
   replaced, and a read of a missing key gives the default. Types follow the Declares: the write
   returns a VB Long (64 bits), the read an Integer (32 bits). */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *read_all(const char *path)
{
    FILE *f = fopen(path, "rb");
    long len = 0;
    char *s;
    if (f && fseek(f, 0, SEEK_END) == 0 && (len = ftell(f)) > 0)
        rewind(f);
    else
        len = 0;
    s = malloc(len + 1);
    len = f ? (long)fread(s, 1, len, f) : 0;
    s[len] = 0;
    if (f)
        fclose(f);
    return s;
}

static const char *skip_blanks(const char *p, const char *end)
{
    while (p < end && (*p == ' ' || *p == '\t'))
        p++;
    return p;
}

/* Compares [p, end), less surrounding blanks, with name. */
static int same(const char *p, const char *end, const char *name)
{
    p = skip_blanks(p, end);
    while (end > p && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\r'))
        end--;
    return (size_t)(end - p) == strlen(name) && strncasecmp(p, name, end - p) == 0;
}

/* Returns where the key's value starts in section, or NULL. *tail is set to the end of the
   section's last non-blank line (where a new key goes), or NULL when the section is missing. */
static char *find(char *s, const char *section, const char *key, char **tail)
{
    int in = 0;
    char *line = s;
    *tail = NULL;
    while (*line) {
        char *nl = strchr(line, '\n');
        char *end = nl ? nl : line + strlen(line);
        const char *p = skip_blanks(line, end);
        if (*p == '[') {
            const char *close = memchr(p, ']', end - p);
            in = close && same(p + 1, close, section);
        } else if (in) {
            char *eq = memchr(p, '=', end - p);
            if (eq && same(p, eq, key))
                return eq + 1;
        }
        if (in && p < end && *p != '\r')
            *tail = nl ? nl + 1 : end;
        line = nl ? nl + 1 : end;
    }
    return NULL;
}

int64_t WritePrivateProfileString(const char *section, const char *key, const char *value,
                                  const char *path)
{
    char *s, *tail, *val;
    size_t len;
    FILE *f;
    if (!section || !key || !value || !path)
        return 0;
    s = read_all(path);
    len = strlen(s);
    val = find(s, section, key, &tail);
    f = fopen(path, "wb");
    if (!f) {
        free(s);
        return 0;
    }
    if (val) {
        fwrite(s, 1, val - s, f);
        fputs(value, f);
        fputs(val + strcspn(val, "\r\n"), f);
    } else if (tail) {
        fwrite(s, 1, tail - s, f);
        fprintf(f, "%s%s=%s\n", tail[-1] == '\n' ? "" : "\n", key, value);
        fputs(tail, f);
    } else {
        fputs(s, f);
        fprintf(f, "%s[%s]\n%s=%s\n", len && s[len - 1] != '\n' ? "\n" : "", section, key, value);
    }
    free(s);
    return fclose(f) == 0;
}

int32_t GetPrivateProfileString(const char *section, const char *key, const char *def,
                                char *buf, int32_t size, const char *path)
{
    char *s, *tail, *val = NULL;
    const char *from = def ? def : "";
    size_t n = strlen(from);
    if (!buf || size <= 0)
        return 0;
    s = read_all(path ? path : "");
    if (section && key && (val = find(s, section, key, &tail))) {
        from = skip_blanks(val, val + strlen(val));
        n = strcspn(from, "\r\n");
        while (n > 0 && (from[n - 1] == ' ' || from[n - 1] == '\t'))
            n--;
    }
    if (n > (size_t)size - 1)
        n = size - 1;
    memcpy(buf, from, n);
    buf[n] = 0;
    free(s);
    return (int32_t)n;
}
