/* Stands in for the modem-control lines of a serial port (DTR, RTS, CTS, DSR, CD) on a pseudo-terminal.
 * Mono opens a SerialPort and sets DTR/RTS with the TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC ioctls, which a
 * pseudo-terminal answers with ENOTTY. Preloaded (LD_PRELOAD), this library answers those four on a terminal
 * that refuses them, from a modem-state word kept per file descriptor; the peer's lines (CTS, DSR, CD) read as
 * present. Every other ioctl, and these four on a real serial port, go to the real ioctl unchanged.
 * Build: gcc -shared -fPIC -o ptyserial.so ptyserial.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int modem[4096];

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r != -1 || errno != ENOTTY || fd < 0 || fd >= 4096 ||
        (req != TIOCMGET && req != TIOCMSET && req != TIOCMBIS && req != TIOCMBIC) || !isatty(fd))
        return r;
    int *bits = arg;
    switch (req) {
    case TIOCMGET: *bits = modem[fd] | TIOCM_CTS | TIOCM_DSR | TIOCM_CAR; break;
    case TIOCMSET: modem[fd] = *bits & (TIOCM_DTR | TIOCM_RTS); break;
    case TIOCMBIS: modem[fd] |= *bits & (TIOCM_DTR | TIOCM_RTS); break;
    case TIOCMBIC: modem[fd] &= ~*bits; break;
    }
    return 0;
}
