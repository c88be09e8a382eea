/*
 * Stands in for the controller device's serial line: a preload shim that lets Mono's
 * System.IO.Ports.SerialPort open one end of the pseudo-terminal pair made by
 * stubs/start-controller.sh.
 *
 * SerialPort.Open sets and reads the modem lines (DTR, RTS, CTS ...) with ioctl TIOCMGET,
 * TIOCMSET, TIOCMBIS and TIOCMBIC. A pseudo-terminal has no modem lines and refuses these
 * calls (ENOTTY), so Open throws. Here, when the real call fails, those four requests succeed
 * instead, and TIOCMGET reports DSR, CTS and CD as on. Every other call passes through.
 *
 * Build: gcc -shared -fPIC -O2 -o stubs/libserialshim.so stubs/serial_shim.c -ldl
 * Use:   LD_PRELOAD=stubs/libserialshim.so mono ...
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl;
    va_list ap;
    void *arg;
    int rc;
    int saved;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");
    rc = real_ioctl(fd, request, arg);
    if (rc != -1)
        return rc;

    saved = errno;
    switch (request) {
    case TIOCMGET:
        if (arg)
            *(int *)arg = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;
        return 0;
    case TIOCMSET:
    case TIOCMBIS:
    case TIOCMBIC:
        return 0;
    }
    errno = saved;
    return rc;
}
