/* Stand-in for the Windows DLL functions the program declares: user32 and gdi32 (cursors),
 * shell32 (ShellExecuteA), kernel32 (FormatMessage, and the device-file calls of USBHid.vb),
 * hid.dll and setupapi.dll (one HID device, 0483:5750, whose reports go over loopback TCP to
 * the device stand-in, see below). Built as libwinstub.so and mapped in by TelmeMex.exe.config
 * under Mono; Windows uses the real DLLs. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>
#include <errno.h>
#include <poll.h>
#include <time.h>
#include <uchar.h>
#include <arpa/inet.h>
#include <netinet/in.h>
#include <netinet/tcp.h>
#include <sys/socket.h>

/* user32 and gdi32: cursors are left to Mono's own default cursor, so no icon handle is made
 * and there is nothing to free. */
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

int32_t DestroyIcon(intptr_t hIcon)
{
    return 1;
}

int32_t DeleteObject(intptr_t hObject)
{
    return 1;
}

/* shell32: opens the file with xdg-open; returns > 32 when the file is there, 2 when it is not. */
intptr_t ShellExecuteA(intptr_t hWnd, const char *operation, const char *file, const char *parameters,
                       const char *directory, int32_t showCmd)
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

/* kernel32: the system's text for an error number, ending in a line break as Windows' does.
 * The Windows error numbers the HID part below sets get Windows' text; others are errno values. */
int32_t FormatMessage(int32_t flags, int64_t *source, int32_t messageId, int32_t languageId,
                      char *buffer, int32_t size, int32_t arguments)
{
    const char *text;
    switch (messageId) {
    case 2: text = "The system cannot find the file specified."; break;
    case 6: text = "The handle is invalid."; break;
    case 122: text = "The data area passed to a system call is too small."; break;
    case 259: text = "No more data is available."; break;
    case 995: text = "The I/O operation has been aborted because of either a thread exit or an application request."; break;
    case 996: text = "Overlapped I/O event is not in a signaled state."; break;
    case 997: text = "Overlapped I/O operation is in progress."; break;
    case 1167: text = "The device is not connected."; break;
    case 1784: text = "The supplied user buffer is not valid for the requested operation."; break;
    default: text = strerror(messageId);
    }
    int n = snprintf(buffer, size, "%s\r\n", text);
    return n < size ? n : 0;
}

/* ---------------------------------------------------------------------------------------------
 * hid.dll, setupapi.dll and the kernel32 file calls of USBHid.vb: exactly one HID device,
 * vendor 0x0483 product 0x5750, whose reports travel over a loopback TCP connection to the
 * device stand-in, 127.0.0.1:8061 (port from TELMEMEX_USB_PORT). Each message either way is
 * exactly 64 bytes: the report without its report-id byte. Opening the device for reading or
 * writing connects; when nothing listens, CreateFileW fails (INVALID_HANDLE_VALUE).
 * Errors are handed back as Windows error numbers in errno, which Mono keeps as the last error.
 * Layouts are those of 64-bit Windows as USBHid.vb declares them (IntPtr = 8 bytes).
 * USBHid makes these calls one at a time (under its lock), so nothing here is locked.
 * --------------------------------------------------------------------------------------------- */

#define REPORT 64                      /* report bytes on the wire */
#define REPORT_WITH_ID (REPORT + 1)    /* report bytes in ReadFile/WriteFile, id byte first */

#define ERROR_INVALID_HANDLE 6
#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_OPERATION_ABORTED 995
#define ERROR_IO_INCOMPLETE 996
#define ERROR_IO_PENDING 997
#define ERROR_DEVICE_NOT_CONNECTED 1167
#define ERROR_INVALID_USER_BUFFER 1784
#define WAIT_TIMEOUT 258
#define STATUS_PENDING 0x103

