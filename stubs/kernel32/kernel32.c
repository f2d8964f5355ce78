/* Stand-in for the Windows DLL kernel32, which this machine lacks: only the functions that
 * TransfoHTPoteau's Module1 declares and calls, doing the real work on this machine's files.
 * Mono loads it as libkernel32.so from the program's folder. Paths arrive with backslashes,
 * read here as '/'. Strings arrive as UTF-8. */
#define _GNU_SOURCE
#include <ctype.h>
#include <fcntl.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <time.h>
#include <unistd.h>

typedef struct { int32_t low, high; } FILETIME;
typedef struct { int16_t year, month, dayOfWeek, day, hour, minute, second, milliseconds; } SYSTEMTIME;

#define GENERIC_READ 0x80000000u
#define GENERIC_WRITE 0x40000000u
#define OPEN_EXISTING 3
#define EPOCH_1601 11644473600LL /* seconds from 1601-01-01 to 1970-01-01 */

/* Copy of a path with '\' read as '/' (free it after use). */
static char *path(const char *p) {
    char *s = strdup(p);
    for (char *c = s; *c; c++)
        if (*c == '\\') *c = '/';
    return s;
}

static int exists(const char *p) {
    struct stat st;
    return stat(p, &st) == 0;
}

int CopyFileA(const char *from, const char *to, int failIfExists) {
    char *src = path(from), *dst = path(to);
    int ok = 0;
    if (!(failIfExists && exists(dst))) {
        FILE *in = fopen(src, "rb"), *out = in ? fopen(dst, "wb") : NULL;
        if (out) {
            char buf[65536];
            size_t n;
            ok = 1;
            while ((n = fread(buf, 1, sizeof buf, in)) > 0)
                if (fwrite(buf, 1, n, out) != n) ok = 0;
            if (fclose(out) != 0) ok = 0;
        }
        if (in) fclose(in);
    }
    free(src);
    free(dst);
    return ok;
}

int CreateFileA(const char *name, uint32_t access, int share, int *security, int disposition, int flags, int templ) {
    if (disposition != OPEN_EXISTING) return -1;
    int mode = (access & GENERIC_READ) && (access & GENERIC_WRITE) ? O_RDWR : (access & GENERIC_WRITE) ? O_WRONLY : O_RDONLY;
    char *p = path(name);
    int fd = open(p, mode);
    free(p);
    return fd;
}

int GetFileSize(int handle, int32_t *high) {
    struct stat st;
    if (fstat(handle, &st) != 0) return -1;
    if (high) *high = (int32_t)((uint64_t)st.st_size >> 32);
    return (int32_t)(uint32_t)st.st_size;
}

static void filetime(struct timespec t, FILETIME *ft) {
    if (!ft) return;
    uint64_t v = (uint64_t)(t.tv_sec + EPOCH_1601) * 10000000ULL + (uint64_t)t.tv_nsec / 100;
    ft->low = (int32_t)(uint32_t)v;
    ft->high = (int32_t)(uint32_t)(v >> 32);
}

static uint64_t ticks(const FILETIME *ft) {
    return ((uint64_t)(uint32_t)ft->high << 32) | (uint32_t)ft->low;
}

/* Linux keeps no creation time in stat: the status-change time stands for it. */
int GetFileTime(int handle, FILETIME *creation, FILETIME *lastAccess, FILETIME *lastWrite) {
    struct stat st;
    if (fstat(handle, &st) != 0) return 0;
    filetime(st.st_ctim, creation);
    filetime(st.st_atim, lastAccess);
    filetime(st.st_mtim, lastWrite);
    return 1;
}

int FileTimeToLocalFileTime(const FILETIME *ft, FILETIME *local) {
    uint64_t v = ticks(ft);
    time_t t = (time_t)(v / 10000000ULL) - EPOCH_1601;
    struct tm tm;
    if (!localtime_r(&t, &tm)) return 0;
    v += (int64_t)tm.tm_gmtoff * 10000000LL;
    local->low = (int32_t)(uint32_t)v;
    local->high = (int32_t)(uint32_t)(v >> 32);
    return 1;
}

