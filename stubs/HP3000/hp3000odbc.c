/* hp3000odbc.c: stand-in for the HP3000 ODBC drivers that Profiler.ODBCConnection names
 * ("ODBCLink/SE-32 Driver ODBC3" and the Minisoft "HP3000 Data Access Driver"), for unixODBC.
 * It is a thin driver in front of Debian's SQLite ODBC driver (libsqlite3odbc.so, linked as a
 * dependency, so unixODBC finds every ODBC call there that is not defined here). It only adds what
 * the HP connection strings and SQL need:
 *  - SQLDriverConnect/SQLConnect: the HP strings name no database, so the connection opens an
 *    in-memory main database and ATTACHes every <NAME>.db of the directory hostdb/ beside this
 *    library as NAME: AMS2.db answers AMS2.FAB and AMS2.TABLE, ALNETO.db answers ALNETO.VENDOR.
 *  - SQLExecDirect/SQLPrepare: "<base>.TABLE" (the AMS2 code table data set) becomes
 *    <base>."TABLE", because TABLE is a keyword in SQLite.
 *  - ConfigDSN (the Setup entry of SQLConfigDataSource): adds or removes the DSN in odbc.ini.
 * It is not a written-out HP3000: the SQL runs as SQLite runs it. Built by stubs/HP3000/setup.sh. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <ctype.h>

typedef void *SQLHANDLE;
typedef short SQLSMALLINT, SQLRETURN;
typedef unsigned short SQLUSMALLINT, WORD;
typedef int SQLINTEGER, BOOL;
typedef unsigned char SQLCHAR;
#define SQL_NTS (-3)
#define SQL_HANDLE_STMT 3
#define SQL_DRIVER_NOPROMPT 0
#define OK(rc) (((rc) & ~1) == 0)

#ifndef REAL_DRIVER
#define REAL_DRIVER "libsqlite3odbc.so"  /* found through the rpath that setup.sh gives */
#endif

/* from libodbcinst (unixODBC) */
extern BOOL SQLWriteDSNToIni(const char *dsn, const char *driver);
extern BOOL SQLRemoveDSNFromIni(const char *dsn);
extern BOOL SQLWritePrivateProfileString(const char *section, const char *entry,
                                         const char *string, const char *file);

static void *real(const char *name)
{
    static void *lib;
    if (!lib) lib = dlopen(REAL_DRIVER, RTLD_NOW);
    return lib ? dlsym(lib, name) : NULL;
}

typedef SQLRETURN (*drvconnect_t)(SQLHANDLE, void *, SQLCHAR *, SQLSMALLINT, SQLCHAR *,
                                  SQLSMALLINT, SQLSMALLINT *, SQLUSMALLINT);
typedef SQLRETURN (*alloc_t)(SQLSMALLINT, SQLHANDLE, SQLHANDLE *);
typedef SQLRETURN (*free_t)(SQLSMALLINT, SQLHANDLE);
typedef SQLRETURN (*exec_t)(SQLHANDLE, SQLCHAR *, SQLINTEGER);

/* hostdb/ beside this library */
static void host_dir(char *dir, size_t n)
{
    Dl_info info;
    char *slash;
    dir[0] = '\0';
    if (!dladdr((void *)host_dir, &info) || !info.dli_fname) return;
    snprintf(dir, n, "%s", info.dli_fname);
    slash = strrchr(dir, '/');
    if (slash) snprintf(slash + 1, n - (slash + 1 - dir), "hostdb");
    else snprintf(dir, n, "hostdb");
}

static void attach_bases(SQLHANDLE dbc)
{
    alloc_t alloc = (alloc_t)real("SQLAllocHandle");
    free_t release = (free_t)real("SQLFreeHandle");
    exec_t exec = (exec_t)real("SQLExecDirect");
    char dir[1024], sql[2200];
    SQLHANDLE stmt;
    struct dirent *e;
    DIR *d;

    host_dir(dir, sizeof dir);
    if (!(d = opendir(dir))) return;
    while ((e = readdir(d)) != NULL) {
        size_t len = strlen(e->d_name);
        if (len < 4 || strcmp(e->d_name + len - 3, ".db") != 0 || strchr(e->d_name, '\'')) continue;
        if (!OK(alloc(SQL_HANDLE_STMT, dbc, &stmt))) break;
        snprintf(sql, sizeof sql, "ATTACH DATABASE '%s/%s' AS \"%.*s\"", dir, e->d_name,
                 (int)(len - 3), e->d_name);
        exec(stmt, (SQLCHAR *)sql, SQL_NTS);
        release(SQL_HANDLE_STMT, stmt);
    }
    closedir(d);
}

