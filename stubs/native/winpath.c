/* LD_PRELOAD stand-in for the Windows path handling the program relies on under Mono: the path
   arguments of the libc calls below get every '\' turned into '/', and mkdir makes missing
   parent folders of such a path itself (as Directory.CreateDirectory does on Windows).
   Build: gcc -shared -fPIC -O2 -o build/libwinpath.so stubs/native/winpath.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <string.h>

#define PMAX 4096
#define O_CREAT_ 0100
#define O_TMPFILE_ 020200000

/* The translated copy of p in b, or p itself when it has no '\' (or is too long). */
static const char *fix(const char *p, char *b)
{
    size_t i, n;
    if (!p || !strchr(p, '\\') || (n = strlen(p)) >= PMAX) return p;
    for (i = 0; i <= n; i++) b[i] = p[i] == '\\' ? '/' : p[i];
    return b;
}

/* Defines NAME(PARAMS) calling the next NAME with ARGS; ARGS use P(x) and Q(x) for paths. */
#define WRAP(ret, name, params, args) \
    ret name params \
    { \
        char b[PMAX], c[PMAX]; \
        static ret (*f) params; \
        if (!f) f = (ret (*) params)dlsym(RTLD_NEXT, #name); \
        (void)b; (void)c; \
        return f args; \
    }
#define P(x) fix(x, b)
#define Q(x) fix(x, c)

WRAP(int, stat, (const char *p, void *s), (P(p), s))
WRAP(int, stat64, (const char *p, void *s), (P(p), s))
WRAP(int, lstat, (const char *p, void *s), (P(p), s))
WRAP(int, lstat64, (const char *p, void *s), (P(p), s))
WRAP(int, fstatat, (int d, const char *p, void *s, int fl), (d, P(p), s, fl))
WRAP(int, fstatat64, (int d, const char *p, void *s, int fl), (d, P(p), s, fl))
WRAP(int, statx, (int d, const char *p, int fl, unsigned m, void *s), (d, P(p), fl, m, s))
WRAP(int, access, (const char *p, int m), (P(p), m))
WRAP(int, faccessat, (int d, const char *p, int m, int fl), (d, P(p), m, fl))
WRAP(int, rmdir, (const char *p), (P(p)))
WRAP(int, unlink, (const char *p), (P(p)))
WRAP(int, unlinkat, (int d, const char *p, int fl), (d, P(p), fl))
WRAP(int, rename, (const char *p, const char *q), (P(p), Q(q)))
WRAP(int, renameat, (int d, const char *p, int e, const char *q), (d, P(p), e, Q(q)))
WRAP(int, link, (const char *p, const char *q), (P(p), Q(q)))
WRAP(int, chmod, (const char *p, unsigned m), (P(p), m))
WRAP(int, chdir, (const char *p), (P(p)))
WRAP(int, utime, (const char *p, const void *t), (P(p), t))
WRAP(int, utimes, (const char *p, const void *t), (P(p), t))
WRAP(int, utimensat, (int d, const char *p, const void *t, int fl), (d, P(p), t, fl))
WRAP(long, readlink, (const char *p, char *o, unsigned long n), (P(p), o, n))
WRAP(char *, realpath, (const char *p, char *o), (P(p), o))
WRAP(int, statfs, (const char *p, void *s), (P(p), s))
WRAP(int, statvfs, (const char *p, void *s), (P(p), s))
WRAP(void *, opendir, (const char *p), (P(p)))
WRAP(void *, fopen, (const char *p, const char *m), (P(p), m))
WRAP(void *, fopen64, (const char *p, const char *m), (P(p), m))

/* open/openat and their 64 forms: the mode argument is there only with O_CREAT or O_TMPFILE. */
#define OPEN(name, params, args) \
    int name params \
    { \
        char b[PMAX]; \
        unsigned m = 0; \
        static int (*f) params; \
        if (fl & (O_CREAT_ | O_TMPFILE_)) { va_list ap; va_start(ap, fl); m = va_arg(ap, unsigned); va_end(ap); } \
        if (!f) f = (int (*) params)dlsym(RTLD_NEXT, #name); \
        return f args; \
    }
OPEN(open, (const char *p, int fl, ...), (P(p), fl, m))
OPEN(open64, (const char *p, int fl, ...), (P(p), fl, m))
OPEN(openat, (int d, const char *p, int fl, ...), (d, P(p), fl, m))
OPEN(openat64, (int d, const char *p, int fl, ...), (d, P(p), fl, m))

/* mkdir: a translated path gets its missing parent folders made first. */
int mkdir(const char *p, unsigned m)
{
    char b[PMAX], *s;
    const char *q = fix(p, b);
    static int (*f)(const char *, unsigned);
    if (!f) f = (int (*)(const char *, unsigned))dlsym(RTLD_NEXT, "mkdir");
    if (q == b)
        for (s = b + 1; *s; s++)
            if (*s == '/' && s[1] && s[1] != '/') { *s = 0; f(b, 0777); *s = '/'; }
    return f(q, m);
}
