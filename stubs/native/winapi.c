/*
 * Stand-in for the Windows DLL functions that src/Misc.vb and src/WallPaper.vb declare:
 * advapi32.dll (SID conversion, privileges, account lookup, hive loading), kernel32.dll
 * (CloseHandle) and user32.dll (GetSystemMetrics, SystemParametersInfo). Only those functions,
 * with the declared signatures.
 *
 * Why C and not Visual Basic: a Declare (P/Invoke) under Mono loads only a native shared
 * library, never an assembly. native.targets builds this one file once and copies it beside the
 * program as libadvapi32.so, libUser32.so and libuser32.so, the names Mono probes for
 * "advapi32.dll", "User32" and "user32.dll". Mono's own config maps "kernel32.dll" to the process
 * itself, where CloseHandle is found once this library is loaded for advapi32.dll.
 *
 * Marshalling seen under Mono on Linux: Declare Auto passes strings as 8-bit UTF-8 char* and
 * Marshal.PtrToStringAuto reads them so (SystemDefaultCharSize is 1); a VB Boolean is a 4-byte
 * BOOL; Marshal.FreeHGlobal is free(), so memory handed back to the caller comes from malloc().
 *
 * The SID functions do the real work on the binary SID layout. This host has no privileges to
 * grant, no account database and no remote registry: the privilege calls succeed, the account
 * lookups fail (the caller then shows the SID text, as on Windows when a lookup fails), and
 * RegConnectRegistry returns ERROR_CALL_NOT_IMPLEMENTED. The hive calls do a hive mount's visible
 * part in Mono's registry store: RegLoadKey(HKEY_USERS, name, file) makes the key HKEY_USERS\name
 * exist, empty, when the hive file exists, and RegUnLoadKey removes it again. The hive file's own
 * content is not read.
 */
#define _XOPEN_SOURCE 700
#include <ctype.h>
#include <dirent.h>
#include <ftw.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

typedef int BOOL;
typedef uint8_t BYTE;
typedef uint32_t DWORD;

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_ACCESS_DENIED 5
#define ERROR_INVALID_HANDLE 6
#define ERROR_CALL_NOT_IMPLEMENTED 120
#define HKEY_USERS ((intptr_t)(int32_t)0x80000003)
#define SID_REVISION 1
#define SID_MAX_SUB_AUTHORITIES 15

/* Binary SID: revision, sub-authority count, 6-byte big-endian authority, then the
 * sub-authorities as 32-bit values in host (little-endian) order. */
typedef struct {
    BYTE Revision;
    BYTE SubAuthorityCount;
    BYTE IdentifierAuthority[6];
    DWORD SubAuthority[];
} SID;

static size_t sid_length(BYTE count) { return 8 + 4 * (size_t)count; }

static SID *sid_new(const BYTE authority[6], BYTE count, const DWORD *sub)
{
    SID *sid = malloc(sid_length(count));
    if (!sid) return NULL;
    sid->Revision = SID_REVISION;
    sid->SubAuthorityCount = count;
    memcpy(sid->IdentifierAuthority, authority, 6);
    memcpy(sid->SubAuthority, sub, 4 * (size_t)count);
    return sid;
}

/* ---- advapi32.dll: SIDs ---- */

BOOL IsValidSid(const SID *pSid)
{
    return pSid && pSid->Revision == SID_REVISION && pSid->SubAuthorityCount <= SID_MAX_SUB_AUTHORITIES;
}

BYTE *GetSidIdentifierAuthority(SID *pSid) { return pSid->IdentifierAuthority; }

BYTE *GetSidSubAuthorityCount(SID *pSid) { return &pSid->SubAuthorityCount; }

DWORD *GetSidSubAuthority(SID *pSid, DWORD nSubAuthority) { return &pSid->SubAuthority[nSubAuthority]; }

BOOL AllocateAndInitializeSid(const BYTE *pIdentifierAuthority, BYTE nSubAuthorityCount,
                              DWORD s0, DWORD s1, DWORD s2, DWORD s3, DWORD s4, DWORD s5, DWORD s6, DWORD s7,
                              SID **pSid)
{
    DWORD sub[8] = { s0, s1, s2, s3, s4, s5, s6, s7 };
    if (!pIdentifierAuthority || !pSid || nSubAuthorityCount > 8) return 0;
    *pSid = sid_new(pIdentifierAuthority, nSubAuthorityCount, sub);
    return *pSid != NULL;
}

