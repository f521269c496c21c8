/* Stands in for the Windows file system (LD_PRELOAD): a path holding a drive letter ("C:\L2000Temp\X.DBF",
   "c:/x", "/cwd/E:\\A\\B") becomes $WINROOT/<letter>/..., backslashes become slashes, and each part of a path
   under $WINROOT is matched against the entries that exist whatever their case (a new name keeps its case).
   Build: gcc -shared -fPIC -O2 -o winpath.so winpath.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <dirent.h>
#include <errno.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>
#include <utime.h>
#include <sys/stat.h>
#include <sys/statfs.h>
#include <sys/statvfs.h>
#include <sys/time.h>

#define REAL(name) static __typeof__(name) *real_##name; if (!real_##name) real_##name = dlsym(RTLD_NEXT, #name)

static int exists(const char *p) {
    REAL(faccessat);
    return real_faccessat(AT_FDCWD, p, F_OK, AT_EACCESS | AT_SYMLINK_NOFOLLOW) == 0;
}

/* Finds the entry of dir named like name whatever its case; copies it over name. */
static int casefind(const char *dir, char *name) {
    REAL(opendir);
    DIR *d = real_opendir(*dir ? dir : ".");
    struct dirent *e;
    int found = 0;
    if (!d) return 0;
    while (!found && (e = readdir(d)))
        if (!strcasecmp(e->d_name, name)) { strcpy(name, e->d_name); found = 1; }
    closedir(d);
    return found;
}

static const char *fix(const char *p, char *out) {
    const char *root = getenv("WINROOT"), *rest = p, *q, *drive = NULL;
    char cwd[PATH_MAX];
    size_t n = 0, rl;
    int back = 0, match;
    if (!p || !root || !*root) return p;
    rl = strlen(root);
    for (q = p; *q; q++) {
        if (*q == '\\') back = 1;
        if ((q == p || q[-1] == '/' || q[-1] == '\\') && ((*q | 32) >= 'a' && (*q | 32) <= 'z') && q[1] == ':'
            && (!q[2] || q[2] == '/' || q[2] == '\\')) drive = q;
    }
    if (drive) {
        int l = *drive | 32;
        REAL(mkdir);
        snprintf(cwd, sizeof cwd, "%s/%c", root, l);   /* a drive is always there */
        real_mkdir(root, 0777);
        real_mkdir(cwd, 0777);
        n = snprintf(out, PATH_MAX, "%s/%c", root, l);
        rest = drive + 2;
        match = 1;
    } else if (!strncasecmp(p, root, rl) && (p[rl] == '/' || p[rl] == '\\')) {
        memcpy(out, root, rl);
        n = rl;
        rest = p + rl;
        match = 1;
    } else if (*p != '/' && *p != '\\') {
        match = getcwd(cwd, sizeof cwd) && !strncmp(cwd, root, rl) && (!cwd[rl] || cwd[rl] == '/');
        if (!back && !match) return p;
    } else if (back) match = 0;
    else return p;
    /* rest: the parts after out[0..n); join them with '/', matching case while the folders exist */
    while (*rest) {
        size_t len;
        while (*rest == '/' || *rest == '\\') rest++;
        len = strcspn(rest, "/\\");
        if (!len) { if (n && out[n - 1] != '/' && n < PATH_MAX - 1) out[n++] = '/'; break; }
        if (n + len + 2 >= PATH_MAX) { errno = ENAMETOOLONG; return p; }
        if (n || *p == '/' || *p == '\\' || drive) out[n++] = '/';
        memcpy(out + n, rest, len);
        out[n + len] = 0;
        if (match && !exists(out)) {
            char name[NAME_MAX + 1];
            if (len > NAME_MAX) match = 0;
            else {
                memcpy(name, rest, len); name[len] = 0;
                if (n) out[n - 1] = 0;
                if (casefind(n ? (n > 1 ? out : "/") : "", name) && strlen(name) == len) memcpy(out + n, name, len);
                else match = 0;
                if (n) out[n - 1] = '/';
            }
        }
        n += len;
        rest += len;
    }
    out[n] = 0;
    return out;
}

/* Mono strips the drive letter off a program's path before it starts it ("C:\\X\\Y.exe" -> "/X/Y.exe"): such a
   path, missing here, is taken on drive C:, else on the first other drive of WINROOT that holds it (access, stat, open
   and execve: what Mono looks for, reads to tell a managed program, and starts the program with) */
