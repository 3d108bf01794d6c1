/* Stand-in for the modem-signal support that a pseudo-terminal lacks (not part of the program).
 * Mono 6.8 opens a serial port by setting its DTR and RTS lines; on a pseudo-terminal, such as
 * the pair that stubs/logger/start-logger.sh makes, newer Linux kernels answer those ioctls with
 * ENOTTY and the open fails. Loaded with LD_PRELOAD, this answers them as a line with no modem
 * signals, which is what later Mono versions do themselves. Every other ioctl goes through. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *argument;
    int result;

    va_start(args, request);
    argument = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, argument);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)argument = 0;
        return 0;
    }
    return result;
}