typedef struct { uint32_t Data1; uint16_t Data2, Data3; uint8_t Data4[8]; } GUID;
typedef struct { uint32_t cbSize; GUID InterfaceClassGuid; uint32_t Flags; uintptr_t Reserved; } SP_DEVICE_INTERFACE_DATA;
typedef struct { uint32_t Size; uint16_t VendorID, ProductID, VersionNumber; } HIDD_ATTRIBUTES;
typedef struct { uint16_t Usage, UsagePage, InputReportByteLength, OutputReportByteLength,
                 FeatureReportByteLength, Reserved[17], Counts[10]; } HIDP_CAPS;
typedef struct { uintptr_t Internal, InternalHigh; uint32_t Offset, OffsetHigh; intptr_t hEvent; } OVERLAPPED;
_Static_assert(sizeof(SP_DEVICE_INTERFACE_DATA) == 32, "SP_DEVICE_INTERFACE_DATA");
_Static_assert(sizeof(HIDD_ATTRIBUTES) == 12, "HIDD_ATTRIBUTES");
_Static_assert(sizeof(HIDP_CAPS) == 64, "HIDP_CAPS");
_Static_assert(sizeof(OVERLAPPED) == 32, "OVERLAPPED");

static const GUID hid_guid = { 0x4D1E55B2, 0xF16F, 0x11CF, { 0x88, 0xCB, 0x00, 0x11, 0x11, 0x00, 0x00, 0x30 } };
static const char16_t device_path[] = u"\\\\?\\hid#vid_0483&pid_5750#stand-in#{4d1e55b2-f16f-11cf-88cb-001111000030}";
#define DEVICE_INFO_SET ((intptr_t)0x5E70)

/* Open device handles: fd -1 for an attributes-only handle (access 0). A read in progress
 * keeps its buffer and OVERLAPPED until WaitForSingleObject/GetOverlappedResult complete it. */
#define HANDLES 4
#define HANDLE_BASE 0x4800
static struct device {
    int used, fd;
    int pending;                /* a ReadFile not yet completed */
    uint8_t *buffer;
    OVERLAPPED *overlapped;
} devices[HANDLES];
static intptr_t next_event = 0x6000;

static struct device *device_of(intptr_t h)
{
    if (h < HANDLE_BASE || h >= HANDLE_BASE + HANDLES || !devices[h - HANDLE_BASE].used)
        return NULL;
    return &devices[h - HANDLE_BASE];
}

static int fail(int error)
{
    errno = error;
    return 0;
}

static long long now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec * 1000LL + t.tv_nsec / 1000000;
}

/* Reads one 64-byte message within timeout_ms (-1: no limit). 1 read, 0 timeout, -1 closed. */
static int receive_report(struct device *d, uint8_t *report, int timeout_ms)
{
    long long end = now_ms() + timeout_ms;
    for (;;) {
        struct pollfd p = { d->fd, POLLIN, 0 };
        int left = timeout_ms < 0 ? -1 : (int)(end - now_ms());
        if (timeout_ms >= 0 && left < 0) left = 0;
        int r = poll(&p, 1, left);
        if (r > 0) break;
        if (r == 0) return 0;
        if (errno != EINTR) return -1;
    }
    for (int got = 0; got < REPORT;) {
        ssize_t n = recv(d->fd, report + got, REPORT - got, 0);
        if (n > 0) got += n;
        else if (n < 0 && errno == EINTR) continue;
        else return -1;         /* closed, or the rest of a message never came */
    }
    return 1;
}

/* Completes the pending read of d: 1 done (with or without error), 0 still pending. */
static int complete_read(struct device *d, int timeout_ms)
{
    uint8_t report[REPORT];
    int r = receive_report(d, report, timeout_ms);
    if (r == 0) return 0;
    if (r > 0) {
        d->buffer[0] = 0;
        memcpy(d->buffer + 1, report, REPORT);
        d->overlapped->Internal = 0;
        d->overlapped->InternalHigh = REPORT_WITH_ID;
    } else {
        d->overlapped->Internal = ERROR_DEVICE_NOT_CONNECTED;
        d->overlapped->InternalHigh = 0;
    }
    d->pending = 0;
    return 1;
}

/* hid.dll */
void HidD_GetHidGuid(GUID *guid) { *guid = hid_guid; }

