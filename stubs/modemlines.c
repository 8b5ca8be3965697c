/*
 * Stand-in for a serial adapter's modem lines (stubs/, not part of RendaVan itself).
 * InitSerial sets DtrEnable and RtsEnable; Mono's SerialPort then asks the device for its modem
 * lines (TIOCMGET, TIOCMSET, TIOCMBIS, TIOCMBIC). A pseudo-terminal refuses those with ENOTTY
 * or EINVAL, Open throws and the port never opens. Loaded with LD_PRELOAD, this library answers
 * those four requests, and only when the device itself refused them; it changes nothing else.
 * Build: gcc -shared -fPIC -o libmodemlines.so modemlines.c -ldl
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
    if (result == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return result;
}
