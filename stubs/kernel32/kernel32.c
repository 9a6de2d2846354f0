/*
 * Stand-in for the two functions of Windows' kernel32.dll that INI.vb declares:
 * GetPrivateProfileString and WritePrivateProfileString, with the Windows INI file behaviour
 * that INI.vb relies on. Built into libkernel32.so beside the .exe and mapped by the dllmap
 * of App.config, for Mono off Windows. Mono hands the strings over as UTF-8.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

/* Characters (code points) in a UTF-8 string. */
static int characters(const char *s)
{
    int n = 0;
    for (; *s; s++)
        if ((*s & 0xC0) != 0x80)
            n++;
    return n;
}

/* Mono copies each String argument back reading as many bytes as the string has characters:
 * those bytes must stay valid UTF-8, so their non-ASCII bytes become '?'. */
static void leave_valid(char *s)
{
    int i, n;
    if (s == NULL)
        return;
    n = characters(s);
    for (i = 0; i < n; i++)
        if (s[i] & 0x80)
            s[i] = '?';
}

static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s))
        s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return s;
}

/* The whole file as lines, or NULL when it cannot be read. */
static char **read_lines(const char *file, int *count)
{
    FILE *f = fopen(file, "rb");
    char **lines = NULL, buf[4096];
    *count = 0;
    if (f == NULL)
        return NULL;
    while (fgets(buf, sizeof buf, f)) {
        buf[strcspn(buf, "\r\n")] = '\0';
        lines = realloc(lines, (*count + 1) * sizeof *lines);
        lines[(*count)++] = strdup(buf);
    }
    fclose(f);
    return lines;
}

static void free_lines(char **lines, int count)
{
    while (count > 0)
        free(lines[--count]);
    free(lines);
}

/* Is this line "[section]"? */
static int is_section(const char *line, const char *section)
{
    char copy[4096], *t, *close;
    strncpy(copy, line, sizeof copy - 1);
    copy[sizeof copy - 1] = '\0';
    t = trim(copy);
    if (*t != '[' || (close = strchr(t, ']')) == NULL)
        return 0;
    *close = '\0';
    return section == NULL || strcasecmp(trim(t + 1), section) == 0;
}

/* The value of "key=value" when the line holds that key, else NULL; kept in a static buffer. */
static const char *key_value(const char *line, const char *key)
{
    static char copy[4096];
    char *eq;
    strncpy(copy, line, sizeof copy - 1);
    copy[sizeof copy - 1] = '\0';
    if ((eq = strchr(copy, '=')) == NULL)
        return NULL;
    *eq = '\0';
    if (strcasecmp(trim(copy), key) != 0)
        return NULL;
    return trim(eq + 1);
}

int GetPrivateProfileString(char *section, char *key, char *def, char *returned, int size,
                            char *file)
{
    int count = 0, i, inside = 0, n;
    char **lines = read_lines(file, &count);
    const char *value = def ? def : "", *found;
    for (i = 0; i < count; i++) {
        if (is_section(lines[i], NULL))
            inside = is_section(lines[i], section);
        else if (inside && (found = key_value(lines[i], key)) != NULL) {
            value = found;
            break;
        }
    }
    n = strlen(value);
    if (n > size - 1)
        n = size - 1;
    while (n > 0 && (value[n] & 0xC0) == 0x80)
        n--;                    /* no cut inside a character */
    memmove(returned, value, n);
    returned[n] = '\0';
    free_lines(lines, count);
    leave_valid(section);
    leave_valid(key);
    leave_valid(def);
    leave_valid(file);
    return characters(returned);
}

int WritePrivateProfileString(char *section, char *key, char *value, char *file)
{
    int count = 0, i, inside = 0, at_section = -1, last = -1, at_key = -1;
    char **lines = read_lines(file, &count);
    FILE *f;
    for (i = 0; i < count; i++) {
        if (is_section(lines[i], NULL)) {
            inside = is_section(lines[i], section);
            if (inside && at_section < 0)
                at_section = last = i;
        } else if (inside) {
            if (lines[i][strspn(lines[i], " \t")] != '\0')
                last = i;
            if (at_key < 0 && key_value(lines[i], key) != NULL)
                at_key = i;
        }
    }
    f = fopen(file, "wb");
    if (f == NULL) {
        free_lines(lines, count);
        return 0;
    }
    for (i = 0; i < count; i++) {
        if (i == at_key)
            fprintf(f, "%s=%s\r\n", key, value);
        else
            fprintf(f, "%s\r\n", lines[i]);
        if (at_key < 0 && i == last)
            fprintf(f, "%s=%s\r\n", key, value);
    }
    if (at_section < 0)
        fprintf(f, "[%s]\r\n%s=%s\r\n", section, key, value);
    fclose(f);
    free_lines(lines, count);
    leave_valid(section);
    leave_valid(key);
    leave_valid(value);
    leave_valid(file);
    return 1;
}
