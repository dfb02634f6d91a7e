/* Stand-in for Windows' kernel32, which is not to be had here: only GetVersionExA, the one call
 * the About window makes. It reports the Windows version that the environment variable WINVER
 * names as "major.minor", on the platform id that WINPLATFORM names (2, NT, when it is unset).
 * With WINVER unset it returns 0 and fills nothing.
 * Build: gcc -shared -fPIC -o libkernel32.so kernel32.c */
#include <stdio.h>
#include <stdlib.h>

typedef struct {
    int dwOSVersionInfoSize;
    int dwMajorVersion;
    int dwMinorVersion;
    int dwBuildNumber;
    int dwPlatformId;
    char szCSDVersion[128];
} OSVERSIONINFOA;

int GetVersionExA(OSVERSIONINFOA *info)
{
    const char *winver = getenv("WINVER");
    const char *platform = getenv("WINPLATFORM");
    int major = 0, minor = 0;
    if (winver == NULL)
        return 0;
    sscanf(winver, "%d.%d", &major, &minor);
    info->dwMajorVersion = major;
    info->dwMinorVersion = minor;
    info->dwBuildNumber = 0;
    info->dwPlatformId = platform ? atoi(platform) : 2;
    info->szCSDVersion[0] = '\0';
    return 1;
}
