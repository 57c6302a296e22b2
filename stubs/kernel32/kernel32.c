/* Replacement for the three kernel32.dll INI-file functions that IniFiles (src/Module1.vb) calls,
   which Mono on Linux lacks. Built into libkernel32.so beside BellaZo.exe; App.config maps
   kernel32.dll to it. Sections and keys are case-insensitive, a missing key gives the default,
   '\' in the path is read as '/', and the all-NULL flush call does nothing. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static void unix_path(const char *in, char *out, size_t n) {
    size_t i;
    for (i = 0; in[i] && i + 1 < n; i++) out[i] = in[i] == '\\' ? '/' : in[i];
    out[i] = 0;
}

static char *trim(char *s) {
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

static char *read_all(const char *path) {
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

/* Finds key in section; on success copies the value into out and returns 1. */
static int lookup(const char *path, const char *section, const char *key, char *out, size_t n) {
    char *text = read_all(path), *line, *save = NULL;
    int in_section = 0, found = 0;
    if (!text) return 0;
    for (line = strtok_r(text, "\n", &save); line && !found; line = strtok_r(NULL, "\n", &save)) {
        char *l = trim(line), *eq;
        if (*l == '[') {
            char *end = strchr(l, ']');
            if (end) *end = 0;
            in_section = strcasecmp(trim(l + 1), section) == 0;
        } else if (in_section && (eq = strchr(l, '=')) != NULL) {
            *eq = 0;
            if (strcasecmp(trim(l), key) == 0) {
                snprintf(out, n, "%s", trim(eq + 1));
                found = 1;
            }
        }
    }
    free(text);
    return found;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file) {
    char path[4096];
    if (size <= 0) return 0;
    unix_path(file, path, sizeof path);
    if (!lookup(path, app, key, ret, (size_t)size)) snprintf(ret, (size_t)size, "%s", def ? def : "");
    return (int)strlen(ret);
}

int GetPrivateProfileIntA(const char *app, const char *key, int def, const char *file) {
    char path[4096], value[64];
    unix_path(file, path, sizeof path);
    if (!lookup(path, app, key, value, sizeof value)) return def;
    return atoi(value);
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file) {
    char path[4096], *text, *line, *save = NULL, *copy;
    FILE *f;
    int in_section = 0, has_section = 0, written = 0;
    if (!app && !key && !value) return 1; /* flush: every write already reached the file */
    unix_path(file, path, sizeof path);
    text = read_all(path);
    f = fopen(path, "wb");
    if (!f) { free(text); return 0; }
    for (line = text ? strtok_r(text, "\n", &save) : NULL; line; line = strtok_r(NULL, "\n", &save)) {
        char *l, *eq;
        copy = strdup(line);
        l = trim(copy);
        if (*l == '[') {
            char *end = strchr(l, ']');
            if (in_section && !written) { fprintf(f, "%s=%s\n", key, value); written = 1; }
            if (end) *end = 0;
            in_section = strcasecmp(trim(l + 1), app) == 0;
            has_section |= in_section;
        } else if (in_section && !written && (eq = strchr(l, '=')) != NULL) {
            *eq = 0;
            if (strcasecmp(trim(l), key) == 0) {
                fprintf(f, "%s=%s\n", key, value);
                written = 1;
                free(copy);
                continue;
            }
        }
        fprintf(f, "%s\n", line);
        free(copy);
    }
    if (!written) {
        if (!has_section) fprintf(f, "[%s]\n", app);
        fprintf(f, "%s=%s\n", key, value);
    }
    fclose(f);
    free(text);
    return 1;
}
