/* Stand-in for the modem lines (DTR, RTS, CTS ...) of a real serial port, loaded with LD_PRELOAD
 * into mono. A pseudo-terminal refuses these ioctls, so SerialPort.Open fails on the link that
 * stubs/instrument makes; here a refused TIOCMGET, TIOCMSET, TIOCMBIS or TIOCMBIC succeeds
 * (TIOCMGET reporting no line set). Every other call is the real one.
 * Build: cc -shared -fPIC -o stubs/serial-lines.so stubs/serial-lines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
