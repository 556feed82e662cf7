/* Stand-in for the serial line hardware: lets Mono's SerialPort open a pseudo-terminal (socat pair)
 * as if it were a serial port. Loaded with LD_PRELOAD; built by start.sh. On a pseudo-terminal only:
 * - the modem-line ioctls (TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC) answer ENOTTY there; here they
 *   succeed, and TIOCMGET reports the lines of a connected device (DSR, CTS, CD);
 * - tcsetattr answers EINVAL for even or odd parity (a pseudo-terminal has no parity bit); here the
 *   same settings are applied without parity.
 * Every other call, and every call on another file, is passed on unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <termios.h>

/* Pseudo-terminal slaves (/dev/pts/N) have major numbers 136 to 143. */
static int is_pty(int fd)
{
    struct stat st;
    return fstat(fd, &st) == 0 && S_ISCHR(st.st_mode) && major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143;
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r, saved;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    saved = errno;
    if (r == -1 && saved == ENOTTY && is_pty(fd) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;
        return 0;
    }
    errno = saved;
    return r;
}

int tcsetattr(int fd, int action, const struct termios *t)
{
    static int (*real_tcsetattr)(int, int, const struct termios *);
    struct termios copy;
    int r, saved;

    if (!real_tcsetattr)
        real_tcsetattr = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    r = real_tcsetattr(fd, action, t);
    saved = errno;
    if (r == -1 && saved == EINVAL && (t->c_cflag & PARENB) && is_pty(fd)) {
        copy = *t;
        copy.c_cflag &= ~(PARENB | PARODD);
        return real_tcsetattr(fd, action, &copy);
    }
    errno = saved;
    return r;
}
