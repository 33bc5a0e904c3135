/*
 * Stand-in for the FTDI D2XX driver (FTD2XX.DLL) of the USB adapter, for running the program
 * without the adapter. Written from the program's own calls (src/FTD2XX.vb):
 * FT_Open finds the adapter when a serial port COM<n> of the unit's stand-in exists in the
 * working folder, FT_GetComPortNumber gives that n, FT_Close closes.
 * Loaded with LD_PRELOAD it also makes the unit's pseudo-terminal behave as the adapter's port:
 * it answers the modem-line ioctls that Mono's SerialPort.Open sends and a pseudo-terminal refuses,
 * and a read of the bytes waiting (ReadExisting) returns at once when none are, where Mono would
 * wait for the next byte.
 */
#define _GNU_SOURCE
#include <dirent.h>
#include <dlfcn.h>
#include <errno.h>
#include <poll.h>
#include <stdarg.h>
#include <stdlib.h>
#include <string.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <unistd.h>

enum { FT_OK = 0, FT_INVALID_HANDLE = 1, FT_DEVICE_NOT_FOUND = 2 };

static int open_port; /* COM number of the open device, 0 when none */

/* The lowest n for which COM<n> in the working folder leads to a live port, or 0. */
static int find_port(void)
{
    DIR *dir = opendir(".");
    struct dirent *entry;
    struct stat st;
    int best = 0;
    if (dir == NULL)
        return 0;
    while ((entry = readdir(dir)) != NULL) {
        char *end;
        long n;
        if (strncmp(entry->d_name, "COM", 3) != 0)
            continue;
        n = strtol(entry->d_name + 3, &end, 10);
        if (end == entry->d_name + 3 || *end != '\0' || n <= 0)
            continue;
        if (stat(entry->d_name, &st) == 0 && S_ISCHR(st.st_mode) && (best == 0 || n < best))
            best = (int)n;
    }
    closedir(dir);
    return best;
}

int FT_Open(int device, int *handle)
{
    int port = device == 0 ? find_port() : 0;
    if (port == 0)
        return FT_DEVICE_NOT_FOUND;
    open_port = port;
    *handle = port;
    return FT_OK;
}

int FT_GetComPortNumber(int handle, int *port)
{
    if (handle == 0 || handle != open_port)
        return FT_INVALID_HANDLE;
    *port = open_port;
    return FT_OK;
}

int FT_Close(int handle)
{
    if (handle == 0 || handle != open_port)
        return FT_INVALID_HANDLE;
    open_port = 0;
    return FT_OK;
}

/* The terminal whose last count of waiting bytes (FIONREAD) was 0, or -1. */
static int empty_fd = -1;

/* The adapter's modem lines, as set and read through TIOCMBIS, TIOCMBIC, TIOCMSET and TIOCMGET. */
static int modem_lines = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *arg;
    int result;
    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (real_ioctl == NULL)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (request == FIONREAD && result == 0 && fd > 2 && isatty(fd))
        empty_fd = *(int *)arg == 0 ? fd : -1;
    if (result == -1 && errno == ENOTTY && arg != NULL) {
        switch (request) {
        case TIOCMBIS: modem_lines |= *(int *)arg; return 0;
        case TIOCMBIC: modem_lines &= ~*(int *)arg; return 0;
        case TIOCMSET: modem_lines = *(int *)arg; return 0;
        case TIOCMGET: *(int *)arg = modem_lines; return 0;
        }
    }
    return result;
}

/* Mono reads the waiting bytes by polling the port first; with none waiting, that poll is answered at once. */
int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static int (*real_poll)(struct pollfd *, nfds_t, int);
    if (nfds == 1 && fds[0].fd == empty_fd && (fds[0].events & POLLIN)) {
        empty_fd = -1;
        fds[0].revents = POLLIN;
        return 1;
    }
    if (real_poll == NULL)
        real_poll = (int (*)(struct pollfd *, nfds_t, int))dlsym(RTLD_NEXT, "poll");
    return real_poll(fds, nfds, timeout);
}
