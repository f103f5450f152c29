/*
 * Stand-in for the Windows DLL entry points that USBConnection.vb and frmViewLogFile.vb declare
 * (setupapi, kernel32, user32), which do not exist under Mono. It presents one USB printer:
 *   - its device path carries the VID/PID of PW_USB_VIDPID (default vid_0f1e&pid_0001, as the
 *     resource strPrt1VIDPID) and its device description (SPDRP_DEVICEDESC) is PW_USB_NAME;
 *   - WriteFile sends the bytes to the stand-in printer (PW_USB_PRINTER_PORT on 127.0.0.1,
 *     default 9100) over loopback, and an overlapped ReadFile returns the printer's reply and
 *     signals the OVERLAPPED event, as USBConnection.OpenUSBdeviceRead waits for it; CloseHandle
 *     frees an event;
 *   - LockWindowUpdate does nothing and returns TRUE: there is no window lock here.
 * Errors are returned through errno, which Mono reports as Marshal.GetLastWin32Error.
 * Built with: gcc -shared -fPIC -o libpwwin32.so win32.c
 */
#include <arpa/inet.h>
#include <errno.h>
#include <netinet/in.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/socket.h>
#include <sys/time.h>
#include <time.h>
#include <unistd.h>

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INVALID_DATA 13
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_NO_MORE_ITEMS 259
#define ERROR_IO_PENDING 997
#define WAIT_TIMEOUT 258
#define REG_SZ 1
#define SPDRP_DEVICEDESC 0

typedef int BOOL;
typedef struct { volatile int signalled; } Event;
/* NativeOverlapped: InternalLow, InternalHigh, OffsetLow, OffsetHigh, EventHandle. */
typedef struct { intptr_t internal_low; intptr_t internal_high; int32_t offset_low; int32_t offset_high; Event *event; } Overlapped;

static int device_set;     /* the one device-information set SetupDiGetClassDevs hands out */
static int device_file;    /* what CreateFile hands out for the device path */
static int reply_socket = -1; /* the connection of the last write, whose reply a read returns */

static const char *env(const char *name, const char *fallback)
{
    const char *value = getenv(name);
    return value && *value ? value : fallback;
}

static void device_path(char *path, size_t size)
{
    snprintf(path, size, "\\\\?\\usb#%s#PW0000115#{a5dcbf10-6530-11d2-901f-00c04fb951ed}",
             env("PW_USB_VIDPID", "vid_0f1e&pid_0001"));
}

static BOOL fail(int code)
{
    errno = code;
    return 0;
}

/* ---- setupapi ---- */

void *SetupDiGetClassDevs(void *class_guid, void *enumerator, void *hwnd, int flags)
{
    return &device_set;
}
void *SetupDiGetClassDevsA(void *g, void *e, void *h, int f) { return SetupDiGetClassDevs(g, e, h, f); }

BOOL SetupDiEnumDeviceInterfaces(void *set, void *info, void *guid, int index, unsigned char *data)
{
    if (index != 0)
        return fail(ERROR_NO_MORE_ITEMS);
    memcpy(data + 4, guid, 16);     /* InterfaceClassGuid */
    *(int *)(data + 20) = 1;        /* Flags: SPINT_ACTIVE */
    return 1;
}

BOOL SetupDiGetDeviceInterfaceDetail(void *set, void *data, unsigned char *detail, int size, int *required, void *info)
{
    char path[256];
    device_path(path, sizeof path);
    int needed = 4 + (int)strlen(path) + 1;
    if (required)
        *required = needed;
    if (!detail || size < needed)
        return fail(ERROR_INSUFFICIENT_BUFFER);
    memcpy(detail + 4, path, strlen(path) + 1);
    return 1;
}
BOOL SetupDiGetDeviceInterfaceDetailA(void *s, void *d, unsigned char *dd, int z, int *r, void *i) { return SetupDiGetDeviceInterfaceDetail(s, d, dd, z, r, i); }

int SetupDiDestroyDeviceInfoList(void *set) { return 1; }

BOOL SetupDiEnumDeviceInfo(void *set, int index, unsigned char *data)
{
    if (index != 0)
        return fail(ERROR_NO_MORE_ITEMS);
    *(int *)(data + 20) = 1;        /* the device instance */
    return 1;
}

