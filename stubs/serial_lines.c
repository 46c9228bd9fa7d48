/* Stand-in for a serial port's modem lines, loaded with LD_PRELOAD into the program under Mono.
   The board stand-in's port is a pseudo-terminal, which has no modem lines, so the ioctls that
   read or set them (TIOCMGET, TIOCMSET, TIOCMBIS, TIOCMBIC) fail there and SerialPort.Open fails
   when it sets DTR and RTS. Here those four succeed on a pseudo-terminal (TIOCMGET reads no line
   set); every other call is the real ioctl's. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}
