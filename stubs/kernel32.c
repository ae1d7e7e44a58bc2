/* Stand-in for the two INI calls of Windows' kernel32 that MDIParent1 declares
 * (GetPrivateProfileStringA, WritePrivateProfileStringA). Built as libkernel32.so beside the
 * program, where Mono looks for "kernel32". It reads and writes a real INI file; a backslash in
 * the file's name is taken as a folder separator, and sections and keys match in any case. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *read_file(const char *name, char *path)
{
    FILE *f;
    long n;
    char *text;
    char *p;

    strncpy(path, name, 4095);
    path[4095] = '\0';
    for (p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    f = fopen(path, "rb");
    if (!f)
        return calloc(1, 1);
    fseek(f, 0, SEEK_END);
    n = ftell(f);
    fseek(f, 0, SEEK_SET);
    text = calloc(n + 1, 1);
    n = (long)fread(text, 1, n, f);
    text[n] = '\0';
    fclose(f);
    return text;
}

/* Finds the key's line in the section. Returns where the value starts and sets *line and *end to
 * the line's bounds; without the key, returns NULL and sets *end to where the section ends (NULL
 * when the section is absent). */
static char *find_key(char *text, const char *section, const char *key, char **line, char **end)
{
    char *p = text;
    int in_section = 0;
    size_t sn = strlen(section), kn = strlen(key);

    *end = NULL;
    while (*p) {
        char *next = strchr(p, '\n');
        char *q = p;
        next = next ? next + 1 : p + strlen(p);
        while (*q == ' ' || *q == '\t')
            q++;
        if (*q == '[') {
            if (in_section)
                return NULL;
            in_section = strncasecmp(q + 1, section, sn) == 0 && q[1 + sn] == ']';
        } else if (in_section && strncasecmp(q, key, kn) == 0) {
            char *v = q + kn;
            while (*v == ' ' || *v == '\t')
                v++;
            if (*v == '=') {
                *line = p;
                *end = next;
                v++;
                while (*v == ' ' || *v == '\t')
                    v++;
                return v;
            }
        }
        p = next;
        if (in_section)
            *end = p;
    }
    return NULL;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buffer, int size, const char *file)
{
    char path[4096];
    char *text = read_file(file, path);
    char *line, *end;
    const char *value = find_key(text, section, key, &line, &end);
    int n = 0;

    if (!value)
        value = def ? def : "";
    while (value[n] && value[n] != '\r' && value[n] != '\n')
        n++;
    while (n > 0 && (value[n - 1] == ' ' || value[n - 1] == '\t'))
        n--;
    if (size > 0) {
        if (n > size - 1)
            n = size - 1;
        memcpy(buffer, value, n);
        buffer[n] = '\0';
    }
    free(text);
    return n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    char path[4096];
    char *text = read_file(file, path);
    char *line = NULL, *end;
    FILE *f;

    find_key(text, section, key, &line, &end);
    f = fopen(path, "wb");
    if (!f) {
        free(text);
        return 0;
    }
    if (line) {
        fwrite(text, 1, line - text, f);
        fprintf(f, "%s=%s\n", key, value);
        fputs(end, f);
    } else if (end) {
        fwrite(text, 1, end - text, f);
        if (end > text && end[-1] != '\n')
            fputc('\n', f);
        fprintf(f, "%s=%s\n", key, value);
        fputs(end, f);
    } else {
        fputs(text, f);
        if (*text && text[strlen(text) - 1] != '\n')
            fputc('\n', f);
        fprintf(f, "[%s]\n%s=%s\n", section, key, value);
    }
    fclose(f);
    free(text);
    return 1;
}