uint8_t HidD_GetAttributes(intptr_t h, HIDD_ATTRIBUTES *attributes)
{
    if (!device_of(h)) return fail(ERROR_INVALID_HANDLE);
    attributes->VendorID = 0x0483;
    attributes->ProductID = 0x5750;
    attributes->VersionNumber = 0x0100;
    return 1;
}

static char preparsed_data;
uint8_t HidD_GetPreparsedData(intptr_t h, intptr_t *preparsed)
{
    if (!device_of(h)) return fail(ERROR_INVALID_HANDLE);
    *preparsed = (intptr_t)&preparsed_data;
    return 1;
}

uint8_t HidD_FreePreparsedData(intptr_t preparsed) { return 1; }

int32_t HidP_GetCaps(intptr_t preparsed, HIDP_CAPS *caps)
{
    memset(caps, 0, sizeof *caps);
    caps->UsagePage = 0xFF00;
    caps->Usage = 1;
    caps->InputReportByteLength = REPORT_WITH_ID;
    caps->OutputReportByteLength = REPORT_WITH_ID;
    return 0x00110000;          /* HIDP_STATUS_SUCCESS */
}

/* setupapi.dll: the set always holds the one device; whether it answers shows at CreateFileW. */
intptr_t SetupDiGetClassDevsW(const GUID *guid, const char16_t *enumerator, intptr_t hwndParent, uint32_t flags)
{
    return DEVICE_INFO_SET;
}

int32_t SetupDiEnumDeviceInterfaces(intptr_t set, intptr_t deviceInfo, const GUID *guid, uint32_t index,
                                    SP_DEVICE_INTERFACE_DATA *data)
{
    if (data->cbSize != sizeof *data) return fail(ERROR_INVALID_USER_BUFFER);
    if (index > 0 || memcmp(guid, &hid_guid, sizeof hid_guid) != 0) return fail(ERROR_NO_MORE_ITEMS);
    data->InterfaceClassGuid = hid_guid;
    data->Flags = 1;            /* SPINT_ACTIVE */
    data->Reserved = 1;
    return 1;
}

int32_t SetupDiGetDeviceInterfaceDetailW(intptr_t set, SP_DEVICE_INTERFACE_DATA *data, uint8_t *detail,
                                         uint32_t size, uint32_t *required, intptr_t deviceInfo)
{
    uint32_t need = 4 + sizeof device_path;     /* DWORD cbSize, then the path with its 0 */
    if (required) *required = need;
    if (!detail || size < need) return fail(ERROR_INSUFFICIENT_BUFFER);
    if (*(uint32_t *)detail != 8) return fail(ERROR_INVALID_USER_BUFFER);
    memcpy(detail + 4, device_path, sizeof device_path);
    return 1;
}

int32_t SetupDiDestroyDeviceInfoList(intptr_t set) { return 1; }

/* kernel32: the device file. */
intptr_t CreateFileW(const char16_t *name, uint32_t access, uint32_t share, intptr_t security,
                     uint32_t disposition, uint32_t flags, intptr_t template)
{
    size_t i = 0;
    while (device_path[i] && name[i] == device_path[i]) i++;
    if (device_path[i] || name[i]) { errno = ERROR_FILE_NOT_FOUND; return -1; }

    int slot = 0;
    while (slot < HANDLES && devices[slot].used) slot++;
    if (slot == HANDLES) { errno = ERROR_FILE_NOT_FOUND; return -1; }

    int fd = -1;
    if (access != 0) {          /* reading or writing: connect to the device stand-in */
        const char *port = getenv("TELMEMEX_USB_PORT");
        struct sockaddr_in a = { .sin_family = AF_INET, .sin_port = htons(port && *port ? atoi(port) : 8061),
                                 .sin_addr.s_addr = htonl(INADDR_LOOPBACK) };
        fd = socket(AF_INET, SOCK_STREAM | SOCK_CLOEXEC, 0);
        if (fd < 0 || connect(fd, (struct sockaddr *)&a, sizeof a) != 0) {
            if (fd >= 0) close(fd);
            errno = ERROR_FILE_NOT_FOUND;
            return -1;
        }
        int one = 1;
        struct timeval rest = { 2, 0 };  /* the rest of a started message */
        setsockopt(fd, IPPROTO_TCP, TCP_NODELAY, &one, sizeof one);
        setsockopt(fd, SOL_SOCKET, SO_RCVTIMEO, &rest, sizeof rest);
    }
    devices[slot] = (struct device){ .used = 1, .fd = fd };
    return HANDLE_BASE + slot;
}