static const char *cdrive(const char *p, char *out) {
    char c[PATH_MAX];
    const char *q, *root = getenv("WINROOT");
    int i;
    if (!p || !root || *p != '/' || exists(p) || strlen(p) + strlen(root) + 3 > PATH_MAX) return p;
    for (i = 0; i < 26; i++) {
        snprintf(c, sizeof c, "%s/%c", root, 'a' + (i + 2) % 26);
        if (!exists(c)) continue;
        snprintf(c, sizeof c, "%c:%s", 'a' + (i + 2) % 26, p);
        q = fix(c, out);
        if (q != c && exists(q)) return q;
    }
    return p;
}
#define W1(ret, name, P, A) ret name P { char b[PATH_MAX]; REAL(name); p = fix(p, b); return real_##name A; }
#define WC(ret, name, P, A) ret name P { char b[PATH_MAX], c[PATH_MAX]; REAL(name); p = cdrive(fix(p, b), c); return real_##name A; }
#define W2(ret, name, P, A) ret name P { char b[PATH_MAX], c[PATH_MAX]; REAL(name); p = fix(p, b); p2 = fix(p2, c); return real_##name A; }
#define WOPEN(name) int name(const char *p, int f, ...) { char b[PATH_MAX], c[PATH_MAX]; mode_t m = 0; va_list a; REAL(name); \
    va_start(a, f); if (f & (O_CREAT | O_TMPFILE)) m = va_arg(a, mode_t); va_end(a); \
    return real_##name(f & O_CREAT ? fix(p, b) : cdrive(fix(p, b), c), f, m); }
#define WOPENAT(name) int name(int d, const char *p, int f, ...) { char b[PATH_MAX]; mode_t m = 0; va_list a; REAL(name); \
    va_start(a, f); if (f & (O_CREAT | O_TMPFILE)) m = va_arg(a, mode_t); va_end(a); return real_##name(d, fix(p, b), f, m); }

WOPEN(open) WOPEN(open64) WOPENAT(openat) WOPENAT(openat64)
int __open_2(const char *, int);
int __open64_2(const char *, int);
W1(int, __open_2, (const char *p, int f), (p, f))
W1(int, __open64_2, (const char *p, int f), (p, f))
W1(int, creat, (const char *p, mode_t m), (p, m))
W1(int, creat64, (const char *p, mode_t m), (p, m))
W1(FILE *, fopen, (const char *p, const char *m), (p, m))
W1(FILE *, fopen64, (const char *p, const char *m), (p, m))
W1(FILE *, freopen, (const char *p, const char *m, FILE *s), (p, m, s))
WC(int, stat, (const char *p, struct stat *s), (p, s))
WC(int, stat64, (const char *p, struct stat64 *s), (p, s))
W1(int, lstat, (const char *p, struct stat *s), (p, s))
W1(int, lstat64, (const char *p, struct stat64 *s), (p, s))
W1(int, fstatat, (int d, const char *p, struct stat *s, int f), (d, p, s, f))
W1(int, fstatat64, (int d, const char *p, struct stat64 *s, int f), (d, p, s, f))
int __xstat(int, const char *, struct stat *);
int __xstat64(int, const char *, struct stat64 *);
int __lxstat(int, const char *, struct stat *);
int __lxstat64(int, const char *, struct stat64 *);
int __fxstatat(int, int, const char *, struct stat *, int);
int __fxstatat64(int, int, const char *, struct stat64 *, int);
W1(int, __xstat, (int v, const char *p, struct stat *s), (v, p, s))
W1(int, __xstat64, (int v, const char *p, struct stat64 *s), (v, p, s))
W1(int, __lxstat, (int v, const char *p, struct stat *s), (v, p, s))
W1(int, __lxstat64, (int v, const char *p, struct stat64 *s), (v, p, s))
W1(int, __fxstatat, (int v, int d, const char *p, struct stat *s, int f), (v, d, p, s, f))
W1(int, __fxstatat64, (int v, int d, const char *p, struct stat64 *s, int f), (v, d, p, s, f))
W1(int, statx, (int d, const char *p, int f, unsigned m, struct statx *s), (d, p, f, m, s))
W1(int, statfs, (const char *p, struct statfs *s), (p, s))
W1(int, statvfs, (const char *p, struct statvfs *s), (p, s))
/* Process.Start of a document ("C:\\X\\Y.xlsx"): Windows opens it with its program. Mono (6.8) means to hand it to the
   desktop's opener but gives up first on a file that may not be executed: to Mono such a file may be, and execve hands
   it to the opener */
