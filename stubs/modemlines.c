/* Stand-in for a serial port's modem lines, LD_PRELOADed into the program's Mono process.
   A pseudo-terminal has no modem lines: there TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC fail
   with ENOTTY, and Mono's SerialPort.Open gives up ("Inappropriate ioctl for device"). Here they
   succeed with no line set; every other call, and every call on a real port, goes through. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    r = real(fd, request, arg);
    if (r == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}
