/* Stand-in for the Windows kernel32 ini-file functions that Module3_IniFileManagement declares
   (GetPrivateProfileStringA, WritePrivateProfileStringA, GetPrivateProfileIntA): they do their
   work on a plain ini file, the path's '\' read as '/'. Built and mapped for "kernel32" by
   stubs/line.sh --mono-config. */
#define _GNU_SOURCE
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static FILE *open_ini(const char *file, const char *mode)
{
    char path[4096], *p;
    snprintf(path, sizeof path, "%s", file);
    for (p = path; *p; p++)
        if (*p == '\\') *p = '/';
    return fopen(path, mode);
}

static char *trim(char *s)
{
    char *e = s + strlen(s);
    while (isspace((unsigned char)*s)) s++;
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* Section name of a "[name]" line, or NULL for any other line. */
static char *section(char *s)
{
    char *e = strchr(s, ']');
    if (*s != '[' || !e) return NULL;
    *e = 0;
    return trim(s + 1);
}

/* Key of a "key=value" line, cut at the '=', and its value in *value; NULL for any other line. */
static char *entry(char *s, char **value)
{
    char *e = strchr(s, '=');
    if (!e) return NULL;
    *e = 0;
    *value = trim(e + 1);
    return trim(s);
}

static int find(const char *app, const char *key, char *ret, int size, const char *file)
{
    char line[4096], *s, *k, *v;
    int in = 0, found = 0;
    FILE *f = open_ini(file, "r");
    if (!f) return 0;
    while (!found && fgets(line, sizeof line, f)) {
        s = trim(line);
        if ((k = section(s))) in = !strcasecmp(k, app);
        else if (in && (k = entry(s, &v)) && !strcasecmp(k, key)) found = snprintf(ret, size, "%s", v) >= 0;
    }
    fclose(f);
    return found;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file)
{
    if (!find(app, key, ret, size, file)) snprintf(ret, size, "%s", def ? def : "");
    return strlen(ret);
}

unsigned GetPrivateProfileIntA(const char *app, const char *key, int def, const char *file)
{
    char v[64];
    return find(app, key, v, sizeof v, file) ? atoi(v) : def;
}

/* Replaces the key's line in the section, or adds it at the end of the section, or adds the
   section with the key at the end of the file. */
int WritePrivateProfileStringA(const char *app, const char *key, const char *str, const char *file)
{
    char line[4096], copy[4096], *k, *v, *out = NULL;
    size_t len = 0;
    int in = 0, done = 0;
    FILE *m = open_memstream(&out, &len), *f = open_ini(file, "r");
    if (f) {
        while (fgets(line, sizeof line, f)) {
            strcpy(copy, line);
            if ((k = section(trim(copy)))) {
                if (in && !done) done = fprintf(m, "%s=%s\n", key, str);
                in = !strcasecmp(k, app);
            } else if (in && !done && (k = entry(trim(copy), &v)) && !strcasecmp(k, key)) {
                done = fprintf(m, "%s=%s\n", key, str);
                continue;
            }
            fputs(line, m);
        }
        fclose(f);
    }
    if (!done && !in) fprintf(m, "[%s]\n", app);
    if (!done) fprintf(m, "%s=%s\n", key, str);
    fclose(m);
    f = open_ini(file, "w");
    if (f) {
        fputs(out, f);
        fclose(f);
    }
    free(out);
    return f != NULL;
}