int32_t WriteFile(intptr_t h, const uint8_t *buffer, uint32_t length, uint32_t *written, OVERLAPPED *overlapped)
{
    struct device *d = device_of(h);
    if (!d || d->fd < 0) return fail(ERROR_INVALID_HANDLE);
    if (length != REPORT_WITH_ID) return fail(ERROR_INVALID_USER_BUFFER);
    for (uint32_t sent = 0; sent < REPORT;) {
        ssize_t n = send(d->fd, buffer + 1 + sent, REPORT - sent, MSG_NOSIGNAL);
        if (n > 0) sent += n;
        else if (n < 0 && errno == EINTR) continue;
        else return fail(ERROR_DEVICE_NOT_CONNECTED);
    }
    if (written) *written = length;
    if (overlapped) { overlapped->Internal = 0; overlapped->InternalHigh = length; }
    return 1;                   /* done at once, also when overlapped */
}

int32_t ReadFile(intptr_t h, uint8_t *buffer, uint32_t length, uint32_t *read, OVERLAPPED *overlapped)
{
    struct device *d = device_of(h);
    if (!d || d->fd < 0) return fail(ERROR_INVALID_HANDLE);
    if (length < REPORT_WITH_ID || d->pending) return fail(ERROR_INVALID_USER_BUFFER);
    OVERLAPPED own = { 0 };
    d->buffer = buffer;
    d->overlapped = overlapped ? overlapped : &own;
    d->overlapped->Internal = STATUS_PENDING;
    d->pending = 1;
    if (overlapped) return fail(ERROR_IO_PENDING);     /* completed by WaitForSingleObject */
    complete_read(d, -1);
    if (own.Internal) return fail(own.Internal);
    if (read) *read = own.InternalHigh;
    return 1;
}

/* Events only mark the completion of a pending read: waiting on one reads from the socket. */
intptr_t CreateEventW(intptr_t attributes, int32_t manualReset, int32_t initialState, const char16_t *name)
{
    return next_event++;
}

uint32_t WaitForSingleObject(intptr_t event, uint32_t milliseconds)
{
    for (int i = 0; i < HANDLES; i++) {
        struct device *d = &devices[i];
        if (d->used && d->pending && d->overlapped->hEvent == event)
            return complete_read(d, milliseconds == 0xFFFFFFFF ? -1 : (int)milliseconds) ? 0 : WAIT_TIMEOUT;
    }
    return 0;                   /* nothing pending on it: it is signalled */
}

int32_t GetOverlappedResult(intptr_t h, OVERLAPPED *overlapped, uint32_t *transferred, int32_t wait)
{
    struct device *d = device_of(h);
    if (!d) return fail(ERROR_INVALID_HANDLE);
    if (d->pending && d->overlapped == overlapped && !complete_read(d, wait ? -1 : 0))
        return fail(ERROR_IO_INCOMPLETE);
    *transferred = overlapped->InternalHigh;
    return overlapped->Internal ? fail(overlapped->Internal) : 1;
}

int32_t CancelIo(intptr_t h)
{
    struct device *d = device_of(h);
    if (!d) return fail(ERROR_INVALID_HANDLE);
    if (d->pending) {
        d->overlapped->Internal = ERROR_OPERATION_ABORTED;
        d->overlapped->InternalHigh = 0;
        d->pending = 0;
    }
    return 1;
}

int32_t CloseHandle(intptr_t h)
{
    struct device *d = device_of(h);
    if (d) {
        if (d->fd >= 0) close(d->fd);
        memset(d, 0, sizeof *d);
    }
    return 1;                   /* events and the rest have nothing to free */
}
