/* Stand-in for the Windows DLL kernel32, for running Security under Mono on Linux.
 * It holds only the two functions that Initialize.GetHWID calls (as P and V), filled from this
 * machine's real values. Build: gcc -shared -fPIC -o libkernel32.so kernel32.c */
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <unistd.h>
#include <sys/statvfs.h>
#include <sys/utsname.h>

typedef struct {
    uint16_t wProcessorArchitecture;
    uint16_t wReserved;
    uint32_t dwPageSize;
    void *lpMinimumApplicationAddress;
    void *lpMaximumApplicationAddress;
    uintptr_t dwActiveProcessorMask;
    uint32_t dwNumberOfProcessors;
    uint32_t dwProcessorType;
    uint32_t dwAllocationGranularity;
    uint16_t wProcessorLevel;
    uint16_t wProcessorRevision;
} SYSTEM_INFO;

/* the first "name : number" line of /proc/cpuinfo, else 0 */
static unsigned cpuinfo(const char *name)
{
    char line[512];
    unsigned value = 0;
    size_t n = strlen(name);
    FILE *f = fopen("/proc/cpuinfo", "r");
    if (!f) return 0;
    while (fgets(line, sizeof line, f)) {
        char *colon = strchr(line, ':');
        if (colon && strncmp(line, name, n) == 0 && strspn(line + n, " \t") == (size_t)(colon - line - n)) {
            sscanf(colon + 1, "%u", &value);
            break;
        }
    }
    fclose(f);
    return value;
}

void GetSystemInfo(SYSTEM_INFO *info)
{
    struct utsname u;
    memset(info, 0, sizeof *info);
    if (uname(&u) == 0) {
        if (strcmp(u.machine, "x86_64") == 0) info->wProcessorArchitecture = 9;
        else if (strcmp(u.machine, "aarch64") == 0) info->wProcessorArchitecture = 12;
    }
    info->dwPageSize = (uint32_t)sysconf(_SC_PAGESIZE);
    info->dwNumberOfProcessors = (uint32_t)sysconf(_SC_NPROCESSORS_ONLN);
    info->wProcessorLevel = (uint16_t)cpuinfo("cpu family");
    info->wProcessorRevision = (uint16_t)((cpuinfo("model") << 8) | cpuinfo("stepping"));
}

int GetVolumeInformationA(const char *root, char *volumeName, uint32_t volumeNameSize,
                          uint32_t *serialNumber, uint32_t *maximumComponentLength,
                          uint32_t *fileSystemFlags, char *fileSystemName, uint32_t fileSystemNameSize)
{
    struct statvfs st;
    if (root == NULL || statvfs(root, &st) != 0) return 0;
    if (volumeName && volumeNameSize) volumeName[0] = '\0';
    if (fileSystemName && fileSystemNameSize) fileSystemName[0] = '\0';
    if (serialNumber) *serialNumber = (uint32_t)st.f_fsid;
    if (maximumComponentLength) *maximumComponentLength = (uint32_t)st.f_namemax;
    if (fileSystemFlags) *fileSystemFlags = (uint32_t)st.f_flag;
    return 1;
}
