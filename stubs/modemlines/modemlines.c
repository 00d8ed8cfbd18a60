/*
 * Stand-in for a serial port's modem lines (RTS, DTR ...) on a pseudo-terminal, which has none.
 * Preloaded (LD_PRELOAD) into Mono, it lets SerialPort.Open set RTS/DTR on the radio stand-in's
 * terminal: when TIOCMGET or TIOCMSET fails with ENOTTY, it answers with the lines last set.
 * Every other call, and every call that succeeds, is left as it is.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET)
            *(int *)arg = lines;
        else
            lines = *(const int *)arg;
        return 0;
    }
    return result;
}
