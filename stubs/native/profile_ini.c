/* Stand-in for the two kernel32 profile (INI) functions that Form1 declares, which do not exist
 * outside Windows. The program's .config maps kernel32.dll's GetPrivateProfileStringA and
 * WritePrivateProfileStringA here under Mono. It is written in C because P/Invoke needs a
 * native library. It keeps the Windows behaviour that Form1's comments name: the default when
 * the section or key is missing, the count of characters copied without the ending null, and
 * 0 when a write fails. Sections and keys match without regard to case. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

#define LINE_MAX_LENGTH 4096

static char *trim(char *text)
{
    char *end;
    while (isspace((unsigned char)*text))
        text++;
    end = text + strlen(text);
    while (end > text && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return text;
}

/* Is this line "[section]"? */
static int is_section(const char *line, const char *section)
{
    char copy[LINE_MAX_LENGTH], *name;
    size_t length;
    strncpy(copy, line, sizeof copy - 1);
    copy[sizeof copy - 1] = '\0';
    name = trim(copy);
    length = strlen(name);
    if (length < 2 || name[0] != '[' || name[length - 1] != ']')
        return -1;
    name[length - 1] = '\0';
    return strcasecmp(trim(name + 1), section) == 0;
}

/* Is this line "key=..."? Then its value. */
static char *key_value(const char *line, const char *key, char *copy)
{
    char *equals;
    strncpy(copy, line, LINE_MAX_LENGTH - 1);
    copy[LINE_MAX_LENGTH - 1] = '\0';
    equals = strchr(copy, '=');
    if (!equals)
        return NULL;
    *equals = '\0';
    return strcasecmp(trim(copy), key) == 0 ? trim(equals + 1) : NULL;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *default_value,
                             char *returned, int size, const char *file_name)
{
    char line[LINE_MAX_LENGTH], copy[LINE_MAX_LENGTH], *value = NULL;
    const char *found = default_value ? default_value : "";
    int in_section = 0;
    FILE *file = fopen(file_name, "r");

    if (size <= 0)
        return 0;
    while (file && !value && fgets(line, sizeof line, file)) {
        int section_line = is_section(line, section);
        if (section_line >= 0)
            in_section = section_line;
        else if (in_section)
            value = key_value(line, key, copy);
    }
    if (file)
        fclose(file);
    if (value)
        found = value;
    strncpy(returned, found, size - 1);
    returned[size - 1] = '\0';
    return (int)strlen(returned);
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file_name)
{
    char line[LINE_MAX_LENGTH], copy[LINE_MAX_LENGTH];
    char *text = NULL;
    size_t text_length = 0;
    int in_section = 0, section_seen = 0, written = 0;
    FILE *file = fopen(file_name, "r");
    FILE *output = open_memstream(&text, &text_length);

    while (file && fgets(line, sizeof line, file)) {
        int section_line = is_section(line, section);
        if (section_line >= 0) {
            if (in_section && !written && key && value) {
                fprintf(output, "%s=%s\n", key, value);
                written = 1;
            }
            in_section = section_line;
            section_seen |= section_line;
        } else if (in_section && key && key_value(line, key, copy)) {
            if (value && !written)
                fprintf(output, "%s=%s\n", key, value);
            written = 1;
            continue;
        }
        if (!(in_section && !key))
            fputs(line, output);
    }
    if (file)
        fclose(file);
    if (!written && key && value) {
        fflush(output);
        if (text_length > 0 && text[text_length - 1] != '\n')
            fputc('\n', output);
        if (!section_seen)
            fprintf(output, "[%s]\n", section);
        fprintf(output, "%s=%s\n", key, value);
    }
    fclose(output);

    file = fopen(file_name, "w");
    if (!file) {
        free(text);
        return 0;
    }
    fwrite(text, 1, text_length, file);
    free(text);
    return fclose(file) == 0;
}
