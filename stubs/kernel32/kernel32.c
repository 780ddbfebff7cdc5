/*
 * Stand-in for Windows' kernel32, which Mono does not have: the two INI-file calls that
 * IniFile (001_DalviLia) declares, on plain INI files. Built as libkernel32.so beside the
 * program, where Mono looks for DllImport("kernel32").
 * Section and key names match without regard to case; values are read up to the line's end.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s)) s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1])) *--end = '\0';
    return s;
}

/* Reads the whole file into memory as lines; returns the count, or -1 when it cannot be read. */
static int read_lines(const char *path, char ***lines)
{
    FILE *f = fopen(path, "rb");
    char buf[4096];
    int n = 0, cap = 16;
    if (!f) return -1;
    *lines = malloc(cap * sizeof(char *));
    while (fgets(buf, sizeof buf, f)) {
        if (n == cap) *lines = realloc(*lines, (cap *= 2) * sizeof(char *));
        buf[strcspn(buf, "\r\n")] = '\0';
        (*lines)[n++] = strdup(buf);
    }
    fclose(f);
    return n;
}

static void free_lines(char **lines, int n)
{
    while (n > 0) free(lines[--n]);
    free(lines);
}

/* 1 where the line is the header "[section]". */
static int is_section(const char *line, const char *section)
{
    char copy[4096], *s;
    size_t len;
    strncpy(copy, line, sizeof copy - 1);
    copy[sizeof copy - 1] = '\0';
    s = trim(copy);
    len = strlen(s);
    if (len < 2 || s[0] != '[' || s[len - 1] != ']') return 0;
    s[len - 1] = '\0';
    return strcasecmp(trim(s + 1), section) == 0;
}

/* The value where the line is "key=value", else NULL. */
static char *key_value(char *line, const char *key)
{
    char *eq = strchr(line, '=');
    char name[4096];
    size_t len;
    if (!eq || line[0] == ';') return NULL;
    len = (size_t)(eq - line) < sizeof name ? (size_t)(eq - line) : sizeof name - 1;
    memcpy(name, line, len);
    name[len] = '\0';
    return strcasecmp(trim(name), key) == 0 ? trim(eq + 1) : NULL;
}

int GetPrivateProfileString(const char *section, const char *key, const char *def,
                            char *ret, int size, const char *path)
{
    char **lines;
    const char *found = def ? def : "";
    int n = read_lines(path, &lines), i, in = 0;
    for (i = 0; i < n; i++) {
        char *line = trim(lines[i]), *value;
        if (line[0] == '[') in = is_section(line, section);
        else if (in && (value = key_value(line, key))) { found = value; break; }
    }
    if (size > 0) {
        strncpy(ret, found, size - 1);
        ret[size - 1] = '\0';
    }
    i = size > 0 ? (int)strlen(ret) : 0;
    if (n >= 0) free_lines(lines, n);
    return i;
}

long WritePrivateProfileString(const char *section, const char *key, const char *val,
                               const char *path)
{
    char **lines = NULL;
    int n = read_lines(path, &lines), i, in = 0, at = -1, last = -1;
    FILE *f;
    if (n < 0) n = 0;
    for (i = 0; i < n; i++) {
        char *line = trim(lines[i]);
        if (line[0] == '[') { in = is_section(line, section); if (in) last = i; }
        else if (in && key_value(line, key)) { at = i; break; }
        else if (in && line[0]) last = i;
    }
    f = fopen(path, "wb");
    if (!f) { if (lines) free_lines(lines, n); return 0; }
    for (i = 0; i < n; i++) {
        if (i == at) fprintf(f, "%s=%s\r\n", key, val);
        else fprintf(f, "%s\r\n", lines[i]);
        if (at < 0 && i == last) fprintf(f, "%s=%s\r\n", key, val);
    }
    if (last < 0) fprintf(f, "[%s]\r\n%s=%s\r\n", section, key, val);
    fclose(f);
    if (lines) free_lines(lines, n);
    return 1;
}
