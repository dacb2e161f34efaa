/* Build helper, not part of the suite: stands in for Mono's MONO_IOMAP=all, which Mono 6 no longer has.
 Windows-style paths for Mono on Linux (what MONO_IOMAP=all did): backslashes become slashes, a
   drive letter is dropped, and each part of the path that does not exist as written is matched
   against its folder without regard to letter case. Loaded with LD_PRELOAD. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <dirent.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <sys/statfs.h>
#include <sys/statvfs.h>
#include <sys/time.h>
#include <unistd.h>
#include <utime.h>

/* A name with backslashes that was found ("/d/x\\y") is also listed in its folder ("/d"), so that
   code which looks a file up again by listing its folder (VB's My.Computer.FileSystem) finds it. */
#define MAXSEEN 512
static char *seen_dir[MAXSEEN], *seen_name[MAXSEEN];
static int nseen;
static void remember(const char *in) {
    const char *slash = strrchr(in, '/');
    if (!slash || !strchr(slash, '\\')) return;
    size_t dl = slash - in;
    while (dl > 1 && in[dl - 1] == '/') dl--;
    for (int i = 0; i < nseen; i++)
        if (strlen(seen_dir[i]) == dl && !strncmp(seen_dir[i], in, dl) && !strcmp(seen_name[i], slash + 1)) return;
    if (nseen == MAXSEEN) return;
    seen_dir[nseen] = strndup(in, dl ? dl : 1);
    seen_name[nseen] = strdup(slash + 1);
    nseen++;
}

#define REAL(name) static __typeof__(name) *real_##name; if (!real_##name) real_##name = dlsym(RTLD_NEXT, #name)

static int exists(const char *p) {
    REAL(lstat);
    struct stat st;
    return real_lstat(p, &st) == 0;
}

static const char *fix(const char *in, char *out) {
    if (!in) return in;
    if (!strchr(in, '\\') && exists(in)) return in;
    char tmp[PATH_MAX];
    size_t n = strlen(in);
    if (n >= PATH_MAX) return in;
    const char *s = in;
    /* a drive path made full against the current folder: "/cwd/C:\x" */
    for (const char *q = in; q[0] && q[1] && q[2]; q++)
        if (q[0] == '/' && q[2] == ':' && (q[3] == '\\' || q[3] == '/') && ((q[1] | 32) >= 'a' && (q[1] | 32) <= 'z')) s = q + 1;
    if (n >= 2 && ((s[0] >= 'A' && s[0] <= 'Z') || (s[0] >= 'a' && s[0] <= 'z')) && s[1] == ':') s += 2;
    size_t j = 0;
    for (; *s; s++) {
        char c = *s == '\\' ? '/' : *s;
        if (c == '/' && j > 0 && tmp[j - 1] == '/') continue;
        tmp[j++] = c;
    }
    tmp[j] = 0;
    if (exists(tmp)) { strcpy(out, tmp); remember(in); return out; }
    /* match each part without regard to case */
    REAL(opendir); REAL(closedir); REAL(readdir);
    char cur[PATH_MAX];
    size_t k = 0;
    char *p = tmp;
    if (*p == '/') { cur[k++] = '/'; p++; }
    cur[k] = 0;
    while (*p) {
        char *slash = strchr(p, '/');
        size_t len = slash ? (size_t)(slash - p) : strlen(p);
        char part[NAME_MAX + 1];
        if (len > NAME_MAX) return in;
        memcpy(part, p, len); part[len] = 0;
        char cand[PATH_MAX];
        snprintf(cand, sizeof cand, "%s%s", cur, part);
        if (!exists(cand)) {
            DIR *d = real_opendir(k ? cur : ".");
            if (d) {
                struct dirent *e;
                while ((e = real_readdir(d))) {
                    if (strcasecmp(e->d_name, part) == 0) { strncpy(part, e->d_name, NAME_MAX); break; }
                }
                real_closedir(d);
            }
        }
        k += snprintf(cur + k, sizeof cur - k, "%s%s", part, slash ? "/" : "");
        if (k >= sizeof cur) return in;
        p = slash ? slash + 1 : p + len;
    }
    strcpy(out, cur);
    if (exists(cur)) remember(in);
    return out;
}

/* A file made under a backslash path gets its folders, as the code's own CopyFile/CreateDirectory of
   the parent would have made them on Windows. */
static void parents(const char *in, const char *fixed, int flags) {
    if (!(flags & O_CREAT) || !in || !strchr(in, '\\') || fixed == in) return;
    REAL(mkdir);
    char p[PATH_MAX];
    strncpy(p, fixed, PATH_MAX - 1); p[PATH_MAX - 1] = 0;
    for (char *q = p + 1; *q; q++)
        if (*q == '/') { *q = 0; if (!exists(p)) real_mkdir(p, 0777); *q = '/'; }
}

