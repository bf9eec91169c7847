/*
 * Stand-in for the modem lines of a USB serial adapter, loaded with LD_PRELOAD.
 * The program's serial line is a pseudo-terminal here, and a pty has no modem lines: the
 * ioctls TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC fail on it, and Mono's SerialPort.Open
 * fails with them. On a pty these four succeed, as on a real adapter, and keep the lines that
 * are set (DTR, RTS); CTS, DSR and CD read as on. Every other call passes through unchanged.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <termios.h>

static int modem_lines = TIOCM_DTR | TIOCM_RTS;

static int is_pty(int fd)
{
    struct stat st;
    if (fstat(fd, &st) != 0 || !S_ISCHR(st.st_mode))
        return 0;
    /* Unix98 pty slaves have majors 136 to 143, the master multiplexer is 5:2. */
    return (major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143) || (major(st.st_rdev) == 5 && minor(st.st_rdev) == 2);
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");

    if ((request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC) && is_pty(fd)) {
        int *bits = (int *)arg;
        if (request == TIOCMGET)
            *bits = modem_lines | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        else if (request == TIOCMSET)
            modem_lines = *bits;
        else if (request == TIOCMBIS)
            modem_lines |= *bits;
        else
            modem_lines &= ~*bits;
        return 0;
    }
    return real_ioctl(fd, request, arg);
}
