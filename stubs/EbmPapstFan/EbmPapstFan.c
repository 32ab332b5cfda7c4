/*
 * Stand-in for the native fan library EbmPapstFan.dll, which cannot be had here.
 * Built into libEbmPapstFan.so beside each program; Mono resolves DllImport("EbmPapstFan.dll")
 * to it. It reads invented fan data from <folder>/fans.xml (sample: data/fans.xml) and computes
 * with a simple fan model; see ../../README.md. Written from the VB callers alone.
 */
#define _GNU_SOURCE
#include <locale.h>
#include <math.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MAX_FANS 64
#define RESULT_MAX 3999

static char *fans[MAX_FANS]; /* one <fan .../> line each */
static int fan_count;

/* Numbers are read and written with '.', whatever the process locale says. */
static locale_t c_locale(void)
{
    static locale_t loc;
    if (!loc)
        loc = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    return loc;
}

/* Copies the text of attribute name of a fan line into buf; returns buf, "" when absent. */
static const char *attr(const char *fan, const char *name, char *buf, size_t size)
{
    size_t len = strlen(name);
    const char *p = fan;
    buf[0] = '\0';
    while ((p = strstr(p, name)) != NULL) {
        if (p > fan && (p[-1] == ' ' || p[-1] == '\t') && p[len] == '=' && p[len + 1] == '"') {
            const char *start = p + len + 2, *end = strchr(start, '"');
            size_t n = end ? (size_t)(end - start) : strlen(start);
            if (n >= size)
                n = size - 1;
            memcpy(buf, start, n);
            buf[n] = '\0';
            break;
        }
        p += len;
    }
    return buf;
}

static void clear_fans(void)
{
    for (int i = 0; i < fan_count; i++)
        free(fans[i]);
    fan_count = 0;
}

/* The result text, written in place into the caller's buffer of 4000 characters. */
typedef struct {
    char text[RESULT_MAX + 1];
    size_t len;
} Result;

static void put(Result *r, const char *fmt, ...)
{
    va_list ap;
    locale_t old = uselocale(c_locale());
    va_start(ap, fmt);
    if (r->len < RESULT_MAX) {
        int n = vsnprintf(r->text + r->len, RESULT_MAX + 1 - r->len, fmt, ap);
        r->len = n < 0 ? r->len : r->len + (size_t)n > RESULT_MAX ? RESULT_MAX : r->len + (size_t)n;
    }
    va_end(ap);
    uselocale(old);
}

static void hand_back(const Result *r, char **buffer)
{
    if (buffer && *buffer) {
        memcpy(*buffer, r->text, r->len);
        (*buffer)[r->len] = '\0';
    }
}

int SET_XML_PATH_PC(const char *path)
{
    char file[4096], line[8192];
    clear_fans();
    if (!path)
        return 1;
    size_t len = strlen(path);
    snprintf(file, sizeof file, "%s%sfans.xml", path, len && path[len - 1] == '/' ? "" : "/");
    FILE *f = fopen(file, "r");
    if (!f)
        return 1;
    while (fan_count < MAX_FANS && fgets(line, sizeof line, f))
        if (strstr(line, "<fan "))
            fans[fan_count++] = strdup(line);
    fclose(f);
    return fan_count ? 0 : 1;
}

int GET_PRODUCTS_PC(char **buffer)
{
    Result r = {0};
    char id[256], type[256];
    for (int i = 0; i < fan_count; i++)
        put(&r, "%s;%s;", attr(fans[i], "id", id, sizeof id), attr(fans[i], "type", type, sizeof type));
    hand_back(&r, buffer);
    return fan_count;
}
