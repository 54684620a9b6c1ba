/*
 * Stand-in for Windows' paths under Mono, loaded with LD_PRELOAD by tests/run and stubs/start
 * in place of MONO_IOMAP. On Mono 6.8, MONO_IOMAP maps backslashes only where the runtime opens
 * a file: File.Exists, Directory.Exists, File.Delete and the like go through libmono-native
 * straight to libc, and Path.GetFullPath then turns the backslashes of some paths and not of
 * others. Here:
 *  - every backslash in a path given to libc becomes a slash: C:\install\x is ./C:/install/x;
 *  - Process.Start of C:\x\y (UseShellExecute) drops the drive letter and runs /x/y, so an
 *    absolute path whose first folder is missing at the root, but stands in the folder
 *    WINPATH_DRIVE (the run folder's C:), is taken from there;
 *  - when Mono starts a managed .exe, the child gets the .exe's path with slashes, so that its
 *    application base is the .exe's folder.
 */
#define _GNU_SOURCE
#include <dirent.h>
#include <dlfcn.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

#define REAL(name) static __typeof__(name) *real_##name; if (!real_##name) real_##name = dlsym(RTLD_NEXT, #name)

static int exists(const char *path)
{
    struct stat st;
    REAL(stat);
    return real_stat(path, &st) == 0;
}

static const char *fix(const char *path, char *buf)
{
    const char *drive = getenv("WINPATH_DRIVE");
    if (!path || strlen(path) + (drive ? strlen(drive) : 0) >= PATH_MAX) return path;
    if (strchr(path, '\\'))
    {
        char *p = strcpy(buf, path);
        for (; *p; p++) if (*p == '\\') *p = '/';
        path = buf;
    }
    if (drive && path[0] == '/')
    {
        char top[PATH_MAX], moved[PATH_MAX];
        size_t n = strcspn(path + 1, "/") + 1;
        snprintf(top, sizeof top, "%.*s", (int)n, path);
        snprintf(moved, sizeof moved, "%s%s", drive, top);
        if (!exists(top) && exists(moved))
        {
            snprintf(moved, sizeof moved, "%s%s", drive, path);
            return strcpy(buf, moved);
        }
    }
    return path;
}

int stat(const char *path, struct stat *st) { char b[PATH_MAX]; REAL(stat); return real_stat(fix(path, b), st); }
int lstat(const char *path, struct stat *st) { char b[PATH_MAX]; REAL(lstat); return real_lstat(fix(path, b), st); }
int access(const char *path, int mode) { char b[PATH_MAX]; REAL(access); return real_access(fix(path, b), mode); }
int unlink(const char *path) { char b[PATH_MAX]; REAL(unlink); return real_unlink(fix(path, b)); }
int mkdir(const char *path, mode_t mode) { char b[PATH_MAX]; REAL(mkdir); return real_mkdir(fix(path, b), mode); }
int rmdir(const char *path) { char b[PATH_MAX]; REAL(rmdir); return real_rmdir(fix(path, b)); }
int chmod(const char *path, mode_t mode) { char b[PATH_MAX]; REAL(chmod); return real_chmod(fix(path, b), mode); }
DIR *opendir(const char *path) { char b[PATH_MAX]; REAL(opendir); return real_opendir(fix(path, b)); }
int rename(const char *from, const char *to) { char b[PATH_MAX], c[PATH_MAX]; REAL(rename); return real_rename(fix(from, b), fix(to, c)); }

int execve(const char *path, char *const argv[], char *const envp[])
{
    char b[PATH_MAX], c[PATH_MAX];
    char *args[256];
    int n = 0;
    REAL(execve);
    const char *name = strrchr(path, '/') ? strrchr(path, '/') + 1 : path;
    if (strncmp(name, "mono", 4) == 0 && argv[0] && argv[1] && strchr(argv[1], '\\'))
    {
        for (; argv[n] && n < 255; n++) args[n] = argv[n];
        args[n] = NULL;
        args[1] = (char *)fix(argv[1], c);
        argv = args;
    }
    return real_execve(fix(path, b), argv, envp);
}

int open(const char *path, int flags, ...)
{
    char b[PATH_MAX];
    mode_t mode = 0;
    REAL(open);
    if (flags & (O_CREAT | O_TMPFILE))
    {
        va_list ap;
        va_start(ap, flags);
        mode = va_arg(ap, mode_t);
        va_end(ap);
    }
    return real_open(fix(path, b), flags, mode);
}
