/*
 * Stand-in for a real serial line's modem lines: an LD_PRELOAD library that makes the modem-line
 * ioctls (TIOCMGET, TIOCMSET, TIOCMBIS, TIOCMBIC) succeed, since a pseudo-terminal refuses them
 * and Mono's SerialPort.Open calls them. Everything else goes to the real ioctl.
 * It also wraps tcsetattr: a pseudo-terminal keeps neither parity nor 7 data bits, so a later
 * open asking for them gets EINVAL; then the call is retried with parity cleared and 8 data bits
 * (the line ignores these settings anyway).
 * Built by wire_build in stubs/wire.sh (gcc -shared -fPIC) into run/; preloaded into the program,
 * the tests and the device stand-in. The one file of the project that is not Visual Basic.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <errno.h>
#include <sys/ioctl.h>
#include <termios.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list ap;
    void *arg;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    switch (request) {
    case TIOCMGET:
        if (arg)
            *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        return 0;
    case TIOCMSET:
    case TIOCMBIS:
    case TIOCMBIC:
        return 0;
    }
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    return real_ioctl(fd, request, arg);
}

int tcsetattr(int fd, int action, const struct termios *t)
{
    static int (*real_tcsetattr)(int, int, const struct termios *);
    struct termios plain;
    int rc;

    if (!real_tcsetattr)
        real_tcsetattr = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    rc = real_tcsetattr(fd, action, t);
    if (rc == 0 || errno != EINVAL || !t)
        return rc;
    plain = *t;
    plain.c_cflag &= ~(PARENB | PARODD | CSIZE);
    plain.c_cflag |= CS8;
    return real_tcsetattr(fd, action, &plain);
}