/* "S-1-5-21-1-2-3": the authority in decimal, or as 0x and twelve hex digits when it needs
 * more than 32 bits. */
BOOL ConvertSidToStringSid(const SID *Sid, char **StringSid)
{
    const BYTE *a;
    char *s, *p;
    int i;
    if (!StringSid || !IsValidSid(Sid)) return 0;
    s = malloc(16 + 11 * (size_t)Sid->SubAuthorityCount);
    if (!s) return 0;
    a = Sid->IdentifierAuthority;
    p = s + sprintf(s, "S-%u-", Sid->Revision);
    if (a[0] || a[1])
        p += sprintf(p, "0x%02X%02X%02X%02X%02X%02X", a[0], a[1], a[2], a[3], a[4], a[5]);
    else
        p += sprintf(p, "%u", (DWORD)a[2] << 24 | (DWORD)a[3] << 16 | (DWORD)a[4] << 8 | a[5]);
    for (i = 0; i < Sid->SubAuthorityCount; i++)
        p += sprintf(p, "-%u", Sid->SubAuthority[i]);
    *StringSid = s;
    return 1;
}

/* Reads an unsigned number of at most max from *p in the given base; 0 on no digits or overflow. */
static int read_number(const char **p, int base, uint64_t max, uint64_t *value)
{
    const char *q = *p;
    uint64_t v = 0;
    for (; *q; q++) {
        int d;
        if (*q >= '0' && *q <= '9') d = *q - '0';
        else if (base == 16 && (*q | 0x20) >= 'a' && (*q | 0x20) <= 'f') d = (*q | 0x20) - 'a' + 10;
        else break;
        v = v * base + d;
        if (v > max) return 0;
    }
    if (q == *p) return 0;
    *p = q;
    *value = v;
    return 1;
}

BOOL ConvertStringSidToSid(const char *StringSid, SID **Sid)
{
    const char *p = StringSid;
    uint64_t v, auth;
    DWORD sub[SID_MAX_SUB_AUTHORITIES];
    BYTE authority[6];
    int n = 0, i;
    if (!p || !Sid || (p[0] | 0x20) != 's' || p[1] != '-') return 0;
    p += 2;
    if (!read_number(&p, 10, 255, &v) || v != SID_REVISION || *p++ != '-') return 0;
    if (p[0] == '0' && (p[1] | 0x20) == 'x') {
        p += 2;
        if (!read_number(&p, 16, 0xFFFFFFFFFFFFull, &auth)) return 0;
    } else if (!read_number(&p, 10, 0xFFFFFFFFull, &auth)) return 0;
    for (; *p == '-'; n++) {
        p++;
        if (n == SID_MAX_SUB_AUTHORITIES || !read_number(&p, 10, 0xFFFFFFFFull, &v)) return 0;
        sub[n] = (DWORD)v;
    }
    if (*p) return 0;
    for (i = 0; i < 6; i++) authority[i] = (BYTE)(auth >> (8 * (5 - i)));
    *Sid = sid_new(authority, (BYTE)n, sub);
    return *Sid != NULL;
}

/* ---- advapi32.dll: accounts, none known here ---- */

BOOL LookupAccountName(const char *lpSystemName, const char *lpAccountName, void *Sid, DWORD *cbSid,
                       char *lpReferencedDomainName, DWORD *cchReferencedDomainName, int *peUse)
{
    return 0;
}

BOOL LookupAccountSid(const char *lpSystemName, const SID *lpSid, char *lpName, DWORD *cchName,
                      char *lpReferencedDomainName, DWORD *cchReferencedDomainName, int *peUse)
{
    return 0;
}

/* ---- advapi32.dll: privileges, nothing to grant here ---- */

BOOL OpenProcessToken(void *ProcessHandle, DWORD DesiredAccess, void **TokenHandle)
{
    *TokenHandle = ProcessHandle;
    return 1;
}