static SQLRETURN connect_with(SQLHANDLE dbc, const char *prefix, const char *in, int inlen,
                              SQLCHAR *out, SQLSMALLINT outmax, SQLSMALLINT *outlen,
                              SQLUSMALLINT completion)
{
    drvconnect_t drv = (drvconnect_t)real("SQLDriverConnect");
    size_t n;
    char *s;
    SQLRETURN rc;

    if (!drv) return -1;
    if (inlen < 0) inlen = in ? (int)strlen(in) : 0;
    n = strlen(prefix) + (size_t)inlen + 1;
    s = malloc(n);
    if (!s) return -1;
    snprintf(s, n, "%s%.*s", prefix, inlen, in ? in : "");
    rc = drv(dbc, NULL, (SQLCHAR *)s, SQL_NTS, out, outmax, outlen, completion);
    free(s);
    if (OK(rc)) attach_bases(dbc);
    return rc;
}

SQLRETURN SQLDriverConnect(SQLHANDLE dbc, void *hwnd, SQLCHAR *in, SQLSMALLINT inlen,
                           SQLCHAR *out, SQLSMALLINT outmax, SQLSMALLINT *outlen,
                           SQLUSMALLINT completion)
{
    (void)hwnd; (void)completion;
    return connect_with(dbc, "Database=:memory:;", (const char *)in, inlen, out, outmax, outlen,
                        SQL_DRIVER_NOPROMPT);
}

SQLRETURN SQLConnect(SQLHANDLE dbc, SQLCHAR *dsn, SQLSMALLINT dsnlen, SQLCHAR *uid,
                     SQLSMALLINT uidlen, SQLCHAR *pwd, SQLSMALLINT pwdlen)
{
    char in[600];
    (void)uid; (void)uidlen; (void)pwd; (void)pwdlen;
    snprintf(in, sizeof in, "DSN=%.*s", dsnlen < 0 ? 500 : (int)dsnlen, dsn ? (char *)dsn : "");
    return connect_with(dbc, "Database=:memory:;", in, -1, NULL, 0, NULL, SQL_DRIVER_NOPROMPT);
}

/* "<name>.TABLE" outside quotes becomes <name>."TABLE"; the caller frees the result */
static char *hp_sql(const SQLCHAR *sql, SQLINTEGER len)
{
    char q = 0, *out, *o;
    SQLINTEGER i;
    if (len < 0) len = (SQLINTEGER)strlen((const char *)sql);
    o = out = malloc((size_t)len * 3 + 1);
    if (!out) return NULL;
    for (i = 0; i < len; i++) {
        char c = (char)sql[i];
        if (q) { if (c == q) q = 0; }
        else if (c == '\'' || c == '"') q = c;
        else if (c == '[') q = ']';
        else if (c == '.' && i + 6 <= len &&
                 strncasecmp((const char *)sql + i + 1, "TABLE", 5) == 0 &&
                 (i + 6 == len || !(isalnum(sql[i + 6]) || sql[i + 6] == '_'))) {
            memcpy(o, ".\"TABLE\"", 8);
            o += 8; i += 5;
            continue;
        }
        *o++ = c;
    }
    *o = '\0';
    return out;
}

SQLRETURN SQLExecDirect(SQLHANDLE stmt, SQLCHAR *sql, SQLINTEGER len)
{
    exec_t f = (exec_t)real("SQLExecDirect");
    char *s = hp_sql(sql, len);
    SQLRETURN rc = f(stmt, s ? (SQLCHAR *)s : sql, s ? SQL_NTS : len);
    free(s);
    return rc;
}

SQLRETURN SQLPrepare(SQLHANDLE stmt, SQLCHAR *sql, SQLINTEGER len)
{
    exec_t f = (exec_t)real("SQLPrepare");
    char *s = hp_sql(sql, len);
    SQLRETURN rc = f(stmt, s ? (SQLCHAR *)s : sql, s ? SQL_NTS : len);
    free(s);
    return rc;
}

/* Setup entry: fRequest 1 add, 2 configure, 3 remove; attributes are key=value\0...\0\0 */
BOOL ConfigDSN(void *hwnd, WORD request, const char *driver, const char *attrs)
{
    const char *p;
    char dsn[256] = "";
    (void)hwnd;
    for (p = attrs; p && *p; p += strlen(p) + 1)
        if (strncasecmp(p, "DSN=", 4) == 0) snprintf(dsn, sizeof dsn, "%s", p + 4);
    if (!dsn[0]) return 0;
    if (request == 3) return SQLRemoveDSNFromIni(dsn);
    if (request != 1 && request != 2) return 0;
    if (!SQLWriteDSNToIni(dsn, driver)) return 0;
    /* Mono marshals the string only up to its first NUL (the DSN= pair): stop at a pair that
       is not key=value text */
    for (p = attrs + strlen(attrs) + 1; *p && strchr(p, '=') && isprint((unsigned char)*p);
         p += strlen(p) + 1) {
        char key[256];
        const char *eq = strchr(p, '=');
        if (strncasecmp(p, "DSN=", 4) == 0 || (size_t)(eq - p) >= sizeof key) continue;
        snprintf(key, sizeof key, "%.*s", (int)(eq - p), p);
        SQLWritePrivateProfileString(dsn, key, eq + 1, "odbc.ini");
    }
    return 1;
}
