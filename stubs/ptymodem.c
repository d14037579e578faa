/*
 * Stand-in for the modem lines of a real serial port (LD_PRELOAD library).
 * A pty has no RTS/CTS/DTR/DSR lines, so ioctl(TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC) fails
 * there with ENOTTY and Mono's SerialPort.Open (and avrdude) give up. Where the real call
 * fails so on a pty, this library keeps the lines per descriptor and reports CTS, DSR and CD
 * as set, as a connected station would. Real serial ports are passed through untouched.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

static int lines[4096];

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r, *bits;
    char *name;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == 0 || (errno != ENOTTY && errno != EINVAL) || fd < 0 || fd >= 4096)
        return r;
    if (request != TIOCMGET && request != TIOCMSET && request != TIOCMBIS && request != TIOCMBIC)
        return r;
    name = ttyname(fd);
    if (name == NULL || strncmp(name, "/dev/pts/", 9) != 0)
        return r;
    bits = (int *)arg;
    switch (request) {
    case TIOCMGET: *bits = lines[fd] | TIOCM_CTS | TIOCM_DSR | TIOCM_CD; break;
    case TIOCMSET: lines[fd] = *bits; break;
    case TIOCMBIS: lines[fd] |= *bits; break;
    case TIOCMBIC: lines[fd] &= ~*bits; break;
    }
    return 0;
}
