/*
 * Stand-in for Windows' path semantics under Mono, loaded with LD_PRELOAD. MONO_IOMAP=all maps
 * backslashes only where Mono's runtime opens files (FileStream, Process.Start); File.Exists,
 * Directory.Exists, File.Delete, Directory.CreateDirectory and the like go through
 * libmono-native straight to libc and would look for a file whose name holds the backslashes.
 * This library turns every backslash in the paths of those libc calls into a slash, so that
 * C:\install\x is ./C:/install/x for them too.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <fcntl.h>
#include <stdarg.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <dirent.h>
#include <unistd.h>
#include <utime.h>
#include <sys/time.h>

static const char *fix(const char *path, char *buf)
{
    if (!path || !strchr(path, '\\') || strlen(path) >= 4096) return path;
    char *p = strcpy(buf, path);
    for (; *p; p++) if (*p == '\\') *p = '/';
    return buf;
}

#define REAL(name) static __typeof__(name) *real; if (!real) real = dlsym(RTLD_NEXT, #name)

int stat(const char *path, struct stat *st) { char b[4096]; REAL(stat); return real(fix(path, b), st); }
int lstat(const char *path, struct stat *st) { char b[4096]; REAL(lstat); return real(fix(path, b), st); }
int access(const char *path, int mode) { char b[4096]; REAL(access); return real(fix(path, b), mode); }
int unlink(const char *path) { char b[4096]; REAL(unlink); return real(fix(path, b)); }
int mkdir(const char *path, mode_t mode) { char b[4096]; REAL(mkdir); return real(fix(path, b), mode); }
int rmdir(const char *path) { char b[4096]; REAL(rmdir); return real(fix(path, b)); }
DIR *opendir(const char *path) { char b[4096]; REAL(opendir); return real(fix(path, b)); }
int chmod(const char *path, mode_t mode) { char b[4096]; REAL(chmod); return real(fix(path, b), mode); }
int rename(const char *from, const char *to) { char b[4096], c[4096]; REAL(rename); return real(fix(from, b), fix(to, c)); }
int open(const char *path, int flags, ...)
{
    char b[4096]; mode_t mode = 0; REAL(open);
    if (flags & (O_CREAT | O_TMPFILE)) { va_list ap; va_start(ap, flags); mode = va_arg(ap, mode_t); va_end(ap); }
    return real(fix(path, b), flags, mode);
}
