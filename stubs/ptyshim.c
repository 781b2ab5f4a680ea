/* Stand-in for the modem-control lines of a real serial port. Mono's SerialPort.Open sets DTR and
   RTS with ioctl(TIOCMGET/TIOCMSET/...), which a pseudo terminal refuses (ENOTTY), so the program
   could not open the socat pty behind /dev/ttyUSB9. Preloaded by start.sh (LD_PRELOAD), it makes
   those calls succeed on a pty (no lines set, none read); every other call goes to the C library. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real(fd, request, arg);
    if (r == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}