BOOL SetupDiGetDeviceRegistryPropertyA(void *set, void *info, int property, intptr_t *type, void *buffer, int size, intptr_t *required)
{
    if (property != SPDRP_DEVICEDESC)
        return fail(ERROR_INVALID_DATA);
    const char *name = env("PW_USB_NAME", "pw Series p1115 USB Printer");
    int needed = (int)strlen(name) + 1;
    if (type)
        *type = REG_SZ;
    if (required)
        *required = needed;
    if (!buffer || size < needed)
        return fail(ERROR_INSUFFICIENT_BUFFER);
    memcpy(buffer, name, needed);
    return 1;
}

/* ---- kernel32 ---- */

int64_t GetLastError(void) { return errno; }

void *CreateFile(const char *name, int access, int share, void *security, int disposition, int flags, int template_file)
{
    char path[256];
    device_path(path, sizeof path);
    if (!name || strcasecmp(name, path) != 0) {
        errno = ERROR_FILE_NOT_FOUND;
        return (void *)(intptr_t)-1;
    }
    return &device_file;
}
void *CreateFileA(const char *n, int a, int s, void *sa, int d, int f, int t) { return CreateFile(n, a, s, sa, d, f, t); }

BOOL WriteFile(void *file, const char *buffer, int count, int *written, void *overlapped)
{
    if (file != &device_file)
        return fail(ERROR_INVALID_DATA);
    if (reply_socket >= 0)
        close(reply_socket);
    reply_socket = socket(AF_INET, SOCK_STREAM, 0);
    struct sockaddr_in printer = { .sin_family = AF_INET, .sin_port = htons(atoi(env("PW_USB_PRINTER_PORT", "9100"))) };
    inet_pton(AF_INET, "127.0.0.1", &printer.sin_addr);
    if (connect(reply_socket, (struct sockaddr *)&printer, sizeof printer) != 0) {
        close(reply_socket);
        reply_socket = -1;
        return fail(ERROR_FILE_NOT_FOUND);
    }
    int sent = 0;
    while (sent < count) {
        ssize_t n = send(reply_socket, buffer + sent, count - sent, MSG_NOSIGNAL);
        if (n <= 0)
            break;
        sent += (int)n;
    }
    /* The job is complete: the printer answers it and then sees the end of the connection. */
    shutdown(reply_socket, SHUT_WR);
    if (written)
        *written = sent;
    return sent == count;
}

BOOL ReadFile(void *file, char *buffer, int count, int *read_count, Overlapped *overlapped)
{
    if (file != &device_file)
        return fail(ERROR_INVALID_DATA);
    int got = 0;
    if (reply_socket >= 0) {
        struct timeval timeout = { 5, 0 };
        setsockopt(reply_socket, SOL_SOCKET, SO_RCVTIMEO, &timeout, sizeof timeout);
        while (got < count) {
            ssize_t n = recv(reply_socket, buffer + got, count - got, 0);
            if (n <= 0)
                break;
            got += (int)n;
        }
        close(reply_socket);
        reply_socket = -1;
    }
    if (read_count)
        *read_count = got;
    if (!overlapped)
        return 1;
    /* Completed at once, reported as an overlapped read that the event announces. */
    overlapped->internal_low = 0;
    overlapped->internal_high = got;
    if (overlapped->event)
        overlapped->event->signalled = 1;
    return fail(ERROR_IO_PENDING);
}

int CancelIo(void *file) { return 1; }

BOOL GetOverlappedResult(void *file, Overlapped *overlapped, int *transferred, BOOL wait)
{
    if (transferred)
        *transferred = (int)overlapped->internal_high;
    return 1;
}

void *CreateEvent(void *security, BOOL manual_reset, BOOL *initial_state, const char *name)
{
    Event *event = calloc(1, sizeof(Event));
    event->signalled = initial_state && *initial_state;
    return event;
}
void *CreateEventA(void *s, BOOL m, BOOL *i, const char *n) { return CreateEvent(s, m, i, n); }

BOOL CloseHandle(void *handle)
{
    if (handle != &device_file && handle != &device_set)
        free(handle);
    return 1;
}

int WaitForSingleObject(void *handle, int milliseconds)
{
    Event *event = handle;
    struct timespec step = { 0, 10 * 1000 * 1000 };
    for (int waited = 0; !event->signalled; waited += 10) {
        if (milliseconds >= 0 && waited >= milliseconds)
            return WAIT_TIMEOUT;
        nanosleep(&step, NULL);
    }
    event->signalled = 0;
    return 0;
}

/* ---- user32 ---- */

BOOL LockWindowUpdate(void *window) { return 1; }
