/* Stand-in for the Windows DLL functions the program declares (user32, shell32, kernel32).
 * Built as libwinstub.so and mapped in by TelmeMex.exe.config under Mono; Windows uses the real DLLs. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

/* user32: cursors are left to Mono's own default cursor, so no icon handle is made. */
typedef struct { int32_t fIcon, xHotspot, yHotspot; intptr_t hbmMask, hbmColor; } IconInfo;

int32_t GetIconInfo(intptr_t hIcon, IconInfo *info)
{
    memset(info, 0, sizeof *info);
    return 0;
}

intptr_t CreateIconIndirect(IconInfo *info)
{
    return 0;
}

/* shell32: opens the file with xdg-open; returns > 32 when the file is there, 2 when it is not. */
int64_t ShellExecuteA(int64_t hWnd, const char *operation, const char *file, const char *parameters,
                      const char *directory, int64_t showCmd)
{
    char path[4096];
    snprintf(path, sizeof path, "%s", file);
    for (char *p = path; *p; p++)
        if (*p == '\\') *p = '/';
    if (access(path, F_OK) != 0)
        return 2;
    if (access("/usr/bin/xdg-open", X_OK) == 0 && fork() == 0) {
        execl("/usr/bin/xdg-open", "xdg-open", path, (char *)NULL);
        _exit(127);
    }
    return 42;
}

/* kernel32: the system's text for an error number, ending in a line break as Windows' does. */
int32_t FormatMessage(int32_t flags, int64_t *source, int32_t messageId, int32_t languageId,
                      char *buffer, int32_t size, int32_t arguments)
{
    int n = snprintf(buffer, size, "%s\r\n", strerror(messageId));
    return n < size ? n : 0;
}
