/* Stand-in fix for the serial line: an LD_PRELOAD library so that Mono 6.8's
 * System.IO.Ports.SerialPort.Open works on a pseudo-terminal (the controller stand-in's pty).
 * A pty refuses the modem-line ioctls TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC, and Mono then fails
 * the open. This wraps ioctl: the real call runs first; only if it fails for one of those four
 * requests is success reported (TIOCMGET reports DTR|RTS|CTS|DSR|CD set).
 * Build: gcc -shared -fPIC -o stubs/ptyfix.so stubs/ptyfix.c -ldl
 * Use:   LD_PRELOAD=$PWD/stubs/ptyfix.so mono FormMain.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == -1 && (request == TIOCMGET || request == TIOCMSET ||
                    request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        return 0;
    }
    return r;
}