/* The locally unique ids Windows gives the privileges the program asks for. */
BOOL LookupPrivilegeValue(const char *lpSystemName, const char *lpName, int64_t *lpLuid)
{
    static const struct { const char *name; int64_t luid; } privileges[] = {
        { "SeSecurityPrivilege", 8 }, { "SeBackupPrivilege", 17 }, { "SeRestorePrivilege", 18 },
    };
    size_t i;
    for (i = 0; lpName && i < sizeof privileges / sizeof privileges[0]; i++)
        if (strcasecmp(lpName, privileges[i].name) == 0) {
            *lpLuid = privileges[i].luid;
            return 1;
        }
    return 0;
}

BOOL AdjustTokenPrivileges(void *TokenHandle, BOOL DisableAllPrivileges, const void *NewState,
                           DWORD BufferLength, void *PreviousState, DWORD *ReturnLength)
{
    return 1;
}

/* ---- advapi32.dll: registry, hive keys in Mono's store, no remote registry to reach ---- */

int RegConnectRegistry(const char *lpMachineName, intptr_t hKey, intptr_t *phkResult) { return ERROR_CALL_NOT_IMPLEMENTED; }

/* Whether a file exists at a Windows path read as Mono reads it under MONO_IOMAP=all: each "\" is
 * a "/", and a part of the path not found as written is found by its name in any case. */
static int file_exists(const char *path)
{
    char copy[4096], found[4096] = "", *part, *save;
    struct stat st;
    size_t n;
    snprintf(copy, sizeof copy, "%s", path);
    for (part = copy; *part; part++)
        if (*part == '\\') *part = '/';
    if (copy[0] != '/') return 0;
    for (part = strtok_r(copy, "/", &save); part; part = strtok_r(NULL, "/", &save)) {
        n = strlen(found);
        snprintf(found + n, sizeof found - n, "/%s", part);
        if (stat(found, &st) != 0) {
            DIR *dir;
            struct dirent *e;
            found[n] = '\0';
            if (!(dir = opendir(n ? found : "/"))) return 0;
            while ((e = readdir(dir)) && strcasecmp(e->d_name, part) != 0)
                ;
            if (e) snprintf(found + n, sizeof found - n, "/%s", e->d_name);
            closedir(dir);
            if (!e) return 0;
        }
    }
    return stat(found, &st) == 0 && S_ISREG(st.st_mode);
}

/* The folder of HKEY_USERS\name in Mono's registry store: the Users folder under
 * MONO_REGISTRY_PATH, or under Mono's default folder, with the key name in lower case as Mono
 * keeps it. The Users folder is made when it is missing. */
static void users_key_folder(const char *name, char *dir, size_t size)
{
    const char *store = getenv("MONO_REGISTRY_PATH");
    size_t n = (size_t)snprintf(dir, size, "%s/Users", store ? store : "/etc/mono/registry");
    mkdir(dir, 0755);
    snprintf(dir + n, size - n, "/%s", name);
    for (; dir[n]; n++)
        dir[n] = (char)tolower((unsigned char)dir[n]);
}

int RegLoadKey(intptr_t hKey, const char *lpSubKey, const char *lpFile)
{
    char dir[4096];
    if (hKey != HKEY_USERS || !lpSubKey) return ERROR_INVALID_HANDLE;
    if (!lpFile || !file_exists(lpFile)) return ERROR_FILE_NOT_FOUND;
    users_key_folder(lpSubKey, dir, sizeof dir);
    return mkdir(dir, 0755) == 0 ? 0 : ERROR_ACCESS_DENIED;
}

static int remove_entry(const char *path, const struct stat *st, int type, struct FTW *ftw) { return remove(path); }

int RegUnLoadKey(intptr_t hKey, const char *lpSubKey)
{
    char dir[4096];
    if (hKey != HKEY_USERS || !lpSubKey) return ERROR_INVALID_HANDLE;
    users_key_folder(lpSubKey, dir, sizeof dir);
    return nftw(dir, remove_entry, 16, FTW_DEPTH | FTW_PHYS) == 0 ? 0 : ERROR_FILE_NOT_FOUND;
}

int RegCloseKey(intptr_t hKey) { return 0; }

/* ---- kernel32.dll ---- */

BOOL CloseHandle(void *hObject) { return 1; }

/* ---- user32.dll ---- */

/* Nonzero only for SM_REMOTESESSION in a remote session, which this host never is. */
int GetSystemMetrics(int nIndex) { return 0; }

int SystemParametersInfo(unsigned uiAction, unsigned uiParam, const char *pvParam, unsigned fWinIni) { return 1; }
