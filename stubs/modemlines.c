/* modemlines.c - LD_PRELOAD shim for testing over a pseudo-terminal (not part of the program).
 * Mono's SerialPort.Open reads and sets the modem lines (DTR/RTS) with ioctls that a pty refuses
 * ("Inappropriate ioctl for device"). This wraps ioctl: for TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC,
 * when the real call fails with ENOTTY or EINVAL, it reports success (TIOCMGET gives DTR, RTS,
 * CTS, DSR and CD set). Every other call goes through unchanged.
 * Build: gcc -shared -fPIC -O2 -o modemlines.so modemlines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET && arg)
            *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        errno = 0;
        return 0;
    }
    return r;
}
