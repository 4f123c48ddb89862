/* Stand-in, not part of the program: an LD_PRELOAD library that lets Mono's SerialPort open the
 * pseudo-terminals of wire.sh as if they were serial devices. A pty has no modem lines and keeps
 * no parity or character size, so Mono's Open fails on it; here the modem-line ioctls that fail
 * with ENOTTY are answered from a word kept per descriptor, and a tcsetattr on a tty that fails
 * with EINVAL after the settings were applied counts as done. Every other call goes through. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

static int lines[1024];

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    int *arg = va_arg(ap, int *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int rc = real(fd, request, arg);
    if (rc == 0 || errno != ENOTTY || fd < 0 || fd >= 1024 || !isatty(fd))
        return rc;
    switch (request) {
    case TIOCMGET: *arg = lines[fd]; return 0;
    case TIOCMSET: lines[fd] = *arg; return 0;
    case TIOCMBIS: lines[fd] |= *arg; return 0;
    case TIOCMBIC: lines[fd] &= ~*arg; return 0;
    }
    return rc;
}

int tcsetattr(int fd, int action, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real)
        real = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int rc = real(fd, action, t);
    if (rc != 0 && errno == EINVAL && isatty(fd))
        return 0;
    return rc;
}
