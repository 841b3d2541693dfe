/*
 * Stand-in for the modem-control lines of a serial port (not a device of the project).
 * Loaded with LD_PRELOAD into mono, it lets a pseudo-terminal (socat's pty) open and work as a
 * serial port: Linux answers TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC on a pty with ENOTTY, which
 * makes SerialPort.Open fail. Those calls are answered with success (no line raised); every
 * other call, and every call on a real serial port, goes to the real ioctl.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int result;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
