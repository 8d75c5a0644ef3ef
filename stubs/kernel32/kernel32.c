/*
 * Stand-in for the Windows API library kernel32: GetPrivateProfileStringA, which RenneRio's
 * Main.getinisetting declares (Lib "kernel32") to read talrivik.ini beside the program.
 * Built as libkernel32.so (kernel32.targets); Mono maps "kernel32" to it with a <dllmap>.
 *
 * As on Windows: [Section] headers and key=value lines, both names case-insensitive, blanks
 * around names and values ignored, one pair of quotes around a value removed, lines starting
 * with ';' are comments. The value (or else the default, without its trailing blanks) is copied
 * into ret, cut to size-1 characters, and its length is returned. A '\' in the file path is a
 * path separator (the caller builds the path with one). Listing sections or keys (a NULL
 * section or key) is not supported: the default is returned.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* Removes blanks (and the line end) from both ends of s, in place; returns the new start. */
static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s))
        s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1]))
        end--;
    *end = '\0';
    return s;
}

/* Copies at most size-1 characters of text into ret and returns how many were copied. */
static int copy_out(const char *text, size_t len, char *ret, int size)
{
    if (len > (size_t)(size - 1))
        len = (size_t)(size - 1);
    memcpy(ret, text, len);
    ret[len] = '\0';
    return (int)len;
}

/* Looks for key in section of the open file; on success copies the value and returns 1. */
static int find_value(FILE *f, const char *section, const char *key, char *ret, int size, int *copied)
{
    char *line = NULL;
    size_t cap = 0;
    int in_section = 0, found = 0;

    while (!found && getline(&line, &cap, f) != -1) {
        char *s = trim(line), *eq, *value;
        size_t len;

        if (*s == '\0' || *s == ';')
            continue;
        if (*s == '[') {
            char *close = strchr(s, ']');
            if (close != NULL)
                *close = '\0';
            in_section = strcasecmp(trim(s + 1), section) == 0;
            continue;
        }
        if (!in_section || (eq = strchr(s, '=')) == NULL)
            continue;
        *eq = '\0';
        if (strcasecmp(trim(s), key) != 0)
            continue;
        value = trim(eq + 1);
        len = strlen(value);
        if (len >= 2 && (value[0] == '"' || value[0] == '\'') && value[len - 1] == value[0]) {
            value++;
            len -= 2;
        }
        *copied = copy_out(value, len, ret, size);
        found = 1;
    }
    free(line);
    return found;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *ret, int size, const char *file)
{
    int copied = 0;
    size_t len;

    if (ret == NULL || size <= 0)
        return 0;

    if (section != NULL && key != NULL && file != NULL) {
        char *path = strdup(file), *p;
        FILE *f;
        if (path == NULL)
            return 0;
        for (p = path; *p != '\0'; p++)
            if (*p == '\\')
                *p = '/';
        f = fopen(path, "r");
        free(path);
        if (f != NULL) {
            int found = find_value(f, section, key, ret, size, &copied);
            fclose(f);
            if (found)
                return copied;
        }
    }

    if (def == NULL)
        def = "";
    len = strlen(def);
    while (len > 0 && def[len - 1] == ' ')
        len--;
    return copy_out(def, len, ret, size);
}
