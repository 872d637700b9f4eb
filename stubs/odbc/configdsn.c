/* Stand-in for the setup entry of the "Microsoft Access Driver (*.MDB)" ODBC driver (ConfigDSN).
 * unixODBC's installer (libodbcinst, which DSN.exe calls as ODBCCP32.DLL) loads the driver's Setup
 * library and calls ConfigDSN; no Debian driver has one, so this writes the data source itself.
 * Also a stand-in for the installer's data-source wizard (SQLCreateDataSource, DSN.exe's "Con interfaccia
 * guidata", mapped here alone in DSN.exe.config): there is no wizard, so it creates nothing and returns FALSE. */
#include <string.h>
#include <strings.h>

typedef int BOOL;
typedef unsigned short WORD;
BOOL SQLWriteDSNToIni(const char *dsn, const char *driver);
BOOL SQLRemoveDSNFromIni(const char *dsn);
BOOL SQLWritePrivateProfileString(const char *section, const char *key, const char *value, const char *file);

BOOL ConfigDSN(void *hwnd, WORD request, const char *driver, const char *attributes)
{
    char dsn[256] = "", pair[1024];
    const char *a;
    for (a = attributes; a && *a; a += strlen(a) + 1)
        if (strncasecmp(a, "DSN=", 4) == 0) { strncpy(dsn, a + 4, sizeof dsn - 1); }
    if (!*dsn) return 0;
    if (request == 3) return SQLRemoveDSNFromIni(dsn);          /* ODBC_REMOVE_DSN */
    if (request == 1 && !SQLWriteDSNToIni(dsn, driver)) return 0; /* ODBC_ADD_DSN */
    for (a = attributes; *a; a += strlen(a) + 1) {
        char *eq;
        strncpy(pair, a, sizeof pair - 1); pair[sizeof pair - 1] = 0;
        eq = strchr(pair, '=');
        if (!eq || strncasecmp(pair, "DSN=", 4) == 0) continue;
        *eq = 0;
        if (!SQLWritePrivateProfileString(dsn, pair, eq + 1, "ODBC.INI")) return 0;
    }
    return 1;
}

BOOL SQLCreateDataSource(void *hwnd, const char *dsn)
{
    return 0;
}
