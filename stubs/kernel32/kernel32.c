/*
 * Replacement for the two INI-file functions of Windows' kernel32.dll that modMain declares,
 * GetPrivateProfileStringA and WritePrivateProfileStringA, which Mono cannot reach on Linux.
 * The program's app.config maps kernel32.dll to this library with a <dllmap>.
 *
 * As on Windows: section and key names match without regard to case and surrounding blanks;
 * a missing file, section or key gives the default; the return value counts the characters
 * copied, without the terminating null, cut to the buffer; writing creates the file, the section
 * and the key as needed, replaces an existing value, and an empty value writes the key with no text.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/*
 * Copies the text [from, to) without surrounding blanks into out (at most size - 1 characters);
 * returns the number of characters copied.
 */
static size_t trimmed(const char *from, const char *to, char *out, size_t size)
{
    size_t len;
    while (from < to && isspace((unsigned char)*from)) from++;
    while (to > from && isspace((unsigned char)to[-1])) to--;
    len = (size_t)(to - from);
    if (len >= size) len = size - 1;
    memcpy(out, from, len);
    out[len] = '\0';
    return len;
}

static char *read_file(const char *name, long *length)
{
    FILE *f = fopen(name, "rb");
    char *text;
    *length = 0;
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    *length = ftell(f);
    fseek(f, 0, SEEK_SET);
    text = malloc((size_t)*length + 1);
    if (text) {
        *length = (long)fread(text, 1, (size_t)*length, f);
        text[*length] = '\0';
    }
    fclose(f);
    return text;
}

/*
 * Finds the key in the section. On return *section_end points past the section's last key line
 * (or is NULL when the section is missing); the key's line spans [*line, *line_end) and its value
 * starts at *value, or *line is NULL when the key is missing.
 */
static void find_key(char *text, const char *section, const char *key, char **section_end,
                     char **line, char **line_end, char **value)
{
    char name[256];
    char *p = text;
    int in_section = 0;
    *section_end = NULL;
    *line = NULL;
    while (p && *p) {
        char *end = strchr(p, '\n');
        char *next = end ? end + 1 : p + strlen(p);
        char *open = p;
        if (!end) end = next;
        while (open < end && isspace((unsigned char)*open)) open++;
        if (open < end && *open == '[') {
            char *close = memchr(open, ']', (size_t)(end - open));
            if (in_section) return;
            if (close) {
                trimmed(open + 1, close, name, sizeof name);
                in_section = strcasecmp(name, section) == 0;
                if (in_section) *section_end = next;
            }
        } else if (in_section) {
            char *equals = memchr(p, '=', (size_t)(end - p));
            if (open < end) *section_end = next;
            if (equals) {
                trimmed(p, equals, name, sizeof name);
                if (strcasecmp(name, key) == 0) {
                    *line = p;
                    *line_end = next;
                    *value = equals + 1;
                    return;
                }
            }
        }
        p = next;
    }
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *returned, int size, const char *file)
{
    long length;
    char *text, *section_end, *line, *line_end, *value;
    const char *from = def ? def : "";
    const char *to = from + strlen(from);
    int copied;
    if (!returned || size <= 0) return 0;
    text = read_file(file, &length);
    if (text) {
        find_key(text, section, key, &section_end, &line, &line_end, &value);
        if (line) {
            from = value;
            to = line_end;
        }
    }
    copied = (int)trimmed(from, to, returned, (size_t)size);
    free(text);
    return copied;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *string,
                               const char *file)
{
    long length;
    char *text = read_file(file, &length);
    char *section_end = NULL, *line = NULL, *line_end = NULL, *value = NULL;
    const char *head_end, *tail;
    FILE *f;
    if (!section || !key || !file) return 0;
    if (text) find_key(text, section, key, &section_end, &line, &line_end, &value);
    f = fopen(file, "wb");
    if (!f) {
        free(text);
        return 0;
    }
    if (line) {
        head_end = line;
        tail = line_end;
    } else if (section_end) {
        head_end = tail = section_end;
    } else {
        head_end = tail = text ? text + length : NULL;
    }
    if (text) fwrite(text, 1, (size_t)(head_end - text), f);
    if (!line && !section_end) {
        if (text && length > 0 && text[length - 1] != '\n') fputs("\r\n", f);
        fprintf(f, "[%s]\r\n", section);
    } else if (head_end > text && head_end[-1] != '\n') {
        fputs("\r\n", f);
    }
    fprintf(f, "%s=%s\r\n", key, string ? string : "");
    if (text) fwrite(tail, 1, (size_t)(text + length - tail), f);
    fclose(f);
    free(text);
    return 1;
}