int FileTimeToSystemTime(const FILETIME *ft, SYSTEMTIME *st) {
    uint64_t v = ticks(ft);
    time_t t = (time_t)(v / 10000000ULL) - EPOCH_1601;
    struct tm tm;
    if (!gmtime_r(&t, &tm)) return 0;
    st->year = tm.tm_year + 1900;
    st->month = tm.tm_mon + 1;
    st->dayOfWeek = tm.tm_wday;
    st->day = tm.tm_mday;
    st->hour = tm.tm_hour;
    st->minute = tm.tm_min;
    st->second = tm.tm_sec;
    st->milliseconds = (v / 10000) % 1000;
    return 1;
}

int CloseHandle(int handle) {
    return close(handle) == 0;
}

/* INI files: [section] lines and key=value lines; names match trimmed and without regard to case. */

static char *trim(char *s) {
    while (isspace((unsigned char)*s)) s++;
    char *e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

static int same(const char *a, const char *b) {
    char *x = strdup(a), *y = strdup(b);
    int r = strcasecmp(trim(x), trim(y)) == 0;
    free(x);
    free(y);
    return r;
}

/* Reads the whole file into an array of lines; *count gets their number. */
static char **readLines(const char *file, int *count) {
    char **lines = NULL, buf[4096];
    *count = 0;
    FILE *f = fopen(file, "r");
    if (!f) return NULL;
    while (fgets(buf, sizeof buf, f)) {
        buf[strcspn(buf, "\r\n")] = 0;
        lines = realloc(lines, sizeof(char *) * (*count + 1));
        lines[(*count)++] = strdup(buf);
    }
    fclose(f);
    return lines;
}

static void freeLines(char **lines, int count) {
    for (int i = 0; i < count; i++) free(lines[i]);
    free(lines);
}

/* Index of the line [section], or -1. */
static int findSection(char **lines, int count, const char *section) {
    for (int i = 0; i < count; i++) {
        char *l = strdup(lines[i]), *t = trim(l);
        size_t n = strlen(t);
        int hit = 0;
        if (n >= 2 && t[0] == '[' && t[n - 1] == ']') {
            t[n - 1] = 0;
            hit = same(t + 1, section);
        }
        free(l);
        if (hit) return i;
    }
    return -1;
}

static int isSection(const char *line) {
    while (isspace((unsigned char)*line)) line++;
    return *line == '[';
}

/* Index of the key's line in the section that starts at line s, or -1; *end gets the section's end. */
static int findKey(char **lines, int count, int s, const char *key, int *end) {
    int i;
    for (i = s + 1; i < count && !isSection(lines[i]); i++) {
        char *eq = strchr(lines[i], '=');
        if (!eq) continue;
        char *name = strndup(lines[i], eq - lines[i]);
        int hit = same(name, key);
        free(name);
        if (hit) return i;
    }
    *end = i;
    return -1;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def, char *buffer, int size, const char *fileName) {
    char *file = path(fileName);
    int count, end, s, k = -1;
    char **lines = readLines(file, &count);
    free(file);
    if ((s = findSection(lines, count, section)) >= 0) k = findKey(lines, count, s, key, &end);
    char *copy = strdup(k >= 0 ? strchr(lines[k], '=') + 1 : def ? def : "");
    char *value = trim(copy);
    int n = 0, chars = 0;
    /* Copy whole UTF-8 characters only, and count characters, not bytes. */
    while (value[n] && size > 0) {
        int len = 1;
        while ((value[n + len] & 0xC0) == 0x80) len++;
        if (n + len > size - 1) break;
        n += len;
        chars++;
    }
    if (size > 0) {
        memcpy(buffer, value, n);
        buffer[n] = 0;
    }
    free(copy);
    freeLines(lines, count);
    return chars;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *fileName) {
    char *file = path(fileName);
    int count, end, k = -1;
    char **lines = readLines(file, &count);
    int s = findSection(lines, count, section);
    if (s >= 0) k = findKey(lines, count, s, key, &end);
    FILE *f = fopen(file, "w");
    free(file);
    if (!f) {
        freeLines(lines, count);
        return 0;
    }
    for (int i = 0; i < count; i++) {
        if (i == k) fprintf(f, "%s=%s\n", key, value);
        else fprintf(f, "%s\n", lines[i]);
        if (s >= 0 && k < 0 && i == end - 1) fprintf(f, "%s=%s\n", key, value);
    }
    if (s < 0) fprintf(f, "[%s]\n%s=%s\n", section, key, value);
    freeLines(lines, count);
    return fclose(f) == 0;
}