static int document(const char *p) {
    struct stat s;
    REAL(stat);
    REAL(faccessat);
    return !strncmp(program_invocation_short_name, "mono", 4) && !real_stat(p, &s) && S_ISREG(s.st_mode)
        && real_faccessat(AT_FDCWD, p, X_OK, AT_EACCESS);
}
int access(const char *p, int m) {
    char b[PATH_MAX], c[PATH_MAX];
    REAL(access);
    p = cdrive(fix(p, b), c);
    return real_access(p, (m & X_OK) && document(p) ? m & ~X_OK : m);
}
W1(int, euidaccess, (const char *p, int m), (p, m))
W1(int, faccessat, (int d, const char *p, int m, int f), (d, p, m, f))
/* Windows' CreateDirectory callers saw the parents of "C:\\A\\B" as one name: make the missing parents too */
int mkdir(const char *p, mode_t m) {
    char b[PATH_MAX], *s;
    const char *f;
    int r;
    REAL(mkdir);
    f = fix(p, b);
    r = real_mkdir(f, m);
    if (r && errno == ENOENT && f == b) {
        for (s = strchr(b + 1, '/'); s; s = strchr(s + 1, '/')) { *s = 0; real_mkdir(b, m); *s = '/'; }
        r = real_mkdir(b, m);
    }
    return r;
}
W1(int, mkdirat, (int d, const char *p, mode_t m), (d, p, m))
W1(int, rmdir, (const char *p), (p))
W1(int, unlink, (const char *p), (p))
W1(int, unlinkat, (int d, const char *p, int f), (d, p, f))
W1(DIR *, opendir, (const char *p), (p))
W1(int, chdir, (const char *p), (p))
W1(char *, realpath, (const char *p, char *r), (p, r))
W1(int, utime, (const char *p, const struct utimbuf *t), (p, t))
W1(int, utimes, (const char *p, const struct timeval t[2]), (p, t))
W1(int, lutimes, (const char *p, const struct timeval t[2]), (p, t))
W1(int, utimensat, (int d, const char *p, const struct timespec t[2], int f), (d, p, t, f))
W1(int, chmod, (const char *p, mode_t m), (p, m))
W1(int, fchmodat, (int d, const char *p, mode_t m, int f), (d, p, m, f))
W1(int, truncate, (const char *p, off_t l), (p, l))
W1(int, truncate64, (const char *p, off64_t l), (p, l))
W1(ssize_t, readlink, (const char *p, char *r, size_t n), (p, r, n))
W1(ssize_t, readlinkat, (int d, const char *p, char *r, size_t n), (d, p, r, n))
W1(long, pathconf, (const char *p, int v), (p, v))
W2(int, rename, (const char *p, const char *p2), (p, p2))
W2(int, link, (const char *p, const char *p2), (p, p2))
W2(int, symlink, (const char *p, const char *p2), (p, p2))
int renameat(int d, const char *p, int d2, const char *p2) {
    char b[PATH_MAX], c[PATH_MAX]; REAL(renameat); return real_renameat(d, fix(p, b), d2, fix(p2, c));
}
int renameat2(int d, const char *p, int d2, const char *p2, unsigned f) {
    char b[PATH_MAX], c[PATH_MAX]; REAL(renameat2); return real_renameat2(d, fix(p, b), d2, fix(p2, c), f);
}
/* Shell("E:\...\X.exe args"): Mono runs a managed .exe as "mono X.exe"; give it the real path so that the
   program finds its folder (its libraries and its .config). A document that Mono starts (see access) is handed to the
   desktop's opener, xdg-open */
int execve(const char *p, char *const argv[], char *const envp[]) {
    char b[PATH_MAX], c[PATH_MAX], *v[256], *o[] = {"xdg-open", NULL, NULL};
    int i;
    REAL(execve);
    for (i = 0; argv[i] && i < 255; i++) {
        const char *a = argv[i];
        size_t l = strlen(a);
        v[i] = (char *)(i == 1 && l > 7 && a[1] == ':' && !strcasecmp(a + l - 4, ".exe") ? fix(a, c) : a);
    }
    v[i] = NULL;
    p = cdrive(fix(p, b), c);
    if (document(p)) { o[1] = (char *)p; return execvpe(o[0], o, envp); }
    return real_execve(p, v, envp);
}