int open(const char *path, int flags, ...) {
    REAL(open); char b[PATH_MAX]; mode_t mode = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); mode = va_arg(a, mode_t); va_end(a); }
    const char *f = fix(path, b); parents(path, f, flags);
    return real_open(f, flags, mode);
}
int open64(const char *path, int flags, ...) {
    REAL(open64); char b[PATH_MAX]; mode_t mode = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); mode = va_arg(a, mode_t); va_end(a); }
    const char *f = fix(path, b); parents(path, f, flags);
    return real_open64(f, flags, mode);
}
FILE *fopen(const char *path, const char *m) { REAL(fopen); char b[PATH_MAX]; return real_fopen(fix(path, b), m); }
int stat(const char *path, struct stat *s) { REAL(stat); char b[PATH_MAX]; return real_stat(fix(path, b), s); }
int lstat(const char *path, struct stat *s) { REAL(lstat); char b[PATH_MAX]; return real_lstat(fix(path, b), s); }
int stat64(const char *path, struct stat64 *s) { REAL(stat64); char b[PATH_MAX]; return real_stat64(fix(path, b), s); }
int lstat64(const char *path, struct stat64 *s) { REAL(lstat64); char b[PATH_MAX]; return real_lstat64(fix(path, b), s); }
int access(const char *path, int m) { REAL(access); char b[PATH_MAX]; return real_access(fix(path, b), m); }
int mkdir(const char *path, mode_t m) { REAL(mkdir); char b[PATH_MAX]; const char *f = fix(path, b); parents(path, f, O_CREAT); return real_mkdir(f, m); }
int rmdir(const char *path) { REAL(rmdir); char b[PATH_MAX]; return real_rmdir(fix(path, b)); }
int unlink(const char *path) { REAL(unlink); char b[PATH_MAX]; return real_unlink(fix(path, b)); }
/* VB's RenameFile(file, newName) puts newName beside the file's folder as Mono splits it at "/" only
   ("/d/x\\old" + "new" gives "/d/new"): put it beside the file itself ("/d/x/new"). File.Move links. */
static const char *beside(const char *a, const char *fa, const char *z, char *out) {
    const char *sa = strrchr(a, '/'), *sz = strrchr(z, '/'), *ff = strrchr(fa, '/');
    if (fa != a && sa && sz && ff && strchr(sa, '\\') && !strchr(z, '\\') && sa - a == sz - z && !strncmp(a, z, sa - a)) {
        snprintf(out, PATH_MAX, "%.*s%s", (int)(ff - fa), fa, sz);
        return out;
    }
    return NULL;
}
int rename(const char *a, const char *z) {
    REAL(rename); char b1[PATH_MAX], b2[PATH_MAX], b3[PATH_MAX];
    const char *fa = fix(a, b1), *fz = beside(a, fa, z, b3);
    return real_rename(fa, fz ? fz : fix(z, b2));
}
int link(const char *a, const char *z) {
    REAL(link); char b1[PATH_MAX], b2[PATH_MAX], b3[PATH_MAX];
    const char *fa = fix(a, b1), *fz = beside(a, fa, z, b3);
    return real_link(fa, fz ? fz : fix(z, b2));
}
int symlink(const char *a, const char *z) { REAL(symlink); char b2[PATH_MAX]; return real_symlink(a, fix(z, b2)); }
ssize_t readlink(const char *path, char *buf, size_t n) { REAL(readlink); char b[PATH_MAX]; return real_readlink(fix(path, b), buf, n); }
#define MAXDIRS 64
static struct { DIR *d; char path[PATH_MAX]; int next; struct dirent e; } dirs[MAXDIRS];
DIR *opendir(const char *path) {
    REAL(opendir); char b[PATH_MAX];
    DIR *d = real_opendir(fix(path, b));
    if (d && path) for (int i = 0; i < MAXDIRS; i++) if (!dirs[i].d) {
        dirs[i].d = d; dirs[i].next = 0;
        size_t l = strlen(path); if (l >= PATH_MAX) l = PATH_MAX - 1;
        while (l > 1 && path[l - 1] == '/') l--;
        memcpy(dirs[i].path, path, l); dirs[i].path[l] = 0;
        break;
    }
    return d;
}
static struct dirent *extra(DIR *d) {
    for (int i = 0; i < MAXDIRS; i++) if (dirs[i].d == d) {
        while (dirs[i].next < nseen) {
            int k = dirs[i].next++;
            if (strcmp(seen_dir[k], dirs[i].path)) continue;
            memset(&dirs[i].e, 0, sizeof dirs[i].e);
            dirs[i].e.d_type = DT_UNKNOWN;
            strncpy(dirs[i].e.d_name, seen_name[k], sizeof dirs[i].e.d_name - 1);
            return &dirs[i].e;
        }
        return NULL;
    }
    return NULL;
}
struct dirent *readdir(DIR *d) { REAL(readdir); struct dirent *e = real_readdir(d); return e ? e : extra(d); }
int readdir_r(DIR *d, struct dirent *entry, struct dirent **result) {
    REAL(readdir_r);
    int r = real_readdir_r(d, entry, result);
    if (r == 0 && !*result) { struct dirent *e = extra(d); if (e) { memcpy(entry, e, sizeof *e); *result = entry; } }
    return r;
}
int closedir(DIR *d) { REAL(closedir); for (int i = 0; i < MAXDIRS; i++) if (dirs[i].d == d) dirs[i].d = NULL; return real_closedir(d); }
char *realpath(const char *path, char *r) { REAL(realpath); char b[PATH_MAX]; return real_realpath(fix(path, b), r); }
int chmod(const char *path, mode_t m) { REAL(chmod); char b[PATH_MAX]; return real_chmod(fix(path, b), m); }
int utime(const char *path, const struct utimbuf *t) { REAL(utime); char b[PATH_MAX]; return real_utime(fix(path, b), t); }
int utimes(const char *path, const struct timeval t[2]) { REAL(utimes); char b[PATH_MAX]; return real_utimes(fix(path, b), t); }
int statfs(const char *path, struct statfs *s) { REAL(statfs); char b[PATH_MAX]; return real_statfs(fix(path, b), s); }
int statvfs(const char *path, struct statvfs *s) { REAL(statvfs); char b[PATH_MAX]; return real_statvfs(fix(path, b), s); }
