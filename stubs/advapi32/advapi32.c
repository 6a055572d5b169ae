/* Stand-in for the Windows advapi32 library on Linux/Mono: only LookupAccountSid, the one call the comm
 * server makes (CommServer.Init -> Utils.GetAccountName(SID_EVERYONE), the group its IPC port admits).
 * Written from that caller. It reads the binary SID it is given and names the well-known SIDs Windows names
 * the same on every machine; other SIDs map to no account (ERROR_NONE_MAPPED), as Windows answers them. */
#include <errno.h>
#include <stdint.h>
#include <string.h>

#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_NONE_MAPPED 1332
#define SID_TYPE_WELL_KNOWN_GROUP 5

struct well_known { uint64_t authority; int count; uint32_t sub[2]; const char *name; const char *domain; };

static const struct well_known table[] = {
    { 1, 1, { 0 }, "Everyone", "" },
    { 2, 1, { 0 }, "LOCAL", "" },
    { 3, 1, { 0 }, "CREATOR OWNER", "" },
    { 5, 1, { 18 }, "SYSTEM", "NT AUTHORITY" },
    { 5, 2, { 32, 544 }, "Administrators", "BUILTIN" },
    { 5, 2, { 32, 545 }, "Users", "BUILTIN" },
};

static int copy_out(const char *value, char *buf, uint32_t *cch)
{
    uint32_t need = (uint32_t)strlen(value) + 1;
    if (buf == NULL || *cch < need) { *cch = need; return 0; }
    memcpy(buf, value, need);
    *cch = need - 1;
    return 1;
}

int LookupAccountSid(const char *systemName, const unsigned char *sid, char *name, uint32_t *cchName,
                     char *domain, uint32_t *cchDomain, int *use)
{
    (void)systemName;
    if (sid == NULL || sid[0] != 1) { errno = ERROR_NONE_MAPPED; return 0; }
    int count = sid[1];
    uint64_t authority = 0;
    for (int i = 0; i < 6; i++) authority = (authority << 8) | sid[2 + i];
    for (size_t t = 0; t < sizeof(table) / sizeof(table[0]); t++) {
        const struct well_known *w = &table[t];
        if (w->authority != authority || w->count != count) continue;
        int same = 1;
        for (int i = 0; i < count; i++) {
            const unsigned char *p = sid + 8 + 4 * i;
            uint32_t sub = (uint32_t)p[0] | ((uint32_t)p[1] << 8) | ((uint32_t)p[2] << 16) | ((uint32_t)p[3] << 24);
            if (sub != w->sub[i]) { same = 0; break; }
        }
        if (!same) continue;
        int okName = copy_out(w->name, name, cchName);
        int okDomain = copy_out(w->domain, domain, cchDomain);
        if (!okName || !okDomain) { errno = ERROR_INSUFFICIENT_BUFFER; return 0; }
        if (use) *use = SID_TYPE_WELL_KNOWN_GROUP;
        return 1;
    }
    errno = ERROR_NONE_MAPPED;
    return 0;
}
