/*
 * Stand-in for the parts of Windows' Kernel32 that RXMODEL reaches: the INI file readers
 * (GetPrivateProfileStringA, GetPrivateProfileIntA), GetWindowsDirectoryA, GetTickCount and
 * WinExec. Built as libKernel32.so beside the program. Windows paths (backslashes, any letter
 * case) resolve against this machine's files: each component is matched case-insensitively, and
 * a path that starts with a backslash starts at the working folder, where the program's folders
 * lie.
 */
#include <ctype.h>
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>
#include <unistd.h>

static void resolve(const char *win, char *out, size_t size)
{
    char part[512];
    const char *p = win;
    snprintf(out, size, "%s", *p == '/' ? "" : ".");
    while (*p) {
        size_t n = 0;
        DIR *d;
        struct dirent *e;
        while (*p == '\\' || *p == '/')
            p++;
        while (*p && *p != '\\' && *p != '/' && n < sizeof part - 1)
            part[n++] = *p++;
        part[n] = 0;
        if (!n)
            break;
        d = opendir(*out ? out : "/");
        if (d) {
            while ((e = readdir(d)))
                if (!strcasecmp(e->d_name, part)) {
                    snprintf(part, sizeof part, "%s", e->d_name);
                    break;
                }
            closedir(d);
        }
        strncat(out, "/", size - strlen(out) - 1);
        strncat(out, part, size - strlen(out) - 1);
    }
}

static char *trim(char *s)
{
    char *e;
    while (isspace((unsigned char)*s))
        s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1]))
        *--e = 0;
    return s;
}

/* Finds KEY in [SECTION] of FILE; copies its value to VALUE. Returns 1 when found. */
static int lookup(const char *section, const char *key, const char *file, char *value, size_t size)
{
    char path[1024], line[1024], *s, *eq;
    int in = 0;
    FILE *f;
    if (!section || !key || !file)
        return 0;
    resolve(file, path, sizeof path);
    if (!(f = fopen(path, "r")))
        return 0;
    while (fgets(line, sizeof line, f)) {
        s = trim(line);
        if (*s == '[') {
            char *end = strchr(s, ']');
            if (end)
                *end = 0;
            in = !strcasecmp(trim(s + 1), section);
        } else if (in && *s != ';' && (eq = strchr(s, '='))) {
            *eq = 0;
            if (!strcasecmp(trim(s), key)) {
                snprintf(value, size, "%s", trim(eq + 1));
                fclose(f);
                return 1;
            }
        }
    }
    fclose(f);
    return 0;
}

/* Copies the value (or the default) into the buffer, cut to size - 1; returns its length. */
int GetPrivateProfileStringA(const char *section, const char *key, const char *def, char *buf, int size, const char *file)
{
    char value[1024];
    int n;
    if (!lookup(section, key, file, value, sizeof value))
        snprintf(value, sizeof value, "%s", def ? def : "");
    if (size <= 0)
        return 0;
    n = (int)strlen(value);
    if (n > size - 1)
        n = size - 1;
    memcpy(buf, value, n);
    buf[n] = 0;
    return n;
}

int GetPrivateProfileIntA(const char *section, const char *key, int def, const char *file)
{
    char value[1024];
    return lookup(section, key, file, value, sizeof value) ? atoi(value) : def;
}

/* The folder for system INI files: WINDIR when set, else the working folder. */
int GetWindowsDirectoryA(char *buf, int size)
{
    const char *w = getenv("WINDIR");
    char cwd[1024];
    if (!w)
        w = getcwd(cwd, sizeof cwd) ? cwd : ".";
    snprintf(buf, size, "%s", w);
    return (int)strlen(buf);
}

unsigned int GetTickCount(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return (unsigned int)(t.tv_sec * 1000 + t.tv_nsec / 1000000);
}

/* Starts the command line; as on Windows, a result above 31 means it started, 2 that the
 * program was not found. */
int WinExec(const char *cmd, unsigned short show)
{
    char line[2048], prog[1024];
    (void)show;
    if (sscanf(cmd, "%1023s", prog) != 1)
        return 2;
    resolve(prog, line, sizeof line);
    if (access(line, X_OK) != 0)
        return 2;
    snprintf(line + strlen(line), sizeof line - strlen(line), "%s &", cmd + strlen(prog));
    return system(line) == 0 ? 33 : 2;
}
